Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxNiveau1hHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1EHSTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1TauHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1Coeffa2HSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1Coeffa1HSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1Chiffre2HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1LettreA2HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1Chiffre1HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1LettreA1HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1oHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1TauHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1hHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1kHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1DeltaHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1EoHSTab1 As System.Windows.Forms.Label

    Friend WithEvents TextBoxNiveau2EoHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2EinfHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2DeltaHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2kHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2InifiniHSTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2hHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2EHSTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2TauHSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2Coeffa2HSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2Coeffa1HSTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2Chiffre2HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2LettreA2HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2Chiffre1HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2LettreA1HSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2oHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2TauHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2hHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2kHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2DeltaHSTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2EoHSTab1 As System.Windows.Forms.Label
    Friend WithEvents Label2Niveau3Tab1 As System.Windows.Forms.Label
    Friend WithEvents Label1Niveau3Tab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2NomEnrobeTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelAucuneDonneeWitNiveau2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelAucuneDonneeHSNiveau2Tab1 As System.Windows.Forms.Label
    Friend WithEvents LabelInfoMateriauFixeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelInfoMateriauTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelWarningNumericTab1 As System.Windows.Forms.Label

    Friend WithEvents GroupBoxPropriétéTab2 As System.Windows.Forms.GroupBox

    Friend WithEvents GroupBoxCommentaireTab2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNiveau2NomEnrobeTab2 As System.Windows.Forms.Label
    Friend WithEvents LabelNomTab2 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueEnrobeTab2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxBitumeTab2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeBitumeTab2 As System.Windows.Forms.Label

    Friend WithEvents LabelTypeEnrobéTab2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEnrobéTab2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCategorieTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCategorieTab2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomTab2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxNiveau1Tab2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau3Tab2 As System.Windows.Forms.CheckBox
End Class
