' Rebuilds the first layer's tab each time a material is chosen for layer 1, then presets that
' layer's thickness, Poisson and interface inputs for the chosen material. The handler empties
' Tab1 and creates a fresh set of controls in the form's Tab1 fields. It hands them to the builder
' for the material family (CreerTabEnrobe, CreerTabGranulaire, CreerTabSol or CreerCoucheAutre).
' For every family except "other layer" it then calls the matching Determiner routine with the tab
' name "Tab1" and Donnee_logicielDataSet1. The material is matched on the combo's visible text in
' French or English, and Option Compare Text makes these comparisons ignore case.
Option Compare Text

Imports System.ComponentModel

Partial Class FStructure
    Inherits Form

    ''' <summary>
    ''' Each of the four material tests below is a separate If rather than an ElseIf, and each
    ''' compares against two fixed labels, so a given text enters at most one of them. A text that
    ''' matches none of them, such as the empty text of a cleared selection, leaves Tab1 empty after
    ''' the clearing steps.
    ''' </summary>
    Private Sub ComboBoxCouche1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche1.SelectedIndexChanged

        ' ViderOnglet receives the tab while its old controls are still attached, before Clear
        ' detaches them.
        ViderOnglet(CType(TabCouche.Controls("Tab1"), TabPage))
        ' Removes every control from the page, so the builder called below starts from an empty
        ' page. Clear detaches controls but does not dispose them.
        CType(TabCouche.Controls("Tab1"), TabPage).Controls.Clear()


        ' Brings the first tab to the front so the newly built page is the one the user sees.
        TabCouche.SelectTab(0)
        NumericUpDownPoisson1.Enabled = True

        ' SelectedIndex is -1 when the combo has no selection. In that case the inputs are zeroed
        ' and greyed instead of being prepared for a material.
        If ComboBoxCouche1.SelectedIndex = -1 Then
            NumericUpDownEpaisseur1.Enabled = True
            NumericUpDownPoisson1.Enabled = True

            ' Setting 0 here depends on the current Minimum allowing 0. The Else branch of the
            ' asphalt test, which restores Minimum to 0, has not run yet at this point.
            NumericUpDownEpaisseur1.Value = 0
            NumericUpDownEpaisseur1.BackColor = SystemColors.Control
            ' The foreground is set to the same colour as the background, so the zero value blends
            ' in and the field looks empty.
            NumericUpDownEpaisseur1.ForeColor = SystemColors.Control
            NumericUpDownPoisson1.Value = 0
            NumericUpDownPoisson1.BackColor = SystemColors.Control
            NumericUpDownPoisson1.ForeColor = SystemColors.Control
        Else
            ' The white-on-white pair hides the value until one of the material branches sets
            ' ForeColor to black. The background is then switched to SystemColors.Window at the
            ' end of the handler.
            NumericUpDownEpaisseur1.BackColor = Color.White
            NumericUpDownEpaisseur1.ForeColor = Color.White
            NumericUpDownPoisson1.BackColor = Color.White
            NumericUpDownPoisson1.ForeColor = Color.White
        End If


        'matériaux bitumineux

        If (ComboBoxCouche1.Text = "Enrobé bitumineux" Or ComboBoxCouche1.Text = "Asphalt mixture") Then
            ' Every control of the asphalt page is created as a new instance and stored in the
            ' form field, replacing the reference to the control that Clear just detached. The
            ' same fields are then passed to CreerTabEnrobe, so after the call those fields refer
            ' to the controls shown on Tab1.
            GroupBoxPropriétéTab1 = New GroupBox

            LabelTypeEnrobéTab1 = New Label

            ComboBoxEnrobéTab1 = New ComboBox
            LabelTypeBitumeTab1 = New Label
            ComboBoxBitumeTab1 = New ComboBox

            GroupBoxProprieteMecaniqueEnrobeTab1 = New GroupBox

            LabelNiveau2NomEnrobeTab1 = New Label
            ComboBoxNiveau2NomEnrobeTab1 = New ComboBox




            Label2Niveau3Tab1 = New Label
            Label1Niveau3Tab1 = New Label


            ' The HS set of text boxes and labels is created separately for level 2 and level 1.
            ' The two level sets mirror each other name for name.
            TextBoxNiveau2EoHSTab1 = New TextBox
            TextBoxNiveau2EinfHSTab1 = New TextBox
            TextBoxNiveau2DeltaHSTab1 = New TextBox
            TextBoxNiveau2kHSTab1 = New TextBox


            LabelNiveau2InifiniHSTab1 = New Label

            TextBoxNiveau2hHSTab1 = New TextBox


            LabelNiveau2EHSTab1 = New Label

            TextBoxNiveau2TauHSTab1 = New TextBox
            TextBoxNiveau2Coeffa2HSTab1 = New TextBox
            TextBoxNiveau2Coeffa1HSTab1 = New TextBox


            LabelNiveau2Chiffre2HSTab1 = New Label


            LabelNiveau2LettreA2HSTab1 = New Label

            LabelNiveau2Chiffre1HSTab1 = New Label


            LabelNiveau2LettreA1HSTab1 = New Label

            LabelNiveau2oHSTab1 = New Label
            LabelNiveau2TauHSTab1 = New Label
            LabelNiveau2hHSTab1 = New Label
            LabelNiveau2kHSTab1 = New Label
            LabelNiveau2DeltaHSTab1 = New Label
            LabelNiveau2EoHSTab1 = New Label


            ' This is the level 1 counterpart of the level 2 HS block above.
            TextBoxNiveau1EoHSTab1 = New TextBox
            TextBoxNiveau1EinfHSTab1 = New TextBox
            TextBoxNiveau1DeltaHSTab1 = New TextBox
            TextBoxNiveau1kHSTab1 = New TextBox


            LabelNiveau1InifiniHSTab1 = New Label


            TextBoxNiveau1hHSTab1 = New TextBox

            LabelNiveau1EHSTab1 = New Label
            TextBoxNiveau1TauHSTab1 = New TextBox
            TextBoxNiveau1Coeffa2HSTab1 = New TextBox
            TextBoxNiveau1Coeffa1HSTab1 = New TextBox


            LabelNiveau1Chiffre2HSTab1 = New Label


            LabelNiveau1LettreA2HSTab1 = New Label


            LabelNiveau1Chiffre1HSTab1 = New Label

            LabelNiveau1LettreA1HSTab1 = New Label


            LabelNiveau1oHSTab1 = New Label
            LabelNiveau1TauHSTab1 = New Label
            LabelNiveau1hHSTab1 = New Label
            LabelNiveau1kHSTab1 = New Label
            LabelNiveau1DeltaHSTab1 = New Label
            LabelNiveau1EoHSTab1 = New Label


            ' The text boxes and labels without the HS suffix are the counterparts used alongside
            ' the Wit radio buttons created below.
            TextBoxNiveau2Coeffa2Tab1 = New TextBox
            TextBoxNiveau1Coeffa2Tab1 = New TextBox
            TextBoxNiveau2Coeffa1Tab1 = New TextBox
            TextBoxNiveau1Coeffa1Tab1 = New TextBox
            TextBoxNiveau2GammaTab1 = New TextBox
            TextBoxNiveau2BetaTab1 = New TextBox
            TextBoxNiveau1GammaTab1 = New TextBox
            TextBoxNiveau2AlphaTab1 = New TextBox
            TextBoxNiveau1BetaTab1 = New TextBox
            TextBoxNiveau2DeltaTab1 = New TextBox
            TextBoxNiveau1AlphaTab1 = New TextBox

            LabelNiveau2Chiffre2Tab1 = New Label

            TextBoxNiveau1DeltaTab1 = New TextBox

            LabelNiveau2LettreA2Tab1 = New Label

            LabelNiveau1Chiffre2Tab1 = New Label
            LabelNiveau2Chiffre1Tab1 = New Label
            LabelNiveau1LettreA2Tab1 = New Label

            LabelNiveau2LettreATab1 = New Label
            LabelNiveau1Chiffre1Tab1 = New Label
            LabelNiveau2GammaTab1 = New Label

            LabelNiveau1LettreATab1 = New Label
            LabelNiveau2BetaTab1 = New Label
            LabelNiveau1GammaTab1 = New Label
            LabelNiveau2AlphaTab1 = New Label

            LabelNiveau1BetaTab1 = New Label
            LabelNiveau2DeltaTab1 = New Label
            LabelNiveau1AlphaTab1 = New Label

            ' There are two radio buttons per level, one HS and one Wit, for levels 1 and 2.
            RadioButtonNiveau2HSTab1 = New RadioButton


            LabelNiveau1DeltaTab1 = New Label

            RadioButtonNiveau2WitTab1 = New RadioButton


            RadioButtonNiveau1HSTab1 = New RadioButton

            RadioButtonNiveau1WitTab1 = New RadioButton

            ' These are the three level checkboxes for the asphalt page. Only level 3 has no
            ' text-box group created here and uses the two Niveau3 labels instead.
            CheckBoxNiveau3Tab1 = New CheckBox
            CheckBoxNiveau2Tab1 = New CheckBox
            CheckBoxNiveau1Tab1 = New CheckBox

            CheckBoxPoissonTab1 = New CheckBox

            ' The comment group box and its three labels are created in every material branch, so
            ' each page has its own information and warning labels.
            GroupBoxCommentaireTab1 = New GroupBox
            LabelInfoMateriauFixeTab1 = New Label
            LabelInfoMateriauTab1 = New Label
            LabelWarningNumericTab1 = New Label

            ' CreerTabEnrobe gets the page and all the newly created controls in one call.
            ' Argument order must match its parameter list, because most arguments share the same
            ' types (Label, TextBox), so a swapped pair would not be caught at compile time.
            CreerTabEnrobe(Tab1, GroupBoxPropriétéTab1, LabelTypeEnrobéTab1, ComboBoxEnrobéTab1, LabelTypeBitumeTab1, ComboBoxBitumeTab1, GroupBoxProprieteMecaniqueEnrobeTab1, LabelNiveau2NomEnrobeTab1, ComboBoxNiveau2NomEnrobeTab1, Label2Niveau3Tab1, Label1Niveau3Tab1, TextBoxNiveau2EoHSTab1, TextBoxNiveau2EinfHSTab1, TextBoxNiveau2DeltaHSTab1, TextBoxNiveau2kHSTab1, LabelNiveau2InifiniHSTab1, TextBoxNiveau2hHSTab1, LabelNiveau2EHSTab1, TextBoxNiveau2TauHSTab1, TextBoxNiveau2Coeffa2HSTab1, TextBoxNiveau2Coeffa1HSTab1, LabelNiveau2Chiffre2HSTab1, LabelNiveau2LettreA2HSTab1, LabelNiveau2Chiffre1HSTab1, LabelNiveau2LettreA1HSTab1, LabelNiveau2oHSTab1, LabelNiveau2TauHSTab1, LabelNiveau2hHSTab1, LabelNiveau2kHSTab1, LabelNiveau2DeltaHSTab1, LabelNiveau2EoHSTab1, TextBoxNiveau1EoHSTab1, TextBoxNiveau1EinfHSTab1, TextBoxNiveau1DeltaHSTab1, TextBoxNiveau1kHSTab1, LabelNiveau1InifiniHSTab1, TextBoxNiveau1hHSTab1, LabelNiveau1EHSTab1, TextBoxNiveau1TauHSTab1, TextBoxNiveau1Coeffa2HSTab1, TextBoxNiveau1Coeffa1HSTab1, LabelNiveau1Chiffre2HSTab1, LabelNiveau1LettreA2HSTab1, LabelNiveau1Chiffre1HSTab1, LabelNiveau1LettreA1HSTab1, LabelNiveau1oHSTab1, LabelNiveau1TauHSTab1, LabelNiveau1hHSTab1, LabelNiveau1kHSTab1, LabelNiveau1DeltaHSTab1, LabelNiveau1EoHSTab1, TextBoxNiveau2Coeffa2Tab1, TextBoxNiveau1Coeffa2Tab1, TextBoxNiveau2Coeffa1Tab1, TextBoxNiveau1Coeffa1Tab1, TextBoxNiveau2GammaTab1, TextBoxNiveau2BetaTab1, TextBoxNiveau1GammaTab1, TextBoxNiveau2AlphaTab1, TextBoxNiveau1BetaTab1, TextBoxNiveau2DeltaTab1, TextBoxNiveau1AlphaTab1, LabelNiveau2Chiffre2Tab1, TextBoxNiveau1DeltaTab1, LabelNiveau2LettreA2Tab1, LabelNiveau1Chiffre2Tab1, LabelNiveau2Chiffre1Tab1, LabelNiveau1LettreA2Tab1, LabelNiveau2LettreATab1, LabelNiveau1Chiffre1Tab1, LabelNiveau2GammaTab1, LabelNiveau1LettreATab1, LabelNiveau2BetaTab1, LabelNiveau1GammaTab1, LabelNiveau2AlphaTab1, LabelNiveau1BetaTab1, LabelNiveau2DeltaTab1, LabelNiveau1AlphaTab1, RadioButtonNiveau2HSTab1, LabelNiveau1DeltaTab1, RadioButtonNiveau2WitTab1, RadioButtonNiveau1HSTab1, RadioButtonNiveau1WitTab1, CheckBoxNiveau3Tab1, CheckBoxNiveau2Tab1, CheckBoxNiveau1Tab1, CheckBoxPoissonTab1, GroupBoxCommentaireTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, Donnee_logicielDataSet1)
            ' The page is identified here by the string "Tab1" rather than by the TabPage object,
            ' together with the dataset that CreerTabEnrobe also received. It runs after the
            ' builder, so the controls it works with are already on the page.
            DeterminerParametretypeEnrobeEtGrade("Tab1", Donnee_logicielDataSet1)

            ' Restores the range 0 to 3000 and whole-number display left changed by a previous
            ' choice such as "Other layer", before 60 is set. Minimum is lowered before Maximum
            ' is raised, so no intermediate range excludes the current value.
            NumericUpDownEpaisseur1.DecimalPlaces = 0
            NumericUpDownEpaisseur1.Minimum = 0
            NumericUpDownEpaisseur1.Maximum = 3000
            NumericUpDownEpaisseur1.Value = 60
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            ' Resets the font explicitly so the thickness field uses the regular 8.25 pt face
            ' whatever font it had before.
            NumericUpDownEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' DecimalPlaces is set to 2 just after, so the 0.35 shows as "0.35" rather than a
            ' rounded display.
            NumericUpDownPoisson1.Value = 0.35D
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            NumericUpDownPoisson1.DecimalPlaces = 2


            ' Every material branch presets the interface value to 1 and makes it editable with
            ' black text.
            NumericUpDownInterface1.Value = 1
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            NumericUpDownPoisson1.DecimalPlaces = 2
            ' Replaces the white background set at the top with the system window colour for the
            ' asphalt case.
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            NumericUpDownPoisson1.BackColor = SystemColors.Window
            ' Asphalt thickness steps by 5, for example 60, 65, 70 on successive up-arrow clicks.
            ' All other materials get 10 from the Else branch.
            NumericUpDownEpaisseur1.Increment = 5
            ' This is set on the fresh checkbox instance that was just built, so every asphalt
            ' selection starts with it checked.
            CheckBoxPoissonTab1.Checked = True

        Else

            ' This runs for every non-asphalt choice, including no selection, and before the
            ' granular, soil and other-layer blocks below. As a result, those blocks always start
            ' from a 0 to 3000 whole-number range.
            NumericUpDownEpaisseur1.Increment = 10
            NumericUpDownEpaisseur1.DecimalPlaces = 0
            ' Lowers Minimum before raising Maximum, mirroring the asphalt branch. Switching from
            ' "other layer" (25 to 100) therefore never passes through a range that rejects the
            ' current value.
            NumericUpDownEpaisseur1.Minimum = 0
            ' Without this reset, setting 300 for granular or soil after "other layer" had capped
            ' Maximum at 100 would fail with an out-of-range exception.
            NumericUpDownEpaisseur1.Maximum = 3000


        End If

        'matériaux granulaire

        If (ComboBoxCouche1.Text = "Matériaux granulaire" Or ComboBoxCouche1.Text = "Granular material") Then
            ' The granular page creates its own comment group and labels, replacing whatever the
            ' same fields held before.
            GroupBoxCommentaireTab1 = New GroupBox
            LabelInfoMateriauFixeTab1 = New Label
            LabelInfoMateriauTab1 = New Label
            LabelWarningNumericTab1 = New Label

            ' The mechanical-properties group for granular material hosts the level 1, 2 and 3
            ' inputs created below.
            GroupBoxProprieteMecaniqueGranulaireTab1 = New GroupBox

            LabelNiveau2GranulaireDonneeTab1 = New Label
            ComboBoxNiveau2GranulaireDonneeTab1 = New ComboBox

            LabelNiveau1GranulaireK33DonneeTab1 = New Label
            LabelNiveau1GranulaireK3DonneeTab1 = New Label
            LabelNiveau1GranulaireK22DonneeTab1 = New Label
            LabelNiveau1GranulaireK2DonneeTab1 = New Label

            LabelNiveau1GranulaireK11DonneeTab1 = New Label
            LabelNiveau1GranulaireK1DonneeTab1 = New Label
            LabelNiveau1GranulaireK33LabTab1 = New Label
            LabelNiveau1GranulaireK3LabTab1 = New Label
            LabelNiveau1GranulaireK22LabTab1 = New Label
            LabelNiveau1GranulaireK2LabTab1 = New Label
            ' Level 3 uses a single NumericUpDown for a modulus value instead of text boxes.
            NumericUpDownNiveau3GranulaireTab1 = New NumericUpDown

            LabelNiveau3GranulaireModuleTab1 = New Label


            TextBoxNiveau2GranulaireCBRTab1 = New TextBox
            LabelNiveau2GranulaireCBRTab1 = New Label

            TextBoxNiveau2GranulaireDensiteSecheTab1 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab1 = New TextBox
            TextBoxNiveau2GranulaireCuTab1 = New TextBox
            TextBoxNiveau2GranulaireFineTab1 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab1 = New TextBox
            TextBoxNiveau2GranulaireWTab1 = New TextBox
            TextBoxNiveau2GranulaireWoptTab1 = New TextBox
            TextBoxNiveau2GranulaireSatTab1 = New TextBox

            LabelNiveau2GranulaireWTab1 = New Label
            LabelNiveau2GranulaireDensite4Tab1 = New Label
            LabelNiveau2GranulaireDensite1Tab1 = New Label
            LabelNiveau2GranulaireWoptTab1 = New Label
            LabelNiveau2GranulaireSatTab1 = New Label
            LabelNiveau2GranulaireDensite7Tab1 = New Label
            LabelNiveau2GranulaireFineTab1 = New Label
            LabelNiveau2GranulaireCuTab1 = New Label


            ' Level 2 offers two methods, CBR and Mellizo, each with its own inputs created in
            ' this block.
            RadioButtonNiveau2CBRGranulaireTab1 = New RadioButton

            RadioButtonNiveau2MellizoGranulaireTab1 = New RadioButton

            TextBoxNiveau1GranulaireK3DonneeTab1 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab1 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab1 = New TextBox

            ComboBoxNiveau1GranulaireTab1 = New ComboBox

            ' Level 1 offers two input sources, Donnee and Lab, with a parallel set of K1 to K3
            ' text boxes and labels for each.
            RadioButtonNiveau1DonneeGranulaireTab1 = New RadioButton

            RadioButtonNiveau1LabGranulaireTab1 = New RadioButton

            TextBoxNiveau1GranulaireK3LabTab1 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab1 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab1 = New TextBox


            LabelNiveau1GranulaireK11LabTab1 = New Label

            CheckBoxNiveau3GranulaireTab1 = New CheckBox
            CheckBoxNiveau2GranulaireTab1 = New CheckBox
            CheckBoxNiveau1GranulaireTab1 = New CheckBox

            LabelNiveau1GranulaireK1LabTab1 = New Label

            GroupBoxPropriétéGranulaireTab1 = New GroupBox
            ComboBoxGranulaireTab1 = New ComboBox
            LabelTypeGranulaireTab1 = New Label
            TextBoxNiveau2GranulaireAbsTab1 = New TextBox
            LabelNiveau2GranulaireAbsTab1 = New Label

            ' The argument order for CreerTabGranulaire differs from the creation order above:
            ' group boxes first, then labels, combos, text boxes, the NumericUpDown, checkboxes
            ' and radio buttons. New arguments must follow the builder's signature, not this
            ' creation order.
            CreerTabGranulaire(Tab1, GroupBoxPropriétéGranulaireTab1, GroupBoxProprieteMecaniqueGranulaireTab1, GroupBoxCommentaireTab1, ComboBoxGranulaireTab1, LabelTypeGranulaireTab1, LabelNiveau2GranulaireDonneeTab1, LabelNiveau1GranulaireK33DonneeTab1, LabelNiveau1GranulaireK3DonneeTab1, LabelNiveau1GranulaireK22DonneeTab1, LabelNiveau1GranulaireK2DonneeTab1, LabelNiveau1GranulaireK11DonneeTab1, LabelNiveau1GranulaireK1DonneeTab1, LabelNiveau1GranulaireK33LabTab1, LabelNiveau1GranulaireK3LabTab1, LabelNiveau1GranulaireK22LabTab1, LabelNiveau1GranulaireK2LabTab1, LabelNiveau3GranulaireModuleTab1, LabelNiveau2GranulaireCBRTab1, LabelNiveau2GranulaireWTab1, LabelNiveau2GranulaireDensite4Tab1, LabelNiveau2GranulaireDensite1Tab1, LabelNiveau2GranulaireWoptTab1, LabelNiveau2GranulaireSatTab1, LabelNiveau2GranulaireDensite7Tab1, LabelNiveau2GranulaireFineTab1, LabelNiveau2GranulaireCuTab1, LabelNiveau1GranulaireK11LabTab1, LabelNiveau1GranulaireK1LabTab1, ComboBoxNiveau2GranulaireDonneeTab1, ComboBoxNiveau1GranulaireTab1, TextBoxNiveau2GranulaireCBRTab1, TextBoxNiveau2GranulaireDensiteSecheTab1, TextBoxNiveau2GranulaireDensiteTab1, TextBoxNiveau2GranulaireCuTab1, TextBoxNiveau2GranulaireFineTab1, TextBoxNiveau2GranulaireDensiteGrainTab1, TextBoxNiveau2GranulaireWTab1, TextBoxNiveau2GranulaireWoptTab1, TextBoxNiveau2GranulaireSatTab1, TextBoxNiveau1GranulaireK3DonneeTab1, TextBoxNiveau1GranulaireK2DonneeTab1, TextBoxNiveau1GranulaireK1DonneeTab1, TextBoxNiveau1GranulaireK3LabTab1, TextBoxNiveau1GranulaireK2LabTab1, TextBoxNiveau1GranulaireK1LabTab1, NumericUpDownNiveau3GranulaireTab1, CheckBoxNiveau1GranulaireTab1, CheckBoxNiveau2GranulaireTab1, CheckBoxNiveau3GranulaireTab1, RadioButtonNiveau2CBRGranulaireTab1, RadioButtonNiveau2MellizoGranulaireTab1, RadioButtonNiveau1DonneeGranulaireTab1, RadioButtonNiveau1LabGranulaireTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, TextBoxNiveau2GranulaireAbsTab1, LabelNiveau2GranulaireAbsTab1)
            ' This fills the granular page from the dataset after the builder has placed its
            ' controls, in the same pattern as the asphalt branch.
            DeterminerParametreMateriauGranulaire("Tab1", Donnee_logicielDataSet1)

            ' The default is 300, which lies inside the 0 to 3000 range restored by the Else
            ' branch above. The step is 10, so up-arrow clicks give 310, 320 and so on.
            NumericUpDownEpaisseur1.Value = 300
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            ' The font is reset here as in the asphalt and other-layer branches. The soil branch
            ' does not set it.
            NumericUpDownEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Poisson, interface and ReadOnly presets are identical to the asphalt branch.
            NumericUpDownPoisson1.Value = 0.35D
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            NumericUpDownPoisson1.DecimalPlaces = 2

            ' The interface value is preset to 1 as in every other material branch.
            NumericUpDownInterface1.Value = 1
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            NumericUpDownPoisson1.DecimalPlaces = 2
            ' The background is switched to the window colour here. The common block at the end of
            ' the handler does the same for every selection.
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            NumericUpDownPoisson1.BackColor = SystemColors.Window

        End If

        'sol

        If (ComboBoxCouche1.Text = "Sol" Or ComboBoxCouche1.Text = "Soil") Then
            ' The soil page repeats the granular pattern: fresh comment controls, a
            ' mechanical-properties group and a type group.
            GroupBoxCommentaireTab1 = New GroupBox
            LabelInfoMateriauFixeTab1 = New Label
            LabelInfoMateriauTab1 = New Label
            LabelWarningNumericTab1 = New Label

            ' The mechanical-properties group for soil holds the level 1, 2 and 3 inputs created
            ' below.
            GroupBoxProprieteMecaniqueSolTab1 = New GroupBox


            LabelNiveau2SolGeorgeTab1 = New Label
            ComboBoxNiveau2SolGeorgeTab1 = New ComboBox

            LabelNiveau1SolTerrainDonneeTab1 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab1 = New ComboBox
            LabelNiveau1SolLabTab1 = New Label
            ComboBoxNiveau1SolLabTab1 = New ComboBox


            ' The Soto method's inputs include a button alongside the usual label and text box
            ' pairs.
            ButtonNiveau2SolbSotoTab1 = New Button
            LabelNiveau2SolbSotoTab1 = New Label
            TextBoxNiveau2SolModuleSotoTab1 = New TextBox
            TextBoxNiveau2SolSatSotoTab1 = New TextBox
            LabelNiveau2SolSatSotoTab1 = New Label
            TextBoxNiveau2SolFineSotoTab1 = New TextBox
            LabelNiveau2SolFineSotoTab1 = New Label
            LabelNiveau2SolModuleSotoTab1 = New Label

            ' Level 2 for soil has three methods, each with its own radio button: Soto, CBR and
            ' George.
            RadioButtonNiveau2SotoSolTab1 = New RadioButton

            TextBoxNiveau2SolRhodGeorgeTab1 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab1 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab1 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab1 = New TextBox
            TextBoxNiveau2SolWGeorgeTab1 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab1 = New TextBox
            TextBoxNiveau2SolILGeorgeTab1 = New TextBox

            LabelNiveau2SolWGeorgeTab1 = New Label
            LabelNiveau2SolRhodGeorgeTab1 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab1 = New Label
            LabelNiveau2SolWoptGeorgeTab1 = New Label
            LabelNiveau2SolILGeorgeTab1 = New Label
            LabelNiveau2SolFineGeorgeTab1 = New Label
            LabelNiveau2SolCuGeorgeTab1 = New Label

            TextBoxNiveau2SolCBRTab1 = New TextBox
            LabelNiveau2SolCBRTab1 = New Label

            RadioButtonNiveau2CBRSolTab1 = New RadioButton

            RadioButtonNiveau2GeorgeSolTab1 = New RadioButton

            LabelNiveau1SolK22LabTab1 = New Label

            LabelNiveau1SolK11LabTab1 = New Label

            TextBoxNiveau1SolTerrainTab1 = New TextBox

            LabelNiveau1SolTerrainTab1 = New Label


            ' Level 1 for soil chooses between field (Terrain) data and laboratory K values.
            RadioButtonNiveau1TerrainSolTab1 = New RadioButton
            RadioButtonNiveau1LabSolTab1 = New RadioButton

            TextBoxNiveau1SolK2LabTab1 = New TextBox

            LabelNiveau1SolK2LabTab1 = New Label

            TextBoxNiveau1SolK1LabTab1 = New TextBox

            LabelNiveau1SolK1LabTab1 = New Label

            ' As for granular material, level 3 is a single NumericUpDown modulus.
            NumericUpDownNiveau3SolModuleTab1 = New NumericUpDown

            LabelNiveau3SolModuleTab1 = New Label


            CheckBoxNiveau3SolTab1 = New CheckBox
            CheckBoxNiveau2SolTab1 = New CheckBox
            CheckBoxNiveau1SolTab1 = New CheckBox

            ' The type group and its combo are created last but passed near the start of the
            ' CreerTabSol argument list.
            GroupBoxPropriétéSolTab1 = New GroupBox
            ComboBoxSolTab1 = New ComboBox
            LabelTypeSolTab1 = New Label
            LabelNiveau2SolParametreBSotoTab1 = New Label
            TextBoNiveau2SolParametreBSotoTab1 = New TextBox
            TextBoxNiveau1SolK3LabTab1 = New TextBox
            LabelNiveau1SolK3LabTab1 = New Label
            LabelNiveau1SolK33LabTab1 = New Label


            ' CreerTabSol takes the comment group box as its second argument, unlike the granular
            ' builder, where it comes fourth. Each builder's own signature decides the order.
            CreerTabSol(Tab1, GroupBoxCommentaireTab1, GroupBoxProprieteMecaniqueSolTab1, GroupBoxPropriétéSolTab1, ComboBoxSolTab1, LabelTypeSolTab1, LabelNiveau2SolGeorgeTab1, ComboBoxNiveau2SolGeorgeTab1, LabelNiveau1SolTerrainDonneeTab1, ComboBoxNiveau1SolTerrainDonneeTab1, LabelNiveau1SolLabTab1, ComboBoxNiveau1SolLabTab1, ButtonNiveau2SolbSotoTab1, LabelNiveau2SolbSotoTab1, TextBoxNiveau2SolModuleSotoTab1, TextBoxNiveau2SolSatSotoTab1, LabelNiveau2SolSatSotoTab1, TextBoxNiveau2SolFineSotoTab1, LabelNiveau2SolFineSotoTab1, LabelNiveau2SolModuleSotoTab1, RadioButtonNiveau2SotoSolTab1, TextBoxNiveau2SolRhodGeorgeTab1, TextBoxNiveau2SolRhodmaxGeorgeTab1, TextBoxNiveau2SolCuGeorgeTab1, TextBoxNiveau2SolFineGeorgeTab1, TextBoxNiveau2SolWGeorgeTab1, TextBoxNiveau2SolWoptGeorgeTab1, TextBoxNiveau2SolILGeorgeTab1, LabelNiveau2SolWGeorgeTab1, LabelNiveau2SolRhodGeorgeTab1, LabelNiveau2SolRhodmaxGeorgeTab1, LabelNiveau2SolWoptGeorgeTab1, LabelNiveau2SolILGeorgeTab1, LabelNiveau2SolFineGeorgeTab1, LabelNiveau2SolCuGeorgeTab1, TextBoxNiveau2SolCBRTab1, LabelNiveau2SolCBRTab1, RadioButtonNiveau2CBRSolTab1, RadioButtonNiveau2GeorgeSolTab1, LabelNiveau1SolK22LabTab1, LabelNiveau1SolK11LabTab1, TextBoxNiveau1SolTerrainTab1, LabelNiveau1SolTerrainTab1, RadioButtonNiveau1TerrainSolTab1, RadioButtonNiveau1LabSolTab1, TextBoxNiveau1SolK2LabTab1, LabelNiveau1SolK2LabTab1, TextBoxNiveau1SolK1LabTab1, LabelNiveau1SolK1LabTab1, NumericUpDownNiveau3SolModuleTab1, LabelNiveau3SolModuleTab1, CheckBoxNiveau3SolTab1, CheckBoxNiveau2SolTab1, CheckBoxNiveau1SolTab1, LabelInfoMateriauFixeTab1, LabelInfoMateriauTab1, LabelWarningNumericTab1, LabelNiveau2SolParametreBSotoTab1, TextBoNiveau2SolParametreBSotoTab1, TextBoxNiveau1SolK3LabTab1, LabelNiveau1SolK3LabTab1, LabelNiveau1SolK33LabTab1)
            ' This loads the soil parameters for "Tab1" from the dataset once the page exists.
            DeterminerParametreSol("Tab1", Donnee_logicielDataSet1)

            ' The thickness default is 300 as for granular material. The range and step of 10 come
            ' from the Else branch of the asphalt test.
            NumericUpDownEpaisseur1.Value = 300
            NumericUpDownEpaisseur1.ReadOnly = False
            NumericUpDownEpaisseur1.ForeColor = Color.Black

            ' Poisson and interface presets match the other branches. The thickness background is
            ' left to the common block at the end of the handler.
            NumericUpDownPoisson1.Value = 0.35D
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            NumericUpDownPoisson1.DecimalPlaces = 2

            NumericUpDownInterface1.Value = 1
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            NumericUpDownPoisson1.DecimalPlaces = 2

        End If

        'autre couche

        If (ComboBoxCouche1.Text = "Autre couche" Or ComboBoxCouche1.Text = "Other layer") Then

            ' The other-layer page has a type group with three layer kinds (reinforcement,
            ' drainage, insulation) and a property group.
            GroupBoxTypeCoucheAutreTab1 = New GroupBox
            GroupBoxProprieteCoucheAutreTab1 = New GroupBox

            LabelAVenirTab1 = New Label
            PictureBoxAVenirTab1 = New PictureBox
            RadioButtonCoucheRenforcementTab1 = New RadioButton
            RadioButtonCoucheDrainanteTab1 = New RadioButton
            RadioButtonCoucheIsolanteTab1 = New RadioButton

            ' The insulation and protection inputs are placed in the property group.
            GroupBoxProprieteCoucheAutreTab1 = New GroupBox
            NumericUpDownEpaisseurIsolantTab1 = New NumericUpDown
            LabelEpaisseurIsolantTab1 = New Label
            TextBoxKfTab1 = New TextBox
            TextBoxResistanceCTab1 = New TextBox
            LabelKfTab1 = New Label
            LabelResistanceCTab1 = New Label
            TextBoxKuTab1 = New TextBox
            TextBoxModuleCTab1 = New TextBox
            LabelKuTab1 = New Label
            LabelModuleCTab1 = New Label
            GroupBoxInformationTab1 = New GroupBox
            LabelInformationLigne2Tab1 = New Label
            LabelInformationLigne1Tab1 = New Label
            LabelInformationDrenajeLigne1Tab1 = New Label
            ComboBoxAutreMateriauTab1 = New ComboBox
            LabelAutreCoucheSelectionTab1 = New Label

            ' Two protection methods are offered as radio buttons with their own label.
            RadioButtonMethode1Tab1 = New RadioButton
            RadioButtonMethode2Tab1 = New RadioButton

            LabelMethodeProtectionTab1 = New Label

            ' These text boxes hold material properties used alongside the per-period table below.
            TextBoxWTab1 = New TextBox
            TextBoxMasseVolumiqueTab1 = New TextBox
            TextBoxFineTab1 = New TextBox
            TextBoxSp0Tab1 = New TextBox
            TextBoxKsTab1 = New TextBox


            LabelAvgSR_SRrefTab1 = New Label

            TextAvgSR_SRrefTab1 = New TextBox

            Label_FPTab1 = New Label
            Label_EteTab1 = New Label
            Label_AutTab1 = New Label

            Label_TempsTab1 = New Label
            Label_SRrefTab1 = New Label
            Label_SRdefTab1 = New Label

            Label_GainTab1 = New Label
            Label_FactorS_sdrTab1 = New Label
            Label_FactorS_drTab1 = New Label

            ' This is a small table with one column per period (FP, Ete, Aut). Time and SRref are
            ' NumericUpDowns, while SRdef, Gain and the two S factors are text boxes.
            Text_Temps_FPTab1 = New NumericUpDown
            Text_Temps_EteTab1 = New NumericUpDown
            Text_Temps_AutTab1 = New NumericUpDown
            Text_SRref_FPTab1 = New NumericUpDown
            Text_SRref_EteTab1 = New NumericUpDown
            Text_SRref_AutTab1 = New NumericUpDown

            Text_SRdef_FPTab1 = New TextBox
            Text_SRdef_EteTab1 = New TextBox
            Text_SRdef_AutTab1 = New TextBox

            Text_Gain_FPTab1 = New TextBox
            Text_Gain_EteTab1 = New TextBox
            Text_Gain_AutTab1 = New TextBox

            Text_FactorS_sdr_FPTab1 = New TextBox
            Text_FactorS_sdr_EteTab1 = New TextBox
            Text_FactorS_sdr_AutTab1 = New TextBox

            Text_FactorS_dr_FPTab1 = New TextBox
            Text_FactorS_dr_EteTab1 = New TextBox
            Text_FactorS_dr_AutTab1 = New TextBox

            ' No Determiner call follows for this page, so the other-layer controls are populated
            ' only by CreerCoucheAutre.
            CreerCoucheAutre(Tab1, GroupBoxTypeCoucheAutreTab1, GroupBoxProprieteCoucheAutreTab1, LabelAVenirTab1, PictureBoxAVenirTab1, RadioButtonCoucheRenforcementTab1, RadioButtonCoucheDrainanteTab1, RadioButtonCoucheIsolanteTab1, GroupBoxInformationTab1, LabelInformationLigne2Tab1, LabelInformationLigne1Tab1, LabelInformationDrenajeLigne1Tab1, ComboBoxAutreMateriauTab1, LabelAutreCoucheSelectionTab1, TextBoxKfTab1, TextBoxResistanceCTab1, LabelKfTab1, LabelResistanceCTab1, TextBoxKuTab1, TextBoxModuleCTab1, LabelKuTab1, LabelModuleCTab1, NumericUpDownEpaisseurIsolantTab1, LabelEpaisseurIsolantTab1, RadioButtonMethode1Tab1, RadioButtonMethode2Tab1, LabelMethodeProtectionTab1, TextBoxWTab1, TextBoxMasseVolumiqueTab1, TextBoxFineTab1, TextBoxSp0Tab1, TextBoxKsTab1, LabelAvgSR_SRrefTab1, TextAvgSR_SRrefTab1, Label_FPTab1, Label_EteTab1, Label_AutTab1, Label_TempsTab1, Label_SRrefTab1, Label_SRdefTab1, Label_GainTab1, Label_FactorS_sdrTab1, Label_FactorS_drTab1, Text_Temps_FPTab1, Text_Temps_EteTab1, Text_Temps_AutTab1, Text_SRref_FPTab1, Text_SRref_EteTab1, Text_SRref_AutTab1, Text_SRdef_FPTab1, Text_SRdef_EteTab1, Text_SRdef_AutTab1, Text_Gain_FPTab1, Text_Gain_EteTab1, Text_Gain_AutTab1, Text_FactorS_sdr_FPTab1, Text_FactorS_sdr_EteTab1, Text_FactorS_sdr_AutTab1, Text_FactorS_dr_FPTab1, Text_FactorS_dr_EteTab1, Text_FactorS_dr_AutTab1)

            ' The zero is set before Minimum is raised. When Minimum becomes 25 below, the control
            ' lifts Value to 25, so the field ends at 25.0.
            NumericUpDownEpaisseur1.Value = 0
            ' With ReadOnly, the text cannot be typed, but the up and down buttons still change
            ' the value, which keeps it on the 12.5 grid.
            NumericUpDownEpaisseur1.ReadOnly = True
            NumericUpDownEpaisseur1.ForeColor = Color.Black
            NumericUpDownEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' From 25 in steps of 12.5 up to 100, the reachable values are 25, 37.5, 50, 62.5, 75,
            ' 87.5 and 100, seven positions in all.
            NumericUpDownEpaisseur1.Increment = 12.5D
            ' One decimal place is enough to show the half steps such as 37.5.
            NumericUpDownEpaisseur1.DecimalPlaces = 1
            ' The range was reset to 0 to 3000 in the Else branch just before, so raising Minimum
            ' to 25 here is always below the current Maximum.
            NumericUpDownEpaisseur1.Minimum = 25
            ' Lowering Maximum to 100 also caps any value above 100, though the value is 25 at
            ' this point.
            NumericUpDownEpaisseur1.Maximum = 100

            ' Poisson and interface presets are the same as in the other material branches.
            NumericUpDownPoisson1.Value = 0.35D
            NumericUpDownPoisson1.ForeColor = Color.Black
            NumericUpDownPoisson1.ReadOnly = False
            NumericUpDownPoisson1.DecimalPlaces = 2

            ' The interface value is preset to 1 and made editable, as in every material branch.
            NumericUpDownInterface1.Value = 1
            NumericUpDownInterface1.ReadOnly = False
            NumericUpDownInterface1.ForeColor = Color.Black
            NumericUpDownPoisson1.DecimalPlaces = 2

        End If

        ' Runs after every branch when a material is selected. With no selection the grey
        ' background set above is kept.
        If ComboBoxCouche1.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur1.BackColor = SystemColors.Window
            NumericUpDownPoisson1.BackColor = SystemColors.Window
        End If

    End Sub


End Class
