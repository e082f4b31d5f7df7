' Rebuilds the second layer's tab each time a material is picked in ComboBoxCouche2, then sets
' that layer's thickness, Poisson's ratio and interface controls to the material's defaults. The
' handler first empties the page and resets the numeric controls. It then matches the combo text
' against French and English material names; Option Compare Text makes those = tests ignore letter
' case. For asphalt, granular material and soil it assigns new instances to the form's Tab2
' control fields, passes them to the matching builder, and calls a parameter routine with the tab
' name and Donnee_logicielDataSet2. For another layer it calls CreerCoucheAutre and restricts
' thickness to a short stepped range.
Option Compare Text

Imports CalculLineaireClassLib
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class FStructure
    Inherits System.Windows.Forms.Form

#Region "ComboBoxCouche2_SelectedIndexChanged"

    ''' <summary>
    ''' Handles every change of ComboBoxCouche2, including a return to no selection. Each run starts
    ''' from an empty Tab2 page, so switching material never keeps the previous material's controls.
    ''' Only one of the four material branches runs, chosen by the combo text. Text that matches
    ''' none of them leaves the page empty, with the thickness and Poisson values drawn white on
    ''' white and so unreadable.
    ''' </summary>
    Private Sub ComboBoxCouche2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche2.SelectedIndexChanged

        ' Both lookups use the page's Name as the key, so the page must be named Tab2; otherwise
        ' the indexer returns Nothing and the access would throw. ViderOnglet receives the page
        ' while its controls are still attached, and Clear then removes whatever remains.
        ViderOnglet(CType(TabCouche.Controls("Tab2"), TabPage))
        CType(TabCouche.Controls.Item("Tab2"), TabPage).Controls.Clear()
        ' SelectTab takes a zero-based index, so this shows the second page of TabCouche for every
        ' choice, including a cleared one.
        TabCouche.SelectTab(1)
        ' Enabled is set here on every pass, while the Poisson field's ReadOnly state and colours
        ' are set only inside the branches below.
        NumericUpDownPoisson2.Enabled = True


        ' Index -1 means nothing is selected. Unless the combo's Text still holds one of the
        ' material names, no branch below runs, and the two values stay at 0 drawn in the Control
        ' colour on a Control background.
        If ComboBoxCouche2.SelectedIndex = -1 Then ' cache la valeur de la couche 2 quand aucune couche n'est choisie
            NumericUpDownEpaisseur2.Enabled = True
            NumericUpDownPoisson2.Enabled = True
            NumericUpDownEpaisseur2.Value = 0
            NumericUpDownEpaisseur2.BackColor = SystemColors.Control
            NumericUpDownEpaisseur2.ForeColor = SystemColors.Control
            NumericUpDownPoisson2.Value = 0
            NumericUpDownPoisson2.BackColor = SystemColors.Control
            NumericUpDownPoisson2.ForeColor = SystemColors.Control

        Else
            ' Any real choice paints both controls white on white, so the old value cannot be read
            ' until the matching branch turns ForeColor black.
            NumericUpDownEpaisseur2.BackColor = Color.White
            NumericUpDownEpaisseur2.ForeColor = Color.White
            NumericUpDownPoisson2.BackColor = Color.White
            NumericUpDownPoisson2.ForeColor = Color.White
            ' The range an "Autre couche" choice narrowed is widened again before a material sets
            ' its thickness, as the other layers do for every material but asphalt.
            NumericUpDownEpaisseur2.Increment = 10
            NumericUpDownEpaisseur2.DecimalPlaces = 0
            NumericUpDownEpaisseur2.Minimum = 0
            ' Widening the range here must come before the branches assign 100 or 300. After an
            ' "Autre couche" choice the maximum is 100, and NumericUpDown rejects any Value
            ' outside Minimum..Maximum with an ArgumentOutOfRangeException, so Value = 300 would
            ' fail. Minimum is lowered before Maximum is raised, and with the range 25..100 this
            ' order never makes Minimum exceed Maximum.
            NumericUpDownEpaisseur2.Maximum = 3000

        End If

        ' Both the French and the English item text are accepted, so either language's list in the
        ' combo reaches the same branch. Each branch ends with its own Exit Sub.
        If (ComboBoxCouche2.Text = "Enrobé bitumineux" Or ComboBoxCouche2.Text = "Asphalt mixture") Then
            'Création du GroupBox pour choisir le type d'enrobé est le bitume
            GroupBoxPropriétéTab2 = New GroupBox
            LabelTypeEnrobéTab2 = New Label
            ComboBoxEnrobéTab2 = New ComboBox
            LabelTypeBitumeTab2 = New Label
            ComboBoxBitumeTab2 = New ComboBox
            'Création de la Groupbox de choix de la méthode et des propriétés mécaniques
            GroupBoxProprieteMecaniqueEnrobeTab2 = New GroupBox

            ' Level 2 gets a name label and combo. It then gets a set of HS text boxes and labels,
            ' which the level 1 block below mirrors.
            LabelNiveau2NomEnrobeTab2 = New Label
            ComboBoxNiveau2NomEnrobeTab2 = New ComboBox

            Label2Niveau3Tab2 = New Label
            Label1Niveau3Tab2 = New Label
            TextBoxNiveau2EoHSTab2 = New TextBox
            TextBoxNiveau2EinfHSTab2 = New TextBox
            TextBoxNiveau2DeltaHSTab2 = New TextBox
            TextBoxNiveau2kHSTab2 = New TextBox
            LabelNiveau2InifiniHSTab2 = New Label
            TextBoxNiveau2hHSTab2 = New TextBox
            LabelNiveau2EHSTab2 = New Label
            TextBoxNiveau2TauHSTab2 = New TextBox
            TextBoxNiveau2Coeffa2HSTab2 = New TextBox
            TextBoxNiveau2Coeffa1HSTab2 = New TextBox
            LabelNiveau2Chiffre2HSTab2 = New Label
            LabelNiveau2LettreA2HSTab2 = New Label
            LabelNiveau2Chiffre1HSTab2 = New Label
            LabelNiveau2LettreA1HSTab2 = New Label
            LabelNiveau2oHSTab2 = New Label
            LabelNiveau2TauHSTab2 = New Label
            LabelNiveau2hHSTab2 = New Label
            LabelNiveau2kHSTab2 = New Label
            LabelNiveau2DeltaHSTab2 = New Label
            LabelNiveau2EoHSTab2 = New Label


            ' Level 1 repeats the level 2 HS set one for one: eight text boxes (Eo, Einf, Delta,
            ' k, h, Tau and two coefficients) and twelve labels each.
            TextBoxNiveau1EoHSTab2 = New TextBox
            TextBoxNiveau1EinfHSTab2 = New TextBox
            TextBoxNiveau1DeltaHSTab2 = New TextBox
            TextBoxNiveau1kHSTab2 = New TextBox
            LabelNiveau1InifiniHSTab2 = New Label
            TextBoxNiveau1hHSTab2 = New TextBox
            LabelNiveau1EHSTab2 = New Label
            TextBoxNiveau1TauHSTab2 = New TextBox
            TextBoxNiveau1Coeffa2HSTab2 = New TextBox
            TextBoxNiveau1Coeffa1HSTab2 = New TextBox
            LabelNiveau1Chiffre2HSTab2 = New Label
            LabelNiveau1LettreA2HSTab2 = New Label
            LabelNiveau1Chiffre1HSTab2 = New Label
            LabelNiveau1LettreA1HSTab2 = New Label
            LabelNiveau1oHSTab2 = New Label
            LabelNiveau1TauHSTab2 = New Label
            LabelNiveau1hHSTab2 = New Label
            LabelNiveau1kHSTab2 = New Label
            LabelNiveau1DeltaHSTab2 = New Label
            LabelNiveau1EoHSTab2 = New Label

            ' The set without the HS suffix gives each level six text boxes (Alpha, Beta, Gamma,
            ' Delta and two coefficients) and eight labels. The two levels are created
            ' interleaved; creation order has no effect, only the position of each control in the
            ' CreerTabEnrobe call.
            TextBoxNiveau2Coeffa2Tab2 = New TextBox
            TextBoxNiveau1Coeffa2Tab2 = New TextBox
            TextBoxNiveau2Coeffa1Tab2 = New TextBox
            TextBoxNiveau1Coeffa1Tab2 = New TextBox
            TextBoxNiveau2GammaTab2 = New TextBox
            TextBoxNiveau2BetaTab2 = New TextBox
            TextBoxNiveau1GammaTab2 = New TextBox
            TextBoxNiveau2AlphaTab2 = New TextBox
            TextBoxNiveau1BetaTab2 = New TextBox
            TextBoxNiveau2DeltaTab2 = New TextBox
            TextBoxNiveau1AlphaTab2 = New TextBox
            LabelNiveau2Chiffre2Tab2 = New Label
            TextBoxNiveau1DeltaTab2 = New TextBox
            LabelNiveau2LettreA2Tab2 = New Label
            LabelNiveau1Chiffre2Tab2 = New Label
            LabelNiveau2Chiffre1Tab2 = New Label
            LabelNiveau1LettreA2Tab2 = New Label
            LabelNiveau2LettreATab2 = New Label
            LabelNiveau1Chiffre1Tab2 = New Label
            LabelNiveau2GammaTab2 = New Label
            LabelNiveau1LettreATab2 = New Label
            LabelNiveau2BetaTab2 = New Label
            LabelNiveau1GammaTab2 = New Label
            LabelNiveau2AlphaTab2 = New Label
            LabelNiveau1BetaTab2 = New Label
            LabelNiveau2DeltaTab2 = New Label
            LabelNiveau1AlphaTab2 = New Label
            RadioButtonNiveau2HSTab2 = New RadioButton
            LabelNiveau1DeltaTab2 = New Label
            ' Each level gets an HS and a Wit radio button.
            RadioButtonNiveau2WitTab2 = New RadioButton

            RadioButtonNiveau1HSTab2 = New RadioButton
            RadioButtonNiveau1WitTab2 = New RadioButton

            ' Checkboxes for levels 3, 2 and 1, plus one for the Poisson's ratio. The Poisson box
            ' is ticked at the end of this branch, after the builder has received it.
            CheckBoxNiveau3Tab2 = New CheckBox

            CheckBoxNiveau2Tab2 = New CheckBox

            CheckBoxNiveau1Tab2 = New CheckBox

            CheckBoxPoissonTab2 = New CheckBox

            ' The comment group box and the three info and warning labels are recreated in the
            ' asphalt, granular and soil branches, but not for another layer.
            GroupBoxCommentaireTab2 = New GroupBox

            LabelInfoMateriauFixeTab2 = New Label

            LabelInfoMateriauTab2 = New Label

            LabelWarningNumericTab2 = New Label

            ' Every control is passed by position, so the argument order must match
            ' CreerTabEnrobe's parameter list exactly. Two controls of the same type swapped here
            ' would still compile but would exchange roles. This is the only builder in the
            ' handler that receives Donnee_logicielDataSet2.
            CreerTabEnrobe(Tab2, GroupBoxPropriétéTab2, LabelTypeEnrobéTab2, ComboBoxEnrobéTab2, LabelTypeBitumeTab2, ComboBoxBitumeTab2, GroupBoxProprieteMecaniqueEnrobeTab2, LabelNiveau2NomEnrobeTab2, ComboBoxNiveau2NomEnrobeTab2, Label2Niveau3Tab2, Label1Niveau3Tab2, TextBoxNiveau2EoHSTab2, TextBoxNiveau2EinfHSTab2, TextBoxNiveau2DeltaHSTab2, TextBoxNiveau2kHSTab2, LabelNiveau2InifiniHSTab2, TextBoxNiveau2hHSTab2, LabelNiveau2EHSTab2, TextBoxNiveau2TauHSTab2, TextBoxNiveau2Coeffa2HSTab2, TextBoxNiveau2Coeffa1HSTab2, LabelNiveau2Chiffre2HSTab2, LabelNiveau2LettreA2HSTab2, LabelNiveau2Chiffre1HSTab2, LabelNiveau2LettreA1HSTab2, LabelNiveau2oHSTab2, LabelNiveau2TauHSTab2, LabelNiveau2hHSTab2, LabelNiveau2kHSTab2, LabelNiveau2DeltaHSTab2, LabelNiveau2EoHSTab2, TextBoxNiveau1EoHSTab2, TextBoxNiveau1EinfHSTab2, TextBoxNiveau1DeltaHSTab2, TextBoxNiveau1kHSTab2, LabelNiveau1InifiniHSTab2, TextBoxNiveau1hHSTab2, LabelNiveau1EHSTab2, TextBoxNiveau1TauHSTab2, TextBoxNiveau1Coeffa2HSTab2, TextBoxNiveau1Coeffa1HSTab2, LabelNiveau1Chiffre2HSTab2, LabelNiveau1LettreA2HSTab2, LabelNiveau1Chiffre1HSTab2, LabelNiveau1LettreA1HSTab2, LabelNiveau1oHSTab2, LabelNiveau1TauHSTab2, LabelNiveau1hHSTab2, LabelNiveau1kHSTab2, LabelNiveau1DeltaHSTab2, LabelNiveau1EoHSTab2, TextBoxNiveau2Coeffa2Tab2, TextBoxNiveau1Coeffa2Tab2, TextBoxNiveau2Coeffa1Tab2, TextBoxNiveau1Coeffa1Tab2, TextBoxNiveau2GammaTab2, TextBoxNiveau2BetaTab2, TextBoxNiveau1GammaTab2, TextBoxNiveau2AlphaTab2, TextBoxNiveau1BetaTab2, TextBoxNiveau2DeltaTab2, TextBoxNiveau1AlphaTab2, LabelNiveau2Chiffre2Tab2, TextBoxNiveau1DeltaTab2, LabelNiveau2LettreA2Tab2, LabelNiveau1Chiffre2Tab2, LabelNiveau2Chiffre1Tab2, LabelNiveau1LettreA2Tab2, LabelNiveau2LettreATab2, LabelNiveau1Chiffre1Tab2, LabelNiveau2GammaTab2, LabelNiveau1LettreATab2, LabelNiveau2BetaTab2, LabelNiveau1GammaTab2, LabelNiveau2AlphaTab2, LabelNiveau1BetaTab2, LabelNiveau2DeltaTab2, LabelNiveau1AlphaTab2, RadioButtonNiveau2HSTab2, LabelNiveau1DeltaTab2, RadioButtonNiveau2WitTab2, RadioButtonNiveau1HSTab2, RadioButtonNiveau1WitTab2, CheckBoxNiveau3Tab2, CheckBoxNiveau2Tab2, CheckBoxNiveau1Tab2, CheckBoxPoissonTab2, GroupBoxCommentaireTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, Donnee_logicielDataSet2)
            ' Runs only after the builder has been handed the new controls. It receives just the
            ' tab name and the dataset.
            DeterminerParametretypeEnrobeEtGrade("Tab2", Donnee_logicielDataSet2)


            ' The asphalt default is 100, inside the 0–3000 range set above. Turning ForeColor
            ' black is what makes the value readable against the white background set before the
            ' branches.
            NumericUpDownEpaisseur2.Value = 100
            NumericUpDownEpaisseur2.ReadOnly = False
            NumericUpDownEpaisseur2.ForeColor = Color.Black
            ' Each branch replaces the font with a new 8.25-point regular Microsoft Sans Serif.
            ' The same settings appear in the granular, soil and other-layer branches.
            NumericUpDownEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            ' 0.35 is the Poisson default for all four materials. With two decimal places it shows
            ' as 0.35; with none the control would display it rounded.
            NumericUpDownPoisson2.Value = 0.35
            NumericUpDownPoisson2.ForeColor = Color.Black
            NumericUpDownPoisson2.ReadOnly = False
            NumericUpDownPoisson2.DecimalPlaces = 2

            ' An interface value of 1 is the default in every branch. ReadOnly and the black text
            ' are set after it, as for thickness.
            NumericUpDownInterface2.Value = 1

            NumericUpDownInterface2.ReadOnly = False
            NumericUpDownInterface2.ForeColor = Color.Black
            NumericUpDownPoisson2.DecimalPlaces = 2


            ' Only asphalt narrows the step from the 10 set above to 5, so from 100 the up/down
            ' arrows give 105 or 95.
            NumericUpDownEpaisseur2.Increment = 5


            ' Ticked only here, once CreerTabEnrobe has the box. The granular and soil branches
            ' create no Poisson checkbox.
            CheckBoxPoissonTab2.Checked = True

            Exit Sub


        ElseIf (ComboBoxCouche2.Text = "Matériaux granulaire" Or ComboBoxCouche2.Text = "Granular material") Then


            '############################ GroupBox GRANULAIRE ############################
            GroupBoxCommentaireTab2 = New GroupBox
            LabelInfoMateriauFixeTab2 = New Label
            LabelInfoMateriauTab2 = New Label
            LabelWarningNumericTab2 = New Label

            'Création de la Groupbox de choix de la méthode et des propriétés mécaniques
            GroupBoxProprieteMecaniqueGranulaireTab2 = New GroupBox
            ' Level 2 gets a data label and combo, like the asphalt name picker.
            LabelNiveau2GranulaireDonneeTab2 = New Label
            ComboBoxNiveau2GranulaireDonneeTab2 = New ComboBox

            ' Level 1 has a Donnee group and a Lab group. Each has three K text boxes and two
            ' labels per coefficient (K1/K11, K2/K22, K3/K33), and a pair of radio buttons sits
            ' alongside them.
            LabelNiveau1GranulaireK33DonneeTab2 = New Label
            LabelNiveau1GranulaireK3DonneeTab2 = New Label
            LabelNiveau1GranulaireK22DonneeTab2 = New Label
            LabelNiveau1GranulaireK2DonneeTab2 = New Label
            LabelNiveau1GranulaireK11DonneeTab2 = New Label
            LabelNiveau1GranulaireK1DonneeTab2 = New Label
            LabelNiveau1GranulaireK33LabTab2 = New Label
            LabelNiveau1GranulaireK3LabTab2 = New Label

            LabelNiveau1GranulaireK22LabTab2 = New Label
            LabelNiveau1GranulaireK2LabTab2 = New Label
            ' Level 3 uses a single NumericUpDown with its label. Level 2 has a CBR field and
            ' eight other text boxes with labels, alongside the CBR and Mellizo radio buttons.
            NumericUpDownNiveau3GranulaireTab2 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab2 = New Label
            TextBoxNiveau2GranulaireCBRTab2 = New TextBox
            LabelNiveau2GranulaireCBRTab2 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab2 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab2 = New TextBox
            TextBoxNiveau2GranulaireCuTab2 = New TextBox
            TextBoxNiveau2GranulaireFineTab2 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab2 = New TextBox
            TextBoxNiveau2GranulaireWTab2 = New TextBox
            TextBoxNiveau2GranulaireWoptTab2 = New TextBox
            TextBoxNiveau2GranulaireSatTab2 = New TextBox
            LabelNiveau2GranulaireWTab2 = New Label
            LabelNiveau2GranulaireDensite4Tab2 = New Label
            LabelNiveau2GranulaireDensite1Tab2 = New Label
            LabelNiveau2GranulaireWoptTab2 = New Label
            LabelNiveau2GranulaireSatTab2 = New Label
            LabelNiveau2GranulaireDensite7Tab2 = New Label
            LabelNiveau2GranulaireFineTab2 = New Label
            LabelNiveau2GranulaireCuTab2 = New Label
            RadioButtonNiveau2CBRGranulaireTab2 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab2 = New RadioButton

            TextBoxNiveau1GranulaireK3DonneeTab2 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab2 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab2 = New TextBox
            ComboBoxNiveau1GranulaireTab2 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab2 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab2 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab2 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab2 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab2 = New TextBox
            LabelNiveau1GranulaireK11LabTab2 = New Label
            CheckBoxNiveau3GranulaireTab2 = New CheckBox
            CheckBoxNiveau2GranulaireTab2 = New CheckBox
            CheckBoxNiveau1GranulaireTab2 = New CheckBox
            LabelNiveau1GranulaireK1LabTab2 = New Label

            ' Group box holding the granular type combo and its label.
            GroupBoxPropriétéGranulaireTab2 = New GroupBox
            ComboBoxGranulaireTab2 = New ComboBox
            LabelTypeGranulaireTab2 = New Label

            ' The Abs text box and label are created last and are also the last two arguments of
            ' CreerTabGranulaire.
            TextBoxNiveau2GranulaireAbsTab2 = New TextBox
            LabelNiveau2GranulaireAbsTab2 = New Label


            ' Positional call: the page first, then the property, mechanical and comment group
            ' boxes, the type combo and label, the remaining labels, both level combos, the text
            ' boxes, the level 3 NumericUpDown, the checkboxes, the radio buttons, the info and
            ' warning labels and finally the Abs pair. No dataset is passed to this builder.
            CreerTabGranulaire(Tab2, GroupBoxPropriétéGranulaireTab2, GroupBoxProprieteMecaniqueGranulaireTab2, GroupBoxCommentaireTab2, ComboBoxGranulaireTab2, LabelTypeGranulaireTab2, LabelNiveau2GranulaireDonneeTab2, LabelNiveau1GranulaireK33DonneeTab2, LabelNiveau1GranulaireK3DonneeTab2, LabelNiveau1GranulaireK22DonneeTab2, LabelNiveau1GranulaireK2DonneeTab2, LabelNiveau1GranulaireK11DonneeTab2, LabelNiveau1GranulaireK1DonneeTab2, LabelNiveau1GranulaireK33LabTab2, LabelNiveau1GranulaireK3LabTab2, LabelNiveau1GranulaireK22LabTab2, LabelNiveau1GranulaireK2LabTab2, LabelNiveau3GranulaireModuleTab2, LabelNiveau2GranulaireCBRTab2, LabelNiveau2GranulaireWTab2, LabelNiveau2GranulaireDensite4Tab2, LabelNiveau2GranulaireDensite1Tab2, LabelNiveau2GranulaireWoptTab2, LabelNiveau2GranulaireSatTab2, LabelNiveau2GranulaireDensite7Tab2, LabelNiveau2GranulaireFineTab2, LabelNiveau2GranulaireCuTab2, LabelNiveau1GranulaireK11LabTab2, LabelNiveau1GranulaireK1LabTab2, ComboBoxNiveau2GranulaireDonneeTab2, ComboBoxNiveau1GranulaireTab2, TextBoxNiveau2GranulaireCBRTab2, TextBoxNiveau2GranulaireDensiteSecheTab2, TextBoxNiveau2GranulaireDensiteTab2, TextBoxNiveau2GranulaireCuTab2, TextBoxNiveau2GranulaireFineTab2, TextBoxNiveau2GranulaireDensiteGrainTab2, TextBoxNiveau2GranulaireWTab2, TextBoxNiveau2GranulaireWoptTab2, TextBoxNiveau2GranulaireSatTab2, TextBoxNiveau1GranulaireK3DonneeTab2, TextBoxNiveau1GranulaireK2DonneeTab2, TextBoxNiveau1GranulaireK1DonneeTab2, TextBoxNiveau1GranulaireK3LabTab2, TextBoxNiveau1GranulaireK2LabTab2, TextBoxNiveau1GranulaireK1LabTab2, NumericUpDownNiveau3GranulaireTab2, CheckBoxNiveau1GranulaireTab2, CheckBoxNiveau2GranulaireTab2, CheckBoxNiveau3GranulaireTab2, RadioButtonNiveau2CBRGranulaireTab2, RadioButtonNiveau2MellizoGranulaireTab2, RadioButtonNiveau1DonneeGranulaireTab2, RadioButtonNiveau1LabGranulaireTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, TextBoxNiveau2GranulaireAbsTab2, LabelNiveau2GranulaireAbsTab2)
            ' As with asphalt, the parameter routine follows the builder and receives only the tab
            ' name and the dataset.
            DeterminerParametreMateriauGranulaire("Tab2", Donnee_logicielDataSet2)

            ' Granular layers default to 300 and keep the step of 10 from the reset above, so the
            ' arrows give 290 or 310 within 0–3000.
            NumericUpDownEpaisseur2.Value = 300
            NumericUpDownEpaisseur2.ReadOnly = False
            NumericUpDownEpaisseur2.ForeColor = Color.Black
            NumericUpDownEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NumericUpDownPoisson2.Value = 0.35
            NumericUpDownPoisson2.ForeColor = Color.Black
            NumericUpDownPoisson2.ReadOnly = False
            NumericUpDownPoisson2.DecimalPlaces = 2

            ' Same interface and Poisson defaults as the asphalt branch.
            NumericUpDownInterface2.Value = 1

            NumericUpDownInterface2.ReadOnly = False
            NumericUpDownInterface2.ForeColor = Color.Black

            NumericUpDownPoisson2.DecimalPlaces = 2


            Exit Sub
            '############################ GroupBox Sol ############################

        ElseIf (ComboBoxCouche2.Text = "Sol" Or ComboBoxCouche2.Text = "Soil") Then

            ' The same comment and info/warning controls as the other material branches, recreated
            ' so the cleared page gets new instances.
            GroupBoxCommentaireTab2 = New GroupBox
            LabelInfoMateriauFixeTab2 = New Label
            LabelInfoMateriauTab2 = New Label
            LabelWarningNumericTab2 = New Label

            'Création de la Groupbox de choix de la méthode et des propriétés mécaniques
            GroupBoxProprieteMecaniqueSolTab2 = New GroupBox
            ' Level 2 has a George name combo and a George group of seven text boxes with seven
            ' labels. It also has a Soto group with module, saturation and fine fields and a
            ' button, and a single CBR field. Three radio buttons cover CBR, George and Soto.
            LabelNiveau2SolGeorgeTab2 = New Label
            ComboBoxNiveau2SolGeorgeTab2 = New ComboBox

            ' Level 1 offers two combo-and-label pairs, one for terrain data and one for lab data.
            LabelNiveau1SolTerrainDonneeTab2 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab2 = New ComboBox
            LabelNiveau1SolLabTab2 = New Label
            ComboBoxNiveau1SolLabTab2 = New ComboBox

            ButtonNiveau2SolbSotoTab2 = New Button
            LabelNiveau2SolbSotoTab2 = New Label
            TextBoxNiveau2SolModuleSotoTab2 = New TextBox
            TextBoxNiveau2SolSatSotoTab2 = New TextBox
            LabelNiveau2SolSatSotoTab2 = New Label
            TextBoxNiveau2SolFineSotoTab2 = New TextBox
            LabelNiveau2SolFineSotoTab2 = New Label
            LabelNiveau2SolModuleSotoTab2 = New Label
            RadioButtonNiveau2SotoSolTab2 = New RadioButton
            TextBoxNiveau2SolRhodGeorgeTab2 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab2 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab2 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab2 = New TextBox
            TextBoxNiveau2SolWGeorgeTab2 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab2 = New TextBox
            TextBoxNiveau2SolILGeorgeTab2 = New TextBox
            LabelNiveau2SolWGeorgeTab2 = New Label
            LabelNiveau2SolRhodGeorgeTab2 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab2 = New Label
            LabelNiveau2SolWoptGeorgeTab2 = New Label
            LabelNiveau2SolILGeorgeTab2 = New Label
            LabelNiveau2SolFineGeorgeTab2 = New Label
            LabelNiveau2SolCuGeorgeTab2 = New Label
            TextBoxNiveau2SolCBRTab2 = New TextBox
            LabelNiveau2SolCBRTab2 = New Label
            RadioButtonNiveau2CBRSolTab2 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab2 = New RadioButton

            ' Level 1 pairs terrain and lab radio buttons with a single terrain text box and lab
            ' coefficients K1 and K2. K3 is added further down.
            LabelNiveau1SolK22LabTab2 = New Label
            LabelNiveau1SolK11LabTab2 = New Label
            TextBoxNiveau1SolTerrainTab2 = New TextBox
            LabelNiveau1SolTerrainTab2 = New Label
            RadioButtonNiveau1TerrainSolTab2 = New RadioButton
            RadioButtonNiveau1LabSolTab2 = New RadioButton
            TextBoxNiveau1SolK2LabTab2 = New TextBox
            LabelNiveau1SolK2LabTab2 = New Label
            TextBoxNiveau1SolK1LabTab2 = New TextBox
            LabelNiveau1SolK1LabTab2 = New Label
            ' Level 3 uses one NumericUpDown with its label, followed by the checkboxes for levels
            ' 3, 2 and 1.
            NumericUpDownNiveau3SolModuleTab2 = New NumericUpDown
            LabelNiveau3SolModuleTab2 = New Label
            CheckBoxNiveau3SolTab2 = New CheckBox
            CheckBoxNiveau2SolTab2 = New CheckBox
            CheckBoxNiveau1SolTab2 = New CheckBox
            'Creation du groupbox avec le type de materiau selectionne
            GroupBoxPropriétéSolTab2 = New GroupBox
            ComboBoxSolTab2 = New ComboBox
            LabelTypeSolTab2 = New Label

            ' The Soto B parameter text box is stored in the field
            ' TextBoNiveau2SolParametreBSotoTab2, and any code that reaches it must use that exact
            ' spelling.
            LabelNiveau2SolParametreBSotoTab2 = New Label
            TextBoNiveau2SolParametreBSotoTab2 = New TextBox

            ' The K3 lab controls come last and are also the last three arguments of CreerTabSol.
            TextBoxNiveau1SolK3LabTab2 = New TextBox
            LabelNiveau1SolK3LabTab2 = New Label
            LabelNiveau1SolK33LabTab2 = New Label

            ' Unlike the granular builder, CreerTabSol takes the comment group box before the
            ' mechanical and property group boxes. As elsewhere, only position ties each control
            ' to its role, and no dataset is passed.
            CreerTabSol(Tab2, GroupBoxCommentaireTab2, GroupBoxProprieteMecaniqueSolTab2, GroupBoxPropriétéSolTab2, ComboBoxSolTab2, LabelTypeSolTab2, LabelNiveau2SolGeorgeTab2, ComboBoxNiveau2SolGeorgeTab2, LabelNiveau1SolTerrainDonneeTab2, ComboBoxNiveau1SolTerrainDonneeTab2, LabelNiveau1SolLabTab2, ComboBoxNiveau1SolLabTab2, ButtonNiveau2SolbSotoTab2, LabelNiveau2SolbSotoTab2, TextBoxNiveau2SolModuleSotoTab2, TextBoxNiveau2SolSatSotoTab2, LabelNiveau2SolSatSotoTab2, TextBoxNiveau2SolFineSotoTab2, LabelNiveau2SolFineSotoTab2, LabelNiveau2SolModuleSotoTab2, RadioButtonNiveau2SotoSolTab2, TextBoxNiveau2SolRhodGeorgeTab2, TextBoxNiveau2SolRhodmaxGeorgeTab2, TextBoxNiveau2SolCuGeorgeTab2, TextBoxNiveau2SolFineGeorgeTab2, TextBoxNiveau2SolWGeorgeTab2, TextBoxNiveau2SolWoptGeorgeTab2, TextBoxNiveau2SolILGeorgeTab2, LabelNiveau2SolWGeorgeTab2, LabelNiveau2SolRhodGeorgeTab2, LabelNiveau2SolRhodmaxGeorgeTab2, LabelNiveau2SolWoptGeorgeTab2, LabelNiveau2SolILGeorgeTab2, LabelNiveau2SolFineGeorgeTab2, LabelNiveau2SolCuGeorgeTab2, TextBoxNiveau2SolCBRTab2, LabelNiveau2SolCBRTab2, RadioButtonNiveau2CBRSolTab2, RadioButtonNiveau2GeorgeSolTab2, LabelNiveau1SolK22LabTab2, LabelNiveau1SolK11LabTab2, TextBoxNiveau1SolTerrainTab2, LabelNiveau1SolTerrainTab2, RadioButtonNiveau1TerrainSolTab2, RadioButtonNiveau1LabSolTab2, TextBoxNiveau1SolK2LabTab2, LabelNiveau1SolK2LabTab2, TextBoxNiveau1SolK1LabTab2, LabelNiveau1SolK1LabTab2, NumericUpDownNiveau3SolModuleTab2, LabelNiveau3SolModuleTab2, CheckBoxNiveau3SolTab2, CheckBoxNiveau2SolTab2, CheckBoxNiveau1SolTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, LabelNiveau2SolParametreBSotoTab2, TextBoNiveau2SolParametreBSotoTab2, TextBoxNiveau1SolK3LabTab2, LabelNiveau1SolK3LabTab2, LabelNiveau1SolK33LabTab2)
            ' Soil parameter routine, called with the tab name and the dataset after the builder.
            DeterminerParametreSol("Tab2", Donnee_logicielDataSet2)
            ' Soil uses the granular default of 300 and the step of 10 from the reset above.
            NumericUpDownEpaisseur2.Value = 300
            NumericUpDownEpaisseur2.ReadOnly = False
            NumericUpDownEpaisseur2.ForeColor = Color.Black
            NumericUpDownEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NumericUpDownPoisson2.Value = 0.35
            NumericUpDownPoisson2.ForeColor = Color.Black
            NumericUpDownPoisson2.ReadOnly = False
            NumericUpDownPoisson2.DecimalPlaces = 2

            NumericUpDownInterface2.Value = 1

            NumericUpDownInterface2.ReadOnly = False
            NumericUpDownInterface2.ForeColor = Color.Black
            NumericUpDownPoisson2.DecimalPlaces = 2
            Exit Sub

            '############################ GroupBox Autre Couche ############################

        ElseIf (ComboBoxCouche2.Text = "Autre couche" Or ComboBoxCouche2.Text = "Other layer") Then
            ' No comment group box or info labels are created for another layer. The page gets
            ' three type radio buttons, a property group box, an information group box and a label
            ' with a picture box.
            GroupBoxTypeCoucheAutreTab2 = New GroupBox
            GroupBoxProprieteCoucheAutreTab2 = New GroupBox
            LabelAVenirTab2 = New Label
            PictureBoxAVenirTab2 = New PictureBox
            RadioButtonCoucheRenforcementTab2 = New RadioButton
            RadioButtonCoucheDrainanteTab2 = New RadioButton
            RadioButtonCoucheIsolanteTab2 = New RadioButton
            ' GroupBoxProprieteCoucheAutreTab2 receives a second new instance here. Only this
            ' later one reaches CreerCoucheAutre; the one assigned a few lines above is replaced
            ' before use.
            GroupBoxProprieteCoucheAutreTab2 = New GroupBox
            NumericUpDownEpaisseurIsolantTab2 = New NumericUpDown
            LabelEpaisseurIsolantTab2 = New Label
            TextBoxKfTab2 = New TextBox
            TextBoxResistanceCTab2 = New TextBox
            LabelKfTab2 = New Label
            LabelResistanceCTab2 = New Label
            TextBoxKuTab2 = New TextBox
            TextBoxModuleCTab2 = New TextBox
            LabelKuTab2 = New Label
            LabelModuleCTab2 = New Label
            GroupBoxInformationTab2 = New GroupBox
            LabelInformationLigne2Tab2 = New Label
            LabelInformationLigne1Tab2 = New Label
            ComboBoxAutreMateriauTab2 = New ComboBox
            LabelAutreCoucheSelectionTab2 = New Label
            RadioButtonMethode1Tab2 = New RadioButton
            RadioButtonMethode2Tab2 = New RadioButton
            LabelMethodeProtectionTab2 = New Label
            TextBoxWTab2 = New TextBox
            TextBoxMasseVolumiqueTab2 = New TextBox
            TextBoxFineTab2 = New TextBox
            TextBoxSp0Tab2 = New TextBox
            TextBoxKsTab2 = New TextBox
            LabelInformationDrenajeLigne1Tab2 = New Label
            LabelAvgSR_SRrefTab2 = New Label
            TextAvgSR_SRrefTab2 = New TextBox

            ' Each of the suffixes FP, Ete and Aut gets a Temps and an SRref NumericUpDown plus
            ' SRdef, Gain, FactorS_sdr and FactorS_dr text boxes, with nine labels naming those
            ' columns and rows.
            Label_FPTab2 = New Label
            Label_EteTab2 = New Label
            Label_AutTab2 = New Label
            Label_TempsTab2 = New Label
            Label_SRrefTab2 = New Label
            Label_SRdefTab2 = New Label
            Label_GainTab2 = New Label
            Label_FactorS_sdrTab2 = New Label
            Label_FactorS_drTab2 = New Label


            Text_Temps_FPTab2 = New NumericUpDown
            Text_Temps_EteTab2 = New NumericUpDown
            Text_Temps_AutTab2 = New NumericUpDown
            Text_SRref_FPTab2 = New NumericUpDown
            Text_SRref_EteTab2 = New NumericUpDown
            Text_SRref_AutTab2 = New NumericUpDown
            Text_SRdef_FPTab2 = New TextBox
            Text_SRdef_EteTab2 = New TextBox
            Text_SRdef_AutTab2 = New TextBox
            Text_Gain_FPTab2 = New TextBox
            Text_Gain_EteTab2 = New TextBox
            Text_Gain_AutTab2 = New TextBox
            Text_FactorS_sdr_FPTab2 = New TextBox
            Text_FactorS_sdr_EteTab2 = New TextBox
            Text_FactorS_sdr_AutTab2 = New TextBox
            Text_FactorS_dr_FPTab2 = New TextBox
            Text_FactorS_dr_EteTab2 = New TextBox
            Text_FactorS_dr_AutTab2 = New TextBox

            ' CreerCoucheAutre receives no dataset, and no parameter routine runs after it, unlike
            ' the three material branches.
            CreerCoucheAutre(Tab2, GroupBoxTypeCoucheAutreTab2, GroupBoxProprieteCoucheAutreTab2, LabelAVenirTab2, PictureBoxAVenirTab2, RadioButtonCoucheRenforcementTab2, RadioButtonCoucheDrainanteTab2, RadioButtonCoucheIsolanteTab2, GroupBoxInformationTab2, LabelInformationLigne2Tab2, LabelInformationLigne1Tab2, LabelInformationDrenajeLigne1Tab2, ComboBoxAutreMateriauTab2, LabelAutreCoucheSelectionTab2, TextBoxKfTab2, TextBoxResistanceCTab2, LabelKfTab2, LabelResistanceCTab2, TextBoxKuTab2, TextBoxModuleCTab2, LabelKuTab2, LabelModuleCTab2, NumericUpDownEpaisseurIsolantTab2, LabelEpaisseurIsolantTab2, RadioButtonMethode1Tab2, RadioButtonMethode2Tab2, LabelMethodeProtectionTab2, TextBoxWTab2, TextBoxMasseVolumiqueTab2, TextBoxFineTab2, TextBoxSp0Tab2, TextBoxKsTab2, LabelAvgSR_SRrefTab2, TextAvgSR_SRrefTab2, Label_FPTab2, Label_EteTab2, Label_AutTab2, Label_TempsTab2, Label_SRrefTab2, Label_SRdefTab2, Label_GainTab2, Label_FactorS_sdrTab2, Label_FactorS_drTab2, Text_Temps_FPTab2, Text_Temps_EteTab2, Text_Temps_AutTab2, Text_SRref_FPTab2, Text_SRref_EteTab2, Text_SRref_AutTab2, Text_SRdef_FPTab2, Text_SRdef_EteTab2, Text_SRdef_AutTab2, Text_Gain_FPTab2, Text_Gain_EteTab2, Text_Gain_AutTab2, Text_FactorS_sdr_FPTab2, Text_FactorS_sdr_EteTab2, Text_FactorS_sdr_AutTab2, Text_FactorS_dr_FPTab2, Text_FactorS_dr_EteTab2, Text_FactorS_dr_AutTab2)
            ' Value 0 is assigned while the range is still 0–3000. Raising Minimum to 25 below
            ' then lifts Value to 25, because NumericUpDown moves Value up to any new Minimum
            ' above it. Assigning 0 after the new range was in place would be rejected instead.
            NumericUpDownEpaisseur2.Value = 0

            ' ReadOnly blocks typing but leaves the up/down buttons working. Thickness can
            ' therefore only be stepped: with an increment of 12.5 from 25 to 100, the reachable
            ' values are 25, 37.5, 50, 62.5, 75, 87.5 and 100.
            NumericUpDownEpaisseur2.ReadOnly = True
            NumericUpDownEpaisseur2.ForeColor = Color.Black
            NumericUpDownEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownEpaisseur2.Increment = 12.5
            ' One decimal place is needed to show the .5 of values such as 37.5 and 62.5; with
            ' none they would display rounded.
            NumericUpDownEpaisseur2.DecimalPlaces = 1
            ' Minimum is raised first, while Maximum is still 3000, and then Maximum drops to 100,
            ' so Minimum never exceeds Maximum. This narrower range stays until the Else block
            ' above widens it on a later choice.
            NumericUpDownEpaisseur2.Minimum = 25
            NumericUpDownEpaisseur2.Maximum = 100

            ' The Poisson and interface defaults match the other branches; only the thickness
            ' settings differ for another layer.
            NumericUpDownPoisson2.Value = 0.35
            NumericUpDownPoisson2.ForeColor = Color.Black
            NumericUpDownPoisson2.ReadOnly = False
            NumericUpDownPoisson2.DecimalPlaces = 2

            NumericUpDownInterface2.Value = 1

            NumericUpDownInterface2.ReadOnly = False
            NumericUpDownInterface2.ForeColor = Color.Black
            NumericUpDownPoisson2.DecimalPlaces = 2

        End If


    End Sub

#End Region


End Class
