' Rebuilds the seventh layer tab each time the material chosen in ComboBoxCouche7 changes. The
' handler empties and selects the Tab7 page, hides the values of the thickness and Poisson
' spinners, then compares the combo text against four material names, each accepted in French or
' English. The matching branch creates fresh controls in the form's fields and passes them by
' position to CreerTabEnrobe, CreerTabGranulaire, CreerTabSol or CreerCoucheAutre. For the first
' three materials it then calls a DeterminerParametre method with "Tab7" and
' Donnee_logicielDataSet7, and every branch sets default values for the thickness, Poisson and
' interface spinners. Those spinners are never recreated, so settings such as the thickness range
' carry from one selection to the next unless a branch resets them, and Option Compare Text makes
' every = test on the combo text ignore case.
Option Compare Text

Imports System.Math

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SelectedIndexChanged fires for changes made by code as well as by the user, including a
    ''' change to -1, so the handler must cope with an empty selection; unless the combo Text still
    ''' matches a material name, that case runs only the colour and range code.
    ''' </summary>
    Private Sub ComboBoxCouche7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche7.SelectedIndexChanged

        'Supression du contenu de l'ancien comboBox de choix de la couche 7
        ViderOnglet(CType(TabCouche.Controls("Tab7"), TabPage))
        ' ViderOnglet receives the page while it still holds the previous material's controls;
        ' this Clear then detaches all of them, leaving the page empty for the matching branch to
        ' fill. ControlCollection.Clear removes the controls without disposing them. The cast
        ' yields Nothing if TabCouche has no control keyed "Tab7", and the .Controls access would
        ' then throw NullReferenceException.
        CType(TabCouche.Controls("Tab7"), TabPage).Controls.Clear()

        ' SelectTab takes a zero-based index, so 6 brings the seventh page forward; it throws
        ' ArgumentOutOfRangeException if TabCouche holds fewer than seven pages.
        TabCouche.SelectTab(6)


        ' The Poisson spinner is enabled on every path, while the thickness spinner is re-enabled
        ' only on the no-selection path.
        NumericUpDownPoisson7.Enabled = True
        ' SelectedIndex is -1 when the list has no current item. The thickness Minimum and Maximum
        ' are not touched on this path before Value is assigned.
        If ComboBoxCouche7.SelectedIndex = -1 Then    'sélection d'un type de couche 

            NumericUpDownEpaisseur7.Enabled = True
            NumericUpDownPoisson7.Enabled = True


            ' Back and fore colours both set to SystemColors.Control draw the digits in the
            ' field's own colour, so the zeros are not readable.
            NumericUpDownEpaisseur7.Value = 0
            NumericUpDownEpaisseur7.BackColor = SystemColors.Control
            NumericUpDownEpaisseur7.ForeColor = SystemColors.Control
            NumericUpDownPoisson7.Value = 0
            NumericUpDownPoisson7.BackColor = SystemColors.Control
            NumericUpDownPoisson7.ForeColor = SystemColors.Control
        Else

            ' For any selected item, white text on a white field hides the digits until a branch
            ' sets ForeColor to black. NumericUpDownInterface7 is not recoloured here.
            NumericUpDownEpaisseur7.BackColor = Color.White
            NumericUpDownEpaisseur7.ForeColor = Color.White
            NumericUpDownPoisson7.BackColor = Color.White
            NumericUpDownPoisson7.ForeColor = Color.White

        End If

        ' With Option Compare Text these tests ignore case, so "ENROBÉ BITUMINEUX" also matches.
        ' The four material tests are separate If blocks rather than ElseIf, but their strings all
        ' differ, so at most one of them matches a given text. Or evaluates both comparisons,
        ' which has no side effect here.
        If ComboBoxCouche7.Text = "Enrobé bitumineux" Or ComboBoxCouche7.Text = "Asphalt mixture" Then

            'Définition des differents éléments de l'onglet du type de matériaux Enrobé Bitumineux
            GroupBoxPropriétéTab7 = New GroupBox
            ' Every control is a new instance assigned to the form field of the same name,
            ' replacing the reference left by any earlier selection, so code reading these fields
            ' afterwards sees this selection's controls.
            LabelTypeEnrobéTab7 = New Label
            ComboBoxEnrobéTab7 = New ComboBox
            LabelTypeBitumeTab7 = New Label
            ComboBoxBitumeTab7 = New ComboBox

            ' The Niveau1, Niveau2 and Niveau3 controls are built as parallel sets. Each set must
            ' be complete, because CreerTabEnrobe takes every one of them as a positional
            ' argument.
            GroupBoxProprieteMecaniqueEnrobeTab7 = New GroupBox
            LabelNiveau2NomEnrobeTab7 = New Label
            ComboBoxNiveau2NomEnrobeTab7 = New ComboBox
            Label2Niveau3Tab7 = New Label
            Label1Niveau3Tab7 = New Label

            ' The Niveau1 HS group that follows repeats these names with Niveau1 in place of
            ' Niveau2.
            TextBoxNiveau2EoHSTab7 = New TextBox
            TextBoxNiveau2EinfHSTab7 = New TextBox
            TextBoxNiveau2DeltaHSTab7 = New TextBox
            TextBoxNiveau2kHSTab7 = New TextBox
            LabelNiveau2InifiniHSTab7 = New Label
            TextBoxNiveau2hHSTab7 = New TextBox
            LabelNiveau2EHSTab7 = New Label
            TextBoxNiveau2TauHSTab7 = New TextBox
            TextBoxNiveau2Coeffa2HSTab7 = New TextBox
            TextBoxNiveau2Coeffa1HSTab7 = New TextBox
            LabelNiveau2Chiffre2HSTab7 = New Label
            LabelNiveau2LettreA2HSTab7 = New Label
            LabelNiveau2Chiffre1HSTab7 = New Label
            LabelNiveau2LettreA1HSTab7 = New Label
            LabelNiveau2oHSTab7 = New Label
            LabelNiveau2TauHSTab7 = New Label
            LabelNiveau2hHSTab7 = New Label
            LabelNiveau2kHSTab7 = New Label
            LabelNiveau2DeltaHSTab7 = New Label
            LabelNiveau2EoHSTab7 = New Label

            TextBoxNiveau1EoHSTab7 = New TextBox
            TextBoxNiveau1EinfHSTab7 = New TextBox
            TextBoxNiveau1DeltaHSTab7 = New TextBox
            TextBoxNiveau1kHSTab7 = New TextBox
            LabelNiveau1InifiniHSTab7 = New Label
            TextBoxNiveau1hHSTab7 = New TextBox
            LabelNiveau1EHSTab7 = New Label
            TextBoxNiveau1TauHSTab7 = New TextBox
            TextBoxNiveau1Coeffa2HSTab7 = New TextBox
            TextBoxNiveau1Coeffa1HSTab7 = New TextBox
            LabelNiveau1Chiffre2HSTab7 = New Label
            LabelNiveau1LettreA2HSTab7 = New Label
            LabelNiveau1Chiffre1HSTab7 = New Label
            LabelNiveau1LettreA1HSTab7 = New Label
            LabelNiveau1oHSTab7 = New Label
            LabelNiveau1TauHSTab7 = New Label
            LabelNiveau1hHSTab7 = New Label
            LabelNiveau1kHSTab7 = New Label
            LabelNiveau1DeltaHSTab7 = New Label
            LabelNiveau1EoHSTab7 = New Label

            TextBoxNiveau2Coeffa2Tab7 = New TextBox
            TextBoxNiveau1Coeffa2Tab7 = New TextBox
            TextBoxNiveau2Coeffa1Tab7 = New TextBox
            TextBoxNiveau1Coeffa1Tab7 = New TextBox

            ' Alpha, Beta, Gamma and Delta boxes and their labels exist once per level, alongside
            ' the coefficient boxes created just before them.
            TextBoxNiveau2GammaTab7 = New TextBox
            TextBoxNiveau2BetaTab7 = New TextBox
            TextBoxNiveau1GammaTab7 = New TextBox
            TextBoxNiveau2AlphaTab7 = New TextBox
            TextBoxNiveau1BetaTab7 = New TextBox
            TextBoxNiveau2DeltaTab7 = New TextBox
            TextBoxNiveau1AlphaTab7 = New TextBox
            LabelNiveau2Chiffre2Tab7 = New Label
            TextBoxNiveau1DeltaTab7 = New TextBox
            LabelNiveau2LettreA2Tab7 = New Label
            LabelNiveau1Chiffre2Tab7 = New Label
            LabelNiveau2Chiffre1Tab7 = New Label
            LabelNiveau1LettreA2Tab7 = New Label
            LabelNiveau2LettreATab7 = New Label
            LabelNiveau1Chiffre1Tab7 = New Label
            LabelNiveau2GammaTab7 = New Label
            LabelNiveau1LettreATab7 = New Label
            LabelNiveau2BetaTab7 = New Label
            LabelNiveau1GammaTab7 = New Label
            LabelNiveau2AlphaTab7 = New Label
            LabelNiveau1BetaTab7 = New Label
            LabelNiveau2DeltaTab7 = New Label
            LabelNiveau1AlphaTab7 = New Label
            ' Each of levels 1 and 2 has an HS and a Wit radio button; this handler sets Checked
            ' on neither.
            RadioButtonNiveau2HSTab7 = New RadioButton
            LabelNiveau1DeltaTab7 = New Label
            RadioButtonNiveau2WitTab7 = New RadioButton
            RadioButtonNiveau1HSTab7 = New RadioButton
            RadioButtonNiveau1WitTab7 = New RadioButton
            ' The check boxes start unchecked as new controls; of them, this handler later sets
            ' only CheckBoxPoissonTab7, after the tab is built.
            CheckBoxNiveau3Tab7 = New CheckBox
            CheckBoxNiveau2Tab7 = New CheckBox
            CheckBoxNiveau1Tab7 = New CheckBox
            CheckBoxPoissonTab7 = New CheckBox


            ' The comment group box and its three labels are created in the asphalt, granular and
            ' soil branches alike, so these shared fields always refer to the latest material's
            ' instances.
            GroupBoxCommentaireTab7 = New GroupBox
            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label
            LabelWarningNumericTab7 = New Label

            ' Arguments are positional and must follow CreerTabEnrobe's parameter order exactly;
            ' swapping two controls of the same type, such as two labels or two text boxes, would
            ' still compile. Of the four builders, only this call also receives
            ' Donnee_logicielDataSet7.
            CreerTabEnrobe(Tab7, GroupBoxPropriétéTab7, LabelTypeEnrobéTab7, ComboBoxEnrobéTab7, LabelTypeBitumeTab7, ComboBoxBitumeTab7, GroupBoxProprieteMecaniqueEnrobeTab7, LabelNiveau2NomEnrobeTab7, ComboBoxNiveau2NomEnrobeTab7, Label2Niveau3Tab7, Label1Niveau3Tab7, TextBoxNiveau2EoHSTab7, TextBoxNiveau2EinfHSTab7, TextBoxNiveau2DeltaHSTab7, TextBoxNiveau2kHSTab7, LabelNiveau2InifiniHSTab7, TextBoxNiveau2hHSTab7, LabelNiveau2EHSTab7, TextBoxNiveau2TauHSTab7, TextBoxNiveau2Coeffa2HSTab7, TextBoxNiveau2Coeffa1HSTab7, LabelNiveau2Chiffre2HSTab7, LabelNiveau2LettreA2HSTab7, LabelNiveau2Chiffre1HSTab7, LabelNiveau2LettreA1HSTab7, LabelNiveau2oHSTab7, LabelNiveau2TauHSTab7, LabelNiveau2hHSTab7, LabelNiveau2kHSTab7, LabelNiveau2DeltaHSTab7, LabelNiveau2EoHSTab7, TextBoxNiveau1EoHSTab7, TextBoxNiveau1EinfHSTab7, TextBoxNiveau1DeltaHSTab7, TextBoxNiveau1kHSTab7, LabelNiveau1InifiniHSTab7, TextBoxNiveau1hHSTab7, LabelNiveau1EHSTab7, TextBoxNiveau1TauHSTab7, TextBoxNiveau1Coeffa2HSTab7, TextBoxNiveau1Coeffa1HSTab7, LabelNiveau1Chiffre2HSTab7, LabelNiveau1LettreA2HSTab7, LabelNiveau1Chiffre1HSTab7, LabelNiveau1LettreA1HSTab7, LabelNiveau1oHSTab7, LabelNiveau1TauHSTab7, LabelNiveau1hHSTab7, LabelNiveau1kHSTab7, LabelNiveau1DeltaHSTab7, LabelNiveau1EoHSTab7, TextBoxNiveau2Coeffa2Tab7, TextBoxNiveau1Coeffa2Tab7, TextBoxNiveau2Coeffa1Tab7, TextBoxNiveau1Coeffa1Tab7, TextBoxNiveau2GammaTab7, TextBoxNiveau2BetaTab7, TextBoxNiveau1GammaTab7, TextBoxNiveau2AlphaTab7, TextBoxNiveau1BetaTab7, TextBoxNiveau2DeltaTab7, TextBoxNiveau1AlphaTab7, LabelNiveau2Chiffre2Tab7, TextBoxNiveau1DeltaTab7, LabelNiveau2LettreA2Tab7, LabelNiveau1Chiffre2Tab7, LabelNiveau2Chiffre1Tab7, LabelNiveau1LettreA2Tab7, LabelNiveau2LettreATab7, LabelNiveau1Chiffre1Tab7, LabelNiveau2GammaTab7, LabelNiveau1LettreATab7, LabelNiveau2BetaTab7, LabelNiveau1GammaTab7, LabelNiveau2AlphaTab7, LabelNiveau1BetaTab7, LabelNiveau2DeltaTab7, LabelNiveau1AlphaTab7, RadioButtonNiveau2HSTab7, LabelNiveau1DeltaTab7, RadioButtonNiveau2WitTab7, RadioButtonNiveau1HSTab7, RadioButtonNiveau1WitTab7, CheckBoxNiveau3Tab7, CheckBoxNiveau2Tab7, CheckBoxNiveau1Tab7, CheckBoxPoissonTab7, GroupBoxCommentaireTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, Donnee_logicielDataSet7)
            ' Called after CreerTabEnrobe has received the new controls, with the tab identified
            ' by its name string rather than the page object.
            DeterminerParametretypeEnrobeEtGrade("Tab7", Donnee_logicielDataSet7)
            ' The asphalt branch sets the 0 to 3000 range itself, so any range left by the
            ' previous choice is replaced before the default of 100 is assigned.
            NumericUpDownEpaisseur7.Minimum = 0
            NumericUpDownEpaisseur7.Maximum = 3000
            NumericUpDownEpaisseur7.DecimalPlaces = 0
            NumericUpDownEpaisseur7.Value = 100
            ' Reverses the read-only state that the other-layer branch leaves on this spinner, so
            ' typing is allowed again.
            NumericUpDownEpaisseur7.ReadOnly = False
            ' Black text makes the value visible again after the white-on-white colouring set at
            ' the top.
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            ' The font is rebuilt on each asphalt selection as regular 8.25 point Microsoft Sans
            ' Serif with character set 0, so any other style previously given to the spinner is
            ' replaced.
            NumericUpDownEpaisseur7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            ' 0.35 is a Double literal converted to the spinner's Decimal Value. DecimalPlaces
            ' only affects the display, so setting it after the value leaves the stored 0.35
            ' unchanged.
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2

            ' The interface spinner gets 1 in every material branch; the no-selection path leaves
            ' it as it was.
            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2
            ' A step of 5 is used only for asphalt: from the default 100, one up-arrow press gives
            ' 105, whereas granular and soil step by 10.
            NumericUpDownEpaisseur7.Increment = 5
            ' Set after CreerTabEnrobe, so this value overrides whatever initial state the builder
            ' gave the new check box; CheckedChanged fires only if the state actually changes.
            CheckBoxPoissonTab7.Checked = True

        Else
            ' This Else runs for every choice that isn't asphalt, including no selection and the
            ' granular, soil and other-layer choices, and it runs before their branches. Granular
            ' and soil rely on it for their 0 to 3000 range and step of 10, while the other-layer
            ' branch overrides all three settings. Example: choosing Sol gives a range of 0 to
            ' 3000, then Value 300, and one up-arrow press reaches 310.
            NumericUpDownEpaisseur7.Increment = 10
            NumericUpDownEpaisseur7.Minimum = 0
            NumericUpDownEpaisseur7.Maximum = 3000

        End If

        ' Granular matches either the French or the English name, with case ignored. This branch
        ' sets no Increment, Minimum or Maximum of its own.
        If ComboBoxCouche7.Text = "Matériaux granulaire" Or ComboBoxCouche7.Text = "Granular material" Then

            GroupBoxCommentaireTab7 = New GroupBox


            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label

            LabelWarningNumericTab7 = New Label

            ' The granular mechanical controls cover a level 3 module spinner, level 2 data with a
            ' CBR or Mellizo radio choice, and level 1 K1 to K3 values taken either from data or
            ' from the lab, each pair chosen by a radio button.
            GroupBoxProprieteMecaniqueGranulaireTab7 = New GroupBox
            LabelNiveau2GranulaireDonneeTab7 = New Label
            ComboBoxNiveau2GranulaireDonneeTab7 = New ComboBox

            LabelNiveau1GranulaireK33DonneeTab7 = New Label
            LabelNiveau1GranulaireK3DonneeTab7 = New Label
            LabelNiveau1GranulaireK22DonneeTab7 = New Label
            LabelNiveau1GranulaireK2DonneeTab7 = New Label
            LabelNiveau1GranulaireK11DonneeTab7 = New Label
            LabelNiveau1GranulaireK1DonneeTab7 = New Label
            LabelNiveau1GranulaireK33LabTab7 = New Label
            LabelNiveau1GranulaireK3LabTab7 = New Label
            LabelNiveau1GranulaireK22LabTab7 = New Label
            LabelNiveau1GranulaireK2LabTab7 = New Label
            NumericUpDownNiveau3GranulaireTab7 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab7 = New Label

            TextBoxNiveau2GranulaireCBRTab7 = New TextBox
            LabelNiveau2GranulaireCBRTab7 = New Label


            TextBoxNiveau2GranulaireDensiteSecheTab7 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab7 = New TextBox
            TextBoxNiveau2GranulaireCuTab7 = New TextBox
            TextBoxNiveau2GranulaireFineTab7 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab7 = New TextBox
            TextBoxNiveau2GranulaireWTab7 = New TextBox
            TextBoxNiveau2GranulaireWoptTab7 = New TextBox
            TextBoxNiveau2GranulaireSatTab7 = New TextBox

            LabelNiveau2GranulaireWTab7 = New Label
            LabelNiveau2GranulaireDensite4Tab7 = New Label
            LabelNiveau2GranulaireDensite1Tab7 = New Label
            LabelNiveau2GranulaireWoptTab7 = New Label
            LabelNiveau2GranulaireSatTab7 = New Label
            LabelNiveau2GranulaireDensite7Tab7 = New Label
            LabelNiveau2GranulaireFineTab7 = New Label
            LabelNiveau2GranulaireCuTab7 = New Label

            RadioButtonNiveau2CBRGranulaireTab7 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab7 = New RadioButton

            TextBoxNiveau1GranulaireK3DonneeTab7 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab7 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab7 = New TextBox
            ComboBoxNiveau1GranulaireTab7 = New ComboBox

            RadioButtonNiveau1DonneeGranulaireTab7 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab7 = New RadioButton

            TextBoxNiveau1GranulaireK3LabTab7 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab7 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab7 = New TextBox


            LabelNiveau1GranulaireK11LabTab7 = New Label
            CheckBoxNiveau3GranulaireTab7 = New CheckBox
            CheckBoxNiveau2GranulaireTab7 = New CheckBox
            CheckBoxNiveau1GranulaireTab7 = New CheckBox

            LabelNiveau1GranulaireK1LabTab7 = New Label

            GroupBoxPropriétéGranulaireTab7 = New GroupBox

            ComboBoxGranulaireTab7 = New ComboBox
            LabelTypeGranulaireTab7 = New Label

            TextBoxNiveau2GranulaireAbsTab7 = New TextBox
            LabelNiveau2GranulaireAbsTab7 = New Label


            ' Positional call like the asphalt one, but without the dataset. The group boxes come
            ' first here, so each builder's own signature governs the argument order, not the
            ' order used by the other builders.
            CreerTabGranulaire(Tab7, GroupBoxPropriétéGranulaireTab7, GroupBoxProprieteMecaniqueGranulaireTab7, GroupBoxCommentaireTab7, ComboBoxGranulaireTab7, LabelTypeGranulaireTab7, LabelNiveau2GranulaireDonneeTab7, LabelNiveau1GranulaireK33DonneeTab7, LabelNiveau1GranulaireK3DonneeTab7, LabelNiveau1GranulaireK22DonneeTab7, LabelNiveau1GranulaireK2DonneeTab7, LabelNiveau1GranulaireK11DonneeTab7, LabelNiveau1GranulaireK1DonneeTab7, LabelNiveau1GranulaireK33LabTab7, LabelNiveau1GranulaireK3LabTab7, LabelNiveau1GranulaireK22LabTab7, LabelNiveau1GranulaireK2LabTab7, LabelNiveau3GranulaireModuleTab7, LabelNiveau2GranulaireCBRTab7, LabelNiveau2GranulaireWTab7, LabelNiveau2GranulaireDensite4Tab7, LabelNiveau2GranulaireDensite1Tab7, LabelNiveau2GranulaireWoptTab7, LabelNiveau2GranulaireSatTab7, LabelNiveau2GranulaireDensite7Tab7, LabelNiveau2GranulaireFineTab7, LabelNiveau2GranulaireCuTab7, LabelNiveau1GranulaireK11LabTab7, LabelNiveau1GranulaireK1LabTab7, ComboBoxNiveau2GranulaireDonneeTab7, ComboBoxNiveau1GranulaireTab7, TextBoxNiveau2GranulaireCBRTab7, TextBoxNiveau2GranulaireDensiteSecheTab7, TextBoxNiveau2GranulaireDensiteTab7, TextBoxNiveau2GranulaireCuTab7, TextBoxNiveau2GranulaireFineTab7, TextBoxNiveau2GranulaireDensiteGrainTab7, TextBoxNiveau2GranulaireWTab7, TextBoxNiveau2GranulaireWoptTab7, TextBoxNiveau2GranulaireSatTab7, TextBoxNiveau1GranulaireK3DonneeTab7, TextBoxNiveau1GranulaireK2DonneeTab7, TextBoxNiveau1GranulaireK1DonneeTab7, TextBoxNiveau1GranulaireK3LabTab7, TextBoxNiveau1GranulaireK2LabTab7, TextBoxNiveau1GranulaireK1LabTab7, NumericUpDownNiveau3GranulaireTab7, CheckBoxNiveau1GranulaireTab7, CheckBoxNiveau2GranulaireTab7, CheckBoxNiveau3GranulaireTab7, RadioButtonNiveau2CBRGranulaireTab7, RadioButtonNiveau2MellizoGranulaireTab7, RadioButtonNiveau1DonneeGranulaireTab7, RadioButtonNiveau1LabGranulaireTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, TextBoxNiveau2GranulaireAbsTab7, LabelNiveau2GranulaireAbsTab7)
            ' The dataset reaches the granular parameters only through this call, together with
            ' the tab name.
            DeterminerParametreMateriauGranulaire("Tab7", Donnee_logicielDataSet7)
            ' 300 lies inside the 0 to 3000 range that the Else has just set, so this assignment
            ' stays in range even if the other-layer branch last narrowed the range to 25 to 100.
            NumericUpDownEpaisseur7.Value = 300
            ' Clears the read-only state that the other-layer branch may have left.
            NumericUpDownEpaisseur7.ReadOnly = False
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            NumericUpDownEpaisseur7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            ' Poisson 0.35 and interface 1 are the same defaults in all four branches.
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2

            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2

        End If

        ' Soil matches "Sol" or "Soil", with case ignored.
        If ComboBoxCouche7.Text = "Sol" Or ComboBoxCouche7.Text = "Soil" Then

            GroupBoxCommentaireTab7 = New GroupBox

            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label

            LabelWarningNumericTab7 = New Label

            ' The soil mechanical controls offer Soto, CBR or George as the level 2 method,
            ' terrain or lab data with K1 to K3 at level 1, and a module spinner at level 3.
            GroupBoxProprieteMecaniqueSolTab7 = New GroupBox
            LabelNiveau2SolGeorgeTab7 = New Label
            ComboBoxNiveau2SolGeorgeTab7 = New ComboBox

            LabelNiveau1SolTerrainDonneeTab7 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab7 = New ComboBox

            LabelNiveau1SolLabTab7 = New Label
            ComboBoxNiveau1SolLabTab7 = New ComboBox

            ButtonNiveau2SolbSotoTab7 = New Button


            LabelNiveau2SolbSotoTab7 = New Label
            TextBoxNiveau2SolModuleSotoTab7 = New TextBox
            TextBoxNiveau2SolSatSotoTab7 = New TextBox
            LabelNiveau2SolSatSotoTab7 = New Label
            TextBoxNiveau2SolFineSotoTab7 = New TextBox
            LabelNiveau2SolFineSotoTab7 = New Label
            LabelNiveau2SolModuleSotoTab7 = New Label

            RadioButtonNiveau2SotoSolTab7 = New RadioButton

            TextBoxNiveau2SolRhodGeorgeTab7 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab7 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab7 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab7 = New TextBox
            TextBoxNiveau2SolWGeorgeTab7 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab7 = New TextBox
            TextBoxNiveau2SolILGeorgeTab7 = New TextBox

            LabelNiveau2SolWGeorgeTab7 = New Label
            LabelNiveau2SolRhodGeorgeTab7 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab7 = New Label
            LabelNiveau2SolWoptGeorgeTab7 = New Label
            LabelNiveau2SolILGeorgeTab7 = New Label

            LabelNiveau2SolFineGeorgeTab7 = New Label
            LabelNiveau2SolCuGeorgeTab7 = New Label

            TextBoxNiveau2SolCBRTab7 = New TextBox
            LabelNiveau2SolCBRTab7 = New Label

            RadioButtonNiveau2CBRSolTab7 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab7 = New RadioButton

            LabelNiveau1SolK22LabTab7 = New Label
            LabelNiveau1SolK11LabTab7 = New Label
            TextBoxNiveau1SolTerrainTab7 = New TextBox
            LabelNiveau1SolTerrainTab7 = New Label

            RadioButtonNiveau1TerrainSolTab7 = New RadioButton
            RadioButtonNiveau1LabSolTab7 = New RadioButton

            TextBoxNiveau1SolK2LabTab7 = New TextBox
            LabelNiveau1SolK2LabTab7 = New Label
            TextBoxNiveau1SolK1LabTab7 = New TextBox
            LabelNiveau1SolK1LabTab7 = New Label
            NumericUpDownNiveau3SolModuleTab7 = New NumericUpDown
            LabelNiveau3SolModuleTab7 = New Label



            CheckBoxNiveau3SolTab7 = New CheckBox
            CheckBoxNiveau2SolTab7 = New CheckBox
            CheckBoxNiveau1SolTab7 = New CheckBox


            GroupBoxPropriétéSolTab7 = New GroupBox

            ComboBoxSolTab7 = New ComboBox
            LabelTypeSolTab7 = New Label

            LabelNiveau2SolParametreBSotoTab7 = New Label
            TextBoNiveau2SolParametreBSotoTab7 = New TextBox

            TextBoxNiveau1SolK3LabTab7 = New TextBox
            LabelNiveau1SolK3LabTab7 = New Label
            LabelNiveau1SolK33LabTab7 = New Label

            ' Positional call with the soil controls; here the comment group comes second, before
            ' the mechanical and property groups.
            CreerTabSol(Tab7, GroupBoxCommentaireTab7, GroupBoxProprieteMecaniqueSolTab7, GroupBoxPropriétéSolTab7, ComboBoxSolTab7, LabelTypeSolTab7, LabelNiveau2SolGeorgeTab7, ComboBoxNiveau2SolGeorgeTab7, LabelNiveau1SolTerrainDonneeTab7, ComboBoxNiveau1SolTerrainDonneeTab7, LabelNiveau1SolLabTab7, ComboBoxNiveau1SolLabTab7, ButtonNiveau2SolbSotoTab7, LabelNiveau2SolbSotoTab7, TextBoxNiveau2SolModuleSotoTab7, TextBoxNiveau2SolSatSotoTab7, LabelNiveau2SolSatSotoTab7, TextBoxNiveau2SolFineSotoTab7, LabelNiveau2SolFineSotoTab7, LabelNiveau2SolModuleSotoTab7, RadioButtonNiveau2SotoSolTab7, TextBoxNiveau2SolRhodGeorgeTab7, TextBoxNiveau2SolRhodmaxGeorgeTab7, TextBoxNiveau2SolCuGeorgeTab7, TextBoxNiveau2SolFineGeorgeTab7, TextBoxNiveau2SolWGeorgeTab7, TextBoxNiveau2SolWoptGeorgeTab7, TextBoxNiveau2SolILGeorgeTab7, LabelNiveau2SolWGeorgeTab7, LabelNiveau2SolRhodGeorgeTab7, LabelNiveau2SolRhodmaxGeorgeTab7, LabelNiveau2SolWoptGeorgeTab7, LabelNiveau2SolILGeorgeTab7, LabelNiveau2SolFineGeorgeTab7, LabelNiveau2SolCuGeorgeTab7, TextBoxNiveau2SolCBRTab7, LabelNiveau2SolCBRTab7, RadioButtonNiveau2CBRSolTab7, RadioButtonNiveau2GeorgeSolTab7, LabelNiveau1SolK22LabTab7, LabelNiveau1SolK11LabTab7, TextBoxNiveau1SolTerrainTab7, LabelNiveau1SolTerrainTab7, RadioButtonNiveau1TerrainSolTab7, RadioButtonNiveau1LabSolTab7, TextBoxNiveau1SolK2LabTab7, LabelNiveau1SolK2LabTab7, TextBoxNiveau1SolK1LabTab7, LabelNiveau1SolK1LabTab7, NumericUpDownNiveau3SolModuleTab7, LabelNiveau3SolModuleTab7, CheckBoxNiveau3SolTab7, CheckBoxNiveau2SolTab7, CheckBoxNiveau1SolTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, LabelNiveau2SolParametreBSotoTab7, TextBoNiveau2SolParametreBSotoTab7, TextBoxNiveau1SolK3LabTab7, LabelNiveau1SolK3LabTab7, LabelNiveau1SolK33LabTab7)
            ' Soil parameters are looked up with the tab name and the dataset after the soil
            ' controls have been passed to CreerTabSol.
            DeterminerParametreSol("Tab7", Donnee_logicielDataSet7)

            ' As with granular, 300 is assigned within the 0 to 3000 range the Else has just
            ' restored.
            NumericUpDownEpaisseur7.Value = 300
            NumericUpDownEpaisseur7.ReadOnly = False
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            NumericUpDownEpaisseur7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2

            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2

        End If

        ' The other-layer branch builds a different tab, with reinforcement, drainage and
        ' insulation radio choices and seasonal drainage fields. It calls no DeterminerParametre
        ' method, and it narrows the thickness range.
        If ComboBoxCouche7.Text = "Autre couche" Or ComboBoxCouche7.Text = "Other layer" Then


            GroupBoxTypeCoucheAutreTab7 = New GroupBox

            GroupBoxProprieteCoucheAutreTab7 = New GroupBox


            LabelAVenirTab7 = New Label
            PictureBoxAVenirTab7 = New PictureBox

            RadioButtonCoucheRenforcementTab7 = New RadioButton
            RadioButtonCoucheDrainanteTab7 = New RadioButton
            RadioButtonCoucheIsolanteTab7 = New RadioButton


            GroupBoxProprieteCoucheAutreTab7 = New GroupBox

            NumericUpDownEpaisseurIsolantTab7 = New NumericUpDown
            LabelEpaisseurIsolantTab7 = New Label

            TextBoxKfTab7 = New TextBox
            TextBoxResistanceCTab7 = New TextBox
            LabelKfTab7 = New Label
            LabelResistanceCTab7 = New Label

            TextBoxKuTab7 = New TextBox
            TextBoxModuleCTab7 = New TextBox
            LabelKuTab7 = New Label
            LabelModuleCTab7 = New Label

            GroupBoxInformationTab7 = New GroupBox

            LabelInformationLigne2Tab7 = New Label
            LabelInformationLigne1Tab7 = New Label

            ComboBoxAutreMateriauTab7 = New ComboBox
            LabelAutreCoucheSelectionTab7 = New Label

            RadioButtonMethode1Tab7 = New RadioButton
            RadioButtonMethode2Tab7 = New RadioButton
            LabelMethodeProtectionTab7 = New Label

            TextBoxWTab7 = New TextBox
            TextBoxMasseVolumiqueTab7 = New TextBox
            TextBoxFineTab7 = New TextBox
            TextBoxSp0Tab7 = New TextBox
            TextBoxKsTab7 = New TextBox

            LabelInformationDrenajeLigne1Tab7 = New Label

            LabelAvgSR_SRrefTab7 = New Label
            TextAvgSR_SRrefTab7 = New TextBox
            Label_FPTab7 = New Label
            Label_EteTab7 = New Label
            Label_AutTab7 = New Label
            Label_TempsTab7 = New Label
            Label_SRrefTab7 = New Label
            Label_SRdefTab7 = New Label
            Label_GainTab7 = New Label
            Label_FactorS_sdrTab7 = New Label
            Label_FactorS_drTab7 = New Label


            ' The seasonal inputs form three columns, FP, Ete and Aut: time and SRref are
            ' NumericUpDown controls, while SRdef, Gain and both S factors are TextBox controls.
            Text_Temps_FPTab7 = New NumericUpDown
            Text_Temps_EteTab7 = New NumericUpDown
            Text_Temps_AutTab7 = New NumericUpDown

            Text_SRref_FPTab7 = New NumericUpDown
            Text_SRref_EteTab7 = New NumericUpDown
            Text_SRref_AutTab7 = New NumericUpDown

            Text_SRdef_FPTab7 = New TextBox
            Text_SRdef_EteTab7 = New TextBox
            Text_SRdef_AutTab7 = New TextBox


            Text_Gain_FPTab7 = New TextBox
            Text_Gain_EteTab7 = New TextBox
            Text_Gain_AutTab7 = New TextBox

            Text_FactorS_sdr_FPTab7 = New TextBox
            Text_FactorS_sdr_EteTab7 = New TextBox
            Text_FactorS_sdr_AutTab7 = New TextBox
            Text_FactorS_dr_FPTab7 = New TextBox
            Text_FactorS_dr_EteTab7 = New TextBox
            Text_FactorS_dr_AutTab7 = New TextBox

            ' Unlike the other three builders, this one receives neither check boxes nor the
            ' dataset.
            CreerCoucheAutre(Tab7, GroupBoxTypeCoucheAutreTab7, GroupBoxProprieteCoucheAutreTab7, LabelAVenirTab7, PictureBoxAVenirTab7, RadioButtonCoucheRenforcementTab7, RadioButtonCoucheDrainanteTab7, RadioButtonCoucheIsolanteTab7,
                             GroupBoxInformationTab7, LabelInformationLigne2Tab7, LabelInformationLigne1Tab7, LabelInformationDrenajeLigne1Tab7, ComboBoxAutreMateriauTab7, LabelAutreCoucheSelectionTab7, TextBoxKfTab7, TextBoxResistanceCTab7, LabelKfTab7, LabelResistanceCTab7,
                             TextBoxKuTab7, TextBoxModuleCTab7, LabelKuTab7, LabelModuleCTab7, NumericUpDownEpaisseurIsolantTab7, LabelEpaisseurIsolantTab7, RadioButtonMethode1Tab7, RadioButtonMethode2Tab7, LabelMethodeProtectionTab7, TextBoxWTab7, TextBoxMasseVolumiqueTab7, TextBoxFineTab7, TextBoxSp0Tab7, TextBoxKsTab7,
                             LabelAvgSR_SRrefTab7, TextAvgSR_SRrefTab7, Label_FPTab7, Label_EteTab7, Label_AutTab7, Label_TempsTab7, Label_SRrefTab7, Label_SRdefTab7, Label_GainTab7, Label_FactorS_sdrTab7, Label_FactorS_drTab7,
                             Text_Temps_FPTab7, Text_Temps_EteTab7, Text_Temps_AutTab7, Text_SRref_FPTab7, Text_SRref_EteTab7, Text_SRref_AutTab7, Text_SRdef_FPTab7, Text_SRdef_EteTab7, Text_SRdef_AutTab7, Text_Gain_FPTab7, Text_Gain_EteTab7, Text_Gain_AutTab7, Text_FactorS_sdr_FPTab7, Text_FactorS_sdr_EteTab7, Text_FactorS_sdr_AutTab7, Text_FactorS_dr_FPTab7, Text_FactorS_dr_EteTab7, Text_FactorS_dr_AutTab7)

            ' Value 0 is accepted because the Else has just set Minimum to 0. When Minimum becomes
            ' 25 a few lines later, NumericUpDown raises Value to 25. Setting Minimum before Value
            ' = 0 would instead throw ArgumentOutOfRangeException.
            NumericUpDownEpaisseur7.Value = 0
            ' With ReadOnly set, typing is blocked, but the up and down buttons and arrow keys
            ' still change the value, so the thickness can only be picked in steps.
            NumericUpDownEpaisseur7.ReadOnly = True
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            NumericUpDownEpaisseur7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' With a step of 12.5 and one decimal place, the reachable values from 25 are 25.0,
            ' 37.5, 50.0, 62.5, 75.0, 87.5 and 100.0, and the up button stops at the Maximum.
            NumericUpDownEpaisseur7.Increment = 12.5
            NumericUpDownEpaisseur7.DecimalPlaces = 1
            ' Raising Minimum to 25 lifts the current Value of 0 to 25, which is the thickness
            ' shown after choosing Other layer.
            NumericUpDownEpaisseur7.Minimum = 25
            ' This range outlives the choice until another branch sets its own Minimum and
            ' Maximum, as the asphalt branch and the Else branch above both do.
            NumericUpDownEpaisseur7.Maximum = 100

            ' Unlike the thickness spinner, Poisson stays editable for the other layer.
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2

            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2

        End If

        ' This runs for every selected material and replaces the back colours set at the top.
        ' The fore colours keep whatever the branches gave them.
        If ComboBoxCouche7.SelectedIndex <> -1 Then
            ' SystemColors.Window follows the system colour scheme, so the fields match ordinary
            ' input boxes instead of keeping the fixed white set at the top.
            NumericUpDownEpaisseur7.BackColor = SystemColors.Window
            NumericUpDownPoisson7.BackColor = SystemColors.Window
        End If

    End Sub


End Class
