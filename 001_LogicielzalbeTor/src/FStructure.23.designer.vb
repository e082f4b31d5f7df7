Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2GranulaireDensite1Tab2 As Label
    Friend WithEvents LabelNiveau2GranulaireDensite4Tab2 As Label

    Friend WithEvents TextBoxNiveau2GranulaireDensiteGrainTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireWoptTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireSatTab2 As TextBox

    Friend WithEvents LabelNiveau2GranulaireWTab2 As Label
    Friend WithEvents TextBoxNiveau2GranulaireCuTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireFineTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteSecheTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireDensiteTab2 As TextBox
    Friend WithEvents TextBoxNiveau2GranulaireCBRTab2 As TextBox
    Friend WithEvents LabelNiveau2GranulaireCBRTab2 As Label
    Friend WithEvents NumericUpDownNiveau3GranulaireTab2 As NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab2 As Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab2 As Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab2 As ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab2 As TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab2 As Label
    Friend WithEvents LabelNiveau1GranulaireK22LabTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK2LabTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK33LabTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK3LabTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK33DonneeTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK3DonneeTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK22DonneeTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK2DonneeTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK11DonneeTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK1DonneeTab3 As Label
    Friend WithEvents TextBoxNiveau1GranulaireK3DonneeTab3 As TextBox
    Friend WithEvents TextBoxNiveau1GranulaireK2DonneeTab3 As TextBox
    Friend WithEvents GroupBoxPropriétéGranulaireTab3 As GroupBox
    Friend WithEvents LabelTypeGranulaireTab3 As Label
    Friend WithEvents ComboBoxGranulaireTab3 As ComboBox

    Friend WithEvents GroupBoxProprieteMecaniqueGranulaireTab3 As GroupBox

    Friend WithEvents CheckBoxNiveau3GranulaireTab3 As CheckBox
    Friend WithEvents CheckBoxNiveau2GranulaireTab3 As CheckBox
    Friend WithEvents CheckBoxNiveau1GranulaireTab3 As CheckBox
    Friend WithEvents TextBoxNiveau1GranulaireK1LabTab3 As TextBox
    Friend WithEvents LabelNiveau1GranulaireK11LabTab3 As Label
    Friend WithEvents LabelNiveau1GranulaireK1LabTab3 As Label
    Friend WithEvents RadioButtonNiveau1DonneeGranulaireTab3 As RadioButton
    Friend WithEvents RadioButtonNiveau1LabGranulaireTab3 As RadioButton
    Friend WithEvents TextBoxNiveau1GranulaireK3LabTab3 As TextBox
End Class
