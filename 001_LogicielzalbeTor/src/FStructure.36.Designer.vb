Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxNiveau1SolK2LabTab3 As TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab3 As Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab3 As TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab3 As Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab3 As NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab3 As Label
    Friend WithEvents TextBoxNiveau2SolCBRTab3 As TextBox
    Friend WithEvents LabelNiveau2SolCBRTab3 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab3 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab3 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab3 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab3 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab3 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab3 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab3 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab3 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab3 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab3 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab3 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab3 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab3 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab3 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab3 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab3 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab3 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab3 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab3 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab3 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab3 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab3 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab3 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab3 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab3 As Label
End Class
