' Rebuilds the third layer page of the structure form each time the user picks a material for
' layer 3. The handler first empties Tab3. It then either marks the layer as removed, blanking and
' disabling its thickness and Poisson inputs, or enables them and dispatches on the chosen label,
' given in French or English, to one of four page builders: asphalt, granular, soil or other
' layer. The asphalt, granular and soil branches create fresh controls in form fields, pass them
' to their Creer builder with Tab3, call the matching Determiner routine with "Tab3" and
' BD_renriLioDataSet3, and then seed the thickness, Poisson and interface inputs with defaults.
' The three numeric inputs persist across selections, so a range, colour or font left by one
' choice carries into the next unless a branch resets it.
Imports System.ComponentModel
Imports System.Math


Partial Class frmStructure
    Inherits System.Windows.Forms.Form


#Region "3ème couche"


    ''' <summary>
    ''' Every test compares ComboBoxCouche3.Text with one French and one English label, so each
    ''' choice works in either interface language. The material tests are separate If blocks rather
    ''' than ElseIf, but their labels differ, so at most one material branch runs per call.
    ''' </summary>
    Private Sub ComboBoxCouche3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche3.SelectedIndexChanged

        ' The page is emptied twice: ViderOnglet receives it first, then Controls.Clear makes sure
        ' it has no children left before a builder adds new ones, so no control from an earlier
        ' material stays on the page.
        ViderOnglet(CType(TabCouche.Controls("Tab3"), TabPage))
        CType(TabCouche.Controls.Item("Tab3"), TabPage).Controls.Clear()
        ' Index 2 is the third page of TabCouche, so changing layer 3's material always brings its
        ' page to the front.
        TabCouche.SelectTab(2)
        NumericUpDownPoisson3.Enabled = True

        ' SelectedIndex -1 covers a combo box with nothing chosen, and the two labels cover an
        ' explicit removal entry in either language. Because Or does not short-circuit, all three
        ' conditions are evaluated each time.
        If ComboBoxCouche3.SelectedIndex = -1 Or ComboBoxCouche3.Text = "(supprimer)" Or ComboBoxCouche3.Text = "(remove)" Then

            ' When the removal entry was the selected item, moving the index to -1 raises
            ' SelectedIndexChanged again. The handler then re-enters with index -1, clears the
            ' page a second time and takes this same branch before the outer call continues.
            ComboBoxCouche3.SelectedIndex = -1
            ' Both inputs are disabled here. That is what makes the final If skip the Window
            ' background, which would otherwise replace the Control colour set below.
            NumericUpDownEpaisseur3.Enabled = False
            NumericUpDownPoisson3.Enabled = False

            ' Setting ForeColor equal to BackColor hides the zeroed values so an absent layer
            ' shows no thickness or ratio. The interface control is not touched in this branch.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur3.Minimum = 0
            NumericUpDownEpaisseur3.Value = 0
            NumericUpDownEpaisseur3.BackColor = SystemColors.Control
            NumericUpDownEpaisseur3.ForeColor = SystemColors.Control
            NumericUpDownPoisson3.Value = 0
            NumericUpDownPoisson3.BackColor = SystemColors.Control
            NumericUpDownPoisson3.ForeColor = SystemColors.Control

        Else
            ' White text on a white background keeps the numbers hidden until a material branch
            ' sets ForeColor to Black. A label that matches none of the four material tests leaves
            ' them hidden, and the final block then only swaps the background to the Window
            ' colour.
            NumericUpDownEpaisseur3.Enabled = True
            NumericUpDownPoisson3.Enabled = True
            NumericUpDownEpaisseur3.BackColor = Color.White
            NumericUpDownEpaisseur3.ForeColor = Color.White
            NumericUpDownPoisson3.BackColor = Color.White
            NumericUpDownPoisson3.ForeColor = Color.White
        End If

        ' Asphalt branch. It is the only branch that leaves Minimum and Maximum of the thickness
        ' input untouched and that uses a step of 5.
        If ComboBoxCouche3.Text = "Enrobé bitumineux" Or ComboBoxCouche3.Text = "Asphalt mixture" Then

            ' Every control of the asphalt page is a new instance stored in a form field, because
            ' the previous instances were cleared from Tab3 above. Since the builder receives
            ' these same references, later reads of the fields reach the controls actually on the
            ' page.
            GroupBoxPropriétéTab3 = New GroupBox
            LabelTypeEnrobéTab3 = New Label
            ComboBoxEnrobéTab3 = New ComboBox
            LabelTypeBitumeTab3 = New Label
            ComboBoxBitumeTab3 = New ComboBox

            '--------------------- Déclaration des objects-------------------------------

            GroupBoxProprieteMecaniqueEnrobeTab3 = New GroupBox
            LabelNiveau2NomEnrobeTab3 = New Label
            ComboBoxNiveau2NomEnrobeTab3 = New ComboBox

            Label2Niveau3Tab3 = New Label
            Label1Niveau3Tab3 = New Label

            TextBoxNiveau2EoHSTab3 = New TextBox
            TextBoxNiveau2EinfHSTab3 = New TextBox
            TextBoxNiveau2DeltaHSTab3 = New TextBox
            TextBoxNiveau2kHSTab3 = New TextBox
            LabelNiveau2InifiniHSTab3 = New Label
            TextBoxNiveau2hHSTab3 = New TextBox
            LabelNiveau2EHSTab3 = New Label
            TextBoxNiveau2TauHSTab3 = New TextBox

            TextBoxNiveau2Coeffa2HSTab3 = New TextBox
            TextBoxNiveau2Coeffa1HSTab3 = New TextBox
            LabelNiveau2Chiffre2HSTab3 = New Label
            LabelNiveau2LettreA2HSTab3 = New Label
            LabelNiveau2Chiffre1HSTab3 = New Label
            LabelNiveau2LettreA1HSTab3 = New Label

            LabelNiveau2oHSTab3 = New Label
            LabelNiveau2TauHSTab3 = New Label
            LabelNiveau2hHSTab3 = New Label
            LabelNiveau2kHSTab3 = New Label
            LabelNiveau2DeltaHSTab3 = New Label
            LabelNiveau2EoHSTab3 = New Label

            TextBoxNiveau1EoHSTab3 = New TextBox
            TextBoxNiveau1EinfHSTab3 = New TextBox
            TextBoxNiveau1DeltaHSTab3 = New TextBox
            TextBoxNiveau1kHSTab3 = New TextBox
            LabelNiveau1InifiniHSTab3 = New Label
            TextBoxNiveau1hHSTab3 = New TextBox
            LabelNiveau1EHSTab3 = New Label
            TextBoxNiveau1TauHSTab3 = New TextBox

            TextBoxNiveau1Coeffa2HSTab3 = New TextBox
            TextBoxNiveau1Coeffa1HSTab3 = New TextBox
            LabelNiveau1Chiffre2HSTab3 = New Label
            LabelNiveau1LettreA2HSTab3 = New Label
            LabelNiveau1Chiffre1HSTab3 = New Label
            LabelNiveau1LettreA1HSTab3 = New Label

            LabelNiveau1oHSTab3 = New Label
            LabelNiveau1TauHSTab3 = New Label
            LabelNiveau1hHSTab3 = New Label
            LabelNiveau1kHSTab3 = New Label
            LabelNiveau1DeltaHSTab3 = New Label
            LabelNiveau1EoHSTab3 = New Label

            ' The order of these New statements does not matter. Only the position of each field
            ' in the CreerTabEnrobe argument list binds it to its role, so adding a control means
            ' a New here and an argument in the same position as the builder's parameter.
            TextBoxNiveau2Coeffa2Tab3 = New TextBox
            TextBoxNiveau1Coeffa2Tab3 = New TextBox
            TextBoxNiveau2Coeffa1Tab3 = New TextBox
            TextBoxNiveau1Coeffa1Tab3 = New TextBox

            TextBoxNiveau2GammaTab3 = New TextBox
            TextBoxNiveau2BetaTab3 = New TextBox
            TextBoxNiveau1GammaTab3 = New TextBox
            TextBoxNiveau2AlphaTab3 = New TextBox
            TextBoxNiveau1BetaTab3 = New TextBox
            TextBoxNiveau2DeltaTab3 = New TextBox
            TextBoxNiveau1AlphaTab3 = New TextBox

            LabelNiveau2Chiffre2Tab3 = New Label
            TextBoxNiveau1DeltaTab3 = New TextBox
            LabelNiveau2LettreA2Tab3 = New Label
            LabelNiveau1Chiffre2Tab3 = New Label
            LabelNiveau2Chiffre1Tab3 = New Label
            LabelNiveau1LettreA2Tab3 = New Label
            LabelNiveau2LettreATab3 = New Label
            LabelNiveau1Chiffre1Tab3 = New Label
            LabelNiveau2GammaTab3 = New Label
            LabelNiveau1LettreATab3 = New Label
            LabelNiveau2BetaTab3 = New Label
            LabelNiveau1GammaTab3 = New Label
            LabelNiveau2AlphaTab3 = New Label
            LabelNiveau1BetaTab3 = New Label
            LabelNiveau2DeltaTab3 = New Label
            LabelNiveau1AlphaTab3 = New Label

            RadioButtonNiveau2HSTab3 = New RadioButton
            LabelNiveau1DeltaTab3 = New Label
            RadioButtonNiveau2WitTab3 = New RadioButton
            RadioButtonNiveau1HSTab3 = New RadioButton
            RadioButtonNiveau1WitTab3 = New RadioButton
            ' CheckBoxPoissonTab3 is created here with the other check boxes, but it is only
            ' checked after the builder and the parameter routine have run.
            CheckBoxNiveau3Tab3 = New CheckBox
            CheckBoxNiveau2Tab3 = New CheckBox
            CheckBoxNiveau1Tab3 = New CheckBox
            CheckBoxPoissonTab3 = New CheckBox

            ' The comment group box and the three info and warning labels use the same fields in
            ' the asphalt, granular and soil branches. Only one of those branches runs per call,
            ' so each field ends up holding the instance on the page now shown.
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label

            '---------------------Creation des objects-------------------------------
            CreerTabEnrobe(Tab3, GroupBoxPropriétéTab3, LabelTypeEnrobéTab3, ComboBoxEnrobéTab3, LabelTypeBitumeTab3, ComboBoxBitumeTab3, GroupBoxProprieteMecaniqueEnrobeTab3, LabelNiveau2NomEnrobeTab3, ComboBoxNiveau2NomEnrobeTab3, Label2Niveau3Tab3, Label1Niveau3Tab3, TextBoxNiveau2EoHSTab3, TextBoxNiveau2EinfHSTab3, TextBoxNiveau2DeltaHSTab3, TextBoxNiveau2kHSTab3, LabelNiveau2InifiniHSTab3, TextBoxNiveau2hHSTab3, LabelNiveau2EHSTab3, TextBoxNiveau2TauHSTab3, TextBoxNiveau2Coeffa2HSTab3, TextBoxNiveau2Coeffa1HSTab3, LabelNiveau2Chiffre2HSTab3, LabelNiveau2LettreA2HSTab3, LabelNiveau2Chiffre1HSTab3, LabelNiveau2LettreA1HSTab3, LabelNiveau2oHSTab3, LabelNiveau2TauHSTab3, LabelNiveau2hHSTab3, LabelNiveau2kHSTab3, LabelNiveau2DeltaHSTab3, LabelNiveau2EoHSTab3, TextBoxNiveau1EoHSTab3, TextBoxNiveau1EinfHSTab3, TextBoxNiveau1DeltaHSTab3, TextBoxNiveau1kHSTab3, LabelNiveau1InifiniHSTab3, TextBoxNiveau1hHSTab3, LabelNiveau1EHSTab3, TextBoxNiveau1TauHSTab3, TextBoxNiveau1Coeffa2HSTab3, TextBoxNiveau1Coeffa1HSTab3, LabelNiveau1Chiffre2HSTab3, LabelNiveau1LettreA2HSTab3, LabelNiveau1Chiffre1HSTab3, LabelNiveau1LettreA1HSTab3, LabelNiveau1oHSTab3, LabelNiveau1TauHSTab3, LabelNiveau1hHSTab3, LabelNiveau1kHSTab3, LabelNiveau1DeltaHSTab3, LabelNiveau1EoHSTab3, TextBoxNiveau2Coeffa2Tab3, TextBoxNiveau1Coeffa2Tab3, TextBoxNiveau2Coeffa1Tab3, TextBoxNiveau1Coeffa1Tab3, TextBoxNiveau2GammaTab3, TextBoxNiveau2BetaTab3, TextBoxNiveau1GammaTab3, TextBoxNiveau2AlphaTab3, TextBoxNiveau1BetaTab3, TextBoxNiveau2DeltaTab3, TextBoxNiveau1AlphaTab3, LabelNiveau2Chiffre2Tab3, TextBoxNiveau1DeltaTab3, LabelNiveau2LettreA2Tab3, LabelNiveau1Chiffre2Tab3, LabelNiveau2Chiffre1Tab3, LabelNiveau1LettreA2Tab3, LabelNiveau2LettreATab3, LabelNiveau1Chiffre1Tab3, LabelNiveau2GammaTab3, LabelNiveau1LettreATab3, LabelNiveau2BetaTab3, LabelNiveau1GammaTab3, LabelNiveau2AlphaTab3, LabelNiveau1BetaTab3, LabelNiveau2DeltaTab3, LabelNiveau1AlphaTab3, RadioButtonNiveau2HSTab3, LabelNiveau1DeltaTab3, RadioButtonNiveau2WitTab3, RadioButtonNiveau1HSTab3, RadioButtonNiveau1WitTab3, CheckBoxNiveau3Tab3, CheckBoxNiveau2Tab3, CheckBoxNiveau1Tab3, CheckBoxPoissonTab3, GroupBoxCommentaireTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, BD_renriLioDataSet3)
            ' Called after CreerTabEnrobe, so the controls it is meant to fill already exist. It
            ' receives the page name as the string "Tab3" together with the same dataset the
            ' builder was given.
            DeterminerParametretypeEnrobeEtGrade("Tab3", BD_renriLioDataSet3)

            ' 100 is assigned without resetting Minimum and Maximum, so it must lie inside the
            ' range the previous selection left. A NumericUpDown throws
            ' ArgumentOutOfRangeException when Value falls outside Minimum to Maximum.
            NumericUpDownEpaisseur3.Value = 100
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            ' Restores a regular 8.25-point font on the thickness input, replacing whatever font
            ' an earlier selection left on it.
            NumericUpDownEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' With DecimalPlaces at 2, a default of 0.35 displays as 0.35; with fewer decimal
            ' places the box would show a rounded figure.
            NumericUpDownPoisson3.Value = 0.35D
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' An interface value of 1 is the default written by the asphalt, granular and soil
            ' branches. The removal branch leaves this input as it was.
            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' Step 5 applies only to asphalt. Every other choice passes through the Else below and
            ' gets step 10, so switching from asphalt to any other material restores the coarser
            ' step.
            NumericUpDownEpaisseur3.Increment = 5

            ' Set last, once the builder has placed the box on Tab3 and the parameter routine has
            ' run.
            CheckBoxPoissonTab3.Checked = True

        Else
            ' Runs for removal, granular, soil, other layer and unmatched labels alike. Example:
            ' switching from asphalt, with step 5 and thickness 100, to soil sets step 10 and a
            ' range of 0 to 3000 here, and the soil branch then assigns 300, which fits.
            NumericUpDownEpaisseur3.Increment = 10
            NumericUpDownEpaisseur3.Minimum = 0
            ' Setting the range before the material branches run means their default thickness
            ' always lands inside 0 to 3000 on this call. For the other-layer case,
            ' ProprieteCoucheAutre receives the input after this reset.
            NumericUpDownEpaisseur3.Maximum = 3000
        End If

        ' Granular branch. It builds its page with the same pattern as asphalt: fresh instances,
        ' the builder, then the parameter routine with the dataset.
        If ComboBoxCouche3.Text = "Matériaux granulaire" Or ComboBoxCouche3.Text = "Granular material" Then
            ' These four fields were possibly assigned by the asphalt branch on an earlier call.
            ' New instances are needed because the old ones were removed from Tab3 at the top of
            ' the handler.
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label

            GroupBoxProprieteMecaniqueGranulaireTab3 = New GroupBox
            LabelNiveau2GranulaireDonneeTab3 = New Label
            ComboBoxNiveau2GranulaireDonneeTab3 = New ComboBox
            LabelNiveau1GranulaireK33DonneeTab3 = New Label
            LabelNiveau1GranulaireK3DonneeTab3 = New Label
            LabelNiveau1GranulaireK22DonneeTab3 = New Label
            LabelNiveau1GranulaireK2DonneeTab3 = New Label
            LabelNiveau1GranulaireK11DonneeTab3 = New Label
            LabelNiveau1GranulaireK1DonneeTab3 = New Label
            LabelNiveau1GranulaireK33LabTab3 = New Label
            LabelNiveau1GranulaireK3LabTab3 = New Label
            LabelNiveau1GranulaireK22LabTab3 = New Label
            LabelNiveau1GranulaireK2LabTab3 = New Label
            NumericUpDownNiveau3GranulaireTab3 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab3 = New Label
            TextBoxNiveau2GranulaireCBRTab3 = New TextBox
            LabelNiveau2GranulaireCBRTab3 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab3 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab3 = New TextBox
            TextBoxNiveau2GranulaireCuTab3 = New TextBox
            TextBoxNiveau2GranulaireFineTab3 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab3 = New TextBox
            TextBoxNiveau2GranulaireWTab3 = New TextBox
            TextBoxNiveau2GranulaireWoptTab3 = New TextBox
            TextBoxNiveau2GranulaireSatTab3 = New TextBox
            LabelNiveau2GranulaireWTab3 = New Label
            LabelNiveau2GranulaireDensite4Tab3 = New Label
            LabelNiveau2GranulaireDensite1Tab3 = New Label
            LabelNiveau2GranulaireWoptTab3 = New Label
            LabelNiveau2GranulaireSatTab3 = New Label
            LabelNiveau2GranulaireDensite7Tab3 = New Label
            LabelNiveau2GranulaireFineTab3 = New Label
            LabelNiveau2GranulaireCuTab3 = New Label
            RadioButtonNiveau2CBRGranulaireTab3 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab3 = New RadioButton
            TextBoxNiveau1GranulaireK3DonneeTab3 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab3 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab3 = New TextBox
            ComboBoxNiveau1GranulaireTab3 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab3 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab3 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab3 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab3 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab3 = New TextBox
            LabelNiveau1GranulaireK11LabTab3 = New Label
            CheckBoxNiveau3GranulaireTab3 = New CheckBox
            CheckBoxNiveau2GranulaireTab3 = New CheckBox
            CheckBoxNiveau1GranulaireTab3 = New CheckBox
            LabelNiveau1GranulaireK1LabTab3 = New Label
            GroupBoxPropriétéGranulaireTab3 = New GroupBox
            ComboBoxGranulaireTab3 = New ComboBox
            LabelTypeGranulaireTab3 = New Label

            TextBoxNiveau2GranulaireAbsTab3 = New TextBox
            LabelNiveau2GranulaireAbsTab3 = New Label
            ' Unlike CreerTabEnrobe, this builder takes no dataset; the dataset only enters
            ' through DeterminerParametreMateriauGranulaire on the next line. The arguments are
            ' positional, and their order follows the builder's parameter list, not the order of
            ' the New statements above.
            CreerTabGranulaire(Tab3, GroupBoxPropriétéGranulaireTab3, GroupBoxProprieteMecaniqueGranulaireTab3, GroupBoxCommentaireTab3, ComboBoxGranulaireTab3, LabelTypeGranulaireTab3, LabelNiveau2GranulaireDonneeTab3, LabelNiveau1GranulaireK33DonneeTab3, LabelNiveau1GranulaireK3DonneeTab3, LabelNiveau1GranulaireK22DonneeTab3, LabelNiveau1GranulaireK2DonneeTab3, LabelNiveau1GranulaireK11DonneeTab3, LabelNiveau1GranulaireK1DonneeTab3, LabelNiveau1GranulaireK33LabTab3, LabelNiveau1GranulaireK3LabTab3, LabelNiveau1GranulaireK22LabTab3, LabelNiveau1GranulaireK2LabTab3, LabelNiveau3GranulaireModuleTab3, LabelNiveau2GranulaireCBRTab3, LabelNiveau2GranulaireWTab3, LabelNiveau2GranulaireDensite4Tab3, LabelNiveau2GranulaireDensite1Tab3, LabelNiveau2GranulaireWoptTab3, LabelNiveau2GranulaireSatTab3, LabelNiveau2GranulaireDensite7Tab3, LabelNiveau2GranulaireFineTab3, LabelNiveau2GranulaireCuTab3, LabelNiveau1GranulaireK11LabTab3, LabelNiveau1GranulaireK1LabTab3, ComboBoxNiveau2GranulaireDonneeTab3, ComboBoxNiveau1GranulaireTab3, TextBoxNiveau2GranulaireCBRTab3, TextBoxNiveau2GranulaireDensiteSecheTab3, TextBoxNiveau2GranulaireDensiteTab3, TextBoxNiveau2GranulaireCuTab3, TextBoxNiveau2GranulaireFineTab3, TextBoxNiveau2GranulaireDensiteGrainTab3, TextBoxNiveau2GranulaireWTab3, TextBoxNiveau2GranulaireWoptTab3, TextBoxNiveau2GranulaireSatTab3, TextBoxNiveau1GranulaireK3DonneeTab3, TextBoxNiveau1GranulaireK2DonneeTab3, TextBoxNiveau1GranulaireK1DonneeTab3, TextBoxNiveau1GranulaireK3LabTab3, TextBoxNiveau1GranulaireK2LabTab3, TextBoxNiveau1GranulaireK1LabTab3, NumericUpDownNiveau3GranulaireTab3, CheckBoxNiveau1GranulaireTab3, CheckBoxNiveau2GranulaireTab3, CheckBoxNiveau3GranulaireTab3, RadioButtonNiveau2CBRGranulaireTab3, RadioButtonNiveau2MellizoGranulaireTab3, RadioButtonNiveau1DonneeGranulaireTab3, RadioButtonNiveau1LabGranulaireTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, TextBoxNiveau2GranulaireAbsTab3, LabelNiveau2GranulaireAbsTab3)
            ' Called once the builder has run, with the page name and the dataset used by every
            ' branch of this handler.
            DeterminerParametreMateriauGranulaire("Tab3", BD_renriLioDataSet3)

            ' 300 fits because the Else branch set the range to 0 to 3000 earlier in this call.
            ' The step stays at 10, also set by that Else.
            NumericUpDownEpaisseur3.Value = 300
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            NumericUpDownEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson3.Value = 0.35D
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' Same interface default of 1 as the asphalt branch. DecimalPlaces for Poisson is
            ' written twice in this block, just as it is for asphalt.
            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

        End If

        ' Soil branch, following the granular pattern: shared comment and info fields,
        ' soil-specific controls, the builder, then DeterminerParametreSol.
        If ComboBoxCouche3.Text = "Sol" Or ComboBoxCouche3.Text = "Soil" Then
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label

            ' Each soil control is a fresh instance for the same reason as in the other branches.
            ' TextBoNiveau2SolParametreBSotoTab3 is used here and in the CreerTabSol call under
            ' that exact field name.
            GroupBoxProprieteMecaniqueSolTab3 = New GroupBox
            LabelNiveau2SolGeorgeTab3 = New Label
            ComboBoxNiveau2SolGeorgeTab3 = New ComboBox
            LabelNiveau1SolTerrainDonneeTab3 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab3 = New ComboBox
            LabelNiveau1SolLabTab3 = New Label
            ComboBoxNiveau1SolLabTab3 = New ComboBox
            ButtonNiveau2SolbSotoTab3 = New Button
            LabelNiveau2SolbSotoTab3 = New Label
            TextBoxNiveau2SolModuleSotoTab3 = New TextBox
            TextBoxNiveau2SolSatSotoTab3 = New TextBox
            LabelNiveau2SolSatSotoTab3 = New Label
            TextBoxNiveau2SolFineSotoTab3 = New TextBox
            LabelNiveau2SolFineSotoTab3 = New Label
            LabelNiveau2SolModuleSotoTab3 = New Label
            RadioButtonNiveau2SotoSolTab3 = New RadioButton
            TextBoxNiveau2SolRhodGeorgeTab3 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab3 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab3 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab3 = New TextBox
            TextBoxNiveau2SolWGeorgeTab3 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab3 = New TextBox
            TextBoxNiveau2SolILGeorgeTab3 = New TextBox
            LabelNiveau2SolWGeorgeTab3 = New Label
            LabelNiveau2SolRhodGeorgeTab3 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab3 = New Label
            LabelNiveau2SolWoptGeorgeTab3 = New Label
            LabelNiveau2SolILGeorgeTab3 = New Label
            LabelNiveau2SolFineGeorgeTab3 = New Label
            LabelNiveau2SolCuGeorgeTab3 = New Label
            TextBoxNiveau2SolCBRTab3 = New TextBox
            LabelNiveau2SolCBRTab3 = New Label
            RadioButtonNiveau2CBRSolTab3 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab3 = New RadioButton
            LabelNiveau1SolK22LabTab3 = New Label
            LabelNiveau1SolK11LabTab3 = New Label
            TextBoxNiveau1SolTerrainTab3 = New TextBox
            LabelNiveau1SolTerrainTab3 = New Label
            RadioButtonNiveau1TerrainSolTab3 = New RadioButton
            RadioButtonNiveau1LabSolTab3 = New RadioButton
            TextBoxNiveau1SolK2LabTab3 = New TextBox
            LabelNiveau1SolK2LabTab3 = New Label
            TextBoxNiveau1SolK1LabTab3 = New TextBox
            LabelNiveau1SolK1LabTab3 = New Label
            NumericUpDownNiveau3SolModuleTab3 = New NumericUpDown
            LabelNiveau3SolModuleTab3 = New Label
            CheckBoxNiveau3SolTab3 = New CheckBox
            CheckBoxNiveau2SolTab3 = New CheckBox
            CheckBoxNiveau1SolTab3 = New CheckBox
            GroupBoxPropriétéSolTab3 = New GroupBox
            ComboBoxSolTab3 = New ComboBox
            LabelTypeSolTab3 = New Label

            LabelNiveau2SolParametreBSotoTab3 = New Label
            TextBoNiveau2SolParametreBSotoTab3 = New TextBox
            TextBoxNiveau1SolK3LabTab3 = New TextBox
            LabelNiveau1SolK3LabTab3 = New Label
            LabelNiveau1SolK33LabTab3 = New Label
            ' CreerTabSol's list begins with the comment group box, followed by the mechanical and
            ' property groups. CreerTabGranulaire takes the property group first and the comment
            ' group third, so the argument orders of the two builders do not line up.
            CreerTabSol(Tab3, GroupBoxCommentaireTab3, GroupBoxProprieteMecaniqueSolTab3, GroupBoxPropriétéSolTab3, ComboBoxSolTab3, LabelTypeSolTab3, LabelNiveau2SolGeorgeTab3, ComboBoxNiveau2SolGeorgeTab3, LabelNiveau1SolTerrainDonneeTab3, ComboBoxNiveau1SolTerrainDonneeTab3, LabelNiveau1SolLabTab3, ComboBoxNiveau1SolLabTab3, ButtonNiveau2SolbSotoTab3, LabelNiveau2SolbSotoTab3, TextBoxNiveau2SolModuleSotoTab3, TextBoxNiveau2SolSatSotoTab3, LabelNiveau2SolSatSotoTab3, TextBoxNiveau2SolFineSotoTab3, LabelNiveau2SolFineSotoTab3, LabelNiveau2SolModuleSotoTab3, RadioButtonNiveau2SotoSolTab3, TextBoxNiveau2SolRhodGeorgeTab3, TextBoxNiveau2SolRhodmaxGeorgeTab3, TextBoxNiveau2SolCuGeorgeTab3, TextBoxNiveau2SolFineGeorgeTab3, TextBoxNiveau2SolWGeorgeTab3, TextBoxNiveau2SolWoptGeorgeTab3, TextBoxNiveau2SolILGeorgeTab3, LabelNiveau2SolWGeorgeTab3, LabelNiveau2SolRhodGeorgeTab3, LabelNiveau2SolRhodmaxGeorgeTab3, LabelNiveau2SolWoptGeorgeTab3, LabelNiveau2SolILGeorgeTab3, LabelNiveau2SolFineGeorgeTab3, LabelNiveau2SolCuGeorgeTab3, TextBoxNiveau2SolCBRTab3, LabelNiveau2SolCBRTab3, RadioButtonNiveau2CBRSolTab3, RadioButtonNiveau2GeorgeSolTab3, LabelNiveau1SolK22LabTab3, LabelNiveau1SolK11LabTab3, TextBoxNiveau1SolTerrainTab3, LabelNiveau1SolTerrainTab3, RadioButtonNiveau1TerrainSolTab3, RadioButtonNiveau1LabSolTab3, TextBoxNiveau1SolK2LabTab3, LabelNiveau1SolK2LabTab3, TextBoxNiveau1SolK1LabTab3, LabelNiveau1SolK1LabTab3, NumericUpDownNiveau3SolModuleTab3, LabelNiveau3SolModuleTab3, CheckBoxNiveau3SolTab3, CheckBoxNiveau2SolTab3, CheckBoxNiveau1SolTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, LabelNiveau2SolParametreBSotoTab3, TextBoNiveau2SolParametreBSotoTab3, TextBoxNiveau1SolK3LabTab3, LabelNiveau1SolK3LabTab3, LabelNiveau1SolK33LabTab3)
            ' Runs after CreerTabSol so that the soil controls are on Tab3 before the parameter
            ' routine is called with "Tab3" and the dataset.
            DeterminerParametreSol("Tab3", BD_renriLioDataSet3)

            ' Unlike the asphalt and granular branches, this one does not reset the font of the
            ' thickness input, so the input keeps the font left by the previous selection.
            NumericUpDownEpaisseur3.Value = 300
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            NumericUpDownPoisson3.Value = 0.35D
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' Interface default of 1 again, made visible with black text. Poisson keeps
            ' DecimalPlaces 2, so 0.35 displays in full.
            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2
        End If
        ' Other-layer branch. It takes its defaults from a helper rather than from inline
        ' assignments.
        If ComboBoxCouche3.Text = "Autre Couche" Or ComboBoxCouche3.Text = "Other layer" Then
            ' No New statements precede this builder. The other-layer controls are passed from
            ' their fields as they currently stand, whereas the other three branches create fresh
            ' instances before calling their builders. No dataset is passed either.
            CreerTabAutre(Tab3, GroupBoxTypeCoucheAutreTab3, GroupBoxProprieteCoucheAutreTab3, LabelAVenirTab3, PictureBoxAVenirTab3, RadioButtonCoucheRenforcementTab3, RadioButtonCoucheDrainanteTab3, RadioButtonCoucheIsolanteTab3, GroupBoxInformationTab3, LabelInformationLigne2Tab3, LabelInformationLigne1Tab3, LabelInformationDrenajeLigne1Tab3, ComboBoxAutreMateriauTab3, LabelAutreCoucheSelectionTab3, TextBoxKfTab3, TextBoxResistanceCTab3, LabelKfTab3, LabelResistanceCTab3, TextBoxKuTab3, TextBoxModuleCTab3, LabelKuTab3, LabelModuleCTab3, NumericUpDownEpaisseurIsolantTab3, LabelEpaisseurIsolantTab3, RadioButtonMethode1Tab3, RadioButtonMethode2Tab3, LabelMethodeProtectionTab3, TextBoxWTab3, TextBoxMasseVolumiqueTab3, TextBoxFineTab3, TextBoxSp0Tab3, TextBoxKsTab3, LabelAvgSR_SRrefTab3, TextAvgSR_SRrefTab3, Label_FPTab3, Label_EteTab3, Label_AutTab3, Label_TempsTab3, Label_SRrefTab3, Label_SRdefTab3, Label_GainTab3, Label_FactorS_sdrTab3, Label_FactorS_drTab3, Text_Temps_FPTab3, Text_Temps_EteTab3, Text_Temps_AutTab3, Text_SRref_FPTab3, Text_SRref_EteTab3, Text_SRref_AutTab3, Text_SRdef_FPTab3, Text_SRdef_EteTab3, Text_SRdef_AutTab3, Text_Gain_FPTab3, Text_Gain_EteTab3, Text_Gain_AutTab3, Text_FactorS_sdr_FPTab3, Text_FactorS_sdr_EteTab3, Text_FactorS_sdr_AutTab3, Text_FactorS_dr_FPTab3, Text_FactorS_dr_EteTab3, Text_FactorS_dr_AutTab3)
            ' The thickness, Poisson and interface defaults come from ProprieteCoucheAutre, which
            ' receives all three inputs. The Else branch has already set step 10 and a range of 0
            ' to 3000 before this call, so any range the helper sets overrides those.
            ProprieteCoucheAutre(NumericUpDownEpaisseur3, NumericUpDownPoisson3, NumericUpDownInterface3)
        End If

        ' Runs for every selection except removal, so a removed layer keeps the Control
        ' background that hides its values.
        If NumericUpDownEpaisseur3.Enabled Then
            ' The Window colour replaces the White background set in the Else branch. Foreground
            ' colour is left as the branches set it, so text stays White for a label that no
            ' material branch matched.
            NumericUpDownEpaisseur3.BackColor = SystemColors.Window
            NumericUpDownPoisson3.BackColor = SystemColors.Window
        End If

    End Sub

#End Region

End Class
