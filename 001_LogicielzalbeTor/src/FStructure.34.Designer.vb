Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolbSotoTab1 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab1 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab1 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab1 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab1 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab1 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab1 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab1 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab1 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab1 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab1 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab1 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab1 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab1 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab1 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab1 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab1 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab1 As Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab2 As GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab2 As CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab2 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab2 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab2 As GroupBox
    Friend WithEvents ComboBoxSolTab2 As ComboBox
    Friend WithEvents LabelTypeSolTab2 As Label
    Friend WithEvents LabelNiveau1SolK22LabTab2 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab2 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab2 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab2 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab2 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab2 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab2 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab2 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab2 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab2 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab2 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab2 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab2 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab2 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab2 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab2 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab2 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab2 As TextBox
End Class
