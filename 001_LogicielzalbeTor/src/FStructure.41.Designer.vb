Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau1SolK22LabTab7 As Label
    Friend WithEvents LabelNiveau1SolK11LabTab7 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab7 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab7 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab7 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab7 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab7 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab7 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab7 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab7 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab7 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab7 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab7 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab7 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab7 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab7 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab7 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab7 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab7 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab7 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab7 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab7 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab7 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab7 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab7 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab7 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab7 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab7 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab7 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab7 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab7 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab7 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab7 As Label
End Class
