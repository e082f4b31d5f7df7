Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolModuleSotoTab8 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab8 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab8 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab8 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab8 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab8 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab8 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab8 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab8 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab8 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab8 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab8 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab8 As Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab9 As GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab9 As CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab9 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab9 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab9 As GroupBox
    Friend WithEvents ComboBoxSolTab9 As ComboBox
    Friend WithEvents LabelTypeSolTab9 As Label
    Friend WithEvents LabelNiveau1SolK22LabTab9 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab9 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab9 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab9 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab9 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab9 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab9 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab9 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab9 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab9 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab9 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab9 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab9 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab9 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab9 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab9 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab9 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab9 As TextBox
End Class
