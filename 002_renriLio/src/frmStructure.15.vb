' Handles a change of material in the fourth layer's combo box by emptying the fourth tab page and
' rebuilding it for the new choice. A removal or an empty selection blanks and disables the
' thickness and Poisson controls, and any other choice enables them. For asphalt, granular
' material and soil, the form's Tab4 control fields are first pointed at new instances, a builder
' places them on Tab4, a matching Determiner routine receives the tab name and
' BD_renriLioDataSet4, and the defaults are written last. "Other layer" passes the existing fields
' to CreerTabAutre and hands the three numeric controls to ProprieteCoucheAutre. Order matters
' throughout: the non-asphalt thickness range is set before the granular and soil defaults, and
' the closing background step reads Enabled as the first test left it.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the fourth layer's tab each time its material changes. Removal or no selection
    ''' zeroes and disables thickness and Poisson ratio. Asphalt, granular material, soil and other layer each
    ''' get newly built controls plus default thickness, Poisson ratio and interface values.
    ''' </summary>
    Private Sub ComboBoxCouche4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche4.SelectedIndexChanged

        ' The page is found by its key in TabCouche.Controls, so a page named "Tab4" must be a
        ' direct child of TabCouche. If it is missing, the lookup yields Nothing and the member
        ' access throws NullReferenceException. ViderOnglet receives the page while the previous
        ' material's controls are still on it, and only afterwards is the collection emptied.
        ViderOnglet(CType(TabCouche.Controls("Tab4"), TabPage))
        ' Clear removes the controls from the page without disposing them. Each material branch
        ' below then points the shared fields at new instances, so the builders always add to an
        ' empty page.
        CType(TabCouche.Controls("Tab4"), TabPage).Controls.Clear()   'Vide le tableau à chaque changement de matières.

        ' This selects by position, not by key, so it shows Tab4 only while that page is the
        ' fourth entry of TabCouche.TabPages. With fewer than four pages it throws
        ' ArgumentOutOfRangeException.
        TabCouche.SelectTab(3)

        NumericUpDownPoisson4.Enabled = True

        ' Or evaluates every operand. Both the French and the English removal captions are tested,
        ' so either language's item list behaves the same. An index of -1 also covers a selection
        ' cleared from code.
        If ComboBoxCouche4.SelectedIndex = -1 Or ComboBoxCouche4.Text = "(supprimer)" Or ComboBoxCouche4.Text = "(remove)" Then  'étape 1

            ' If the removal item was selected, this changes the index and raises
            ' SelectedIndexChanged again. The nested call enters this branch with index -1 and
            ' sets -1 once more, which raises no further event because the index no longer
            ' changes. The whole handler therefore runs once nested before this outer call goes
            ' on.
            ComboBoxCouche4.SelectedIndex = -1

            ' The final If tests this Enabled flag, so a removed layer keeps the Control
            ' background.
            NumericUpDownEpaisseur4.Enabled = False

            NumericUpDownPoisson4.Enabled = False

            ' By the same range rule, both controls must allow 0 at this point. For thickness, the
            ' Minimum of 0 from the non-asphalt Else below is only set later in this pass, so it
            ' must already hold from the designer or an earlier pass.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur4.Minimum = 0
            NumericUpDownEpaisseur4.Value = 0

            ' With the fore and back colours equal, the 0 written above is drawn invisibly, so a
            ' removed layer shows an empty grey box rather than a thickness.
            NumericUpDownEpaisseur4.BackColor = SystemColors.Control

            NumericUpDownEpaisseur4.ForeColor = SystemColors.Control

            NumericUpDownPoisson4.Value = 0

            NumericUpDownPoisson4.BackColor = SystemColors.Control

            NumericUpDownPoisson4.ForeColor = SystemColors.Control

        Else

            ' The thickness and Poisson controls are enabled together here and disabled together
            ' above, which keeps them in step for the background test at the end.
            NumericUpDownEpaisseur4.Enabled = True

            NumericUpDownPoisson4.Enabled = True

            NumericUpDownEpaisseur4.BackColor = Color.White

            ' White text on a white background hides the digits. The asphalt, granular and soil
            ' branches below set ForeColor to Black, so the value only becomes readable once one
            ' of them has run.
            NumericUpDownEpaisseur4.ForeColor = Color.White

            NumericUpDownPoisson4.BackColor = Color.White

            NumericUpDownPoisson4.ForeColor = Color.White

        End If

        ' Material names are compared against the displayed text in both languages. Each of the
        ' following material tests is a separate If rather than an ElseIf, and the captions
        ' differ, so at most one of them matches.
        If ComboBoxCouche4.Text = "Enrobé bitumineux" Or ComboBoxCouche4.Text = "Asphalt mixture" Then
            ' The fields are reassigned to new controls because the page was emptied above. Each
            ' field keeps its new instance after this handler returns, for any other code on the
            ' form that reads it.
            GroupBoxPropriétéTab4 = New GroupBox
            LabelTypeEnrobéTab4 = New Label
            ComboBoxEnrobéTab4 = New ComboBox
            LabelTypeBitumeTab4 = New Label
            ComboBoxBitumeTab4 = New ComboBox
            GroupBoxProprieteMecaniqueEnrobeTab4 = New GroupBox
            LabelNiveau2NomEnrobeTab4 = New Label
            ComboBoxNiveau2NomEnrobeTab4 = New ComboBox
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
            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label

            ' The Tab4 field is passed here, while the clearing above went through the "Tab4" key,
            ' so both must refer to the same page. Of the three material builders, only this one
            ' receives the dataset.
            CreerTabEnrobe(Tab4, GroupBoxPropriétéTab4, LabelTypeEnrobéTab4, ComboBoxEnrobéTab4, LabelTypeBitumeTab4, ComboBoxBitumeTab4, GroupBoxProprieteMecaniqueEnrobeTab4,
                           LabelNiveau2NomEnrobeTab4, ComboBoxNiveau2NomEnrobeTab4,
                           Label2Niveau3Tab4, Label1Niveau3Tab4, TextBoxNiveau2EoHSTab4, TextBoxNiveau2EinfHSTab4, TextBoxNiveau2DeltaHSTab4, TextBoxNiveau2kHSTab4,
                           LabelNiveau2InifiniHSTab4, TextBoxNiveau2hHSTab4, LabelNiveau2EHSTab4, TextBoxNiveau2TauHSTab4, TextBoxNiveau2Coeffa2HSTab4, TextBoxNiveau2Coeffa1HSTab4,
                           LabelNiveau2Chiffre2HSTab4, LabelNiveau2LettreA2HSTab4, LabelNiveau2Chiffre1HSTab4, LabelNiveau2LettreA1HSTab4, LabelNiveau2oHSTab4, LabelNiveau2TauHSTab4,
                           LabelNiveau2hHSTab4, LabelNiveau2kHSTab4, LabelNiveau2DeltaHSTab4, LabelNiveau2EoHSTab4, TextBoxNiveau1EoHSTab4, TextBoxNiveau1EinfHSTab4, TextBoxNiveau1DeltaHSTab4, TextBoxNiveau1kHSTab4,
                           LabelNiveau1InifiniHSTab4, TextBoxNiveau1hHSTab4, LabelNiveau1EHSTab4, TextBoxNiveau1TauHSTab4, TextBoxNiveau1Coeffa2HSTab4, TextBoxNiveau1Coeffa1HSTab4, LabelNiveau1Chiffre2HSTab4,
                           LabelNiveau1LettreA2HSTab4, LabelNiveau1Chiffre1HSTab4, LabelNiveau1LettreA1HSTab4, LabelNiveau1oHSTab4, LabelNiveau1TauHSTab4, LabelNiveau1hHSTab4, LabelNiveau1kHSTab4, LabelNiveau1DeltaHSTab4, LabelNiveau1EoHSTab4,
                           TextBoxNiveau2Coeffa2Tab4, TextBoxNiveau1Coeffa2Tab4, TextBoxNiveau2Coeffa1Tab4, TextBoxNiveau1Coeffa1Tab4, TextBoxNiveau2GammaTab4, TextBoxNiveau2BetaTab4,
                           TextBoxNiveau1GammaTab4, TextBoxNiveau2AlphaTab4, TextBoxNiveau1BetaTab4, TextBoxNiveau2DeltaTab4, TextBoxNiveau1AlphaTab4, LabelNiveau2Chiffre2Tab4, TextBoxNiveau1DeltaTab4,
                           LabelNiveau2LettreA2Tab4, LabelNiveau1Chiffre2Tab4, LabelNiveau2Chiffre1Tab4, LabelNiveau1LettreA2Tab4, LabelNiveau2LettreATab4, LabelNiveau1Chiffre1Tab4, LabelNiveau2GammaTab4,
                           LabelNiveau1LettreATab4, LabelNiveau2BetaTab4, LabelNiveau1GammaTab4, LabelNiveau2AlphaTab4, LabelNiveau1BetaTab4, LabelNiveau2DeltaTab4, LabelNiveau1AlphaTab4, RadioButtonNiveau2HSTab4, LabelNiveau1DeltaTab4, RadioButtonNiveau2WitTab4, RadioButtonNiveau1HSTab4, RadioButtonNiveau1WitTab4,
                           CheckBoxNiveau3Tab4, CheckBoxNiveau2Tab4, CheckBoxNiveau1Tab4, CheckBoxPoissonTab4,
                           GroupBoxCommentaireTab4, LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, BD_renriLioDataSet4)

            ' This runs only after CreerTabEnrobe has put the new controls on the page. It takes
            ' the tab by name together with the same dataset.
            DeterminerParametretypeEnrobeEtGrade("Tab4", BD_renriLioDataSet4)

            ' The asphalt branch never sets Minimum or Maximum, so 100 must fit the range left by
            ' an earlier pass or by the designer. For example, after a granular pass the range is
            ' 0 to 3000 and 100 fits. An out-of-range value throws ArgumentOutOfRangeException.
            NumericUpDownEpaisseur4.Value = 100
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            ' A new Font object is assigned on every asphalt pass. The granular and soil branches
            ' assign the same font.
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            ' Value is a Decimal, so the 0.35 literal is converted on assignment. DecimalPlaces
            ' only changes how many digits are shown, not the stored value.
            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2

            ' The removal branch never touches the interface control, so a removed layer keeps
            ' whatever interface value its last material set.
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2
            ' With a step of 5, the arrows move the default 100 to 105 or 95. The non-asphalt step
            ' of 10 moves a 300 default to 310.
            NumericUpDownEpaisseur4.Increment = 5 ' Pas d'incrémentation

            ' This is set after CreerTabEnrobe, so it applies to the instance now on the page.
            ' Only the asphalt branch creates this check box.
            CheckBoxPoissonTab4.Checked = True

        Else
            ' This Else runs for every non-asphalt pass, removal included. It also runs before the
            ' granular, soil and other-layer blocks, so their values are assigned within the range
            ' set here.
            NumericUpDownEpaisseur4.Increment = 10 ' Pas d'incrémentation
            ' On a removal pass this repeats the 0 already set above. For other choices it lowers
            ' any Minimum left by an earlier pass before the 300 defaults are written.
            NumericUpDownEpaisseur4.Minimum = 0
            ' If the current value is above 3000, NumericUpDown lowers Value to the new Maximum
            ' when this line runs.
            NumericUpDownEpaisseur4.Maximum = 3000
        End If


        ' Reached after the range above has been set to 0 to 3000 with a step of 10.
        If ComboBoxCouche4.Text = "Matériaux granulaire" Or ComboBoxCouche4.Text = "Granular material" Then

            ' The comment group box and its three labels are shared across the asphalt, granular
            ' and soil branches. Whichever branch ran last owns these fields and decides which
            ' instances the page holds.
            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label

            '-------------------------------------------------------- Paramètres: Granulaire --------------------------------------------------------
            GroupBoxProprieteMecaniqueGranulaireTab4 = New GroupBox
            LabelNiveau2GranulaireDonneeTab4 = New Label
            ' Each control is created fresh before the builder call, in the same way as in the
            ' asphalt branch. The builder then receives them as arguments rather than creating
            ' them itself.
            ComboBoxNiveau2GranulaireDonneeTab4 = New ComboBox
            'Theorique
            LabelNiveau1GranulaireK33DonneeTab4 = New Label
            LabelNiveau1GranulaireK3DonneeTab4 = New Label
            LabelNiveau1GranulaireK22DonneeTab4 = New Label
            LabelNiveau1GranulaireK2DonneeTab4 = New Label
            LabelNiveau1GranulaireK11DonneeTab4 = New Label
            LabelNiveau1GranulaireK1DonneeTab4 = New Label
            'Labo
            LabelNiveau1GranulaireK33LabTab4 = New Label
            LabelNiveau1GranulaireK3LabTab4 = New Label
            LabelNiveau1GranulaireK22LabTab4 = New Label
            LabelNiveau1GranulaireK2LabTab4 = New Label
            'Niveau 3
            NumericUpDownNiveau3GranulaireTab4 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab4 = New Label
            'Niveau 2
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
            'Niveau 1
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
            ' The three level check boxes are recreated on every granular pass, so their checked
            ' state starts over with each change of material.
            CheckBoxNiveau1GranulaireTab4 = New CheckBox
            LabelNiveau1GranulaireK1LabTab4 = New Label

            '-------------------------------------------------------- Propriétés: Granulaire --------------------------------------------------------
            GroupBoxPropriétéGranulaireTab4 = New GroupBox
            ComboBoxGranulaireTab4 = New ComboBox
            LabelTypeGranulaireTab4 = New Label
            TextBoxNiveau2GranulaireAbsTab4 = New TextBox
            LabelNiveau2GranulaireAbsTab4 = New Label


            ' Unlike CreerTabEnrobe, this builder gets no dataset. Only the Determiner call that
            ' follows receives BD_renriLioDataSet4.
            CreerTabGranulaire(Tab4, GroupBoxPropriétéGranulaireTab4, GroupBoxProprieteMecaniqueGranulaireTab4, GroupBoxCommentaireTab4, ComboBoxGranulaireTab4, LabelTypeGranulaireTab4,
                               LabelNiveau2GranulaireDonneeTab4, LabelNiveau1GranulaireK33DonneeTab4, LabelNiveau1GranulaireK3DonneeTab4, LabelNiveau1GranulaireK22DonneeTab4, LabelNiveau1GranulaireK2DonneeTab4,
                               LabelNiveau1GranulaireK11DonneeTab4, LabelNiveau1GranulaireK1DonneeTab4, LabelNiveau1GranulaireK33LabTab4, LabelNiveau1GranulaireK3LabTab4, LabelNiveau1GranulaireK22LabTab4, LabelNiveau1GranulaireK2LabTab4, LabelNiveau3GranulaireModuleTab4, LabelNiveau2GranulaireCBRTab4,
                               LabelNiveau2GranulaireWTab4, LabelNiveau2GranulaireDensite4Tab4, LabelNiveau2GranulaireDensite1Tab4, LabelNiveau2GranulaireWoptTab4, LabelNiveau2GranulaireSatTab4, LabelNiveau2GranulaireDensite7Tab4, LabelNiveau2GranulaireFineTab4, LabelNiveau2GranulaireCuTab4, LabelNiveau1GranulaireK11LabTab4, LabelNiveau1GranulaireK1LabTab4,
                               ComboBoxNiveau2GranulaireDonneeTab4, ComboBoxNiveau1GranulaireTab4, TextBoxNiveau2GranulaireCBRTab4, TextBoxNiveau2GranulaireDensiteSecheTab4, TextBoxNiveau2GranulaireDensiteTab4, TextBoxNiveau2GranulaireCuTab4, TextBoxNiveau2GranulaireFineTab4, TextBoxNiveau2GranulaireDensiteGrainTab4, TextBoxNiveau2GranulaireWTab4, TextBoxNiveau2GranulaireWoptTab4, TextBoxNiveau2GranulaireSatTab4,
                               TextBoxNiveau1GranulaireK3DonneeTab4, TextBoxNiveau1GranulaireK2DonneeTab4, TextBoxNiveau1GranulaireK1DonneeTab4, TextBoxNiveau1GranulaireK3LabTab4, TextBoxNiveau1GranulaireK2LabTab4, TextBoxNiveau1GranulaireK1LabTab4, NumericUpDownNiveau3GranulaireTab4,
                               CheckBoxNiveau1GranulaireTab4, CheckBoxNiveau2GranulaireTab4, CheckBoxNiveau3GranulaireTab4, RadioButtonNiveau2CBRGranulaireTab4, RadioButtonNiveau2MellizoGranulaireTab4, RadioButtonNiveau1DonneeGranulaireTab4, RadioButtonNiveau1LabGranulaireTab4,
                               LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, TextBoxNiveau2GranulaireAbsTab4, LabelNiveau2GranulaireAbsTab4)

            ' This is called after the granular controls are on the page, with the tab's name and
            ' the dataset.
            DeterminerParametreMateriauGranulaire("Tab4", BD_renriLioDataSet4)

            ' The value 300 fits the 0 to 3000 range set earlier in this same pass, so this
            ' assignment cannot throw. The arrows then move it in steps of 10.
            NumericUpDownEpaisseur4.Value = 300
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2

            ' This gives the same interface default as the asphalt and soil branches.
            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2

        End If

        ' The soil branch follows the same build-then-determine order as the granular branch,
        ' recreating the shared comment group box and labels first.
        If ComboBoxCouche4.Text = "Sol" Or ComboBoxCouche4.Text = "Soil" Then

            GroupBoxCommentaireTab4 = New GroupBox
            LabelInfoMateriauFixeTab4 = New Label
            LabelInfoMateriauTab4 = New Label
            LabelWarningNumericTab4 = New Label
            '-------------------------------------------------------- Paramètres: Sol --------------------------------------------------------
            GroupBoxProprieteMecaniqueSolTab4 = New GroupBox
            LabelNiveau2SolGeorgeTab4 = New Label
            ComboBoxNiveau2SolGeorgeTab4 = New ComboBox
            'Niveau 1
            LabelNiveau1SolTerrainDonneeTab4 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab4 = New ComboBox
            LabelNiveau1SolLabTab4 = New Label          'Ne peut pas avoir à la fois terrain et labo: les propriétés sont soit d'après des essais ou d'une description
            ComboBoxNiveau1SolLabTab4 = New ComboBox
            'Niveau 2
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
            'Niveau 1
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
            'Niveau 3
            NumericUpDownNiveau3SolModuleTab4 = New NumericUpDown
            LabelNiveau3SolModuleTab4 = New Label
            CheckBoxNiveau3SolTab4 = New CheckBox
            CheckBoxNiveau2SolTab4 = New CheckBox
            ' As in the granular branch, these level check boxes are new on each pass and start
            ' unchecked unless CreerTabSol sets them.
            CheckBoxNiveau1SolTab4 = New CheckBox
            '-------------------------------------------------------- Propriétés: Sol --------------------------------------------------------
            GroupBoxPropriétéSolTab4 = New GroupBox
            ComboBoxSolTab4 = New ComboBox
            LabelTypeSolTab4 = New Label
            LabelNiveau2SolParametreBSotoTab4 = New Label
            TextBoNiveau2SolParametreBSotoTab4 = New TextBox
            TextBoxNiveau1SolK3LabTab4 = New TextBox
            LabelNiveau1SolK3LabTab4 = New Label
            LabelNiveau1SolK33LabTab4 = New Label

            ' CreerTabSol, like CreerTabGranulaire, receives no dataset. The dataset is passed
            ' only to DeterminerParametreSol on the next line.
            CreerTabSol(Tab4, GroupBoxCommentaireTab4, GroupBoxProprieteMecaniqueSolTab4, GroupBoxPropriétéSolTab4, ComboBoxSolTab4, LabelTypeSolTab4, LabelNiveau2SolGeorgeTab4, ComboBoxNiveau2SolGeorgeTab4, LabelNiveau1SolTerrainDonneeTab4, ComboBoxNiveau1SolTerrainDonneeTab4, LabelNiveau1SolLabTab4, ComboBoxNiveau1SolLabTab4, ButtonNiveau2SolbSotoTab4, LabelNiveau2SolbSotoTab4, TextBoxNiveau2SolModuleSotoTab4, TextBoxNiveau2SolSatSotoTab4, LabelNiveau2SolSatSotoTab4, TextBoxNiveau2SolFineSotoTab4, LabelNiveau2SolFineSotoTab4, LabelNiveau2SolModuleSotoTab4, RadioButtonNiveau2SotoSolTab4, TextBoxNiveau2SolRhodGeorgeTab4, TextBoxNiveau2SolRhodmaxGeorgeTab4, TextBoxNiveau2SolCuGeorgeTab4, TextBoxNiveau2SolFineGeorgeTab4, TextBoxNiveau2SolWGeorgeTab4, TextBoxNiveau2SolWoptGeorgeTab4, TextBoxNiveau2SolILGeorgeTab4, LabelNiveau2SolWGeorgeTab4, LabelNiveau2SolRhodGeorgeTab4, LabelNiveau2SolRhodmaxGeorgeTab4, LabelNiveau2SolWoptGeorgeTab4, LabelNiveau2SolILGeorgeTab4, LabelNiveau2SolFineGeorgeTab4, LabelNiveau2SolCuGeorgeTab4, TextBoxNiveau2SolCBRTab4, LabelNiveau2SolCBRTab4, RadioButtonNiveau2CBRSolTab4, RadioButtonNiveau2GeorgeSolTab4, LabelNiveau1SolK22LabTab4, LabelNiveau1SolK11LabTab4, TextBoxNiveau1SolTerrainTab4, LabelNiveau1SolTerrainTab4, RadioButtonNiveau1TerrainSolTab4, RadioButtonNiveau1LabSolTab4, TextBoxNiveau1SolK2LabTab4, LabelNiveau1SolK2LabTab4, TextBoxNiveau1SolK1LabTab4, LabelNiveau1SolK1LabTab4, NumericUpDownNiveau3SolModuleTab4, LabelNiveau3SolModuleTab4, CheckBoxNiveau3SolTab4, CheckBoxNiveau2SolTab4, CheckBoxNiveau1SolTab4, LabelInfoMateriauFixeTab4, LabelInfoMateriauTab4, LabelWarningNumericTab4, LabelNiveau2SolParametreBSotoTab4, TextBoNiveau2SolParametreBSotoTab4, TextBoxNiveau1SolK3LabTab4, LabelNiveau1SolK3LabTab4, LabelNiveau1SolK33LabTab4)

            ' This runs only once the soil controls are on Tab4.
            DeterminerParametreSol("Tab4", BD_renriLioDataSet4)

            ' As with granular material, 300 lies inside the 0 to 3000 range set earlier in this
            ' pass.
            NumericUpDownEpaisseur4.Value = 300
            NumericUpDownEpaisseur4.ReadOnly = False
            NumericUpDownEpaisseur4.ForeColor = Color.Black
            NumericUpDownEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            NumericUpDownPoisson4.Value = 0.35
            NumericUpDownPoisson4.ForeColor = Color.Black
            NumericUpDownPoisson4.ReadOnly = False
            NumericUpDownPoisson4.DecimalPlaces = 2

            NumericUpDownInterface4.Value = 1
            NumericUpDownInterface4.ReadOnly = False
            NumericUpDownInterface4.ForeColor = Color.Black
            NumericUpDownPoisson4.DecimalPlaces = 2

        End If
        ' Unlike the other three materials, no controls are created with New before this call. The
        ' fields are passed as they stand, and since the page was emptied above, they are added
        ' back to an empty page.
        If ComboBoxCouche4.Text = "Autre Couche" Or ComboBoxCouche4.Text = "Other layer" Then
            CreerTabAutre(Tab4, GroupBoxTypeCoucheAutreTab4, GroupBoxProprieteCoucheAutreTab4, LabelAVenirTab4, PictureBoxAVenirTab4, RadioButtonCoucheRenforcementTab4, RadioButtonCoucheDrainanteTab4, RadioButtonCoucheIsolanteTab4, GroupBoxInformationTab4, LabelInformationLigne2Tab4, LabelInformationLigne1Tab4, LabelInformationDrenajeLigne1Tab4, ComboBoxAutreMateriauTab4, LabelAutreCoucheSelectionTab4, TextBoxKfTab4, TextBoxResistanceCTab4, LabelKfTab4, LabelResistanceCTab4, TextBoxKuTab4, TextBoxModuleCTab4, LabelKuTab4, LabelModuleCTab4, NumericUpDownEpaisseurIsolantTab4, LabelEpaisseurIsolantTab4, RadioButtonMethode1Tab4, RadioButtonMethode2Tab4, LabelMethodeProtectionTab4, TextBoxWTab4, TextBoxMasseVolumiqueTab4, TextBoxFineTab4, TextBoxSp0Tab4, TextBoxKsTab4, LabelAvgSR_SRrefTab4, TextAvgSR_SRrefTab4, Label_FPTab4, Label_EteTab4, Label_AutTab4, Label_TempsTab4, Label_SRrefTab4, Label_SRdefTab4, Label_GainTab4, Label_FactorS_sdrTab4, Label_FactorS_drTab4, Text_Temps_FPTab4, Text_Temps_EteTab4, Text_Temps_AutTab4, Text_SRref_FPTab4, Text_SRref_EteTab4, Text_SRref_AutTab4, Text_SRdef_FPTab4, Text_SRdef_EteTab4, Text_SRdef_AutTab4, Text_Gain_FPTab4, Text_Gain_EteTab4, Text_Gain_AutTab4, Text_FactorS_sdr_FPTab4, Text_FactorS_sdr_EteTab4, Text_FactorS_sdr_AutTab4, Text_FactorS_dr_FPTab4, Text_FactorS_dr_EteTab4, Text_FactorS_dr_AutTab4)
            ' This branch writes no thickness, Poisson or interface value itself. The three
            ' numeric controls are passed on, and they already hold the step of 10 and the 0 to
            ' 3000 range from the Else above.
            ProprieteCoucheAutre(NumericUpDownEpaisseur4, NumericUpDownPoisson4, NumericUpDownInterface4)
        End If

        ' These two lines run on every path except removal, so the Window background replaces
        ' the White background set in the first If, and a removed layer keeps Control.
        If NumericUpDownEpaisseur4.Enabled Then
            ' Only the thickness control's Enabled flag is tested. The first If sets it and the
            ' Poisson control's flag together, so both backgrounds change as a pair.
            NumericUpDownEpaisseur4.BackColor = SystemColors.Window
            NumericUpDownPoisson4.BackColor = SystemColors.Window
        End If

    End Sub

End Class
