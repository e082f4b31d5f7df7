Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolModuleSotoTab4 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab4 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab4 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab4 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab4 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab4 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab4 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab4 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab4 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab4 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab4 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab4 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab4 As Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab5 As GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab5 As CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab5 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab5 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab5 As GroupBox
    Friend WithEvents ComboBoxSolTab5 As ComboBox
    Friend WithEvents LabelTypeSolTab5 As Label
    Friend WithEvents LabelNiveau1SolK22LabTab5 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab5 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab5 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab5 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab5 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab5 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab5 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab5 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab5 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab5 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab5 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab5 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab5 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab5 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab5 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab5 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab5 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab5 As TextBox
End Class
