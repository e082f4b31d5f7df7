Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2LettreA2HSTab9 As Label
    Friend WithEvents LabelNiveau2Chiffre1HSTab9 As Label
    Friend WithEvents LabelNiveau2LettreA1HSTab9 As Label
    Friend WithEvents LabelNiveau2oHSTab9 As Label
    Friend WithEvents LabelNiveau2TauHSTab9 As Label
    Friend WithEvents LabelNiveau2hHSTab9 As Label
    Friend WithEvents LabelNiveau2kHSTab9 As Label
    Friend WithEvents LabelNiveau2DeltaHSTab9 As Label
    Friend WithEvents LabelNiveau2EoHSTab9 As Label
    Friend WithEvents Label2Niveau3Tab9 As Label
    Friend WithEvents Label1Niveau3Tab9 As Label
    Friend WithEvents ComboBoxNiveau2NomEnrobeTab9 As ComboBox
    Friend WithEvents LabelAucuneDonneeWitNiveau2Tab9 As Label
    Friend WithEvents LabelAucuneDonneeHSNiveau2Tab9 As Label
    Friend WithEvents LabelInfoMateriauFixeTab9 As Label
    Friend WithEvents LabelInfoMateriauTab9 As Label
    Friend WithEvents LabelWarningNumericTab9 As Label

    Friend WithEvents GroupBoxPropriétéTab10 As GroupBox
    Friend WithEvents GroupBoxCommentaireTab10 As GroupBox
    Friend WithEvents LabelNiveau2NomEnrobeTab10 As Label
    Friend WithEvents LabelNomTab10 As Label
    Friend WithEvents GroupBoxProprieteMecaniqueEnrobeTab10 As GroupBox
    Friend WithEvents ComboBoxBitumeTab10 As ComboBox
    Friend WithEvents LabelTypeBitumeTab10 As Label
    Friend WithEvents LabelTypeEnrobéTab10 As Label
    Friend WithEvents ComboBoxEnrobéTab10 As ComboBox
    Friend WithEvents TextBoxCategorieTab10 As TextBox
    Friend WithEvents LabelCategorieTab10 As Label
    Friend WithEvents TextBoxNomTab10 As TextBox
    Friend WithEvents CheckBoxNiveau1Tab10 As CheckBox
    Friend WithEvents CheckBoxNiveau3Tab10 As CheckBox
    Friend WithEvents CheckBoxNiveau2Tab10 As CheckBox
    Friend WithEvents CheckBoxPoissonTab10 As CheckBox
    Friend WithEvents LabelNiveau1DeltaTab10 As Label
    Friend WithEvents RadioButtonNiveau1HSTab10 As RadioButton
    Friend WithEvents RadioButtonNiveau1WitTab10 As RadioButton
    Friend WithEvents LabelNiveau1GammaTab10 As Label
    Friend WithEvents LabelNiveau1BetaTab10 As Label
    Friend WithEvents LabelNiveau1AlphaTab10 As Label
    Friend WithEvents LabelNiveau1LettreATab10 As Label
    Friend WithEvents TextBoxNiveau1Coeffa2Tab10 As TextBox
    Friend WithEvents TextBoxNiveau1Coeffa1Tab10 As TextBox
    Friend WithEvents TextBoxNiveau1GammaTab10 As TextBox
    Friend WithEvents TextBoxNiveau1BetaTab10 As TextBox
    Friend WithEvents TextBoxNiveau1AlphaTab10 As TextBox
    Friend WithEvents TextBoxNiveau1DeltaTab10 As TextBox
    Friend WithEvents LabelNiveau1Chiffre2Tab10 As Label
    Friend WithEvents LabelNiveau1LettreA2Tab10 As Label
    Friend WithEvents LabelNiveau1Chiffre1Tab10 As Label
    Friend WithEvents TextBoxNiveau2Coeffa2Tab10 As TextBox
    Friend WithEvents TextBoxNiveau2Coeffa1Tab10 As TextBox
    Friend WithEvents TextBoxNiveau2GammaTab10 As TextBox
    Friend WithEvents TextBoxNiveau2BetaTab10 As TextBox
End Class
