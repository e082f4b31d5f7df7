Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau1SolK11LabTab4 As Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab4 As TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab4 As Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab4 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab4 As RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab4 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab4 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab4 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab4 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab4 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab4 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab4 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab4 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab4 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab4 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab4 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab4 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab4 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab4 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab4 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab4 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab4 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab4 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab4 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab4 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab4 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab4 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab4 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab4 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab4 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab4 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab4 As Label
End Class
