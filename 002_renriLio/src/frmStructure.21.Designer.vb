Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK22DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK2DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK11DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1DonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1GranulaireK3DonneeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2DonneeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxPropriétéGranulaireTab1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTypeGranulaireTab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGranulaireTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3GranulaireTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWoptTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireSatTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite7Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireFineTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireCuTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRGranulaireTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab1 As System.Windows.Forms.Label
End Class
