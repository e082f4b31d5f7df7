Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBoxProprieteMecaniqueSolTab8 As GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab8 As CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab8 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab8 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab8 As GroupBox
    Friend WithEvents ComboBoxSolTab8 As ComboBox
    Friend WithEvents LabelTypeSolTab8 As Label
    Friend WithEvents LabelNiveau1SolK22LabTab8 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab8 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab8 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab8 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab8 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab8 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab8 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab8 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab8 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab8 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab8 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab8 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab8 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab8 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab8 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab8 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab8 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab8 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab8 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab8 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab8 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab8 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab8 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab8 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab8 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab8 As Label
End Class
