Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxNiveau2GranulaireTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireSatTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireFineTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireCuTab4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3GranulaireTab4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK22LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK2LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK33LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK3LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab5 As System.Windows.Forms.Label
End Class
