Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxNiveau3GranulaireTab9 As CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab9 As CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab9 As CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab9 As TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab9 As Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab9 As Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab9 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab9 As RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab9 As TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab9 As TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab9 As Label
    Friend WithEvents LabelNiveau2GranulaireSatTab9 As Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab9 As Label
    Friend WithEvents LabelNiveau2GranulaireFineTab9 As Label
    Friend WithEvents LabelNiveau2GranulaireCuTab9 As Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab9 As RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab9 As RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab9 As TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab9 As ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab9 As Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab9 As Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab9 As TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab9 As Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab9 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab9 As TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab9 As Label
    Friend WithEvents NumericUpDownNiveau3GranulaireTab9 As NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab9 As Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab9 As Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab9 As ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab9 As TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab9 As Label
    Friend WithEvents LabelNiveau1GranulaireK22LabTab10 As Label
    Friend WithEvents LabelNiveau1GranulaireK2LabTab10 As Label
    Friend WithEvents LabelNiveau1GranulaireK33LabTab10 As Label
    Friend WithEvents LabelNiveau1GranulaireK3LabTab10 As Label
    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab10 As Label
End Class
