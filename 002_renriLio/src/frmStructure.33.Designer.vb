Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxNiveau2SolTab1 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab1 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab1 As GroupBox
    Friend WithEvents ComboBoxSolTab1 As ComboBox
    Friend WithEvents LabelTypeSolTab1 As Label
    Friend WithEvents LabelNiveau1SolK22LabTab1 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab1 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab1 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab1 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab1 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab1 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab1 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab1 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab1 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab1 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab1 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab1 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab1 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab1 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab1 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab1 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab1 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab1 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab1 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab1 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab1 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab1 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab1 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab1 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab1 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab1 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab1 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab1 As RadioButton
End Class
