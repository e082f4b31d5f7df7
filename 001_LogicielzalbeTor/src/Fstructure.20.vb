' Rebuilds the eighth layer page of the pavement structure form each time the material in its
' layer combo box changes, then resets that layer's thickness, Poisson ratio and interface boxes
' to the defaults for the chosen material. Text comparison is turned on here, so the material-name
' tests below ignore letter case: "asphalt MIXTURE" also matches. The handler first clears the
' page and brings it to the front. It then picks one of four material builders by the combo's
' French or English text. Each builder gets freshly created controls, and asphalt, granular and
' soil also get a dataset lookup. A final step sets the box colours.
Option Compare Text

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles every selection change of ComboBoxCouche8, including a change to no selection. The
    ''' order of steps is: empty the page, set the colours for selected or unselected, run at most
    ''' one material branch, then set the final background colour. The four material tests are
    ''' separate If blocks rather than ElseIf, so each test is evaluated. Only one can match,
    ''' because the eight names differ. A text matching none of them, such as an empty string,
    ''' leaves the page empty and runs only the Else of the asphalt test.
    ''' </summary>
    Private Sub ComboBoxCouche8_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxCouche8.SelectedIndexChanged

        'Clear du control de la page concernée
        ViderOnglet(CType(TabCouche.Controls("Tab8"), TabPage))
        ' After ViderOnglet has run, the page's control collection is emptied as well, so
        ' whichever branch runs next starts from a page with no children. Controls.Clear removes
        ' the controls from the page without disposing them.
        CType(Me.TabCouche.Controls("Tab8"), TabPage).Controls.Clear()
        'Selectionner automatique la nouvelle page
        Me.TabCouche.SelectTab(7)

        ' The Poisson box is enabled for every selection, including none. In this handler the
        ' thickness box is enabled only in the no-selection case below.
        NumericUpDownPoisson8.Enabled = True

        'Reactiver les champs obligatoire si on change d'avis
        If ComboBoxCouche8.SelectedIndex = -1 Then

            NumericUpDownEpaisseur8.Enabled = True
            NumericUpDownPoisson8.Enabled = True
            ' Both numeric boxes are zeroed so that a blanked layer keeps no thickness or Poisson
            ' value left over from its previous material.
            NumericUpDownEpaisseur8.Value = 0
            ' Back and fore colour are set to the same Control colour, so the zero blends into the
            ' background and the box looks empty.
            NumericUpDownEpaisseur8.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownEpaisseur8.ForeColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson8.Value = 0
            NumericUpDownPoisson8.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson8.ForeColor = System.Drawing.SystemColors.Control

        Else
            ' With a material chosen, background and text start out the same white. The closing If
            ' later replaces the background with the Window colour. Text turns black only inside
            ' one of the four material branches, so for a selected item matching none of the names
            ' the digits stay white.
            NumericUpDownEpaisseur8.BackColor = System.Drawing.Color.White
            NumericUpDownEpaisseur8.ForeColor = System.Drawing.Color.White
            NumericUpDownPoisson8.BackColor = System.Drawing.Color.White
            NumericUpDownPoisson8.ForeColor = System.Drawing.Color.White
        End If
        ' Appel de procédure pour la couche enrobé bitumineux ---------------------------------------------------------------------------------

        If Me.ComboBoxCouche8.Text = "Enrobé bitumineux" Or Me.ComboBoxCouche8.Text = "Asphalt mixture" Then

            ' Every control of the asphalt page is created anew and stored in the form's fields
            ' before building. CreerTabEnrobe therefore receives new objects rather than those
            ' just removed from the page, and any later code reading these fields sees the new
            ' set.
            Me.GroupBoxPropriétéTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelTypeEnrobéTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxEnrobéTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeBitumeTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxBitumeTab8 = New System.Windows.Forms.ComboBox()
            Me.GroupBoxProprieteMecaniqueEnrobeTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2NomEnrobeTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2NomEnrobeTab8 = New System.Windows.Forms.ComboBox()
            Me.Label2Niveau3Tab8 = New System.Windows.Forms.Label()
            Me.Label1Niveau3Tab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2EoHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2EinfHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2kHSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2InifiniHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2hHSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2EHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2TauHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa2HSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1HSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA2HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA1HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2oHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2TauHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2hHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2kHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2EoHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1EoHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1EinfHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1DeltaHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1kHSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1InifiniHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1hHSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1EHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1TauHSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2HSTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1HSTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1Chiffre2HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA1HSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1oHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1TauHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1hHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1kHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1DeltaHSTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1EoHSTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2Coeffa2Tab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2Tab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1Tab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1Tab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GammaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2BetaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GammaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2AlphaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1BetaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1AlphaTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2Tab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1DeltaTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2LettreA2Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre2Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreATab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GammaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreATab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2BetaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GammaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2AlphaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1BetaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1AlphaTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2HSTab8 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1DeltaTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2WitTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1HSTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1WitTab8 = New System.Windows.Forms.RadioButton()
            Me.CheckBoxNiveau3Tab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2Tab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1Tab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxPoissonTab8 = New System.Windows.Forms.CheckBox()
            Me.GroupBoxCommentaireTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab8 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab8 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab8 = New System.Windows.Forms.Label()

            ' All arguments are positional and many share a type (dozens of TextBoxes and Labels).
            ' Swapping two of them would still compile but would wire a field to the wrong place
            ' on the page, so this list must follow CreerTabEnrobe's parameter order exactly. The
            ' page and Donnee_logicielDataSet8 are passed along with the controls.
            Call CreerTabEnrobe(Tab8, GroupBoxPropriétéTab8, LabelTypeEnrobéTab8, ComboBoxEnrobéTab8, LabelTypeBitumeTab8, ComboBoxBitumeTab8, GroupBoxProprieteMecaniqueEnrobeTab8, LabelNiveau2NomEnrobeTab8, ComboBoxNiveau2NomEnrobeTab8, Label2Niveau3Tab8, Label1Niveau3Tab8, TextBoxNiveau2EoHSTab8, TextBoxNiveau2EinfHSTab8, TextBoxNiveau2DeltaHSTab8, TextBoxNiveau2kHSTab8, LabelNiveau2InifiniHSTab8, TextBoxNiveau2hHSTab8, LabelNiveau2EHSTab8, TextBoxNiveau2TauHSTab8, TextBoxNiveau2Coeffa2HSTab8, TextBoxNiveau2Coeffa1HSTab8, LabelNiveau2Chiffre2HSTab8, LabelNiveau2LettreA2HSTab8, LabelNiveau2Chiffre1HSTab8, LabelNiveau2LettreA1HSTab8, LabelNiveau2oHSTab8, LabelNiveau2TauHSTab8, LabelNiveau2hHSTab8, LabelNiveau2kHSTab8, LabelNiveau2DeltaHSTab8, LabelNiveau2EoHSTab8, TextBoxNiveau1EoHSTab8, TextBoxNiveau1EinfHSTab8, TextBoxNiveau1DeltaHSTab8, TextBoxNiveau1kHSTab8, LabelNiveau1InifiniHSTab8, TextBoxNiveau1hHSTab8, LabelNiveau1EHSTab8, TextBoxNiveau1TauHSTab8, TextBoxNiveau1Coeffa2HSTab8, TextBoxNiveau1Coeffa1HSTab8, LabelNiveau1Chiffre2HSTab8, LabelNiveau1LettreA2HSTab8, LabelNiveau1Chiffre1HSTab8, LabelNiveau1LettreA1HSTab8, LabelNiveau1oHSTab8, LabelNiveau1TauHSTab8, LabelNiveau1hHSTab8, LabelNiveau1kHSTab8, LabelNiveau1DeltaHSTab8, LabelNiveau1EoHSTab8, TextBoxNiveau2Coeffa2Tab8, TextBoxNiveau1Coeffa2Tab8, TextBoxNiveau2Coeffa1Tab8, TextBoxNiveau1Coeffa1Tab8, TextBoxNiveau2GammaTab8, TextBoxNiveau2BetaTab8, TextBoxNiveau1GammaTab8, TextBoxNiveau2AlphaTab8, TextBoxNiveau1BetaTab8, TextBoxNiveau2DeltaTab8, TextBoxNiveau1AlphaTab8, LabelNiveau2Chiffre2Tab8, TextBoxNiveau1DeltaTab8, LabelNiveau2LettreA2Tab8, LabelNiveau1Chiffre2Tab8, LabelNiveau2Chiffre1Tab8, LabelNiveau1LettreA2Tab8, LabelNiveau2LettreATab8, LabelNiveau1Chiffre1Tab8, LabelNiveau2GammaTab8, LabelNiveau1LettreATab8, LabelNiveau2BetaTab8, LabelNiveau1GammaTab8, LabelNiveau2AlphaTab8, LabelNiveau1BetaTab8, LabelNiveau2DeltaTab8, LabelNiveau1AlphaTab8, RadioButtonNiveau2HSTab8, LabelNiveau1DeltaTab8, RadioButtonNiveau2WitTab8, RadioButtonNiveau1HSTab8, RadioButtonNiveau1WitTab8, CheckBoxNiveau3Tab8, CheckBoxNiveau2Tab8, CheckBoxNiveau1Tab8, CheckBoxPoissonTab8, GroupBoxCommentaireTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8, Donnee_logicielDataSet8)

            'Methode_Appel
            'Recherche du grade et remplissage du ComboBoxNiveau2NomEnrobeTab8
            Call DeterminerParametretypeEnrobeEtGrade("Tab8", Donnee_logicielDataSet8)
            'End Methode_Appel

            'Initialisation des champs utilisateur 
            Me.NumericUpDownEpaisseur8.Minimum = 0
            ' Minimum and Maximum are assigned before Value. NumericUpDown throws
            ' ArgumentOutOfRangeException when Value falls outside Minimum..Maximum, so the range
            ' has to be widened first.
            Me.NumericUpDownEpaisseur8.Maximum = 3000
            Me.NumericUpDownEpaisseur8.DecimalPlaces = 0
            ' DecimalPlaces 0 drops the one decimal that the other-layer branch shows. The asphalt
            ' default thickness then becomes 100, which lies inside the 0..3000 range just set.
            Me.NumericUpDownEpaisseur8.Value = 100
            ' The range is first set back to 0..3000, as in the Else, so the 25..100 range of the
            ' other-layer branch does not remain. ReadOnly is switched
            ' back off because the other-layer branch turns it on.
            Me.NumericUpDownEpaisseur8.ReadOnly = False
            ' Black text undoes the white foreground set before the branches, which is what makes
            ' the default digits readable.
            Me.NumericUpDownEpaisseur8.ForeColor = System.Drawing.Color.Black
            ' Each material branch gives the thickness box the same regular 8.25-point Microsoft
            ' Sans Serif font, so switching between materials gives it one look.
            Me.NumericUpDownEpaisseur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' The Decimal(Integer()) constructor reads lo, mid, hi and flags words. The scale sits
            ' in bits 16 to 23 of flags: 131072 = 2 × 65536, so the scale is 2 and the value is 35
            ' / 10^2 = 0.35. The other three material branches use the same expression for the
            ' same default.
            Me.NumericUpDownPoisson8.Value = New Decimal(New Integer() {35, 0, 0, 131072})
            Me.NumericUpDownPoisson8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownPoisson8.ReadOnly = False
            Me.NumericUpDownPoisson8.DecimalPlaces = 2
            ' The interface box is reset to 1 and made editable again. The other three material
            ' branches repeat the same reset.
            Me.NumericUpDownInterface8.Value = 1
            Me.NumericUpDownInterface8.ReadOnly = False
            Me.NumericUpDownInterface8.ForeColor = System.Drawing.Color.Black

            Me.NumericUpDownPoisson8.DecimalPlaces = 2

            ' The asphalt thickness arrows step by 5, so one click up from the default 100 gives
            ' 105. The Else below uses 10 for every other material.
            Me.NumericUpDownEpaisseur8.Increment = 5
            ' For asphalt, the Poisson check box created above starts checked once CreerTabEnrobe
            ' has built the page.
            Me.CheckBoxPoissonTab8.Checked = True


        Else
            ' This Else runs for every text that is not asphalt, including granular, soil, other
            ' layer and an empty text. The branches below therefore start from a 0..3000 range
            ' with a step of 10. That is why the granular and soil default of 300 is accepted, and
            ' one click up gives 310.
            Me.NumericUpDownEpaisseur8.Increment = 10
            Me.NumericUpDownEpaisseur8.Minimum = 0
            Me.NumericUpDownEpaisseur8.Maximum = 3000
        End If
        ' Appel de procédure pour la couche matériau granulaire  ---------------------------------------------------------------------------------------

        If Me.ComboBoxCouche8.Text = "Matériaux granulaire" Or Me.ComboBoxCouche8.Text = "Granular material" Then

            ' The comment group box, the two material-info labels and the numeric-warning label
            ' use the same four fields in the asphalt, granular and soil branches. Each branch
            ' creates them anew, so these fields always refer to the set built for the current
            ' material. The other-layer branch does not create them.
            Me.GroupBoxCommentaireTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab8 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab8 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab8 = New System.Windows.Forms.Label()
            ' As in the asphalt branch, new granular controls are created before
            ' CreerTabGranulaire places them, so nothing removed by the clear step is reused.
            Me.GroupBoxProprieteMecaniqueGranulaireTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2GranulaireDonneeTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2GranulaireDonneeTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1GranulaireK33DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK11DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK1DonneeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK33LabTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3LabTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22LabTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2LabTab8 = New System.Windows.Forms.Label()
            Me.NumericUpDownNiveau3GranulaireTab8 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3GranulaireModuleTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireCBRTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireCBRTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireDensiteSecheTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireCuTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireFineTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteGrainTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWoptTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireSatTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireWTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite4Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite1Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireWoptTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireSatTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite7Tab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireFineTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireCuTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2CBRGranulaireTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2MellizoGranulaireTab8 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3DonneeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2DonneeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1DonneeTab8 = New System.Windows.Forms.TextBox()
            Me.ComboBoxNiveau1GranulaireTab8 = New System.Windows.Forms.ComboBox()
            Me.RadioButtonNiveau1DonneeGranulaireTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabGranulaireTab8 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3LabTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2LabTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1LabTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1GranulaireK11LabTab8 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3GranulaireTab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2GranulaireTab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1GranulaireTab8 = New System.Windows.Forms.CheckBox()
            Me.LabelNiveau1GranulaireK1LabTab8 = New System.Windows.Forms.Label()
            Me.GroupBoxPropriétéGranulaireTab8 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxGranulaireTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeGranulaireTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireAbsTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireAbsTab8 = New System.Windows.Forms.Label()

            ' Here the group boxes come first and the controls are grouped by kind, not in the
            ' order they were created above. Arguments still have to match CreerTabGranulaire's
            ' parameters one for one.
            Call CreerTabGranulaire(Tab8, GroupBoxPropriétéGranulaireTab8, GroupBoxProprieteMecaniqueGranulaireTab8, GroupBoxCommentaireTab8, ComboBoxGranulaireTab8, LabelTypeGranulaireTab8, LabelNiveau2GranulaireDonneeTab8, LabelNiveau1GranulaireK33DonneeTab8, LabelNiveau1GranulaireK3DonneeTab8, LabelNiveau1GranulaireK22DonneeTab8, LabelNiveau1GranulaireK2DonneeTab8, LabelNiveau1GranulaireK11DonneeTab8, LabelNiveau1GranulaireK1DonneeTab8, LabelNiveau1GranulaireK33LabTab8, LabelNiveau1GranulaireK3LabTab8, LabelNiveau1GranulaireK22LabTab8, LabelNiveau1GranulaireK2LabTab8, LabelNiveau3GranulaireModuleTab8, LabelNiveau2GranulaireCBRTab8, LabelNiveau2GranulaireWTab8, LabelNiveau2GranulaireDensite4Tab8, LabelNiveau2GranulaireDensite1Tab8, LabelNiveau2GranulaireWoptTab8, LabelNiveau2GranulaireSatTab8, LabelNiveau2GranulaireDensite7Tab8, LabelNiveau2GranulaireFineTab8, LabelNiveau2GranulaireCuTab8, LabelNiveau1GranulaireK11LabTab8, LabelNiveau1GranulaireK1LabTab8, ComboBoxNiveau2GranulaireDonneeTab8, ComboBoxNiveau1GranulaireTab8, TextBoxNiveau2GranulaireCBRTab8, TextBoxNiveau2GranulaireDensiteSecheTab8, TextBoxNiveau2GranulaireDensiteTab8, TextBoxNiveau2GranulaireCuTab8, TextBoxNiveau2GranulaireFineTab8, TextBoxNiveau2GranulaireDensiteGrainTab8, TextBoxNiveau2GranulaireWTab8, TextBoxNiveau2GranulaireWoptTab8, TextBoxNiveau2GranulaireSatTab8, TextBoxNiveau1GranulaireK3DonneeTab8, TextBoxNiveau1GranulaireK2DonneeTab8, TextBoxNiveau1GranulaireK1DonneeTab8, TextBoxNiveau1GranulaireK3LabTab8, TextBoxNiveau1GranulaireK2LabTab8, TextBoxNiveau1GranulaireK1LabTab8, NumericUpDownNiveau3GranulaireTab8, CheckBoxNiveau1GranulaireTab8, CheckBoxNiveau2GranulaireTab8, CheckBoxNiveau3GranulaireTab8, RadioButtonNiveau2CBRGranulaireTab8, RadioButtonNiveau2MellizoGranulaireTab8, RadioButtonNiveau1DonneeGranulaireTab8, RadioButtonNiveau1LabGranulaireTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8, TextBoxNiveau2GranulaireAbsTab8, LabelNiveau2GranulaireAbsTab8)

            'Recherche du materiau constituant un granulaire

            Call DeterminerParametreMateriauGranulaire("Tab8", Donnee_logicielDataSet8)

            'End Recherche

            'Initialisation des champs utilisateur 
            Me.NumericUpDownEpaisseur8.Value = 300
            ' Editing is switched back on because the other-layer branch makes the thickness
            ' read-only. Granular keeps the Else's step of 10 and its 0..3000 range, around the
            ' default of 300.
            Me.NumericUpDownEpaisseur8.ReadOnly = False
            Me.NumericUpDownEpaisseur8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownEpaisseur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' Same 0.35 Poisson default (35 with scale 2) as the asphalt branch, and again made
            ' editable with black text.
            Me.NumericUpDownPoisson8.Value = New Decimal(New Integer() {35, 0, 0, 131072})
            Me.NumericUpDownPoisson8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownPoisson8.ReadOnly = False
            Me.NumericUpDownPoisson8.DecimalPlaces = 2
            ' Interface value 1, editable, with black text, as in the other material branches.
            Me.NumericUpDownInterface8.Value = 1
            Me.NumericUpDownInterface8.ReadOnly = False
            Me.NumericUpDownInterface8.ForeColor = System.Drawing.Color.Black

            Me.NumericUpDownPoisson8.DecimalPlaces = 2


        End If

        ' Appel de procédure pour la couche sol ---------------------------------------------------------------------------------------

        If Me.ComboBoxCouche8.Text = "Sol" Or Me.ComboBoxCouche8.Text = "Soil" Then


            ' The four shared comment and info fields are recreated for the soil page, followed by
            ' the soil-specific group boxes, combos, text boxes, radio buttons and level check
            ' boxes.
            Me.GroupBoxCommentaireTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab8 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab8 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab8 = New System.Windows.Forms.Label()
            ' Field names such as TextBoNiveau2SolParametreBSotoTab8 further down are used exactly
            ' as declared on the form. Renaming one means changing its declaration, this
            ' assignment and the CreerTabSol argument together.
            Me.GroupBoxProprieteMecaniqueSolTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2SolGeorgeTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2SolGeorgeTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolTerrainDonneeTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolTerrainDonneeTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolLabTab8 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolLabTab8 = New System.Windows.Forms.ComboBox()
            Me.ButtonNiveau2SolbSotoTab8 = New System.Windows.Forms.Button()
            Me.LabelNiveau2SolbSotoTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolModuleSotoTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolSatSotoTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolSatSotoTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolFineSotoTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolFineSotoTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolModuleSotoTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2SotoSolTab8 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau2SolRhodGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolRhodmaxGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolCuGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolFineGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWoptGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolILGeorgeTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolWGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodmaxGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolWoptGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolILGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolFineGeorgeTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolCuGeorgeTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolCBRTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolCBRTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2CBRSolTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2GeorgeSolTab8 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1SolK22LabTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK11LabTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolTerrainTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolTerrainTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau1TerrainSolTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabSolTab8 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1SolK2LabTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK2LabTab8 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolK1LabTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK1LabTab8 = New System.Windows.Forms.Label()
            Me.NumericUpDownNiveau3SolModuleTab8 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3SolModuleTab8 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3SolTab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2SolTab8 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1SolTab8 = New System.Windows.Forms.CheckBox()
            Me.GroupBoxPropriétéSolTab8 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxSolTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeSolTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolParametreBSotoTab8 = New System.Windows.Forms.Label()
            Me.TextBoNiveau2SolParametreBSotoTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1SolK3LabTab8 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK3LabTab8 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK33LabTab8 = New System.Windows.Forms.Label()


            ' CreerTabSol builds the soil page from these controls. Like the other builders, its
            ' arguments are matched by position only.
            Call CreerTabSol(Tab8, GroupBoxCommentaireTab8, GroupBoxProprieteMecaniqueSolTab8, GroupBoxPropriétéSolTab8, ComboBoxSolTab8, LabelTypeSolTab8, LabelNiveau2SolGeorgeTab8, ComboBoxNiveau2SolGeorgeTab8, LabelNiveau1SolTerrainDonneeTab8, ComboBoxNiveau1SolTerrainDonneeTab8, LabelNiveau1SolLabTab8, ComboBoxNiveau1SolLabTab8, ButtonNiveau2SolbSotoTab8, LabelNiveau2SolbSotoTab8, TextBoxNiveau2SolModuleSotoTab8, TextBoxNiveau2SolSatSotoTab8, LabelNiveau2SolSatSotoTab8, TextBoxNiveau2SolFineSotoTab8, LabelNiveau2SolFineSotoTab8, LabelNiveau2SolModuleSotoTab8, RadioButtonNiveau2SotoSolTab8, TextBoxNiveau2SolRhodGeorgeTab8, TextBoxNiveau2SolRhodmaxGeorgeTab8, TextBoxNiveau2SolCuGeorgeTab8, TextBoxNiveau2SolFineGeorgeTab8, TextBoxNiveau2SolWGeorgeTab8, TextBoxNiveau2SolWoptGeorgeTab8, TextBoxNiveau2SolILGeorgeTab8, LabelNiveau2SolWGeorgeTab8, LabelNiveau2SolRhodGeorgeTab8, LabelNiveau2SolRhodmaxGeorgeTab8, LabelNiveau2SolWoptGeorgeTab8, LabelNiveau2SolILGeorgeTab8, LabelNiveau2SolFineGeorgeTab8, LabelNiveau2SolCuGeorgeTab8, TextBoxNiveau2SolCBRTab8, LabelNiveau2SolCBRTab8, RadioButtonNiveau2CBRSolTab8, RadioButtonNiveau2GeorgeSolTab8, LabelNiveau1SolK22LabTab8, LabelNiveau1SolK11LabTab8, TextBoxNiveau1SolTerrainTab8, LabelNiveau1SolTerrainTab8, RadioButtonNiveau1TerrainSolTab8, RadioButtonNiveau1LabSolTab8, TextBoxNiveau1SolK2LabTab8, LabelNiveau1SolK2LabTab8, TextBoxNiveau1SolK1LabTab8, LabelNiveau1SolK1LabTab8, NumericUpDownNiveau3SolModuleTab8, LabelNiveau3SolModuleTab8, CheckBoxNiveau3SolTab8, CheckBoxNiveau2SolTab8, CheckBoxNiveau1SolTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8, LabelNiveau2SolParametreBSotoTab8, TextBoNiveau2SolParametreBSotoTab8, TextBoxNiveau1SolK3LabTab8, LabelNiveau1SolK3LabTab8, LabelNiveau1SolK33LabTab8)

            ' DeterminerParametreSol runs only after CreerTabSol, so the soil controls it works
            ' with are already built. It gets the page name as a string and the same dataset as
            ' the asphalt and granular lookups.
            Call DeterminerParametreSol("Tab8", Donnee_logicielDataSet8)

            'Initialisation des champs utilisateurc

            Me.NumericUpDownEpaisseur8.Value = 300
            ' Soil uses the same defaults as granular: editable thickness 300 in the 0..3000 range
            ' left by the Else, with a step of 10.
            Me.NumericUpDownEpaisseur8.ReadOnly = False
            Me.NumericUpDownEpaisseur8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownEpaisseur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownPoisson8.Value = New Decimal(New Integer() {35, 0, 0, 131072})
            Me.NumericUpDownPoisson8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownPoisson8.ReadOnly = False
            Me.NumericUpDownPoisson8.DecimalPlaces = 2
            Me.NumericUpDownInterface8.Value = 1
            Me.NumericUpDownInterface8.ReadOnly = False
            Me.NumericUpDownInterface8.ForeColor = System.Drawing.Color.Black

            Me.NumericUpDownPoisson8.DecimalPlaces = 2


        End If
        ' Appel de procédure pour la couche autre couche   ---------------------------------------------------------------------------------------
        If Me.ComboBoxCouche8.Text = "Autre couche" Or Me.ComboBoxCouche8.Text = "Other layer" Then


            ' The other-layer page gets its own group boxes and its own information labels instead
            ' of the four shared comment fields used by the other materials.
            Me.GroupBoxTypeCoucheAutreTab8 = New System.Windows.Forms.GroupBox()
            Me.GroupBoxProprieteCoucheAutreTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelAVenirTab8 = New System.Windows.Forms.Label()
            Me.PictureBoxAVenirTab8 = New System.Windows.Forms.PictureBox()
            Me.RadioButtonCoucheRenforcementTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheDrainanteTab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheIsolanteTab8 = New System.Windows.Forms.RadioButton()
            Me.GroupBoxProprieteCoucheAutreTab8 = New System.Windows.Forms.GroupBox()
            ' This NumericUpDown belongs to the page being built. It is separate from
            ' NumericUpDownEpaisseur8, whose range and step this branch changes further down.
            Me.NumericUpDownEpaisseurIsolantTab8 = New System.Windows.Forms.NumericUpDown()
            Me.LabelEpaisseurIsolantTab8 = New System.Windows.Forms.Label()
            Me.TextBoxKfTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxResistanceCTab8 = New System.Windows.Forms.TextBox()
            Me.LabelKfTab8 = New System.Windows.Forms.Label()
            Me.LabelResistanceCTab8 = New System.Windows.Forms.Label()
            Me.TextBoxKuTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxModuleCTab8 = New System.Windows.Forms.TextBox()
            Me.LabelKuTab8 = New System.Windows.Forms.Label()
            Me.LabelModuleCTab8 = New System.Windows.Forms.Label()
            Me.GroupBoxInformationTab8 = New System.Windows.Forms.GroupBox()
            Me.LabelInformationLigne2Tab8 = New System.Windows.Forms.Label()
            Me.LabelInformationLigne1Tab8 = New System.Windows.Forms.Label()
            Me.ComboBoxAutreMateriauTab8 = New System.Windows.Forms.ComboBox()
            Me.LabelAutreCoucheSelectionTab8 = New System.Windows.Forms.Label()
            Me.RadioButtonMethode1Tab8 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonMethode2Tab8 = New System.Windows.Forms.RadioButton()
            Me.LabelMethodeProtectionTab8 = New System.Windows.Forms.Label()
            Me.TextBoxWTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxMasseVolumiqueTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxFineTab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxSp0Tab8 = New System.Windows.Forms.TextBox()
            Me.TextBoxKsTab8 = New System.Windows.Forms.TextBox()
            Me.LabelInformationDrenajeLigne1Tab8 = New System.Windows.Forms.Label()

            ' The label and text box for the average SR over SRref value are created along with
            ' the per-period rows below.
            Me.LabelAvgSR_SRrefTab8 = New System.Windows.Forms.Label()
            Me.TextAvgSR_SRrefTab8 = New System.Windows.Forms.TextBox()

            Me.Label_FPTab8 = New System.Windows.Forms.Label()
            Me.Label_EteTab8 = New System.Windows.Forms.Label()
            Me.Label_AutTab8 = New System.Windows.Forms.Label()
            Me.Label_TempsTab8 = New System.Windows.Forms.Label()
            Me.Label_SRrefTab8 = New System.Windows.Forms.Label()
            Me.Label_SRdefTab8 = New System.Windows.Forms.Label()
            Me.Label_GainTab8 = New System.Windows.Forms.Label()
            Me.Label_FactorS_sdrTab8 = New System.Windows.Forms.Label()
            Me.Label_FactorS_drTab8 = New System.Windows.Forms.Label()
            ' Each row below comes in three copies, suffixed FP, Ete and Aut. The time and SRref
            ' rows use NumericUpDowns, while SRdef, gain and the two FactorS rows use TextBoxes.
            Me.Text_Temps_FPTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_EteTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_AutTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_FPTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_EteTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_AutTab8 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRdef_FPTab8 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_EteTab8 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_AutTab8 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_FPTab8 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_EteTab8 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_AutTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_FPTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_EteTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_AutTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_FPTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_EteTab8 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_AutTab8 = New System.Windows.Forms.TextBox()

            ' Unlike the other three builders, CreerCoucheAutre receives no dataset, and no
            ' parameter lookup follows it.
            Call CreerCoucheAutre(Tab8, GroupBoxTypeCoucheAutreTab8, GroupBoxProprieteCoucheAutreTab8, LabelAVenirTab8, PictureBoxAVenirTab8, RadioButtonCoucheRenforcementTab8, RadioButtonCoucheDrainanteTab8, RadioButtonCoucheIsolanteTab8, GroupBoxInformationTab8, LabelInformationLigne2Tab8, LabelInformationLigne1Tab8, LabelInformationDrenajeLigne1Tab8, ComboBoxAutreMateriauTab8, LabelAutreCoucheSelectionTab8, TextBoxKfTab8, TextBoxResistanceCTab8, LabelKfTab8, LabelResistanceCTab8, TextBoxKuTab8, TextBoxModuleCTab8, LabelKuTab8, LabelModuleCTab8, NumericUpDownEpaisseurIsolantTab8, LabelEpaisseurIsolantTab8, RadioButtonMethode1Tab8, RadioButtonMethode2Tab8, LabelMethodeProtectionTab8, TextBoxWTab8, TextBoxMasseVolumiqueTab8, TextBoxFineTab8, TextBoxSp0Tab8, TextBoxKsTab8, LabelAvgSR_SRrefTab8, TextAvgSR_SRrefTab8, Label_FPTab8, Label_EteTab8, Label_AutTab8, Label_TempsTab8, Label_SRrefTab8, Label_SRdefTab8, Label_GainTab8, Label_FactorS_sdrTab8, Label_FactorS_drTab8, Text_Temps_FPTab8, Text_Temps_EteTab8, Text_Temps_AutTab8, Text_SRref_FPTab8, Text_SRref_EteTab8, Text_SRref_AutTab8, Text_SRdef_FPTab8, Text_SRdef_EteTab8, Text_SRdef_AutTab8, Text_Gain_FPTab8, Text_Gain_EteTab8, Text_Gain_AutTab8, Text_FactorS_sdr_FPTab8, Text_FactorS_sdr_EteTab8, Text_FactorS_sdr_AutTab8, Text_FactorS_dr_FPTab8, Text_FactorS_dr_EteTab8, Text_FactorS_dr_AutTab8)

            'Initialisation des champs utilisateur 

            Me.NumericUpDownEpaisseur8.Value = 0
            ' With ReadOnly set, the user can no longer type into the thickness box, but the up
            ' and down buttons still change it. The value can therefore only move along the
            ' Increment grid set below.
            Me.NumericUpDownEpaisseur8.ReadOnly = True
            Me.NumericUpDownEpaisseur8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownEpaisseur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' A step of 12.5 needs one decimal place to show values like 37.5. Over 25..100 it
            ' gives seven choices: 25, 37.5, 50, 62.5, 75, 87.5 and 100.
            Me.NumericUpDownEpaisseur8.Increment = 12.5D
            Me.NumericUpDownEpaisseur8.DecimalPlaces = 1
            ' Value was set to 0 while the range was still 0..3000 from the Else. Raising Minimum
            ' to 25 makes NumericUpDown lift Value to the new minimum, so the box ends at 25.
            Me.NumericUpDownEpaisseur8.Minimum = 25
            ' A Maximum of 100 caps the grid at 25 + 6 × 12.5 = 100. The asphalt branch later
            ' widens the range to 0..3000 again before setting its own value.
            Me.NumericUpDownEpaisseur8.Maximum = 100
            ' The Poisson box stays editable here with the 0.35 default, even though the thickness
            ' box is read-only.
            Me.NumericUpDownPoisson8.Value = New Decimal(New Integer() {35, 0, 0, 131072})
            Me.NumericUpDownPoisson8.ForeColor = System.Drawing.Color.Black
            Me.NumericUpDownPoisson8.ReadOnly = False
            Me.NumericUpDownPoisson8.DecimalPlaces = 2
            Me.NumericUpDownInterface8.Value = 1
            Me.NumericUpDownInterface8.ReadOnly = False
            Me.NumericUpDownInterface8.ForeColor = System.Drawing.Color.Black

            Me.NumericUpDownPoisson8.DecimalPlaces = 2


        End If
        ' With a material selected, both boxes end on the window colour. With no selection the
        ' Control colour set in the first If is kept.
        If ComboBoxCouche8.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur8.BackColor = System.Drawing.SystemColors.Window
            ' This overrides the white background set before the branches. The no-selection case
            ' keeps the Control colour on both boxes.
            NumericUpDownPoisson8.BackColor = System.Drawing.SystemColors.Window 'utilser pour mettre en mode actifou ecriture
        End If
    End Sub
End Class
