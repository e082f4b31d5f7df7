' Reacts to a new choice in the tenth layer's material combo box. It works on state held at form
' level: the Tab10 page, the many Tab10 control fields, BD_renriLioDataSet10, and three shared
' numeric boxes for thickness, Poisson ratio and interface. Control runs one way. The page is
' emptied, the thickness and Poisson boxes are switched on or off, and then at most one material
' branch runs, since a single Text is compared against eight distinct French and English labels.
' The asphalt, granular and soil branches keep one order: assign new control instances to fields,
' pass them to a Creer builder, call a Determiner loader with the key "Tab10", then write
' defaults. A final step sets the background colour from the thickness box's Enabled state.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the tenth layer's tab each time its material changes. Each branch creates its own
    ''' panel controls, builds the panel, loads that material's data from BD_renriLioDataSet10, then
    ''' sets default thickness, Poisson ratio and interface.
    ''' </summary>
    Private Sub ComboBoxCouche10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche10.SelectedIndexChanged

        ' The page is looked up by its Name key "Tab10". If no child of TabCouche carried that
        ' name, the lookup would give Nothing and the next statement would throw. The page's Name
        ' must therefore stay in step with the "Tab10" strings passed to the loaders below.
        ' ViderOnglet runs first, while the previous material's controls are still on the page.
        ViderOnglet(CType(TabCouche.Controls("Tab10"), TabPage))
        ' Clearing the collection is what gives every branch below an empty page; without it,
        ' controls from the previous material would remain on the tab.
        CType(TabCouche.Controls("Tab10"), TabPage).Controls.Clear()
        ' SelectTab takes a zero-based index, so 9 brings the tenth page to the front, whichever
        ' material was chosen, removal included.
        TabCouche.SelectTab(9)

        ' Poisson is switched on up front, and only the removal branch turns it back off, so every
        ' other path leaves it enabled.
        NumericUpDownPoisson10.Enabled = True
        ' Or evaluates all three tests. SelectedIndex -1 covers an emptied selection, including
        ' the nested call caused by the next statement. The two strings are the French and English
        ' labels of the removal item.
        If ComboBoxCouche10.SelectedIndex = -1 Or ComboBoxCouche10.Text = "(supprimer)" Or ComboBoxCouche10.Text = "(remove)" Then
            ' Moving the index from the removal item to -1 raises SelectedIndexChanged again, so
            ' this handler runs once more, nested. In that call the index is already -1, assigning
            ' it again changes nothing and raises no event, so the recursion stops at one level
            ' and the nested call repeats these removal settings.
            ComboBoxCouche10.SelectedIndex = -1
            ' Thickness and Poisson are zeroed below and hidden, not only greyed out.
            NumericUpDownEpaisseur10.Enabled = False
            NumericUpDownPoisson10.Enabled = False
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur10.Minimum = 0
            ' NumericUpDown's Value setter throws ArgumentOutOfRangeException for a value outside
            ' Minimum..Maximum, which is why Minimum has to reach 0 first.
            NumericUpDownEpaisseur10.Value = 0.0
            ' Back and fore colours are both the Control system colour, so the zero in the box
            ' blends into its background and the field reads as empty.
            NumericUpDownEpaisseur10.BackColor = SystemColors.Control
            NumericUpDownEpaisseur10.ForeColor = SystemColors.Control
            ' The Poisson box gets the same zero-and-hidden treatment; this relies on its Minimum
            ' already allowing 0.
            NumericUpDownPoisson10.Value = 0.0
            NumericUpDownPoisson10.BackColor = SystemColors.Control
            NumericUpDownPoisson10.ForeColor = SystemColors.Control
        Else
            NumericUpDownEpaisseur10.Enabled = True
            NumericUpDownPoisson10.Enabled = True
            ' White on white keeps the values unreadable for now; the asphalt, granular and soil
            ' branches set ForeColor to Black after writing their defaults, which makes the
            ' numbers visible.
            NumericUpDownEpaisseur10.BackColor = Color.White
            NumericUpDownEpaisseur10.ForeColor = Color.White
            NumericUpDownPoisson10.BackColor = Color.White
            NumericUpDownPoisson10.ForeColor = Color.White
        End If

        ' The eight material labels are all distinct, so at most one of the four material tests is
        ' true for a given Text. This test also owns the Else that sets the thickness range for
        ' every non-asphalt choice.
        If ComboBoxCouche10.Text = "Enrobé bitumineux" Or ComboBoxCouche10.Text = "Asphalt mixture" Then

            'Paramètre de la couche enrobé
            GroupBoxPropriétéTab10 = New GroupBox
            LabelTypeEnrobéTab10 = New Label
            ComboBoxEnrobéTab10 = New ComboBox
            LabelTypeBitumeTab10 = New Label
            ComboBoxBitumeTab10 = New ComboBox

            'Parametre mecanique de l'enrobé
            GroupBoxProprieteMecaniqueEnrobeTab10 = New GroupBox

            LabelNiveau2NomEnrobeTab10 = New Label
            ComboBoxNiveau2NomEnrobeTab10 = New ComboBox

            'Niveau 3 HS
            Label2Niveau3Tab10 = New Label
            Label1Niveau3Tab10 = New Label
            TextBoxNiveau2EoHSTab10 = New TextBox
            TextBoxNiveau2EinfHSTab10 = New TextBox
            TextBoxNiveau2DeltaHSTab10 = New TextBox
            TextBoxNiveau2kHSTab10 = New TextBox
            LabelNiveau2InifiniHSTab10 = New Label
            TextBoxNiveau2hHSTab10 = New TextBox
            LabelNiveau2EHSTab10 = New Label
            TextBoxNiveau2TauHSTab10 = New TextBox
            TextBoxNiveau2Coeffa2HSTab10 = New TextBox
            TextBoxNiveau2Coeffa1HSTab10 = New TextBox
            LabelNiveau2Chiffre2HSTab10 = New Label
            LabelNiveau2LettreA2HSTab10 = New Label
            LabelNiveau2Chiffre1HSTab10 = New Label
            LabelNiveau2LettreA1HSTab10 = New Label
            LabelNiveau2oHSTab10 = New Label
            LabelNiveau2TauHSTab10 = New Label
            LabelNiveau2hHSTab10 = New Label
            LabelNiveau2kHSTab10 = New Label
            LabelNiveau2DeltaHSTab10 = New Label
            LabelNiveau2EoHSTab10 = New Label

            'Niveau 2 HS 
            TextBoxNiveau1EoHSTab10 = New TextBox
            TextBoxNiveau1EinfHSTab10 = New TextBox
            TextBoxNiveau1DeltaHSTab10 = New TextBox
            TextBoxNiveau1kHSTab10 = New TextBox
            LabelNiveau1InifiniHSTab10 = New Label
            TextBoxNiveau1hHSTab10 = New TextBox
            LabelNiveau1EHSTab10 = New Label
            TextBoxNiveau1TauHSTab10 = New TextBox
            TextBoxNiveau1Coeffa2HSTab10 = New TextBox
            TextBoxNiveau1Coeffa1HSTab10 = New TextBox
            LabelNiveau1Chiffre2HSTab10 = New Label
            LabelNiveau1LettreA2HSTab10 = New Label
            LabelNiveau1Chiffre1HSTab10 = New Label
            LabelNiveau1LettreA1HSTab10 = New Label
            LabelNiveau1oHSTab10 = New Label
            LabelNiveau1TauHSTab10 = New Label
            LabelNiveau1hHSTab10 = New Label
            LabelNiveau1kHSTab10 = New Label
            LabelNiveau1DeltaHSTab10 = New Label
            LabelNiveau1EoHSTab10 = New Label


            'Niveau 2 WIT
            TextBoxNiveau2Coeffa2Tab10 = New TextBox
            TextBoxNiveau1Coeffa2Tab10 = New TextBox
            TextBoxNiveau2Coeffa1Tab10 = New TextBox
            TextBoxNiveau1Coeffa1Tab10 = New TextBox
            TextBoxNiveau2GammaTab10 = New TextBox
            TextBoxNiveau2BetaTab10 = New TextBox
            TextBoxNiveau1GammaTab10 = New TextBox
            TextBoxNiveau2AlphaTab10 = New TextBox
            TextBoxNiveau1BetaTab10 = New TextBox
            TextBoxNiveau2DeltaTab10 = New TextBox
            TextBoxNiveau1AlphaTab10 = New TextBox
            LabelNiveau2Chiffre2Tab10 = New Label
            TextBoxNiveau1DeltaTab10 = New TextBox
            LabelNiveau2LettreA2Tab10 = New Label
            LabelNiveau1Chiffre2Tab10 = New Label
            LabelNiveau2Chiffre1Tab10 = New Label
            LabelNiveau1LettreA2Tab10 = New Label
            LabelNiveau2LettreATab10 = New Label
            LabelNiveau1Chiffre1Tab10 = New Label
            LabelNiveau2GammaTab10 = New Label
            LabelNiveau1LettreATab10 = New Label
            LabelNiveau2BetaTab10 = New Label
            LabelNiveau1GammaTab10 = New Label
            LabelNiveau2AlphaTab10 = New Label
            LabelNiveau1BetaTab10 = New Label
            LabelNiveau2DeltaTab10 = New Label
            LabelNiveau1AlphaTab10 = New Label

            'Bouton radio pour choix entre niveau 2 WIT ou HS
            RadioButtonNiveau2HSTab10 = New RadioButton
            LabelNiveau1DeltaTab10 = New Label
            RadioButtonNiveau2WitTab10 = New RadioButton
            RadioButtonNiveau1HSTab10 = New RadioButton
            RadioButtonNiveau1WitTab10 = New RadioButton

            CheckBoxNiveau3Tab10 = New CheckBox
            CheckBoxNiveau2Tab10 = New CheckBox
            CheckBoxNiveau1Tab10 = New CheckBox

            'Parametre Poisson
            CheckBoxPoissonTab10 = New CheckBox

            'Commentaire sur l'enrobé
            GroupBoxCommentaireTab10 = New GroupBox
            LabelInfoMateriauFixeTab10 = New Label
            LabelInfoMateriauTab10 = New Label
            LabelWarningNumericTab10 = New Label

            ' CreerTabEnrobe takes the page, every control just created and the dataset, all
            ' positionally. Any control added to this panel must be created above and passed here
            ' at the position the builder's parameter list expects.
            CreerTabEnrobe(Tab10, GroupBoxPropriétéTab10, LabelTypeEnrobéTab10, ComboBoxEnrobéTab10, LabelTypeBitumeTab10, ComboBoxBitumeTab10, GroupBoxProprieteMecaniqueEnrobeTab10, LabelNiveau2NomEnrobeTab10, ComboBoxNiveau2NomEnrobeTab10, Label2Niveau3Tab10, Label1Niveau3Tab10, TextBoxNiveau2EoHSTab10, TextBoxNiveau2EinfHSTab10, TextBoxNiveau2DeltaHSTab10, TextBoxNiveau2kHSTab10, LabelNiveau2InifiniHSTab10, TextBoxNiveau2hHSTab10, LabelNiveau2EHSTab10, TextBoxNiveau2TauHSTab10, TextBoxNiveau2Coeffa2HSTab10, TextBoxNiveau2Coeffa1HSTab10, LabelNiveau2Chiffre2HSTab10, LabelNiveau2LettreA2HSTab10, LabelNiveau2Chiffre1HSTab10, LabelNiveau2LettreA1HSTab10, LabelNiveau2oHSTab10, LabelNiveau2TauHSTab10, LabelNiveau2hHSTab10, LabelNiveau2kHSTab10, LabelNiveau2DeltaHSTab10, LabelNiveau2EoHSTab10, TextBoxNiveau1EoHSTab10, TextBoxNiveau1EinfHSTab10, TextBoxNiveau1DeltaHSTab10, TextBoxNiveau1kHSTab10, LabelNiveau1InifiniHSTab10, TextBoxNiveau1hHSTab10, LabelNiveau1EHSTab10, TextBoxNiveau1TauHSTab10, TextBoxNiveau1Coeffa2HSTab10, TextBoxNiveau1Coeffa1HSTab10, LabelNiveau1Chiffre2HSTab10, LabelNiveau1LettreA2HSTab10, LabelNiveau1Chiffre1HSTab10, LabelNiveau1LettreA1HSTab10, LabelNiveau1oHSTab10, LabelNiveau1TauHSTab10, LabelNiveau1hHSTab10, LabelNiveau1kHSTab10, LabelNiveau1DeltaHSTab10, LabelNiveau1EoHSTab10, TextBoxNiveau2Coeffa2Tab10, TextBoxNiveau1Coeffa2Tab10, TextBoxNiveau2Coeffa1Tab10, TextBoxNiveau1Coeffa1Tab10, TextBoxNiveau2GammaTab10, TextBoxNiveau2BetaTab10, TextBoxNiveau1GammaTab10, TextBoxNiveau2AlphaTab10, TextBoxNiveau1BetaTab10, TextBoxNiveau2DeltaTab10, TextBoxNiveau1AlphaTab10, LabelNiveau2Chiffre2Tab10, TextBoxNiveau1DeltaTab10, LabelNiveau2LettreA2Tab10, LabelNiveau1Chiffre2Tab10, LabelNiveau2Chiffre1Tab10, LabelNiveau1LettreA2Tab10, LabelNiveau2LettreATab10, LabelNiveau1Chiffre1Tab10, LabelNiveau2GammaTab10, LabelNiveau1LettreATab10, LabelNiveau2BetaTab10, LabelNiveau1GammaTab10, LabelNiveau2AlphaTab10, LabelNiveau1BetaTab10, LabelNiveau2DeltaTab10, LabelNiveau1AlphaTab10, RadioButtonNiveau2HSTab10, LabelNiveau1DeltaTab10, RadioButtonNiveau2WitTab10, RadioButtonNiveau1HSTab10, RadioButtonNiveau1WitTab10, CheckBoxNiveau3Tab10, CheckBoxNiveau2Tab10, CheckBoxNiveau1Tab10, CheckBoxPoissonTab10, GroupBoxCommentaireTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, BD_renriLioDataSet10)
            ' The loader is called after the builder, so the controls it works on have already
            ' been handed over. It receives the tab as the string "Tab10" rather than the page
            ' object, so that string must name this same tab.
            DeterminerParametretypeEnrobeEtGrade("Tab10", Me.BD_renriLioDataSet10)


            ' This branch sets no thickness range, so 100 must fit the current Minimum and
            ' Maximum. For example, after a removal the Else below has left 0..3000, so 100 is
            ' accepted.
            NumericUpDownEpaisseur10.Value = 100.0
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = Color.Black
            ' The Font is reassigned to regular 8.25 pt, as in the granular and soil branches, so
            ' a style applied to the box elsewhere does not carry into this material.
            NumericUpDownEpaisseur10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' 0.35 with two decimal places displays as 0.35; the ReadOnly and ForeColor changes
            ' that follow make it editable and readable.
            NumericUpDownPoisson10.Value = 0.35
            NumericUpDownPoisson10.ForeColor = Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            ' The interface value starts at 1 for each of the three built-in materials.
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2
            ' Asphalt steps by 5 per arrow click (100 becomes 105), finer than the 10 used for
            ' every other material.
            NumericUpDownEpaisseur10.Increment = 5.0
            ' The box is ticked only after CreerTabEnrobe has received it, so the Poisson checkbox
            ' starts checked for asphalt; the granular and soil branches tick no such box.
            CheckBoxPoissonTab10.Checked = True

        Else

            ' Runs for every non-asphalt choice, removal and an empty selection included. For
            ' "Other layer" it runs before ProprieteCoucheAutre, so any thickness settings made by
            ' that call take precedence over these.
            NumericUpDownEpaisseur10.Increment = 10.0
            NumericUpDownEpaisseur10.Minimum = 0.0
            ' The granular and soil defaults of 300 rely on this 0..3000 range, because their
            ' branches set no range of their own.
            NumericUpDownEpaisseur10.Maximum = 3000.0

        End If


        ' Granular material and soil both pass through the Else above first, so their thickness
        ' range and step of 10 are already in place when these branches run.
        If ComboBoxCouche10.Text = "Matériaux granulaire" Or ComboBoxCouche10.Text = "Granular material" Then
            'Commentaire sur l'enrobé
            GroupBoxCommentaireTab10 = New GroupBox
            LabelInfoMateriauFixeTab10 = New Label
            LabelInfoMateriauTab10 = New Label
            LabelWarningNumericTab10 = New Label


            GroupBoxProprieteMecaniqueGranulaireTab10 = New GroupBox


            LabelNiveau2GranulaireDonneeTab10 = New Label
            ComboBoxNiveau2GranulaireDonneeTab10 = New ComboBox


            LabelNiveau1GranulaireK33DonneeTab10 = New Label
            LabelNiveau1GranulaireK3DonneeTab10 = New Label
            LabelNiveau1GranulaireK22DonneeTab10 = New Label
            LabelNiveau1GranulaireK2DonneeTab10 = New Label
            LabelNiveau1GranulaireK11DonneeTab10 = New Label
            LabelNiveau1GranulaireK1DonneeTab10 = New Label
            LabelNiveau1GranulaireK33LabTab10 = New Label
            LabelNiveau1GranulaireK3LabTab10 = New Label
            LabelNiveau1GranulaireK22LabTab10 = New Label
            LabelNiveau1GranulaireK2LabTab10 = New Label


            ' This is a new NumericUpDown, separate from the shared thickness box; no range or
            ' value is set for it in this handler.
            NumericUpDownNiveau3GranulaireTab10 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab10 = New Label
            TextBoxNiveau2GranulaireCBRTab10 = New TextBox
            LabelNiveau2GranulaireCBRTab10 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab10 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab10 = New TextBox
            TextBoxNiveau2GranulaireCuTab10 = New TextBox
            TextBoxNiveau2GranulaireFineTab10 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab10 = New TextBox
            TextBoxNiveau2GranulaireWTab10 = New TextBox
            TextBoxNiveau2GranulaireWoptTab10 = New TextBox
            TextBoxNiveau2GranulaireSatTab10 = New TextBox
            LabelNiveau2GranulaireWTab10 = New Label
            LabelNiveau2GranulaireDensite4Tab10 = New Label
            LabelNiveau2GranulaireDensite1Tab10 = New Label
            LabelNiveau2GranulaireWoptTab10 = New Label
            LabelNiveau2GranulaireSatTab10 = New Label
            LabelNiveau2GranulaireDensite7Tab10 = New Label
            LabelNiveau2GranulaireFineTab10 = New Label
            LabelNiveau2GranulaireCuTab10 = New Label


            RadioButtonNiveau2CBRGranulaireTab10 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab10 = New RadioButton


            TextBoxNiveau1GranulaireK3DonneeTab10 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab10 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab10 = New TextBox


            ComboBoxNiveau1GranulaireTab10 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab10 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab10 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab10 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab10 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab10 = New TextBox
            LabelNiveau1GranulaireK11LabTab10 = New Label


            CheckBoxNiveau3GranulaireTab10 = New CheckBox
            CheckBoxNiveau2GranulaireTab10 = New CheckBox
            CheckBoxNiveau1GranulaireTab10 = New CheckBox


            LabelNiveau1GranulaireK1LabTab10 = New Label


            GroupBoxPropriétéGranulaireTab10 = New GroupBox
            ComboBoxGranulaireTab10 = New ComboBox
            LabelTypeGranulaireTab10 = New Label


            TextBoxNiveau2GranulaireAbsTab10 = New TextBox
            LabelNiveau2GranulaireAbsTab10 = New Label

            ' CreerTabGranulaire also takes its controls positionally, but its parameter order
            ' differs from the order of creation above. Arguments must be matched by position to
            ' its signature, not to this list.
            CreerTabGranulaire(Tab10, GroupBoxPropriétéGranulaireTab10, GroupBoxProprieteMecaniqueGranulaireTab10, GroupBoxCommentaireTab10, ComboBoxGranulaireTab10, LabelTypeGranulaireTab10, LabelNiveau2GranulaireDonneeTab10, LabelNiveau1GranulaireK33DonneeTab10, LabelNiveau1GranulaireK3DonneeTab10, LabelNiveau1GranulaireK22DonneeTab10, LabelNiveau1GranulaireK2DonneeTab10, LabelNiveau1GranulaireK11DonneeTab10, LabelNiveau1GranulaireK1DonneeTab10, LabelNiveau1GranulaireK33LabTab10, LabelNiveau1GranulaireK3LabTab10, LabelNiveau1GranulaireK22LabTab10, LabelNiveau1GranulaireK2LabTab10, LabelNiveau3GranulaireModuleTab10, LabelNiveau2GranulaireCBRTab10, LabelNiveau2GranulaireWTab10, LabelNiveau2GranulaireDensite4Tab10, LabelNiveau2GranulaireDensite1Tab10, LabelNiveau2GranulaireWoptTab10, LabelNiveau2GranulaireSatTab10, LabelNiveau2GranulaireDensite7Tab10, LabelNiveau2GranulaireFineTab10, LabelNiveau2GranulaireCuTab10, LabelNiveau1GranulaireK11LabTab10, LabelNiveau1GranulaireK1LabTab10, ComboBoxNiveau2GranulaireDonneeTab10, ComboBoxNiveau1GranulaireTab10, TextBoxNiveau2GranulaireCBRTab10, TextBoxNiveau2GranulaireDensiteSecheTab10, TextBoxNiveau2GranulaireDensiteTab10, TextBoxNiveau2GranulaireCuTab10, TextBoxNiveau2GranulaireFineTab10, TextBoxNiveau2GranulaireDensiteGrainTab10, TextBoxNiveau2GranulaireWTab10, TextBoxNiveau2GranulaireWoptTab10, TextBoxNiveau2GranulaireSatTab10, TextBoxNiveau1GranulaireK3DonneeTab10, TextBoxNiveau1GranulaireK2DonneeTab10, TextBoxNiveau1GranulaireK1DonneeTab10, TextBoxNiveau1GranulaireK3LabTab10, TextBoxNiveau1GranulaireK2LabTab10, TextBoxNiveau1GranulaireK1LabTab10, NumericUpDownNiveau3GranulaireTab10, CheckBoxNiveau1GranulaireTab10, CheckBoxNiveau2GranulaireTab10, CheckBoxNiveau3GranulaireTab10, RadioButtonNiveau2CBRGranulaireTab10, RadioButtonNiveau2MellizoGranulaireTab10, RadioButtonNiveau1DonneeGranulaireTab10, RadioButtonNiveau1LabGranulaireTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, TextBoxNiveau2GranulaireAbsTab10, LabelNiveau2GranulaireAbsTab10)

            ' The granular loader gets the same "Tab10" key and dataset as the asphalt one, again
            ' after the panel is built.
            DeterminerParametreMateriauGranulaire("Tab10", Me.BD_renriLioDataSet10)

            ' 300 lies within the 0..3000 range set just above; with the step of 10, one up-arrow
            ' click gives 310.
            NumericUpDownEpaisseur10.Value = 300.0
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = Color.Black
            NumericUpDownEpaisseur10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson10.Value = 0.35
            NumericUpDownPoisson10.ForeColor = Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownEpaisseur10.BackColor = SystemColors.Window
            NumericUpDownPoisson10.BackColor = SystemColors.Window
        End If

        ' Soil follows the granular pattern: comment group, mechanical group, level controls, then
        ' builder, loader and defaults.
        If ComboBoxCouche10.Text = "Sol" Or ComboBoxCouche10.Text = "Soil" Then

            'Commentaire sur l'enrobé
            GroupBoxCommentaireTab10 = New GroupBox
            LabelInfoMateriauFixeTab10 = New Label
            LabelInfoMateriauTab10 = New Label
            LabelWarningNumericTab10 = New Label

            'Parametre mecanique du sol
            GroupBoxProprieteMecaniqueSolTab10 = New GroupBox

            'Niveau transition HS
            LabelNiveau2SolGeorgeTab10 = New Label
            ComboBoxNiveau2SolGeorgeTab10 = New ComboBox

            LabelNiveau1SolTerrainDonneeTab10 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab10 = New ComboBox
            LabelNiveau1SolLabTab10 = New Label
            ComboBoxNiveau1SolLabTab10 = New ComboBox

            ButtonNiveau2SolbSotoTab10 = New Button
            LabelNiveau2SolbSotoTab10 = New Label
            TextBoxNiveau2SolModuleSotoTab10 = New TextBox
            TextBoxNiveau2SolSatSotoTab10 = New TextBox
            LabelNiveau2SolSatSotoTab10 = New Label
            TextBoxNiveau2SolFineSotoTab10 = New TextBox
            LabelNiveau2SolFineSotoTab10 = New Label
            LabelNiveau2SolModuleSotoTab10 = New Label

            RadioButtonNiveau2SotoSolTab10 = New RadioButton

            TextBoxNiveau2SolRhodGeorgeTab10 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab10 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab10 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab10 = New TextBox
            TextBoxNiveau2SolWGeorgeTab10 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab10 = New TextBox
            TextBoxNiveau2SolILGeorgeTab10 = New TextBox
            LabelNiveau2SolWGeorgeTab10 = New Label
            LabelNiveau2SolRhodGeorgeTab10 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab10 = New Label
            LabelNiveau2SolWoptGeorgeTab10 = New Label
            LabelNiveau2SolILGeorgeTab10 = New Label
            LabelNiveau2SolFineGeorgeTab10 = New Label
            LabelNiveau2SolCuGeorgeTab10 = New Label

            'Niveau sol CBR transition
            TextBoxNiveau2SolCBRTab10 = New TextBox
            LabelNiveau2SolCBRTab10 = New Label

            RadioButtonNiveau2CBRSolTab10 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab10 = New RadioButton

            'Niveau 1
            LabelNiveau1SolK22LabTab10 = New Label
            LabelNiveau1SolK11LabTab10 = New Label

            TextBoxNiveau1SolTerrainTab10 = New TextBox
            LabelNiveau1SolTerrainTab10 = New Label

            RadioButtonNiveau1TerrainSolTab10 = New RadioButton
            RadioButtonNiveau1LabSolTab10 = New RadioButton

            TextBoxNiveau1SolK2LabTab10 = New TextBox
            LabelNiveau1SolK2LabTab10 = New Label

            TextBoxNiveau1SolK1LabTab10 = New TextBox
            LabelNiveau1SolK1LabTab10 = New Label


            'Module EV3 du sol
            NumericUpDownNiveau3SolModuleTab10 = New NumericUpDown
            LabelNiveau3SolModuleTab10 = New Label

            CheckBoxNiveau3SolTab10 = New CheckBox
            CheckBoxNiveau2SolTab10 = New CheckBox
            CheckBoxNiveau1SolTab10 = New CheckBox

            GroupBoxPropriétéSolTab10 = New GroupBox
            ComboBoxSolTab10 = New ComboBox
            LabelTypeSolTab10 = New Label

            LabelNiveau2SolParametreBSotoTab10 = New Label
            ' TextBoNiveau2SolParametreBSotoTab10 is spelled as declared, and every reference to
            ' it must use that exact name.
            TextBoNiveau2SolParametreBSotoTab10 = New TextBox

            TextBoxNiveau1SolK3LabTab10 = New TextBox
            LabelNiveau1SolK3LabTab10 = New Label
            LabelNiveau1SolK33LabTab10 = New Label

            ' CreerTabSol receives Tab10 first and then the groups in yet another order, so its
            ' argument list cannot be copied from the other two builders.
            CreerTabSol(Tab10, GroupBoxCommentaireTab10, GroupBoxProprieteMecaniqueSolTab10, GroupBoxPropriétéSolTab10, ComboBoxSolTab10, LabelTypeSolTab10, LabelNiveau2SolGeorgeTab10, ComboBoxNiveau2SolGeorgeTab10, LabelNiveau1SolTerrainDonneeTab10, ComboBoxNiveau1SolTerrainDonneeTab10, LabelNiveau1SolLabTab10, ComboBoxNiveau1SolLabTab10, ButtonNiveau2SolbSotoTab10, LabelNiveau2SolbSotoTab10, TextBoxNiveau2SolModuleSotoTab10, TextBoxNiveau2SolSatSotoTab10, LabelNiveau2SolSatSotoTab10, TextBoxNiveau2SolFineSotoTab10, LabelNiveau2SolFineSotoTab10, LabelNiveau2SolModuleSotoTab10, RadioButtonNiveau2SotoSolTab10, TextBoxNiveau2SolRhodGeorgeTab10, TextBoxNiveau2SolRhodmaxGeorgeTab10, TextBoxNiveau2SolCuGeorgeTab10, TextBoxNiveau2SolFineGeorgeTab10, TextBoxNiveau2SolWGeorgeTab10, TextBoxNiveau2SolWoptGeorgeTab10, TextBoxNiveau2SolILGeorgeTab10, LabelNiveau2SolWGeorgeTab10, LabelNiveau2SolRhodGeorgeTab10, LabelNiveau2SolRhodmaxGeorgeTab10, LabelNiveau2SolWoptGeorgeTab10, LabelNiveau2SolILGeorgeTab10, LabelNiveau2SolFineGeorgeTab10, LabelNiveau2SolCuGeorgeTab10, TextBoxNiveau2SolCBRTab10, LabelNiveau2SolCBRTab10, RadioButtonNiveau2CBRSolTab10, RadioButtonNiveau2GeorgeSolTab10, LabelNiveau1SolK22LabTab10, LabelNiveau1SolK11LabTab10, TextBoxNiveau1SolTerrainTab10, LabelNiveau1SolTerrainTab10, RadioButtonNiveau1TerrainSolTab10, RadioButtonNiveau1LabSolTab10, TextBoxNiveau1SolK2LabTab10, LabelNiveau1SolK2LabTab10, TextBoxNiveau1SolK1LabTab10, LabelNiveau1SolK1LabTab10, NumericUpDownNiveau3SolModuleTab10, LabelNiveau3SolModuleTab10, CheckBoxNiveau3SolTab10, CheckBoxNiveau2SolTab10, CheckBoxNiveau1SolTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, LabelNiveau2SolParametreBSotoTab10, TextBoNiveau2SolParametreBSotoTab10, TextBoxNiveau1SolK3LabTab10, LabelNiveau1SolK3LabTab10, LabelNiveau1SolK33LabTab10)

            ' Soil data is loaded from the same tenth dataset once the panel has been built.
            DeterminerParametreSol("Tab10", Me.BD_renriLioDataSet10)

            ' Same defaults as granular (300, 0.35 and 1), but this branch sets no BackColor; the
            ' final Enabled block supplies Window for it.
            NumericUpDownEpaisseur10.Value = 300.0
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = Color.Black
            NumericUpDownEpaisseur10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson10.Value = 0.35
            NumericUpDownPoisson10.ForeColor = Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2

        End If
        ' Unlike the three branches above, this one creates no controls before its builder call.
        ' CreerTabAutre receives the Tab10 fields with whatever they hold at this moment.
        If ComboBoxCouche10.Text = "Autre Couche" Or ComboBoxCouche10.Text = "Other layer" Then
            CreerTabAutre(Tab10, GroupBoxTypeCoucheAutreTab10, GroupBoxProprieteCoucheAutreTab10, LabelAVenirTab10, PictureBoxAVenirTab10, RadioButtonCoucheRenforcementTab10, RadioButtonCoucheDrainanteTab10, RadioButtonCoucheIsolanteTab10, GroupBoxInformationTab10, LabelInformationLigne2Tab10, LabelInformationLigne1Tab10, LabelInformationDrenajeLigne1Tab10, ComboBoxAutreMateriauTab10, LabelAutreCoucheSelectionTab10, TextBoxKfTab10, TextBoxResistanceCTab10, LabelKfTab10, LabelResistanceCTab10, TextBoxKuTab10, TextBoxModuleCTab10, LabelKuTab10, LabelModuleCTab10, NumericUpDownEpaisseurIsolantTab10, LabelEpaisseurIsolantTab10, RadioButtonMethode1Tab10, RadioButtonMethode2Tab10, LabelMethodeProtectionTab10, TextBoxWTab10, TextBoxMasseVolumiqueTab10, TextBoxFineTab10, TextBoxSp0Tab10, TextBoxKsTab10, LabelAvgSR_SRrefTab10, TextAvgSR_SRrefTab10, Label_FPTab10, Label_EteTab10, Label_AutTab10, Label_TempsTab10, Label_SRrefTab10, Label_SRdefTab10, Label_GainTab10, Label_FactorS_sdrTab10, Label_FactorS_drTab10, Text_Temps_FPTab10, Text_Temps_EteTab10, Text_Temps_AutTab10, Text_SRref_FPTab10, Text_SRref_EteTab10, Text_SRref_AutTab10, Text_SRdef_FPTab10, Text_SRdef_EteTab10, Text_SRdef_AutTab10, Text_Gain_FPTab10, Text_Gain_EteTab10, Text_Gain_AutTab10, Text_FactorS_sdr_FPTab10, Text_FactorS_sdr_EteTab10, Text_FactorS_sdr_AutTab10, Text_FactorS_dr_FPTab10, Text_FactorS_dr_EteTab10, Text_FactorS_dr_AutTab10)
            ' Thickness, Poisson and interface for this material are handled by this call rather
            ' than by inline defaults. It runs after the Else above, so whatever it sets on the
            ' thickness box overrides the 0..3000 range and step of 10.
            ProprieteCoucheAutre(NumericUpDownEpaisseur10, NumericUpDownPoisson10, NumericUpDownInterface10)
        End If

        ' Runs after every material branch, so the back colour ends as Window. Removal keeps
        ' Control.
        If NumericUpDownEpaisseur10.Enabled Then
            NumericUpDownEpaisseur10.BackColor = SystemColors.Window
            ' Poisson's colour is keyed on the thickness box's Enabled state. That holds because
            ' the two boxes are enabled together near the top and disabled together only in the
            ' removal branch.
            NumericUpDownPoisson10.BackColor = SystemColors.Window
        End If

    End Sub


End Class
