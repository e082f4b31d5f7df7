Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxNiveau1SolK2LabTab10 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab10 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab10 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab10 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab10 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab10 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab10 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab10 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab10 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab10 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab10 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab10 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab10 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab10 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab10 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab10 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab10 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab10 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab10 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab10 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab10 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab10 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab10 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab10 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab10 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab10 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab10 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab10 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab10 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab10 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab10 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab10 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab10 As Label
End Class
