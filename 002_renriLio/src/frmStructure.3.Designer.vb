Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxBitumeTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeBitumeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelTypeEnrobéTab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEnrobéTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCategorieTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCategorieTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomTab1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxNiveau1Tab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2Tab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau3Tab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPoissonTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelNiveau1DeltaTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1HSTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1WitTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNiveau1GammaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1BetaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1AlphaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1LettreATab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1Coeffa2Tab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1Coeffa1Tab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1GammaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1BetaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1AlphaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1DeltaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1Chiffre2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1LettreA2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1Chiffre1Tab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2Coeffa2Tab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2Coeffa1Tab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2GammaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2BetaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2AlphaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2DeltaTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2Chiffre2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2LettreA2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2Chiffre1Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2LettreATab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GammaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2BetaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2AlphaTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2DeltaTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2HSTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2WitTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNiveau1InifiniHSTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1EoHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1EinfHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1DeltaHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1kHSTab1 As System.Windows.Forms.TextBox

End Class
