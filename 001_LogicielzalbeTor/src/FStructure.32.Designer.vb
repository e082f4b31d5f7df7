Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK22DonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK2DonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK11DonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1DonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1GranulaireK3DonneeTab10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2DonneeTab10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxPropriétéGranulaireTab10 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTypeGranulaireTab10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGranulaireTab10 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3GranulaireTab10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab10 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab10 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireSatTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireFineTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireCuTab10 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab10 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab10 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab10 As Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab10 As Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab10 As TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab10 As Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab10 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab10 As TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab10 As Label
End Class
