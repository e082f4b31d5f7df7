Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK22DonneeTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK2DonneeTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK11DonneeTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1DonneeTab6 As Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1GranulaireK3DonneeTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2DonneeTab6 As Windows.Forms.TextBox
    Friend WithEvents GroupBoxPropriétéGranulaireTab6 As Windows.Forms.GroupBox
    Friend WithEvents LabelTypeGranulaireTab6 As Windows.Forms.Label
    Friend WithEvents ComboBoxGranulaireTab6 As Windows.Forms.ComboBox
    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab6 As Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3GranulaireTab6 As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab6 As Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab6 As Windows.Forms.CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab6 As Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab6 As Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab6 As Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab6 As Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab6 As Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireSatTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireFineTab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireCuTab6 As Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab6 As Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab6 As Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab6 As Windows.Forms.TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab6 As Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab6 As Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab6 As Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab6 As Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab6 As Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab6 As Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab6 As Windows.Forms.TextBox
End Class
