' Rebuilds the first layer's property tab whenever the user picks a material for layer 1, and
' resets that layer's thickness, Poisson and interface spinners to defaults for the material. The
' handler first empties the page. It then either greys out and zeroes the spinners for an empty or
' removal choice, or enables them. At most one material branch then runs, matched on French or
' English combo text: asphalt, granular and soil each create fresh control instances, hand them by
' position to a Creer builder for the page, then call a Determiner routine with the tab name and
' the dataset. The other-layer branch builds from the existing fields and hands the spinners to
' ProprieteCoucheAutre, after the shared Else has already set the thickness range and step, and a
' final pass gives enabled spinners the Window background.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' QUand l'utilisateur change de matériaux, on change les propriétés affichées et les valeurs par défaults.
    ''' </summary>
    ''' <param name="sender">objet</param>
    ''' <param name="e">les variables de l'évènement</param>
    Private Sub ComboBoxCouche1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche1.SelectedIndexChanged
        'Nettoie l'onglet
        ViderOnglet(CType(TabCouche.Controls("Tab1"), TabPage))
        ' Clears the page after ViderOnglet has run on its still-populated contents, so each
        ' builder below adds to an empty page. Both lookups find the page by its Name "Tab1"
        ' inside TabCouche; if no page has that name the cast yields Nothing and the Controls
        ' access throws.
        CType(TabCouche.Controls.Item("Tab1"), TabPage).Controls.Clear()
        'Sélectionne le 1er onglet
        TabCouche.SelectTab(0)
        'Enable les champs de la couche
        NumericUpDownPoisson1.Enabled = True
        ' An index of -1 means nothing is selected, and the two literals are the French and
        ' English removal items. Or evaluates all three tests, which is harmless here because each
        ' one only reads a property.
        If ComboBoxCouche1.SelectedIndex = -1 Or ComboBoxCouche1.Text = "(supprimer)" Or ComboBoxCouche1.Text = "(remove)" Then
            ' When the removal item was selected, this assignment changes the index and raises
            ' SelectedIndexChanged again, so the handler re-enters and takes this same branch. On
            ' that nested pass the index is already -1, so nothing changes and no third call
            ' follows. Both passes still run the rest of the handler.
            ComboBoxCouche1.SelectedIndex = -1
            ' A removed layer gets both spinners disabled. The Poisson spinner was enabled just
            ' above, so this branch and the Else each set its state explicitly.
            NumericUpDownEpaisseur1.Enabled = False
            NumericUpDownPoisson1.Enabled = False
            ' Assigning 0 requires Minimum ≤ 0 on this control, or the assignment throws.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur1.Minimum = 0
            NumericUpDownEpaisseur1.Value = 0
            NumericUpDownEpaisseur1.BackColor = SystemColors.Control
            ' Grey text on a grey field hides the zero written below. This only holds while
            ' BackColor stays Control, which the lines at the end of the handler leave as it is.
            NumericUpDownEpaisseur1.ForeColor = SystemColors.Control
            ' Assigning 0 needs the Poisson spinner's Minimum to be at most 0. Unlike the
            ' thickness spinner above, this handler never sets that Minimum itself.
            NumericUpDownPoisson1.Value = 0
            NumericUpDownPoisson1.BackColor = SystemColors.Control
            ' Same grey-on-grey pairing as the thickness field, so both fields of a removed layer
            ' read as blank.
            NumericUpDownPoisson1.ForeColor = SystemColors.Control
        Else
            ' Any real choice re-enables both spinners, which also undoes an earlier removal,
            ' since Enabled is recomputed on every selection.
            NumericUpDownEpaisseur1.Enabled = True
            NumericUpDownPoisson1.Enabled = True
            NumericUpDownEpaisseur1.BackColor = Color.White
            ' White text on a white field hides the old value until a branch sets ForeColor to
            ' Black. Only the asphalt, granular and soil branches do that in this handler; after
            ' an other-layer choice the text colour is whatever ProprieteCoucheAutre leaves.
            NumericUpDownEpaisseur1.ForeColor = Color.White
            NumericUpDownPoisson1.BackColor = Color.White
            NumericUpDownPoisson1.ForeColor = Color.White
        End If
        'Si je suis un enrobé
        If ComboBoxCouche1.Text = "Enrobé bitumineux" Or ComboBoxCouche1.Text = "Asphalt mixture" Then
            'Mise à jour de la boite de commande dynamique
            GroupBoxPropriétéTab1 = New GroupBox()
            ' Every asphalt control is a new instance assigned to the form's fields. A reference
            ' taken before this selection therefore points to an object that Controls.Clear has
            ' already taken off the page; the page only holds what CreerTabEnrobe adds from these
            ' new objects.
            LabelTypeEnrobéTab1 = New Label()
            ComboBoxEnrobéTab1 = New ComboBox()
            LabelTypeBitumeTab1 = New Label()
            ComboBoxBitumeTab1 = New ComboBox()
            GroupBoxProprieteMecaniqueEnrobeTab1 = New GroupBox()
            LabelNiveau2NomEnrobeTab1 = New Label()
            ComboBoxNiveau2NomEnrobeTab1 = New ComboBox()
            Label2Niveau3Tab1 = New Label()
            Label1Niveau3Tab1 = New Label()
            TextBoxNiveau2EoHSTab1 = New TextBox()
            TextBoxNiveau2EinfHSTab1 = New TextBox()
            TextBoxNiveau2DeltaHSTab1 = New TextBox()
            TextBoxNiveau2kHSTab1 = New TextBox()
            LabelNiveau2InifiniHSTab1 = New Label()
            TextBoxNiveau2hHSTab1 = New TextBox()
            LabelNiveau2EHSTab1 = New Label()
            TextBoxNiveau2TauHSTab1 = New TextBox()
            TextBoxNiveau2Coeffa2HSTab1 = New TextBox()
            TextBoxNiveau2Coeffa1HSTab1 = New TextBox()
            LabelNiveau2Chiffre2HSTab1 = New Label()
            LabelNiveau2LettreA2HSTab1 = New Label()
            LabelNiveau2Chiffre1HSTab1 = New Label()
            LabelNiveau2LettreA1HSTab1 = New Label()
            LabelNiveau2oHSTab1 = New Label()
            LabelNiveau2TauHSTab1 = New Label()
            LabelNiveau2hHSTab1 = New Label()
            LabelNiveau2kHSTab1 = New Label()
            LabelNiveau2DeltaHSTab1 = New Label()
            LabelNiveau2EoHSTab1 = New Label()
            TextBoxNiveau1EoHSTab1 = New TextBox()
            TextBoxNiveau1EinfHSTab1 = New TextBox()
            TextBoxNiveau1DeltaHSTab1 = New TextBox()
            TextBoxNiveau1kHSTab1 = New TextBox()
            LabelNiveau1InifiniHSTab1 = New Label()
            TextBoxNiveau1hHSTab1 = New TextBox()
            LabelNiveau1EHSTab1 = New Label()
            TextBoxNiveau1TauHSTab1 = New TextBox()
            TextBoxNiveau1Coeffa2HSTab1 = New TextBox()
            TextBoxNiveau1Coeffa1HSTab1 = New TextBox()
            LabelNiveau1Chiffre2HSTab1 = New Label()
            LabelNiveau1LettreA2HSTab1 = New Label()
            LabelNiveau1Chiffre1HSTab1 = New Label()
            LabelNiveau1LettreA1HSTab1 = New Label()
            LabelNiveau1oHSTab1 = New Label()
            LabelNiveau1TauHSTab1 = New Label()
            LabelNiveau1hHSTab1 = New Label()
            LabelNiveau1kHSTab1 = New Label()
            LabelNiveau1DeltaHSTab1 = New Label()
            LabelNiveau1EoHSTab1 = New Label()
            TextBoxNiveau2Coeffa2Tab1 = New TextBox()
            TextBoxNiveau1Coeffa2Tab1 = New TextBox()
            TextBoxNiveau2Coeffa1Tab1 = New TextBox()
            TextBoxNiveau1Coeffa1Tab1 = New TextBox()
            TextBoxNiveau2GammaTab1 = New TextBox()
            TextBoxNiveau2BetaTab1 = New TextBox()
            TextBoxNiveau1GammaTab1 = New TextBox()
            TextBoxNiveau2AlphaTab1 = New TextBox()
            TextBoxNiveau1BetaTab1 = New TextBox()
            TextBoxNiveau2DeltaTab1 = New TextBox()
            TextBoxNiveau1AlphaTab1 = New TextBox()
            LabelNiveau2Chiffre2Tab1 = New Label()
            TextBoxNiveau1DeltaTab1 = New TextBox()
            LabelNiveau2LettreA2Tab1 = New Label()
            LabelNiveau1Chiffre2Tab1 = New Label()
            LabelNiveau2Chiffre1Tab1 = New Label()
            LabelNiveau1LettreA2Tab1 = New Label()
            LabelNiveau2LettreATab1 = New Label()
            LabelNiveau1Chiffre1Tab1 = New Label()
            LabelNiveau2GammaTab1 = New Label()
            LabelNiveau1LettreATab1 = New Label()
            LabelNiveau2BetaTab1 = New Label()
            LabelNiveau1GammaTab1 = New Label()
            LabelNiveau2AlphaTab1 = New Label()
            LabelNiveau1BetaTab1 = New Label()
            LabelNiveau2DeltaTab1 = New Label()
            LabelNiveau1AlphaTab1 = New Label()
            RadioButtonNiveau2HSTab1 = New RadioButton()
            LabelNiveau1DeltaTab1 = New Label()
            RadioButtonNiveau2WitTab1 = New RadioButton()
            RadioButtonNiveau1HSTab1 = New RadioButton()
            RadioButtonNiveau1WitTab1 = New RadioButton()
            CheckBoxNiveau3Tab1 = New CheckBox()
            CheckBoxNiveau2Tab1 = New CheckBox()
            CheckBoxNiveau1Tab1 = New CheckBox()
            CheckBoxPoissonTab1 = New CheckBox()
            GroupBoxCommentaireTab1 = New GroupBox()
            LabelInfoMateriauFixeTab1 = New Label()
            LabelInfoMateriauTab1 = New Label()
            LabelWarningNumericTab1 = New Label()

            ' Arguments are positional and most share the types Label and TextBox. Swapping two of
            ' the same type still compiles but puts a control in the wrong slot, so the order must
            ' match the builder's parameter list exactly. The dataset passed last is the same one
            ' the next call reads.
            CreerTabEnrobe(Tab1, GroupBoxPropriétéTab1, LabelTypeEnrobéTab1, ComboBoxEnrobéTab1, LabelTypeBitumeTab1, ComboBoxBitumeTab1, GroupBoxProprieteMecaniqueEnrobeTab1, LabelNiveau2NomEnrobeTab1, ComboBoxNiveau2NomEnrobeTab1, Label2Niveau3Tab1, Label1Niveau3Tab1, TextBoxNiveau2EoHSTab1, TextBoxNiveau2EinfHSTab1, TextBoxNiveau2DeltaHSTab1, TextBoxNiveau2kHSTab1, LabelNiveau2InifiniHSTab1, TextBoxNiveau2hHSTab1, LabelNiveau2EHSTab1, TextBoxNiveau2TauHSTab1, TextBoxNiveau2Coeffa2HSTab1, TextBoxNiveau2Coeffa1HSTab1, LabelNiveau2Chiffre2HSTab1, LabelNiveau2LettreA2HSTab1, LabelNiveau2Chiffre1HSTab1, LabelNiveau2LettreA1HSTab1, LabelNiveau2oHSTab1, LabelNiveau2TauHSTab1, LabelNiveau2hHSTab1, LabelNiveau2kHSTab1, LabelNiveau2DeltaHSTab1, LabelNiveau2EoHSTab1, TextBoxNiveau1EoHSTab1, TextBoxNiveau1EinfHSTab1, TextBoxNiveau1DeltaHSTab1, TextBoxNiveau1kHSTab1, LabelNiveau1InifiniHSTab1, TextBoxNiveau1hHSTab1, LabelNiveau1EHSTab1, TextBoxNiveau1TauHSTab1, TextBoxNiveau1Coeffa2HSTab1, TextBoxNiveau1Coeffa1HSTab1, LabelNiveau1Chiffre2HSTab1, LabelNiveau1LettreA2HSTab1, LabelNiveau1Chiffre1HSTab1, LabelNiveau1LettreA1HSTab1, LabelNiveau1oHSTab1, LabelNiveau1TauHSTab1, LabelNiveau1hHSTab1, LabelNiveau1kHSTab1, LabelNiveau1DeltaHSTab1, LabelNiveau1EoHSTab1, TextBoxNiveau2Coeffa2Tab1, TextBoxNiveau1Coeffa2Tab1, TextBoxNiveau2Coeffa1Tab1, TextBoxNiveau1Coeffa1Tab1, TextBoxNiveau2GammaTab1, TextBoxNiveau2BetaTab1, TextBoxNiveau1GammaTab1, TextBoxNiveau2AlphaTab1, TextBoxNiveau1BetaTab1, TextBoxNiveau2DeltaTab1, TextBoxNiveau1AlphaTab1, LabelNiveau2Chiffre2Tab1, TextBoxNiveau1DeltaTab1, LabelNiveau2LettreA2Tab1, LabelNiveau1Chiffre2Tab1, LabelNiveau2Chiffre1Tab1, LabelNiveau1LettreA2Tab1, LabelNiveau2LettreATab1, LabelNiveau1Chiffre1Tab1, LabelNiveau2GammaTab1, LabelNiveau1LettreATab1, LabelNiveau2BetaTab1, LabelNiveau1GammaTab1, LabelNiveau2AlphaTab1, LabelNiveau1BetaTab1, LabelNiveau2DeltaTab1, LabelNiveau1AlphaTab1, RadioButtonNiveau2HSTab1, LabelNiveau1DeltaTab1, RadioButtonNiveau2WitTab1, RadioButtonNiveau1HSTab1, RadioButtonNiveau1WitTab1, CheckBoxNiveau3Tab1, CheckBoxNiveau2Tab1, CheckBoxNiveau1Tab1, CheckBoxPoissonTab1, GroupBoxCommentaireTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, BD_renriLioDataSet1)

            ' Runs only after the page has been rebuilt, and names the tab by the string "Tab1"
            ' rather than passing the page object.
            DeterminerParametretypeEnrobeEtGrade("Tab1", BD_renriLioDataSet1)

            'Mise à jour de l'épaisseur par defaut
            NumericUpDownEpaisseur1.Value = 60
            ' An asphalt choice skips the Else below that sets thickness Minimum 0 and Maximum
            ' 3000, so the 60 written above must fit the range left by the previous selection or
            ' the assignment throws. Black text and an editable field make the value visible again
            ' after the white ForeColor set earlier.
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            ' Resets the font to 8.25 point regular whatever the previous selection left. The
            ' granular branch does the same; the soil branch does not.
            NumericUpDownEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            'Mise à jour du Poisson par defaut
            NumericUpDownPoisson1.Value = 0.35D
            ' Black restores the Poisson value hidden by the white ForeColor set at the start of
            ' this pass.
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            ' DecimalPlaces changes only the display, not the stored 0.35. With 0 places the same
            ' value would show as 0.
            NumericUpDownPoisson1.DecimalPlaces = 2
            'Ajout insertion par défaut
            NumericUpDownInterface1.Value = 1
            ' Each material branch sets the interface spinner to 1 and makes it editable. The
            ' removal branch never touches it, so after a removal it keeps its last value.
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            'Mise à jour de la variation de l'épaisseur
            NumericUpDownPoisson1.DecimalPlaces = 2
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            NumericUpDownPoisson1.BackColor = SystemColors.Window
            'Mise à jour du pas d'incrémentation lorsque l'on change avec les flèches 
            NumericUpDownEpaisseur1.Increment = 5
            'Check les poisson stationnaires
            CheckBoxPoissonTab1.Checked = True
            'Sinon
        Else
            'Mise à jour du pas d'incrémentation lorsque l'on change avec les flèches à 10 ( pour les Matériaux, sols et traitement)
            NumericUpDownEpaisseur1.Increment = 10
            ' Zero decimals keeps thickness in whole units; with Increment 10, one arrow press
            ' from 300 gives 310. This Else runs for removal, granular, soil and other-layer
            ' choices, and before the other-layer branch, so ProprieteCoucheAutre sees these
            ' settings and can replace them.
            NumericUpDownEpaisseur1.DecimalPlaces = 0
            ' Covers the removal path as well, which already set the same Minimum before writing
            ' its 0.
            NumericUpDownEpaisseur1.Minimum = 0
            ' This 3000 ceiling lets the granular and soil defaults of 300 be assigned without an
            ' out-of-range exception.
            NumericUpDownEpaisseur1.Maximum = 3000
        End If
        'Si je suis un granulaire
        If ComboBoxCouche1.Text = "Matériaux granulaire" Or ComboBoxCouche1.Text = "Granular material" Then
            'Mise à jour de la boite de commande
            GroupBoxCommentaireTab1 = New GroupBox()
            ' The granular path creates its own comment group and info labels, because the asphalt
            ' block that also creates them did not run.
            LabelInfoMateriauFixeTab1 = New Label()
            LabelInfoMateriauTab1 = New Label()
            LabelWarningNumericTab1 = New Label()

            ' As in the asphalt branch, each control is a fresh instance; the earlier ones left
            ' the page at Controls.Clear.
            GroupBoxProprieteMecaniqueGranulaireTab1 = New GroupBox()
            LabelNiveau2GranulaireDonneeTab1 = New Label()
            ComboBoxNiveau2GranulaireDonneeTab1 = New ComboBox()
            LabelNiveau1GranulaireK33DonneeTab1 = New Label()
            LabelNiveau1GranulaireK3DonneeTab1 = New Label()
            LabelNiveau1GranulaireK22DonneeTab1 = New Label()
            LabelNiveau1GranulaireK2DonneeTab1 = New Label()
            LabelNiveau1GranulaireK11DonneeTab1 = New Label()
            LabelNiveau1GranulaireK1DonneeTab1 = New Label()
            LabelNiveau1GranulaireK33LabTab1 = New Label()
            LabelNiveau1GranulaireK3LabTab1 = New Label()
            LabelNiveau1GranulaireK22LabTab1 = New Label()
            LabelNiveau1GranulaireK2LabTab1 = New Label()
            NumericUpDownNiveau3GranulaireTab1 = New NumericUpDown()
            LabelNiveau3GranulaireModuleTab1 = New Label()
            TextBoxNiveau2GranulaireCBRTab1 = New TextBox()
            LabelNiveau2GranulaireCBRTab1 = New Label()
            TextBoxNiveau2GranulaireDensiteSecheTab1 = New TextBox()
            TextBoxNiveau2GranulaireDensiteTab1 = New TextBox()
            TextBoxNiveau2GranulaireCuTab1 = New TextBox()
            TextBoxNiveau2GranulaireFineTab1 = New TextBox()
            TextBoxNiveau2GranulaireDensiteGrainTab1 = New TextBox()
            TextBoxNiveau2GranulaireWTab1 = New TextBox()
            TextBoxNiveau2GranulaireWoptTab1 = New TextBox()
            TextBoxNiveau2GranulaireSatTab1 = New TextBox()
            LabelNiveau2GranulaireWTab1 = New Label()
            LabelNiveau2GranulaireDensite4Tab1 = New Label()
            LabelNiveau2GranulaireDensite1Tab1 = New Label()
            LabelNiveau2GranulaireWoptTab1 = New Label()
            LabelNiveau2GranulaireSatTab1 = New Label()
            LabelNiveau2GranulaireDensite7Tab1 = New Label()
            LabelNiveau2GranulaireFineTab1 = New Label()
            LabelNiveau2GranulaireCuTab1 = New Label()
            RadioButtonNiveau2CBRGranulaireTab1 = New RadioButton()
            RadioButtonNiveau2MellizoGranulaireTab1 = New RadioButton()
            TextBoxNiveau1GranulaireK3DonneeTab1 = New TextBox()
            TextBoxNiveau1GranulaireK2DonneeTab1 = New TextBox()
            TextBoxNiveau1GranulaireK1DonneeTab1 = New TextBox()
            ComboBoxNiveau1GranulaireTab1 = New ComboBox()
            RadioButtonNiveau1DonneeGranulaireTab1 = New RadioButton()
            RadioButtonNiveau1LabGranulaireTab1 = New RadioButton()
            TextBoxNiveau1GranulaireK3LabTab1 = New TextBox()
            TextBoxNiveau1GranulaireK2LabTab1 = New TextBox()
            TextBoxNiveau1GranulaireK1LabTab1 = New TextBox()
            LabelNiveau1GranulaireK11LabTab1 = New Label()
            CheckBoxNiveau3GranulaireTab1 = New CheckBox()
            CheckBoxNiveau2GranulaireTab1 = New CheckBox()
            CheckBoxNiveau1GranulaireTab1 = New CheckBox()
            LabelNiveau1GranulaireK1LabTab1 = New Label()
            'Mise à jour des propriétés du matériaux
            GroupBoxPropriétéGranulaireTab1 = New GroupBox()
            ComboBoxGranulaireTab1 = New ComboBox()
            LabelTypeGranulaireTab1 = New Label()

            'Label et texte box ajout exo
            TextBoxNiveau2GranulaireAbsTab1 = New TextBox()
            ' This pair is created last and also goes last in the CreerTabGranulaire argument
            ' list, after the three info labels.
            LabelNiveau2GranulaireAbsTab1 = New Label()

            ' The argument order here is not the creation order. It runs: the property, mechanical
            ' and comment groups; the type combo and its label; all labels; the two combos; the
            ' text boxes; the level-3 spinner; the check boxes as 1, 2, 3; the radio buttons; the
            ' info labels; then the Abs pair. Many arguments share a type, so a misplaced one
            ' still compiles.
            CreerTabGranulaire(Tab1, GroupBoxPropriétéGranulaireTab1, GroupBoxProprieteMecaniqueGranulaireTab1, GroupBoxCommentaireTab1, ComboBoxGranulaireTab1, LabelTypeGranulaireTab1, LabelNiveau2GranulaireDonneeTab1, LabelNiveau1GranulaireK33DonneeTab1, LabelNiveau1GranulaireK3DonneeTab1, LabelNiveau1GranulaireK22DonneeTab1, LabelNiveau1GranulaireK2DonneeTab1, LabelNiveau1GranulaireK11DonneeTab1, LabelNiveau1GranulaireK1DonneeTab1, LabelNiveau1GranulaireK33LabTab1, LabelNiveau1GranulaireK3LabTab1, LabelNiveau1GranulaireK22LabTab1, LabelNiveau1GranulaireK2LabTab1, LabelNiveau3GranulaireModuleTab1, LabelNiveau2GranulaireCBRTab1, LabelNiveau2GranulaireWTab1, LabelNiveau2GranulaireDensite4Tab1, LabelNiveau2GranulaireDensite1Tab1, LabelNiveau2GranulaireWoptTab1, LabelNiveau2GranulaireSatTab1, LabelNiveau2GranulaireDensite7Tab1, LabelNiveau2GranulaireFineTab1, LabelNiveau2GranulaireCuTab1, LabelNiveau1GranulaireK11LabTab1, LabelNiveau1GranulaireK1LabTab1, ComboBoxNiveau2GranulaireDonneeTab1, ComboBoxNiveau1GranulaireTab1, TextBoxNiveau2GranulaireCBRTab1, TextBoxNiveau2GranulaireDensiteSecheTab1, TextBoxNiveau2GranulaireDensiteTab1, TextBoxNiveau2GranulaireCuTab1, TextBoxNiveau2GranulaireFineTab1, TextBoxNiveau2GranulaireDensiteGrainTab1, TextBoxNiveau2GranulaireWTab1, TextBoxNiveau2GranulaireWoptTab1, TextBoxNiveau2GranulaireSatTab1, TextBoxNiveau1GranulaireK3DonneeTab1, TextBoxNiveau1GranulaireK2DonneeTab1, TextBoxNiveau1GranulaireK1DonneeTab1, TextBoxNiveau1GranulaireK3LabTab1, TextBoxNiveau1GranulaireK2LabTab1, TextBoxNiveau1GranulaireK1LabTab1, NumericUpDownNiveau3GranulaireTab1, CheckBoxNiveau1GranulaireTab1, CheckBoxNiveau2GranulaireTab1, CheckBoxNiveau3GranulaireTab1, RadioButtonNiveau2CBRGranulaireTab1, RadioButtonNiveau2MellizoGranulaireTab1, RadioButtonNiveau1DonneeGranulaireTab1, RadioButtonNiveau1LabGranulaireTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, TextBoxNiveau2GranulaireAbsTab1, LabelNiveau2GranulaireAbsTab1)

            'Mise à jour des propriétés du granulaires
            DeterminerParametreMateriauGranulaire("Tab1", BD_renriLioDataSet1)

            'Mise à jour de l'épaisseur par defaut
            NumericUpDownEpaisseur1.Value = 300
            ' The default of 300 lies inside the 0 to 3000 range set by the Else above. This
            ' branch sets no Increment, so the step of 10 from that Else stays.
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            NumericUpDownEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            'Mise à jour du Poisson par defaut
            NumericUpDownPoisson1.Value = 0.35D
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            ' DecimalPlaces set after Value is fine, because it only changes how the stored 0.35
            ' is shown.
            NumericUpDownPoisson1.DecimalPlaces = 2
            'Ajout insertion par défaut
            NumericUpDownInterface1.Value = 1
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            'Mise à jour de la variation de l'épaisseur
            NumericUpDownPoisson1.DecimalPlaces = 2
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            NumericUpDownPoisson1.BackColor = SystemColors.Window
        End If
        'Si je suis un sol
        If ComboBoxCouche1.Text = "Sol" Or ComboBoxCouche1.Text = "Soil" Then
            'Mise à jour de la boite de commande
            GroupBoxCommentaireTab1 = New GroupBox()
            ' The comment group and info labels must exist before CreerTabSol, which receives
            ' them; the asphalt block that also creates them did not run.
            LabelInfoMateriauFixeTab1 = New Label()
            LabelInfoMateriauTab1 = New Label()
            LabelWarningNumericTab1 = New Label()

            ' Fresh instances again: the soil page holds only what CreerTabSol adds from these
            ' objects.
            GroupBoxProprieteMecaniqueSolTab1 = New GroupBox()
            LabelNiveau2SolGeorgeTab1 = New Label()
            ComboBoxNiveau2SolGeorgeTab1 = New ComboBox()
            LabelNiveau1SolTerrainDonneeTab1 = New Label()
            ComboBoxNiveau1SolTerrainDonneeTab1 = New ComboBox()
            LabelNiveau1SolLabTab1 = New Label()
            ComboBoxNiveau1SolLabTab1 = New ComboBox()
            ButtonNiveau2SolbSotoTab1 = New Button()
            LabelNiveau2SolbSotoTab1 = New Label()
            TextBoxNiveau2SolModuleSotoTab1 = New TextBox()
            TextBoxNiveau2SolSatSotoTab1 = New TextBox()
            LabelNiveau2SolSatSotoTab1 = New Label()
            TextBoxNiveau2SolFineSotoTab1 = New TextBox()
            LabelNiveau2SolFineSotoTab1 = New Label()
            LabelNiveau2SolModuleSotoTab1 = New Label()
            RadioButtonNiveau2SotoSolTab1 = New RadioButton()
            TextBoxNiveau2SolRhodGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolRhodmaxGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolCuGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolFineGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolWGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolWoptGeorgeTab1 = New TextBox()
            TextBoxNiveau2SolILGeorgeTab1 = New TextBox()
            LabelNiveau2SolWGeorgeTab1 = New Label()
            LabelNiveau2SolRhodGeorgeTab1 = New Label()
            LabelNiveau2SolRhodmaxGeorgeTab1 = New Label()
            LabelNiveau2SolWoptGeorgeTab1 = New Label()
            LabelNiveau2SolILGeorgeTab1 = New Label()
            LabelNiveau2SolFineGeorgeTab1 = New Label()
            LabelNiveau2SolCuGeorgeTab1 = New Label()
            TextBoxNiveau2SolCBRTab1 = New TextBox()
            LabelNiveau2SolCBRTab1 = New Label()
            RadioButtonNiveau2CBRSolTab1 = New RadioButton()
            RadioButtonNiveau2GeorgeSolTab1 = New RadioButton()
            LabelNiveau1SolK22LabTab1 = New Label()
            LabelNiveau1SolK11LabTab1 = New Label()
            TextBoxNiveau1SolTerrainTab1 = New TextBox()
            LabelNiveau1SolTerrainTab1 = New Label()
            RadioButtonNiveau1TerrainSolTab1 = New RadioButton()
            RadioButtonNiveau1LabSolTab1 = New RadioButton()
            TextBoxNiveau1SolK2LabTab1 = New TextBox()
            LabelNiveau1SolK2LabTab1 = New Label()
            TextBoxNiveau1SolK1LabTab1 = New TextBox()
            LabelNiveau1SolK1LabTab1 = New Label()
            NumericUpDownNiveau3SolModuleTab1 = New NumericUpDown()
            LabelNiveau3SolModuleTab1 = New Label()
            CheckBoxNiveau3SolTab1 = New CheckBox()
            CheckBoxNiveau2SolTab1 = New CheckBox()
            CheckBoxNiveau1SolTab1 = New CheckBox()
            GroupBoxPropriétéSolTab1 = New GroupBox()
            ComboBoxSolTab1 = New ComboBox()
            LabelTypeSolTab1 = New Label()

            'Déclaration des nouvelle LABEL et Textbox
            LabelNiveau2SolParametreBSotoTab1 = New Label()
            ' This label and text box, together with the K3 group below, form the last five
            ' arguments of CreerTabSol, after the three info labels.
            TextBoNiveau2SolParametreBSotoTab1 = New TextBox()
            TextBoxNiveau1SolK3LabTab1 = New TextBox()
            LabelNiveau1SolK3LabTab1 = New Label()
            LabelNiveau1SolK33LabTab1 = New Label()

            ' Unlike CreerTabGranulaire, this builder takes the comment group before the
            ' mechanical and property groups. The arguments are positional, so their order must
            ' match CreerTabSol's parameters exactly.
            CreerTabSol(Tab1, GroupBoxCommentaireTab1, GroupBoxProprieteMecaniqueSolTab1, GroupBoxPropriétéSolTab1, ComboBoxSolTab1, LabelTypeSolTab1, LabelNiveau2SolGeorgeTab1, ComboBoxNiveau2SolGeorgeTab1, LabelNiveau1SolTerrainDonneeTab1, ComboBoxNiveau1SolTerrainDonneeTab1, LabelNiveau1SolLabTab1, ComboBoxNiveau1SolLabTab1, ButtonNiveau2SolbSotoTab1, LabelNiveau2SolbSotoTab1, TextBoxNiveau2SolModuleSotoTab1, TextBoxNiveau2SolSatSotoTab1, LabelNiveau2SolSatSotoTab1, TextBoxNiveau2SolFineSotoTab1, LabelNiveau2SolFineSotoTab1, LabelNiveau2SolModuleSotoTab1, RadioButtonNiveau2SotoSolTab1, TextBoxNiveau2SolRhodGeorgeTab1, TextBoxNiveau2SolRhodmaxGeorgeTab1, TextBoxNiveau2SolCuGeorgeTab1, TextBoxNiveau2SolFineGeorgeTab1, TextBoxNiveau2SolWGeorgeTab1, TextBoxNiveau2SolWoptGeorgeTab1, TextBoxNiveau2SolILGeorgeTab1, LabelNiveau2SolWGeorgeTab1, LabelNiveau2SolRhodGeorgeTab1, LabelNiveau2SolRhodmaxGeorgeTab1, LabelNiveau2SolWoptGeorgeTab1, LabelNiveau2SolILGeorgeTab1, LabelNiveau2SolFineGeorgeTab1, LabelNiveau2SolCuGeorgeTab1, TextBoxNiveau2SolCBRTab1, LabelNiveau2SolCBRTab1, RadioButtonNiveau2CBRSolTab1, RadioButtonNiveau2GeorgeSolTab1, LabelNiveau1SolK22LabTab1, LabelNiveau1SolK11LabTab1, TextBoxNiveau1SolTerrainTab1, LabelNiveau1SolTerrainTab1, RadioButtonNiveau1TerrainSolTab1, RadioButtonNiveau1LabSolTab1, TextBoxNiveau1SolK2LabTab1, LabelNiveau1SolK2LabTab1, TextBoxNiveau1SolK1LabTab1, LabelNiveau1SolK1LabTab1, NumericUpDownNiveau3SolModuleTab1, LabelNiveau3SolModuleTab1, CheckBoxNiveau3SolTab1, CheckBoxNiveau2SolTab1, CheckBoxNiveau1SolTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, LabelNiveau2SolParametreBSotoTab1, TextBoNiveau2SolParametreBSotoTab1, TextBoxNiveau1SolK3LabTab1, LabelNiveau1SolK3LabTab1, LabelNiveau1SolK33LabTab1)

            'Mise à jour des propriétés du sol
            DeterminerParametreSol("Tab1", BD_renriLioDataSet1)
            'Mise à jour de l'épaisseur par defaut
            NumericUpDownEpaisseur1.Value = 300
            ' The default of 300 fits the 0 to 3000 range from the Else above. Soil sets no Font
            ' and no BackColor here: the font stays as the previous choice left it, and the Window
            ' background comes from the final block.
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            'Mise à jour du Poisson par defaut
            NumericUpDownPoisson1.Value = 0.35D
            ' Black restores the Poisson text hidden by the white ForeColor set at the start of
            ' the pass.
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            NumericUpDownPoisson1.DecimalPlaces = 2
            'Ajout insertion par défaut
            NumericUpDownInterface1.Value = 1
            ' Interface default 1, the same as in the asphalt and granular branches.
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            'Mise à jour de la variation de l'épaisseur
            NumericUpDownPoisson1.DecimalPlaces = 2
        End If
        ' This check comes after the Else above, so the thickness increment, decimals and 0 to
        ' 3000 range are already in place when ProprieteCoucheAutre runs.
        If ComboBoxCouche1.Text = "Autre Couche" Or ComboBoxCouche1.Text = "Other layer" Then
            ' No New here: the builder receives whatever instances the Tab1 fields currently hold,
            ' rather than freshly created controls as in the three branches above.
            CreerTabAutre(Tab1, GroupBoxTypeCoucheAutreTab1, GroupBoxProprieteCoucheAutreTab1, LabelAVenirTab1, PictureBoxAVenirTab1, RadioButtonCoucheRenforcementTab1, RadioButtonCoucheDrainanteTab1, RadioButtonCoucheIsolanteTab1, GroupBoxInformationTab1, LabelInformationLigne2Tab1, LabelInformationLigne1Tab1, LabelInformationDrenajeLigne1Tab1, ComboBoxAutreMateriauTab1, LabelAutreCoucheSelectionTab1, TextBoxKfTab1, TextBoxResistanceCTab1, LabelKfTab1, LabelResistanceCTab1, TextBoxKuTab1, TextBoxModuleCTab1, LabelKuTab1, LabelModuleCTab1, NumericUpDownEpaisseurIsolantTab1, LabelEpaisseurIsolantTab1, RadioButtonMethode1Tab1, RadioButtonMethode2Tab1, LabelMethodeProtectionTab1, TextBoxWTab1, TextBoxMasseVolumiqueTab1, TextBoxFineTab1, TextBoxSp0Tab1, TextBoxKsTab1, LabelAvgSR_SRrefTab1, TextAvgSR_SRrefTab1, Label_FPTab1, Label_EteTab1, Label_AutTab1, Label_TempsTab1, Label_SRrefTab1, Label_SRdefTab1, Label_GainTab1, Label_FactorS_sdrTab1, Label_FactorS_drTab1, Text_Temps_FPTab1, Text_Temps_EteTab1, Text_Temps_AutTab1, Text_SRref_FPTab1, Text_SRref_EteTab1, Text_SRref_AutTab1, Text_SRdef_FPTab1, Text_SRdef_EteTab1, Text_SRdef_AutTab1, Text_Gain_FPTab1, Text_Gain_EteTab1, Text_Gain_AutTab1, Text_FactorS_sdr_FPTab1, Text_FactorS_sdr_EteTab1, Text_FactorS_sdr_AutTab1, Text_FactorS_dr_FPTab1, Text_FactorS_dr_EteTab1, Text_FactorS_dr_AutTab1)
            ' All three spinners are handed over, so the defaults for this layer type come from
            ' that routine rather than from inline values. Their ForeColor is still white from the
            ' Else near the top unless that routine changes it.
            ProprieteCoucheAutre(NumericUpDownEpaisseur1, NumericUpDownPoisson1, NumericUpDownInterface1)
        End If
        ' This runs after every selection except removal, so the final background is Window for
        ' an enabled layer. The Control grey set in the removal branch survives to the end of the
        ' handler.
        If NumericUpDownEpaisseur1.Enabled Then
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            ' The Poisson spinner follows the thickness spinner's Enabled flag rather than its
            ' own. Both flags are set together near the top, so they always agree. For example, an
            ' asphalt choice goes White, then Window in its branch, then Window again here.
            NumericUpDownPoisson1.BackColor = SystemColors.Window
        End If
    End Sub

End Class
