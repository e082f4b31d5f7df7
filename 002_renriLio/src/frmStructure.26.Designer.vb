Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3GranulaireTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireSatTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireFineTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireCuTab5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3GranulaireTab5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK22LabTab6 As Label
    Friend WithEvents LabelNiveau1GranulaireK2LabTab6 As Label
    Friend WithEvents LabelNiveau1GranulaireK33LabTab6 As Label
    Friend WithEvents LabelNiveau1GranulaireK3LabTab6 As Label
End Class
