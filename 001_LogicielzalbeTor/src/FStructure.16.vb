' Rebuilds the fourth layer page of the structure form each time a material is picked in
' ComboBoxCouche4, and resets that layer's thickness, Poisson ratio and interface boxes to
' defaults for the material. The handler first empties the page named Tab4 and brings it to the
' front. It then compares the combo text with a French and an English label for each of four
' materials. On a match it creates a fresh set of controls in the form's fields and hands them,
' with Tab4, to the matching Creer builder; for asphalt, granular material and soil it also passes
' the tab name and Donnee_logicielDataSet4 to a Determiner method. Option Compare Text makes these
' label comparisons case-insensitive, so "soil" matches "Soil". The box colours are set in three
' passes (by selection state, then Black text inside a material branch, then a Window back colour
' at the end), so their order decides what the user sees.
Option Compare Text

Imports System.Data.Common
Imports System.Deployment.Internal.CodeSigning
Imports System.Security.AccessControl
Imports System.Windows

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every SelectedIndexChanged of ComboBoxCouche4, whether the change comes from the
    ''' user or from code that sets the index, so the page is rebuilt from scratch each time.
    ''' </summary>
    Private Sub ComboBoxCouche4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche4.SelectedIndexChanged

        ' The page is looked up by the key "Tab4" in TabCouche.Controls. The string indexer of a
        ' control collection returns Nothing when no child has that name, so a page named Tab4
        ' must exist or the next line fails on a null reference.
        ViderOnglet(CType(TabCouche.Controls("Tab4"), TabPage))
        ' Removing every child gives the page an empty control list before a builder below fills
        ' it again. A selection that matches none of the four labels leaves the page empty.
        DirectCast(TabCouche.Controls("Tab4"), TabPage).Controls.Clear()
        ' SelectTab takes a zero-based index, so 3 brings the fourth page, the one just emptied,
        ' to the front.
        TabCouche.SelectTab(3)
        ' The Poisson box is enabled before the branches, so it is enabled whatever the selection.
        NumericUpDownPoisson4.Enabled = True

        ' SelectedIndex is -1 when nothing is selected, for example after the combo is cleared.
        ' That case zeroes both boxes and greys them out instead of preparing them for a material.
        If ComboBoxCouche4.SelectedIndex = -1 Then
            NumericUpDownEpaisseur4.Enabled = True
            NumericUpDownPoisson4.Enabled = True
            ' Thickness and Poisson go back to 0 when no layer material is chosen.
            NumericUpDownEpaisseur4.Value = 0
            NumericUpDownEpaisseur4.BackColor = SystemColors.Control
            ' Back colour and text colour are both the Control colour, so the zero values blend
            ' into the box and are not visible.
            NumericUpDownEpaisseur4.ForeColor = SystemColors.Control
            NumericUpDownPoisson4.Value = 0
            NumericUpDownPoisson4.BackColor = SystemColors.Control
            NumericUpDownPoisson4.ForeColor = SystemColors.Control
        Else
            ' White text on a White back also hides the values for now. The material branches
            ' below switch the text to Black. A selection whose text matches none of the four
            ' labels keeps White text here.
            NumericUpDownEpaisseur4.BackColor = Color.White
            NumericUpDownEpaisseur4.ForeColor = Color.White
            NumericUpDownPoisson4.BackColor = Color.White
            NumericUpDownPoisson4.ForeColor = Color.White
        End If

        ' Either language label selects the asphalt layout. Because the four If blocks test
        ' distinct labels, at most one of them runs for a given text.
        If ComboBoxCouche4.Text = "Enrobé bitumineux" Or ComboBoxCouche4.Text = "Asphalt mixture" Then
            ' Every control of the asphalt page is created anew and stored in the form's fields,
            ' replacing the references from an earlier selection. Other code in the class that
            ' reads these fields then reaches the controls of the page now being built.
            GroupBoxPropriétéTab4 = New GroupBox
            LabelTypeEnrobéTab4 = New Label
            ComboBoxEnrobéTab4 = New ComboBox
            LabelTypeBitumeTab4 = New Label
            ComboBoxBitumeTab4 = New ComboBox

            GroupBoxProprieteMecaniqueEnrobeTab4 = New GroupBox
            LabelNiveau2NomEnrobeTab4 = New Label
            ComboBoxNiveau2NomEnrobeTab4 = New ComboBox

            ' The 1, 2 and 3 in the Niveau names mark three groups of fields, and the Wit and HS
            ' names split groups 1 and 2 into two parameter sets. The radio buttons and check
            ' boxes created further down match this split by their names.
            Label2Niveau3Tab4 = New Label
            Label1Niveau3Tab4 = New Label
            TextBoxNiveau2EoHSTab4 = New TextBox
            TextBoxNiveau2EinfHSTab4 = New TextBox
            TextBoxNiveau2DeltaHSTab4 = New TextBox
            TextBoxNiveau2kHSTab4 = New TextBox
            LabelNiveau2InifiniHSTab4 = New Label
            TextBoxNiveau2hHSTab4 = New TextBox
            LabelNiveau2EHSTab4 = New Label
            TextBoxNiveau2TauHSTab4 = New TextBox
            TextBoxNiveau2Coeffa2HSTab4 = New TextBox
            TextBoxNiveau2Coeffa1HSTab4 = New TextBox
            LabelNiveau2Chiffre2HSTab4 = New Label
            LabelNiveau2LettreA2HSTab4 = New Label
            LabelNiveau2Chiffre1HSTab4 = New Label
            LabelNiveau2LettreA1HSTab4 = New Label
            LabelNiveau2oHSTab4 = New Label
            LabelNiveau2TauHSTab4 = New Label
            LabelNiveau2hHSTab4 = New Label
            LabelNiveau2kHSTab4 = New Label
            LabelNiveau2DeltaHSTab4 = New Label
            LabelNiveau2EoHSTab4 = New Label
            TextBoxNiveau1EoHSTab4 = New TextBox
            TextBoxNiveau1EinfHSTab4 = New TextBox
            TextBoxNiveau1DeltaHSTab4 = New TextBox
            TextBoxNiveau1kHSTab4 = New TextBox
            LabelNiveau1InifiniHSTab4 = New Label
            TextBoxNiveau1hHSTab4 = New TextBox
            LabelNiveau1EHSTab4 = New Label
            TextBoxNiveau1TauHSTab4 = New TextBox
            TextBoxNiveau1Coeffa2HSTab4 = New TextBox
            TextBoxNiveau1Coeffa1HSTab4 = New TextBox
            LabelNiveau1Chiffre2HSTab4 = New Label
            LabelNiveau1LettreA2HSTab4 = New Label
            LabelNiveau1Chiffre1HSTab4 = New Label
            LabelNiveau1LettreA1HSTab4 = New Label
            LabelNiveau1oHSTab4 = New Label
            LabelNiveau1TauHSTab4 = New Label
            LabelNiveau1hHSTab4 = New Label
            LabelNiveau1kHSTab4 = New Label
            LabelNiveau1DeltaHSTab4 = New Label
            LabelNiveau1EoHSTab4 = New Label
            TextBoxNiveau2Coeffa2Tab4 = New TextBox
            TextBoxNiveau1Coeffa2Tab4 = New TextBox
            TextBoxNiveau2Coeffa1Tab4 = New TextBox
            TextBoxNiveau1Coeffa1Tab4 = New TextBox
            TextBoxNiveau2GammaTab4 = New TextBox
            TextBoxNiveau2BetaTab4 = New TextBox
            TextBoxNiveau1GammaTab4 = New TextBox
            TextBoxNiveau2AlphaTab4 = New TextBox
            TextBoxNiveau1BetaTab4 = New TextBox
            TextBoxNiveau2DeltaTab4 = New TextBox
            TextBoxNiveau1AlphaTab4 = New TextBox
            LabelNiveau2Chiffre2Tab4 = New Label
            TextBoxNiveau1DeltaTab4 = New TextBox
            LabelNiveau2LettreA2Tab4 = New Label
            LabelNiveau1Chiffre2Tab4 = New Label
            LabelNiveau2Chiffre1Tab4 = New Label
            LabelNiveau1LettreA2Tab4 = New Label
            LabelNiveau2LettreATab4 = New Label
            LabelNiveau1Chiffre1Tab4 = New Label
            LabelNiveau2GammaTab4 = New Label
            LabelNiveau1LettreATab4 = New Label
            LabelNiveau2BetaTab4 = New Label
            LabelNiveau1GammaTab4 = New Label
            LabelNiveau2AlphaTab4 = New Label
            LabelNiveau1BetaTab4 = New Label
            LabelNiveau2DeltaTab4 = New Label
            LabelNiveau1AlphaTab4 = New Label
            RadioButtonNiveau2HSTab4 = New RadioButton
            LabelNiveau1DeltaTab4 = New Label
            RadioButtonNiveau2WitTab4 = New RadioButton
            RadioButtonNiveau1HSTab4 = New RadioButton
            RadioButtonNiveau1WitTab4 = New RadioButton
            CheckBoxNiveau3Tab4 = New CheckBox
            CheckBoxNiveau2Tab4 = New CheckBox
            CheckBoxNiveau1Tab4 = New CheckBox
            CheckBoxPoissonTab4 = New CheckBox


            ' The comment group and its labels are created in every material branch, so each page
            ' gets its own instances.
            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label

            ' The argument list has to follow the order of CreerTabEnrobe's parameters. Several
            ' controls share a type and look alike, so swapping two arguments still compiles but
            ' hands a control to the wrong slot. Donnee_logicielDataSet4 is passed last.
            CreerTabEnrobe(Tab4, GroupBoxPropriétéTab4, LabelTypeEnrobéTab4, ComboBoxEnrobéTab4, LabelTypeBitumeTab4, ComboBoxBitumeTab4, GroupBoxProprieteMecaniqueEnrobeTab4, LabelNiveau2NomEnrobeTab4, ComboBoxNiveau2NomEnrobeTab4, Label2Niveau3Tab4, Label1Niveau3Tab4, TextBoxNiveau2EoHSTab4, TextBoxNiveau2EinfHSTab4, TextBoxNiveau2DeltaHSTab4, TextBoxNiveau2kHSTab4, LabelNiveau2InifiniHSTab4, TextBoxNiveau2hHSTab4, LabelNiveau2EHSTab4, TextBoxNiveau2TauHSTab4, TextBoxNiveau2Coeffa2HSTab4, TextBoxNiveau2Coeffa1HSTab4, LabelNiveau2Chiffre2HSTab4, LabelNiveau2LettreA2HSTab4, LabelNiveau2Chiffre1HSTab4, LabelNiveau2LettreA1HSTab4, LabelNiveau2oHSTab4, LabelNiveau2TauHSTab4, LabelNiveau2hHSTab4, LabelNiveau2kHSTab4, LabelNiveau2DeltaHSTab4, LabelNiveau2EoHSTab4, TextBoxNiveau1EoHSTab4, TextBoxNiveau1EinfHSTab4, TextBoxNiveau1DeltaHSTab4, TextBoxNiveau1kHSTab4, LabelNiveau1InifiniHSTab4, TextBoxNiveau1hHSTab4, LabelNiveau1EHSTab4, TextBoxNiveau1TauHSTab4, TextBoxNiveau1Coeffa2HSTab4, TextBoxNiveau1Coeffa1HSTab4, LabelNiveau1Chiffre2HSTab4, LabelNiveau1LettreA2HSTab4, LabelNiveau1Chiffre1HSTab4, LabelNiveau1LettreA1HSTab4, LabelNiveau1oHSTab4, LabelNiveau1TauHSTab4, LabelNiveau1hHSTab4, LabelNiveau1kHSTab4, LabelNiveau1DeltaHSTab4, LabelNiveau1EoHSTab4, TextBoxNiveau2Coeffa2Tab4, TextBoxNiveau1Coeffa2Tab4, TextBoxNiveau2Coeffa1Tab4, TextBoxNiveau1Coeffa1Tab4, TextBoxNiveau2GammaTab4, TextBoxNiveau2BetaTab4, TextBoxNiveau1GammaTab4, TextBoxNiveau2AlphaTab4, TextBoxNiveau1BetaTab4, TextBoxNiveau2DeltaTab4, TextBoxNiveau1AlphaTab4, LabelNiveau2Chiffre2Tab4, TextBoxNiveau1DeltaTab4, LabelNiveau2LettreA2Tab4, LabelNiveau1Chiffre2Tab4, LabelNiveau2Chiffre1Tab4, LabelNiveau1LettreA2Tab4, LabelNiveau2LettreATab4, LabelNiveau1Chiffre1Tab4, LabelNiveau2GammaTab4, LabelNiveau1LettreATab4, LabelNiveau2BetaTab4, LabelNiveau1GammaTab4, LabelNiveau2AlphaTab4, LabelNiveau1BetaTab4, LabelNiveau2DeltaTab4, LabelNiveau1AlphaTab4, RadioButtonNiveau2HSTab4, LabelNiveau1DeltaTab4, RadioButtonNiveau2WitTab4, RadioButtonNiveau1HSTab4, RadioButtonNiveau1WitTab4, CheckBoxNiveau3Tab4, CheckBoxNiveau2Tab4, CheckBoxNiveau1Tab4, CheckBoxPoissonTab4, GroupBoxCommentaireTab4, LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, Donnee_logicielDataSet4)
            ' Runs after the builder. It receives the tab as the string "Tab4" and the same
            ' dataset instance that went to CreerTabEnrobe.
            DeterminerParametretypeEnrobeEtGrade("Tab4", Donnee_logicielDataSet4)
            ' Default asphalt thickness is 100. It lies inside the 0 to 3000 range set below.
            NumericUpDownEpaisseur4.Value = 100
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            ' Style 0 is Regular, unit 3 is GraphicsUnit.Point and character set 0 is the GDI ANSI
            ' set, which gives the standard 8.25-point dialog font. The same font is applied in
            ' each material branch.
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, 0, 3, 0)
            ' Every material branch starts the Poisson ratio at 0.35.
            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            ' With two decimal places the box shows 0.35 exactly, and the spin buttons move the
            ' value in the box's own Increment.
            NumericUpDownPoisson4.DecimalPlaces = 2
            ' The interface value starts at 1 in every material branch.
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2
            ' Asphalt thickness steps by 5, over the same 0 to 3000 range as the other materials.
            NumericUpDownEpaisseur4.Increment = 5
            NumericUpDownEpaisseur4.DecimalPlaces = 0
            NumericUpDownEpaisseur4.Minimum = 0
            NumericUpDownEpaisseur4.Maximum = 3000
            ' Asphalt is the only branch that ticks the Poisson check box, and it does so after
            ' the box values are set.
            CheckBoxPoissonTab4.Checked = True
        Else
            ' Any text other than the asphalt labels, including granular, soil, other layer and no
            ' selection, gets a thickness step of 10 over 0 to 3000. For example, granular
            ' material starts at 300 and steps to 310 or 290. DecimalPlaces is not set in this
            ' path.
            NumericUpDownEpaisseur4.Increment = 10
            NumericUpDownEpaisseur4.Minimum = 0
            NumericUpDownEpaisseur4.Maximum = 3000
        End If

        ' Granular material uses the same pattern as asphalt: fresh controls, the builder, a
        ' parameter load from the dataset, then default box values.
        If ComboBoxCouche4.Text = "Matériaux granulaire" Or ComboBoxCouche4.Text = "Granular material" Then
            ' The granular page creates its own comment group and labels. This branch creates them
            ' before the mechanical controls, and the builder receives them in its own parameter
            ' order.
            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label

            ' The groups marked 1, 2 and 3 follow the asphalt page's three groups. In group 1 the
            ' K1, K2 and K3 fields come in a Lab set and a Donnee set, matching the two radio
            ' buttons created below.
            GroupBoxProprieteMecaniqueGranulaireTab4 = New GroupBox
            LabelNiveau2GranulaireDonneeTab4 = New Label
            ComboBoxNiveau2GranulaireDonneeTab4 = New ComboBox
            LabelNiveau1GranulaireK33DonneeTab4 = New Label
            LabelNiveau1GranulaireK3DonneeTab4 = New Label
            LabelNiveau1GranulaireK22DonneeTab4 = New Label
            LabelNiveau1GranulaireK2DonneeTab4 = New Label
            LabelNiveau1GranulaireK11DonneeTab4 = New Label
            LabelNiveau1GranulaireK1DonneeTab4 = New Label
            LabelNiveau1GranulaireK33LabTab4 = New Label
            LabelNiveau1GranulaireK3LabTab4 = New Label
            LabelNiveau1GranulaireK22LabTab4 = New Label
            LabelNiveau1GranulaireK2LabTab4 = New Label
            NumericUpDownNiveau3GranulaireTab4 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab4 = New Label
            TextBoxNiveau2GranulaireCBRTab4 = New TextBox
            LabelNiveau2GranulaireCBRTab4 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab4 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab4 = New TextBox
            TextBoxNiveau2GranulaireCuTab4 = New TextBox
            TextBoxNiveau2GranulaireFineTab4 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab4 = New TextBox
            TextBoxNiveau2GranulaireWTab4 = New TextBox
            TextBoxNiveau2GranulaireWoptTab4 = New TextBox
            TextBoxNiveau2GranulaireSatTab4 = New TextBox
            LabelNiveau2GranulaireWTab4 = New Label
            LabelNiveau2GranulaireDensite4Tab4 = New Label
            LabelNiveau2GranulaireDensite1Tab4 = New Label
            LabelNiveau2GranulaireWoptTab4 = New Label
            LabelNiveau2GranulaireSatTab4 = New Label
            LabelNiveau2GranulaireDensite7Tab4 = New Label
            LabelNiveau2GranulaireFineTab4 = New Label
            LabelNiveau2GranulaireCuTab4 = New Label
            RadioButtonNiveau2CBRGranulaireTab4 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab4 = New RadioButton
            TextBoxNiveau1GranulaireK3DonneeTab4 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab4 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab4 = New TextBox
            ComboBoxNiveau1GranulaireTab4 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab4 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab4 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab4 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab4 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab4 = New TextBox
            LabelNiveau1GranulaireK11LabTab4 = New Label
            CheckBoxNiveau3GranulaireTab4 = New CheckBox
            CheckBoxNiveau2GranulaireTab4 = New CheckBox
            CheckBoxNiveau1GranulaireTab4 = New CheckBox
            LabelNiveau1GranulaireK1LabTab4 = New Label

            ' The top group holds the material type combo and label.
            ' TextBoxNiveau2GranulaireAbsTab4 and its label are created here and passed at the end
            ' of the CreerTabGranulaire call.
            GroupBoxPropriétéGranulaireTab4 = New GroupBox
            ComboBoxGranulaireTab4 = New ComboBox
            LabelTypeGranulaireTab4 = New Label
            TextBoxNiveau2GranulaireAbsTab4 = New TextBox
            LabelNiveau2GranulaireAbsTab4 = New Label

            ' CreerTabGranulaire receives the tab first and then the groups, combos, labels, text
            ' boxes, spin box, check boxes and radio buttons in its own parameter order. Unlike
            ' the asphalt builder, it does not receive the dataset.
            CreerTabGranulaire(Tab4, GroupBoxPropriétéGranulaireTab4, GroupBoxProprieteMecaniqueGranulaireTab4, GroupBoxCommentaireTab4, ComboBoxGranulaireTab4, LabelTypeGranulaireTab4, LabelNiveau2GranulaireDonneeTab4, LabelNiveau1GranulaireK33DonneeTab4, LabelNiveau1GranulaireK3DonneeTab4, LabelNiveau1GranulaireK22DonneeTab4, LabelNiveau1GranulaireK2DonneeTab4, LabelNiveau1GranulaireK11DonneeTab4, LabelNiveau1GranulaireK1DonneeTab4, LabelNiveau1GranulaireK33LabTab4, LabelNiveau1GranulaireK3LabTab4, LabelNiveau1GranulaireK22LabTab4, LabelNiveau1GranulaireK2LabTab4, LabelNiveau3GranulaireModuleTab4, LabelNiveau2GranulaireCBRTab4, LabelNiveau2GranulaireWTab4, LabelNiveau2GranulaireDensite4Tab4, LabelNiveau2GranulaireDensite1Tab4, LabelNiveau2GranulaireWoptTab4, LabelNiveau2GranulaireSatTab4, LabelNiveau2GranulaireDensite7Tab4, LabelNiveau2GranulaireFineTab4, LabelNiveau2GranulaireCuTab4, LabelNiveau1GranulaireK11LabTab4, LabelNiveau1GranulaireK1LabTab4, ComboBoxNiveau2GranulaireDonneeTab4, ComboBoxNiveau1GranulaireTab4, TextBoxNiveau2GranulaireCBRTab4, TextBoxNiveau2GranulaireDensiteSecheTab4, TextBoxNiveau2GranulaireDensiteTab4, TextBoxNiveau2GranulaireCuTab4, TextBoxNiveau2GranulaireFineTab4, TextBoxNiveau2GranulaireDensiteGrainTab4, TextBoxNiveau2GranulaireWTab4, TextBoxNiveau2GranulaireWoptTab4, TextBoxNiveau2GranulaireSatTab4, TextBoxNiveau1GranulaireK3DonneeTab4, TextBoxNiveau1GranulaireK2DonneeTab4, TextBoxNiveau1GranulaireK1DonneeTab4, TextBoxNiveau1GranulaireK3LabTab4, TextBoxNiveau1GranulaireK2LabTab4, TextBoxNiveau1GranulaireK1LabTab4, NumericUpDownNiveau3GranulaireTab4, CheckBoxNiveau1GranulaireTab4, CheckBoxNiveau2GranulaireTab4, CheckBoxNiveau3GranulaireTab4, RadioButtonNiveau2CBRGranulaireTab4, RadioButtonNiveau2MellizoGranulaireTab4, RadioButtonNiveau1DonneeGranulaireTab4, RadioButtonNiveau1LabGranulaireTab4, LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, TextBoxNiveau2GranulaireAbsTab4, LabelNiveau2GranulaireAbsTab4)
            ' The dataset is used here, after the page is built, and the tab is again named by the
            ' string "Tab4".
            DeterminerParametreMateriauGranulaire("Tab4", Donnee_logicielDataSet4)
            ' Granular material starts 300 thick, with the step of 10 set in the Else branch
            ' above.
            NumericUpDownEpaisseur4.Value = 300
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, 0, 3, 0)
            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2
        End If


        ' The soil branch follows the same create, build and load sequence, with the default
        ' thickness also 300.
        If ComboBoxCouche4.Text = "Sol" Or ComboBoxCouche4.Text = "Soil" Then
            ' Soil creates its own comment group and labels, and passes them to CreerTabSol near
            ' the front of the argument list.
            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label


            ' The soil controls follow the three numbered groups as well. Group 2 has three
            ' radio-button methods, CBR, George and Soto, and group 1 has a Lab and a Terrain
            ' choice.
            GroupBoxProprieteMecaniqueSolTab4 = New GroupBox
            LabelNiveau2SolGeorgeTab4 = New Label
            ComboBoxNiveau2SolGeorgeTab4 = New ComboBox
            LabelNiveau1SolTerrainDonneeTab4 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab4 = New ComboBox()
            LabelNiveau1SolLabTab4 = New Label
            ComboBoxNiveau1SolLabTab4 = New ComboBox()
            ButtonNiveau2SolbSotoTab4 = New Button
            LabelNiveau2SolbSotoTab4 = New Label
            TextBoxNiveau2SolModuleSotoTab4 = New TextBox
            TextBoxNiveau2SolSatSotoTab4 = New TextBox
            LabelNiveau2SolSatSotoTab4 = New Label
            TextBoxNiveau2SolFineSotoTab4 = New TextBox
            LabelNiveau2SolFineSotoTab4 = New Label
            LabelNiveau2SolModuleSotoTab4 = New Label
            RadioButtonNiveau2SotoSolTab4 = New RadioButton
            TextBoxNiveau2SolRhodGeorgeTab4 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab4 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab4 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab4 = New TextBox
            TextBoxNiveau2SolWGeorgeTab4 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab4 = New TextBox
            TextBoxNiveau2SolILGeorgeTab4 = New TextBox
            LabelNiveau2SolWGeorgeTab4 = New Label
            LabelNiveau2SolRhodGeorgeTab4 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab4 = New Label
            LabelNiveau2SolWoptGeorgeTab4 = New Label
            LabelNiveau2SolILGeorgeTab4 = New Label
            LabelNiveau2SolFineGeorgeTab4 = New Label
            LabelNiveau2SolCuGeorgeTab4 = New Label
            TextBoxNiveau2SolCBRTab4 = New TextBox
            LabelNiveau2SolCBRTab4 = New Label
            RadioButtonNiveau2CBRSolTab4 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab4 = New RadioButton
            LabelNiveau1SolK22LabTab4 = New Label
            LabelNiveau1SolK11LabTab4 = New Label
            TextBoxNiveau1SolTerrainTab4 = New TextBox
            LabelNiveau1SolTerrainTab4 = New Label
            RadioButtonNiveau1TerrainSolTab4 = New RadioButton
            RadioButtonNiveau1LabSolTab4 = New RadioButton
            TextBoxNiveau1SolK2LabTab4 = New TextBox
            LabelNiveau1SolK2LabTab4 = New Label
            TextBoxNiveau1SolK1LabTab4 = New TextBox
            LabelNiveau1SolK1LabTab4 = New Label
            NumericUpDownNiveau3SolModuleTab4 = New NumericUpDown
            LabelNiveau3SolModuleTab4 = New Label
            CheckBoxNiveau3SolTab4 = New CheckBox
            CheckBoxNiveau2SolTab4 = New CheckBox
            CheckBoxNiveau1SolTab4 = New CheckBox

            GroupBoxPropriétéSolTab4 = New GroupBox
            ComboBoxSolTab4 = New ComboBox
            LabelTypeSolTab4 = New Label

            ' TextBoNiveau2SolParametreBSotoTab4 is spelled as it is declared in the class, and
            ' this field name must match that declaration.
            LabelNiveau2SolParametreBSotoTab4 = New Label
            TextBoNiveau2SolParametreBSotoTab4 = New TextBox
            TextBoxNiveau1SolK3LabTab4 = New TextBox
            LabelNiveau1SolK3LabTab4 = New Label
            LabelNiveau1SolK33LabTab4 = New Label


            ' CreerTabSol takes the tab, then the comment, mechanical and property groups, then
            ' the rest in its own parameter order. Like the granular builder, it receives no
            ' dataset.
            CreerTabSol(Tab4, GroupBoxCommentaireTab4, GroupBoxProprieteMecaniqueSolTab4, GroupBoxPropriétéSolTab4, ComboBoxSolTab4, LabelTypeSolTab4, LabelNiveau2SolGeorgeTab4, ComboBoxNiveau2SolGeorgeTab4, LabelNiveau1SolTerrainDonneeTab4, ComboBoxNiveau1SolTerrainDonneeTab4, LabelNiveau1SolLabTab4, ComboBoxNiveau1SolLabTab4, ButtonNiveau2SolbSotoTab4, LabelNiveau2SolbSotoTab4, TextBoxNiveau2SolModuleSotoTab4, TextBoxNiveau2SolSatSotoTab4, LabelNiveau2SolSatSotoTab4, TextBoxNiveau2SolFineSotoTab4, LabelNiveau2SolFineSotoTab4, LabelNiveau2SolModuleSotoTab4, RadioButtonNiveau2SotoSolTab4, TextBoxNiveau2SolRhodGeorgeTab4, TextBoxNiveau2SolRhodmaxGeorgeTab4, TextBoxNiveau2SolCuGeorgeTab4, TextBoxNiveau2SolFineGeorgeTab4, TextBoxNiveau2SolWGeorgeTab4, TextBoxNiveau2SolWoptGeorgeTab4, TextBoxNiveau2SolILGeorgeTab4, LabelNiveau2SolWGeorgeTab4, LabelNiveau2SolRhodGeorgeTab4, LabelNiveau2SolRhodmaxGeorgeTab4, LabelNiveau2SolWoptGeorgeTab4, LabelNiveau2SolILGeorgeTab4, LabelNiveau2SolFineGeorgeTab4, LabelNiveau2SolCuGeorgeTab4, TextBoxNiveau2SolCBRTab4, LabelNiveau2SolCBRTab4, RadioButtonNiveau2CBRSolTab4, RadioButtonNiveau2GeorgeSolTab4, LabelNiveau1SolK22LabTab4, LabelNiveau1SolK11LabTab4, TextBoxNiveau1SolTerrainTab4, LabelNiveau1SolTerrainTab4, RadioButtonNiveau1TerrainSolTab4, RadioButtonNiveau1LabSolTab4, TextBoxNiveau1SolK2LabTab4, LabelNiveau1SolK2LabTab4, TextBoxNiveau1SolK1LabTab4, LabelNiveau1SolK1LabTab4, NumericUpDownNiveau3SolModuleTab4, LabelNiveau3SolModuleTab4, CheckBoxNiveau3SolTab4, CheckBoxNiveau2SolTab4, CheckBoxNiveau1SolTab4, LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, LabelNiveau2SolParametreBSotoTab4, TextBoNiveau2SolParametreBSotoTab4, TextBoxNiveau1SolK3LabTab4, LabelNiveau1SolK3LabTab4, LabelNiveau1SolK33LabTab4)
            ' Loads the soil parameters for "Tab4" from Donnee_logicielDataSet4 after the page is
            ' built.
            DeterminerParametreSol("Tab4", Donnee_logicielDataSet4)
            ' Soil starts 300 thick and steps by 10, as set in the Else branch of the asphalt
            ' test.
            NumericUpDownEpaisseur4.Value = 300
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, 0, 3, 0)
            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2
        End If

        ' The other-layer branch builds its page but calls no Determiner method, so no values are
        ' loaded from the dataset for it.
        If ComboBoxCouche4.Text = "Autre couche" Or ComboBoxCouche4.Text = "Other layer" Then
            ' These controls cover the layer type choice (reinforcement, drainage, insulation), a
            ' property group, an information group and a grid of per-period fields.
            GroupBoxTypeCoucheAutreTab4 = New GroupBox
            GroupBoxProprieteCoucheAutreTab4 = New GroupBox
            LabelAVenirTab4 = New Label
            PictureBoxAVenirTab4 = New PictureBox
            RadioButtonCoucheRenforcementTab4 = New RadioButton
            RadioButtonCoucheDrainanteTab4 = New RadioButton
            RadioButtonCoucheIsolanteTab4 = New RadioButton

            ' The insulation thickness spin box and its label are created in this group along with
            ' the Kf, Ku, resistance and modulus fields.
            GroupBoxProprieteCoucheAutreTab4 = New GroupBox
            NumericUpDownEpaisseurIsolantTab4 = New NumericUpDown
            LabelEpaisseurIsolantTab4 = New Label
            TextBoxKfTab4 = New TextBox
            TextBoxResistanceCTab4 = New TextBox
            LabelKfTab4 = New Label
            LabelResistanceCTab4 = New Label
            TextBoxKuTab4 = New TextBox
            TextBoxModuleCTab4 = New TextBox
            LabelKuTab4 = New Label
            LabelModuleCTab4 = New Label

            GroupBoxInformationTab4 = New GroupBox
            LabelInformationLigne2Tab4 = New Label
            LabelInformationLigne1Tab4 = New Label
            ComboBoxAutreMateriauTab4 = New ComboBox
            LabelAutreCoucheSelectionTab4 = New Label
            RadioButtonMethode1Tab4 = New RadioButton
            RadioButtonMethode2Tab4 = New RadioButton
            LabelMethodeProtectionTab4 = New Label
            TextBoxWTab4 = New TextBox
            TextBoxMasseVolumiqueTab4 = New TextBox
            TextBoxFineTab4 = New TextBox
            TextBoxSp0Tab4 = New TextBox
            TextBoxKsTab4 = New TextBox
            LabelInformationDrenajeLigne1Tab4 = New Label
            LabelAvgSR_SRrefTab4 = New Label
            TextAvgSR_SRrefTab4 = New TextBox
            Label_FPTab4 = New Label
            Label_EteTab4 = New Label
            Label_AutTab4 = New Label
            Label_TempsTab4 = New Label
            Label_SRrefTab4 = New Label
            Label_SRdefTab4 = New Label
            Label_GainTab4 = New Label
            Label_FactorS_sdrTab4 = New Label
            Label_FactorS_drTab4 = New Label
            ' The FP, Ete and Aut fields form three columns, one per period. Temps and SRref use
            ' spin boxes, while SRdef, Gain and the two FactorS rows use text boxes.
            Text_Temps_FPTab4 = New NumericUpDown
            Text_Temps_EteTab4 = New NumericUpDown
            Text_Temps_AutTab4 = New NumericUpDown
            Text_SRref_FPTab4 = New NumericUpDown
            Text_SRref_EteTab4 = New NumericUpDown
            Text_SRref_AutTab4 = New NumericUpDown
            Text_SRdef_FPTab4 = New TextBox
            Text_SRdef_EteTab4 = New TextBox
            Text_SRdef_AutTab4 = New TextBox
            Text_Gain_FPTab4 = New TextBox
            Text_Gain_EteTab4 = New TextBox
            Text_Gain_AutTab4 = New TextBox
            Text_FactorS_sdr_FPTab4 = New TextBox
            Text_FactorS_sdr_EteTab4 = New TextBox
            Text_FactorS_sdr_AutTab4 = New TextBox
            Text_FactorS_dr_FPTab4 = New TextBox
            Text_FactorS_dr_EteTab4 = New TextBox
            Text_FactorS_dr_AutTab4 = New TextBox

            ' CreerCoucheAutre receives the tab and the new controls in its own parameter order.
            ' Like the granular and soil builders, it receives no dataset.
            CreerCoucheAutre(Tab4, GroupBoxTypeCoucheAutreTab4, GroupBoxProprieteCoucheAutreTab4, LabelAVenirTab4, PictureBoxAVenirTab4, RadioButtonCoucheRenforcementTab4, RadioButtonCoucheDrainanteTab4, RadioButtonCoucheIsolanteTab4, GroupBoxInformationTab4, LabelInformationLigne2Tab4, LabelInformationLigne1Tab4, LabelInformationDrenajeLigne1Tab4, ComboBoxAutreMateriauTab4, LabelAutreCoucheSelectionTab4, TextBoxKfTab4, TextBoxResistanceCTab4, LabelKfTab4, LabelResistanceCTab4, TextBoxKuTab4, TextBoxModuleCTab4, LabelKuTab4, LabelModuleCTab4, NumericUpDownEpaisseurIsolantTab4, LabelEpaisseurIsolantTab4, RadioButtonMethode1Tab4, RadioButtonMethode2Tab4, LabelMethodeProtectionTab4, TextBoxWTab4, TextBoxMasseVolumiqueTab4, TextBoxFineTab4, TextBoxSp0Tab4, TextBoxKsTab4, LabelAvgSR_SRrefTab4, TextAvgSR_SRrefTab4, Label_FPTab4, Label_EteTab4, Label_AutTab4, Label_TempsTab4, Label_SRrefTab4, Label_SRdefTab4, Label_GainTab4, Label_FactorS_sdrTab4, Label_FactorS_drTab4, Text_Temps_FPTab4, Text_Temps_EteTab4, Text_Temps_AutTab4, Text_SRref_FPTab4, Text_SRref_EteTab4, Text_SRref_AutTab4, Text_SRdef_FPTab4, Text_SRdef_EteTab4, Text_SRdef_AutTab4, Text_Gain_FPTab4, Text_Gain_EteTab4, Text_Gain_AutTab4, Text_FactorS_sdr_FPTab4, Text_FactorS_sdr_EteTab4, Text_FactorS_sdr_AutTab4, Text_FactorS_dr_FPTab4, Text_FactorS_dr_EteTab4, Text_FactorS_dr_AutTab4)
            ' The value is set to 0 before the limits change. Raising Minimum to 25 two lines
            ' below pulls the value up to 25, because a NumericUpDown moves its value into the new
            ' range.
            NumericUpDownEpaisseur4.Value = 0
            ' ReadOnly on an up-down box blocks typed text, but the up and down buttons still
            ' change the value. Thickness can therefore only be stepped through the fixed values
            ' below.
            NumericUpDownEpaisseur4.ReadOnly = True
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, 0, 3, 0)
            ' With a step of 12.5, one decimal place and the range 25 to 100, the reachable
            ' thicknesses are 25, 37.5, 50, 62.5, 75, 87.5 and 100.
            NumericUpDownEpaisseur4.Increment = 12.5
            NumericUpDownEpaisseur4.DecimalPlaces = 1
            ' These limits override the 0 to 3000 range set in the Else branch, which also ran for
            ' this text.
            NumericUpDownEpaisseur4.Minimum = 25
            NumericUpDownEpaisseur4.Maximum = 100
            ' The Poisson box stays editable here while the thickness box is read-only.
            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2
            ' The interface defaults to 1 and stays editable, as in the other material branches.
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2
        End If

        ' With a material selected, both boxes end on the window colour, overriding the White
        ' back colour set above. With no selection the Control colour set above is kept.
        If ComboBoxCouche4.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur4.BackColor = SystemColors.Window
            NumericUpDownPoisson4.BackColor = SystemColors.Window
        End If
    End Sub
End Class
