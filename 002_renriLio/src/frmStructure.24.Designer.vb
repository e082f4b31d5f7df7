Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButtonNiveau2MellizoGranulaireTab3 As RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK1DonneeTab3 As TextBox
    Friend WithEvents ComboBoxNiveau1GranulaireTab3 As ComboBox
    Friend WithEvents LabelNiveau2GranulaireDensite1Tab3 As Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab3 As Label
    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab3 As TextBox
    Friend WithEvents LabelNiveau2GranulaireWTab3 As Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab3 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab3 As TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab3 As Label
    Friend WithEvents NumericUpDownNiveau3GranulaireTab3 As NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab3 As Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab3 As Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab3 As ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab3 As TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab3 As Label


    Friend WithEvents LabelNiveau1GranulaireK22LabTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK2LabTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK33LabTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK3LabTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK22DonneeTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK2DonneeTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK11DonneeTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK1DonneeTab4 As Label
    Friend WithEvents TextBoxNiveau1GranulaireK3DonneeTab4 As TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2DonneeTab4 As TextBox
    Friend WithEvents GroupBoxPropriétéGranulaireTab4 As GroupBox
    Friend WithEvents LabelTypeGranulaireTab4 As Label
    Friend WithEvents ComboBoxGranulaireTab4 As ComboBox
    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab4 As GroupBox
    Friend WithEvents CheckBoxNiveau3GranulaireTab4 As CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab4 As CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab4 As CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab4 As TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab4 As Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab4 As Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab4 As RadioButton
End Class
