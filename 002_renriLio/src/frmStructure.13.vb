' Reacts to a change of material in the second layer's selector by emptying that layer's tab page
' and, for a recognised material, building a new set of controls on it. Each material branch
' constructs fresh control objects into the form's Tab2 fields, hands them to a builder that lays
' them out on the page, then calls a second routine with the page name and the data set
' BD_renriLioDataSet2. The thickness, Poisson and interface inputs beside the tabs get ranges,
' colors and default values to suit the choice. The steps run in a fixed order: empty the page,
' reset the ranges, construct, lay out, call the second routine, then assign defaults.
Imports System.Data.OleDb
Partial Friend Class frmStructure
    Inherits Form

    ''' <summary>
    ''' Rebuilds the second layer's property page whenever its material choice changes. The page is
    ''' emptied first, then refilled by one of four branches (three materials and the other layer). A removal or empty choice
    ''' leaves the page empty and disables the thickness and Poisson inputs. Both the French and
    ''' English item texts are matched, so any new material needs both spellings here.
    ''' </summary>
    Private Sub ComboBoxCouche2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche2.SelectedIndexChanged

        ' Each material branch creates brand new controls, so the previous ones must come off the
        ' page first; without this the new set would be added on top of the old one. Each old
        ' control is disposed, which also detaches it from the page. The page is found by its Name "Tab2" and must be the same
        ' page passed as Tab2 below. If no page has that name, CType yields Nothing and these lines
        ' throw.
        ViderOnglet(CType(TabCouche.Controls("Tab2"), TabPage))
        ' Clear detaches whatever ViderOnglet left on the page, so each branch below starts from
        ' an empty page and nothing from the previous material stays in view.
        CType(TabCouche.Controls("Tab2"), TabPage).Controls.Clear()
        ' The page is selected by position but looked up by name above, so index 1 of TabCouche
        ' must be the page named Tab2, or the user sees a different layer than the one just
        ' rebuilt. A removal also selects it, so the emptied page is what stays on screen.
        TabCouche.SelectTab(1)

        NumericUpDownPoisson2.Enabled = True

        ' SelectedIndex is -1 when nothing is chosen, and the two texts are the French and English
        ' removal items. Setting SelectedIndex to -1 on the next line raises this event again
        ' whenever the index was not already -1. The nested call finds -1, takes this same branch,
        ' and its own assignment changes nothing, so no third call follows. Example: picking the
        ' removal item at index 4 runs the handler twice, and both passes leave the page empty.
        If ComboBoxCouche2.SelectedIndex = -1 Or ComboBoxCouche2.Text = "(supprimer)" Or ComboBoxCouche2.Text = "(remove)" Then
            ComboBoxCouche2.SelectedIndex = -1
            NumericUpDownEpaisseur2.Enabled = False
            NumericUpDownPoisson2.Enabled = False
            ' Value must lie between Minimum and Maximum or the assignment throws, so both inputs
            ' need a Minimum of 0 or less.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur2.Minimum = 0
            NumericUpDownEpaisseur2.Value = 0
            ' Painting the digits in the background color hides the zero left in a disabled input,
            ' so a removed layer shows blank boxes rather than 0.
            NumericUpDownEpaisseur2.BackColor = SystemColors.Control
            NumericUpDownEpaisseur2.ForeColor = SystemColors.Control
            NumericUpDownPoisson2.Value = 0
            NumericUpDownPoisson2.BackColor = SystemColors.Control
            NumericUpDownPoisson2.ForeColor = SystemColors.Control
        Else
            ' Any choice that is not a removal re-enables both inputs, including a text that
            ' matches none of the material branches below.
            NumericUpDownEpaisseur2.Enabled = True
            NumericUpDownPoisson2.Enabled = True
            ' White text on a white background hides the digits until a branch sets ForeColor to
            ' black. A choice that reaches no branch leaves them white on white, and the "Other
            ' layer" branch sets no color here itself.
            NumericUpDownEpaisseur2.BackColor = Color.White
            NumericUpDownEpaisseur2.ForeColor = Color.White
            NumericUpDownPoisson2.BackColor = Color.White
            NumericUpDownPoisson2.ForeColor = Color.White
            ' The range an "Other layer" choice narrowed is widened again before a material sets
            ' its thickness, as the other layers do for every material but asphalt.
            NumericUpDownEpaisseur2.Increment = 10
            ' The range and step are reset before any branch assigns Value. The defaults 100 and
            ' 300 both lie inside 0 to 3000, so those later assignments stay in range.
            ' DecimalPlaces 0 shows whole numbers.
            NumericUpDownEpaisseur2.DecimalPlaces = 0
            NumericUpDownEpaisseur2.Minimum = 0
            NumericUpDownEpaisseur2.Maximum = 3000
        End If

        '=========================================================================================
        If ComboBoxCouche2.Text = "Enrobé bitumineux" Or ComboBoxCouche2.Text = "Asphalt mixture" Then

            ' Every control of the asphalt page is created anew on each selection and stored in
            ' the form's Tab2 fields, replacing the references to the controls removed above.
            ' Creating them shows nothing yet; they reach the page only through CreerTabEnrobe.
            GroupBoxPropriétéTab2 = New GroupBox()
            LabelTypeEnrobéTab2 = New Label()
            ComboBoxEnrobéTab2 = New ComboBox()
            LabelTypeBitumeTab2 = New Label()
            ComboBoxBitumeTab2 = New ComboBox()
            GroupBoxProprieteMecaniqueEnrobeTab2 = New GroupBox()
            LabelNiveau2NomEnrobeTab2 = New Label()
            ComboBoxNiveau2NomEnrobeTab2 = New ComboBox()
            Label2Niveau3Tab2 = New Label()
            Label1Niveau3Tab2 = New Label()
            TextBoxNiveau2EoHSTab2 = New TextBox()
            TextBoxNiveau2EinfHSTab2 = New TextBox()
            TextBoxNiveau2DeltaHSTab2 = New TextBox()
            TextBoxNiveau2kHSTab2 = New TextBox()
            LabelNiveau2InifiniHSTab2 = New Label()
            TextBoxNiveau2hHSTab2 = New TextBox()
            LabelNiveau2EHSTab2 = New Label()
            TextBoxNiveau2TauHSTab2 = New TextBox()
            TextBoxNiveau2Coeffa2HSTab2 = New TextBox()
            TextBoxNiveau2Coeffa1HSTab2 = New TextBox()
            LabelNiveau2Chiffre2HSTab2 = New Label()
            LabelNiveau2LettreA2HSTab2 = New Label()
            LabelNiveau2Chiffre1HSTab2 = New Label()
            LabelNiveau2LettreA1HSTab2 = New Label()
            LabelNiveau2oHSTab2 = New Label()
            LabelNiveau2TauHSTab2 = New Label()
            LabelNiveau2hHSTab2 = New Label()
            LabelNiveau2kHSTab2 = New Label()
            LabelNiveau2DeltaHSTab2 = New Label()
            LabelNiveau2EoHSTab2 = New Label()
            TextBoxNiveau1EoHSTab2 = New TextBox()
            TextBoxNiveau1EinfHSTab2 = New TextBox()
            TextBoxNiveau1DeltaHSTab2 = New TextBox()
            TextBoxNiveau1kHSTab2 = New TextBox()
            LabelNiveau1InifiniHSTab2 = New Label()
            TextBoxNiveau1hHSTab2 = New TextBox()
            LabelNiveau1EHSTab2 = New Label()
            TextBoxNiveau1TauHSTab2 = New TextBox()
            TextBoxNiveau1Coeffa2HSTab2 = New TextBox()
            TextBoxNiveau1Coeffa1HSTab2 = New TextBox()
            LabelNiveau1Chiffre2HSTab2 = New Label()
            LabelNiveau1LettreA2HSTab2 = New Label()
            LabelNiveau1Chiffre1HSTab2 = New Label()
            LabelNiveau1LettreA1HSTab2 = New Label()
            LabelNiveau1oHSTab2 = New Label()
            LabelNiveau1TauHSTab2 = New Label()
            LabelNiveau1hHSTab2 = New Label()
            LabelNiveau1kHSTab2 = New Label()
            LabelNiveau1DeltaHSTab2 = New Label()
            LabelNiveau1EoHSTab2 = New Label()
            TextBoxNiveau2Coeffa2Tab2 = New TextBox()
            TextBoxNiveau1Coeffa2Tab2 = New TextBox()
            TextBoxNiveau2Coeffa1Tab2 = New TextBox()
            TextBoxNiveau1Coeffa1Tab2 = New TextBox()
            TextBoxNiveau2GammaTab2 = New TextBox()
            TextBoxNiveau2BetaTab2 = New TextBox()
            TextBoxNiveau1GammaTab2 = New TextBox()
            TextBoxNiveau2AlphaTab2 = New TextBox()
            TextBoxNiveau1BetaTab2 = New TextBox()
            TextBoxNiveau2DeltaTab2 = New TextBox()
            TextBoxNiveau1AlphaTab2 = New TextBox()
            LabelNiveau2Chiffre2Tab2 = New Label()
            TextBoxNiveau1DeltaTab2 = New TextBox()
            LabelNiveau2LettreA2Tab2 = New Label()
            LabelNiveau1Chiffre2Tab2 = New Label()
            LabelNiveau2Chiffre1Tab2 = New Label()
            LabelNiveau1LettreA2Tab2 = New Label()
            LabelNiveau2LettreATab2 = New Label()
            LabelNiveau1Chiffre1Tab2 = New Label()
            LabelNiveau2GammaTab2 = New Label()
            LabelNiveau1LettreATab2 = New Label()
            LabelNiveau2BetaTab2 = New Label()
            LabelNiveau1GammaTab2 = New Label()
            LabelNiveau2AlphaTab2 = New Label()
            LabelNiveau1BetaTab2 = New Label()
            LabelNiveau2DeltaTab2 = New Label()
            LabelNiveau1AlphaTab2 = New Label()
            RadioButtonNiveau2HSTab2 = New RadioButton()
            LabelNiveau1DeltaTab2 = New Label()
            RadioButtonNiveau2WitTab2 = New RadioButton()
            RadioButtonNiveau1HSTab2 = New RadioButton()
            RadioButtonNiveau1WitTab2 = New RadioButton()
            CheckBoxNiveau3Tab2 = New CheckBox()
            CheckBoxNiveau2Tab2 = New CheckBox()
            CheckBoxNiveau1Tab2 = New CheckBox()
            CheckBoxPoissonTab2 = New CheckBox()
            GroupBoxCommentaireTab2 = New GroupBox()
            LabelInfoMateriauFixeTab2 = New Label()
            LabelInfoMateriauTab2 = New Label()
            LabelWarningNumericTab2 = New Label()

            ' Arguments are matched by position, so this order must follow CreerTabEnrobe's
            ' parameter list exactly. Swapping two controls of the same type would still compile
            ' but would give each one the other's role. The page object Tab2 is passed here, while
            ' the lookup at the top used the name string.
            CreerTabEnrobe(Tab2, GroupBoxPropriétéTab2, LabelTypeEnrobéTab2, ComboBoxEnrobéTab2, LabelTypeBitumeTab2, ComboBoxBitumeTab2, GroupBoxProprieteMecaniqueEnrobeTab2, LabelNiveau2NomEnrobeTab2, ComboBoxNiveau2NomEnrobeTab2, Label2Niveau3Tab2, Label1Niveau3Tab2, TextBoxNiveau2EoHSTab2, TextBoxNiveau2EinfHSTab2, TextBoxNiveau2DeltaHSTab2, TextBoxNiveau2kHSTab2, LabelNiveau2InifiniHSTab2, TextBoxNiveau2hHSTab2, LabelNiveau2EHSTab2, TextBoxNiveau2TauHSTab2, TextBoxNiveau2Coeffa2HSTab2, TextBoxNiveau2Coeffa1HSTab2, LabelNiveau2Chiffre2HSTab2, LabelNiveau2LettreA2HSTab2, LabelNiveau2Chiffre1HSTab2, LabelNiveau2LettreA1HSTab2, LabelNiveau2oHSTab2, LabelNiveau2TauHSTab2, LabelNiveau2hHSTab2, LabelNiveau2kHSTab2, LabelNiveau2DeltaHSTab2, LabelNiveau2EoHSTab2, TextBoxNiveau1EoHSTab2, TextBoxNiveau1EinfHSTab2, TextBoxNiveau1DeltaHSTab2, TextBoxNiveau1kHSTab2, LabelNiveau1InifiniHSTab2, TextBoxNiveau1hHSTab2, LabelNiveau1EHSTab2, TextBoxNiveau1TauHSTab2, TextBoxNiveau1Coeffa2HSTab2, TextBoxNiveau1Coeffa1HSTab2, LabelNiveau1Chiffre2HSTab2, LabelNiveau1LettreA2HSTab2, LabelNiveau1Chiffre1HSTab2, LabelNiveau1LettreA1HSTab2, LabelNiveau1oHSTab2, LabelNiveau1TauHSTab2, LabelNiveau1hHSTab2, LabelNiveau1kHSTab2, LabelNiveau1DeltaHSTab2, LabelNiveau1EoHSTab2, TextBoxNiveau2Coeffa2Tab2, TextBoxNiveau1Coeffa2Tab2, TextBoxNiveau2Coeffa1Tab2, TextBoxNiveau1Coeffa1Tab2, TextBoxNiveau2GammaTab2, TextBoxNiveau2BetaTab2, TextBoxNiveau1GammaTab2, TextBoxNiveau2AlphaTab2, TextBoxNiveau1BetaTab2, TextBoxNiveau2DeltaTab2, TextBoxNiveau1AlphaTab2, LabelNiveau2Chiffre2Tab2, TextBoxNiveau1DeltaTab2, LabelNiveau2LettreA2Tab2, LabelNiveau1Chiffre2Tab2, LabelNiveau2Chiffre1Tab2, LabelNiveau1LettreA2Tab2, LabelNiveau2LettreATab2, LabelNiveau1Chiffre1Tab2, LabelNiveau2GammaTab2, LabelNiveau1LettreATab2, LabelNiveau2BetaTab2, LabelNiveau1GammaTab2, LabelNiveau2AlphaTab2, LabelNiveau1BetaTab2, LabelNiveau2DeltaTab2, LabelNiveau1AlphaTab2, RadioButtonNiveau2HSTab2, LabelNiveau1DeltaTab2, RadioButtonNiveau2WitTab2, RadioButtonNiveau1HSTab2, RadioButtonNiveau1WitTab2, CheckBoxNiveau3Tab2, CheckBoxNiveau2Tab2, CheckBoxNiveau1Tab2, CheckBoxPoissonTab2, GroupBoxCommentaireTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, BD_renriLioDataSet2)
            ' Called only after CreerTabEnrobe has received the new controls. It is given the page
            ' name as a string rather than the page object, together with the same data set.
            DeterminerParametretypeEnrobeEtGrade("Tab2", BD_renriLioDataSet2)

            ' This is the asphalt default thickness, inside the 0 to 3000 range set above. With
            ' ReadOnly False the user can type a value instead of only using the arrows.
            NumericUpDownEpaisseur2.Value = 100
            NumericUpDownEpaisseur2.ReadOnly = False
            NumericUpDownEpaisseur2.ForeColor = Color.Black
            ' A new 8.25-point regular font is assigned on every selection, so the input looks the
            ' same whatever font it carried before.
            NumericUpDownEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' 0.35 must lie within the Poisson input's Minimum and Maximum, which this method
            ' never sets, or the assignment throws. DecimalPlaces is set only afterward; it
            ' changes the display, not the stored value.
            NumericUpDownPoisson2.Value = 0.35
            NumericUpDownPoisson2.ForeColor = Color.Black
            NumericUpDownPoisson2.ReadOnly = False
            NumericUpDownPoisson2.DecimalPlaces = 2
            ' The interface value 1 is assigned for each of the three materials, with no range set
            ' here, so 1 must already fit the interface input's range.
            NumericUpDownInterface2.Value = 1
            NumericUpDownInterface2.ReadOnly = False
            NumericUpDownInterface2.ForeColor = Color.Black
            NumericUpDownPoisson2.DecimalPlaces = 2
            ' Only asphalt narrows the arrow step to 5, after the shared step of 10 set above.
            ' From the default 100, one click up gives 105. The granular and soil branches keep
            ' the step of 10, so their 300 goes to 310.
            NumericUpDownEpaisseur2.Increment = 5
            ' The Poisson check box is ticked only after CreerTabEnrobe has received it, so a
            ' CheckedChanged handler, if one is attached, runs against a page already built. The
            ' granular and soil branches create no such box.
            CheckBoxPoissonTab2.Checked = True

            '=========================================================================================
        ElseIf ComboBoxCouche2.Text = "Matériaux granulaire" Or ComboBoxCouche2.Text = "Granular material" Then

            ' The comment group box and the three info labels share their fields with the asphalt
            ' and soil branches. Each branch overwrites them, so after a material choice they
            ' point at that material's controls.
            GroupBoxCommentaireTab2 = New GroupBox()
            LabelInfoMateriauFixeTab2 = New Label()
            LabelInfoMateriauTab2 = New Label()
            LabelWarningNumericTab2 = New Label()
            GroupBoxProprieteMecaniqueGranulaireTab2 = New GroupBox()
            LabelNiveau2GranulaireDonneeTab2 = New Label()
            ComboBoxNiveau2GranulaireDonneeTab2 = New ComboBox()
            LabelNiveau1GranulaireK33DonneeTab2 = New Label()
            LabelNiveau1GranulaireK3DonneeTab2 = New Label()
            LabelNiveau1GranulaireK22DonneeTab2 = New Label()
            LabelNiveau1GranulaireK2DonneeTab2 = New Label()
            LabelNiveau1GranulaireK11DonneeTab2 = New Label()
            LabelNiveau1GranulaireK1DonneeTab2 = New Label()
            LabelNiveau1GranulaireK33LabTab2 = New Label()
            LabelNiveau1GranulaireK3LabTab2 = New Label()
            LabelNiveau1GranulaireK22LabTab2 = New Label()
            LabelNiveau1GranulaireK2LabTab2 = New Label()
            NumericUpDownNiveau3GranulaireTab2 = New NumericUpDown()
            LabelNiveau3GranulaireModuleTab2 = New Label()
            TextBoxNiveau2GranulaireCBRTab2 = New TextBox()
            LabelNiveau2GranulaireCBRTab2 = New Label()
            TextBoxNiveau2GranulaireDensiteSecheTab2 = New TextBox()
            TextBoxNiveau2GranulaireDensiteTab2 = New TextBox()
            TextBoxNiveau2GranulaireCuTab2 = New TextBox()
            TextBoxNiveau2GranulaireFineTab2 = New TextBox()
            TextBoxNiveau2GranulaireDensiteGrainTab2 = New TextBox()
            TextBoxNiveau2GranulaireWTab2 = New TextBox()
            TextBoxNiveau2GranulaireWoptTab2 = New TextBox()
            TextBoxNiveau2GranulaireSatTab2 = New TextBox()
            LabelNiveau2GranulaireWTab2 = New Label()
            LabelNiveau2GranulaireDensite4Tab2 = New Label()
            LabelNiveau2GranulaireDensite1Tab2 = New Label()
            LabelNiveau2GranulaireWoptTab2 = New Label()
            LabelNiveau2GranulaireSatTab2 = New Label()
            LabelNiveau2GranulaireDensite7Tab2 = New Label()
            LabelNiveau2GranulaireFineTab2 = New Label()
            LabelNiveau2GranulaireCuTab2 = New Label()
            RadioButtonNiveau2CBRGranulaireTab2 = New RadioButton()
            RadioButtonNiveau2MellizoGranulaireTab2 = New RadioButton()
            TextBoxNiveau1GranulaireK3DonneeTab2 = New TextBox()
            TextBoxNiveau1GranulaireK2DonneeTab2 = New TextBox()
            TextBoxNiveau1GranulaireK1DonneeTab2 = New TextBox()
            ComboBoxNiveau1GranulaireTab2 = New ComboBox()
            RadioButtonNiveau1DonneeGranulaireTab2 = New RadioButton()
            RadioButtonNiveau1LabGranulaireTab2 = New RadioButton()
            TextBoxNiveau1GranulaireK3LabTab2 = New TextBox()
            TextBoxNiveau1GranulaireK2LabTab2 = New TextBox()
            TextBoxNiveau1GranulaireK1LabTab2 = New TextBox()
            LabelNiveau1GranulaireK11LabTab2 = New Label()
            CheckBoxNiveau3GranulaireTab2 = New CheckBox()
            CheckBoxNiveau2GranulaireTab2 = New CheckBox()
            CheckBoxNiveau1GranulaireTab2 = New CheckBox()
            LabelNiveau1GranulaireK1LabTab2 = New Label()
            GroupBoxPropriétéGranulaireTab2 = New GroupBox()
            ComboBoxGranulaireTab2 = New ComboBox()
            LabelTypeGranulaireTab2 = New Label()
            TextBoxNiveau2GranulaireAbsTab2 = New TextBox()
            LabelNiveau2GranulaireAbsTab2 = New Label()

            ' Unlike CreerTabEnrobe, this builder gets no data set; the data set goes only to the
            ' routine called next. Argument order must again follow the parameter list position by
            ' position.
            CreerTabGranulaire(Tab2, GroupBoxPropriétéGranulaireTab2, GroupBoxProprieteMecaniqueGranulaireTab2, GroupBoxCommentaireTab2, ComboBoxGranulaireTab2, LabelTypeGranulaireTab2, LabelNiveau2GranulaireDonneeTab2, LabelNiveau1GranulaireK33DonneeTab2, LabelNiveau1GranulaireK3DonneeTab2, LabelNiveau1GranulaireK22DonneeTab2, LabelNiveau1GranulaireK2DonneeTab2, LabelNiveau1GranulaireK11DonneeTab2, LabelNiveau1GranulaireK1DonneeTab2, LabelNiveau1GranulaireK33LabTab2, LabelNiveau1GranulaireK3LabTab2, LabelNiveau1GranulaireK22LabTab2, LabelNiveau1GranulaireK2LabTab2, LabelNiveau3GranulaireModuleTab2, LabelNiveau2GranulaireCBRTab2, LabelNiveau2GranulaireWTab2, LabelNiveau2GranulaireDensite4Tab2, LabelNiveau2GranulaireDensite1Tab2, LabelNiveau2GranulaireWoptTab2, LabelNiveau2GranulaireSatTab2, LabelNiveau2GranulaireDensite7Tab2, LabelNiveau2GranulaireFineTab2, LabelNiveau2GranulaireCuTab2, LabelNiveau1GranulaireK11LabTab2, LabelNiveau1GranulaireK1LabTab2, ComboBoxNiveau2GranulaireDonneeTab2, ComboBoxNiveau1GranulaireTab2, TextBoxNiveau2GranulaireCBRTab2, TextBoxNiveau2GranulaireDensiteSecheTab2, TextBoxNiveau2GranulaireDensiteTab2, TextBoxNiveau2GranulaireCuTab2, TextBoxNiveau2GranulaireFineTab2, TextBoxNiveau2GranulaireDensiteGrainTab2, TextBoxNiveau2GranulaireWTab2, TextBoxNiveau2GranulaireWoptTab2, TextBoxNiveau2GranulaireSatTab2, TextBoxNiveau1GranulaireK3DonneeTab2, TextBoxNiveau1GranulaireK2DonneeTab2, TextBoxNiveau1GranulaireK1DonneeTab2, TextBoxNiveau1GranulaireK3LabTab2, TextBoxNiveau1GranulaireK2LabTab2, TextBoxNiveau1GranulaireK1LabTab2, NumericUpDownNiveau3GranulaireTab2, CheckBoxNiveau1GranulaireTab2, CheckBoxNiveau2GranulaireTab2, CheckBoxNiveau3GranulaireTab2, RadioButtonNiveau2CBRGranulaireTab2, RadioButtonNiveau2MellizoGranulaireTab2, RadioButtonNiveau1DonneeGranulaireTab2, RadioButtonNiveau1LabGranulaireTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, TextBoxNiveau2GranulaireAbsTab2, LabelNiveau2GranulaireAbsTab2)
            ' Receives the page name "Tab2" and the same data set the asphalt branch uses, and
            ' runs after the new controls have been handed to the builder.
            DeterminerParametreMateriauGranulaire("Tab2", BD_renriLioDataSet2)

            ' Granular layers default to 300, three times the asphalt default and still inside 0
            ' to 3000. The arrow step stays at the 10 set above.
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
            '=========================================================================================
        ElseIf ComboBoxCouche2.Text = "Sol" Or ComboBoxCouche2.Text = "Soil" Then

            ' Soil builds its own control set, again replacing the shared comment and info fields.
            ' It then follows the same sequence as the granular branch: construct, lay out, call
            ' with "Tab2" and the data set, then assign defaults.
            GroupBoxCommentaireTab2 = New GroupBox()
            LabelInfoMateriauFixeTab2 = New Label()
            LabelInfoMateriauTab2 = New Label()
            LabelWarningNumericTab2 = New Label()
            GroupBoxProprieteMecaniqueSolTab2 = New GroupBox()
            LabelNiveau2SolGeorgeTab2 = New Label()
            ComboBoxNiveau2SolGeorgeTab2 = New ComboBox()
            LabelNiveau1SolTerrainDonneeTab2 = New Label()
            ComboBoxNiveau1SolTerrainDonneeTab2 = New ComboBox()
            LabelNiveau1SolLabTab2 = New Label()
            ComboBoxNiveau1SolLabTab2 = New ComboBox()
            ButtonNiveau2SolbSotoTab2 = New Button()
            LabelNiveau2SolbSotoTab2 = New Label()
            TextBoxNiveau2SolModuleSotoTab2 = New TextBox()
            TextBoxNiveau2SolSatSotoTab2 = New TextBox()
            LabelNiveau2SolSatSotoTab2 = New Label()
            TextBoxNiveau2SolFineSotoTab2 = New TextBox()
            LabelNiveau2SolFineSotoTab2 = New Label()
            LabelNiveau2SolModuleSotoTab2 = New Label()
            RadioButtonNiveau2SotoSolTab2 = New RadioButton()
            TextBoxNiveau2SolRhodGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolRhodmaxGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolCuGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolFineGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolWGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolWoptGeorgeTab2 = New TextBox()
            TextBoxNiveau2SolILGeorgeTab2 = New TextBox()
            LabelNiveau2SolWGeorgeTab2 = New Label()
            LabelNiveau2SolRhodGeorgeTab2 = New Label()
            LabelNiveau2SolRhodmaxGeorgeTab2 = New Label()
            LabelNiveau2SolWoptGeorgeTab2 = New Label()
            LabelNiveau2SolILGeorgeTab2 = New Label()
            LabelNiveau2SolFineGeorgeTab2 = New Label()
            LabelNiveau2SolCuGeorgeTab2 = New Label()
            TextBoxNiveau2SolCBRTab2 = New TextBox()
            LabelNiveau2SolCBRTab2 = New Label()
            RadioButtonNiveau2CBRSolTab2 = New RadioButton()
            RadioButtonNiveau2GeorgeSolTab2 = New RadioButton()
            LabelNiveau1SolK22LabTab2 = New Label()
            LabelNiveau1SolK11LabTab2 = New Label()
            TextBoxNiveau1SolTerrainTab2 = New TextBox()
            LabelNiveau1SolTerrainTab2 = New Label()
            RadioButtonNiveau1TerrainSolTab2 = New RadioButton()
            RadioButtonNiveau1LabSolTab2 = New RadioButton()
            TextBoxNiveau1SolK2LabTab2 = New TextBox()
            LabelNiveau1SolK2LabTab2 = New Label()
            TextBoxNiveau1SolK1LabTab2 = New TextBox()
            LabelNiveau1SolK1LabTab2 = New Label()
            NumericUpDownNiveau3SolModuleTab2 = New NumericUpDown()
            LabelNiveau3SolModuleTab2 = New Label()
            CheckBoxNiveau3SolTab2 = New CheckBox()
            CheckBoxNiveau2SolTab2 = New CheckBox()
            CheckBoxNiveau1SolTab2 = New CheckBox()
            GroupBoxPropriétéSolTab2 = New GroupBox()
            ComboBoxSolTab2 = New ComboBox()
            LabelTypeSolTab2 = New Label()
            LabelNiveau2SolParametreBSotoTab2 = New Label()
            TextBoNiveau2SolParametreBSotoTab2 = New TextBox()
            TextBoxNiveau1SolK3LabTab2 = New TextBox()
            LabelNiveau1SolK3LabTab2 = New Label()
            LabelNiveau1SolK33LabTab2 = New Label()

            ' As with the granular builder, no data set is passed, and argument order must follow
            ' CreerTabSol's parameters.
            CreerTabSol(Tab2, GroupBoxCommentaireTab2, GroupBoxProprieteMecaniqueSolTab2, GroupBoxPropriétéSolTab2, ComboBoxSolTab2, LabelTypeSolTab2, LabelNiveau2SolGeorgeTab2, ComboBoxNiveau2SolGeorgeTab2, LabelNiveau1SolTerrainDonneeTab2, ComboBoxNiveau1SolTerrainDonneeTab2, LabelNiveau1SolLabTab2, ComboBoxNiveau1SolLabTab2, ButtonNiveau2SolbSotoTab2, LabelNiveau2SolbSotoTab2, TextBoxNiveau2SolModuleSotoTab2, TextBoxNiveau2SolSatSotoTab2, LabelNiveau2SolSatSotoTab2, TextBoxNiveau2SolFineSotoTab2, LabelNiveau2SolFineSotoTab2, LabelNiveau2SolModuleSotoTab2, RadioButtonNiveau2SotoSolTab2, TextBoxNiveau2SolRhodGeorgeTab2, TextBoxNiveau2SolRhodmaxGeorgeTab2, TextBoxNiveau2SolCuGeorgeTab2, TextBoxNiveau2SolFineGeorgeTab2, TextBoxNiveau2SolWGeorgeTab2, TextBoxNiveau2SolWoptGeorgeTab2, TextBoxNiveau2SolILGeorgeTab2, LabelNiveau2SolWGeorgeTab2, LabelNiveau2SolRhodGeorgeTab2, LabelNiveau2SolRhodmaxGeorgeTab2, LabelNiveau2SolWoptGeorgeTab2, LabelNiveau2SolILGeorgeTab2, LabelNiveau2SolFineGeorgeTab2, LabelNiveau2SolCuGeorgeTab2, TextBoxNiveau2SolCBRTab2, LabelNiveau2SolCBRTab2, RadioButtonNiveau2CBRSolTab2, RadioButtonNiveau2GeorgeSolTab2, LabelNiveau1SolK22LabTab2, LabelNiveau1SolK11LabTab2, TextBoxNiveau1SolTerrainTab2, LabelNiveau1SolTerrainTab2, RadioButtonNiveau1TerrainSolTab2, RadioButtonNiveau1LabSolTab2, TextBoxNiveau1SolK2LabTab2, LabelNiveau1SolK2LabTab2, TextBoxNiveau1SolK1LabTab2, LabelNiveau1SolK1LabTab2, NumericUpDownNiveau3SolModuleTab2, LabelNiveau3SolModuleTab2, CheckBoxNiveau3SolTab2, CheckBoxNiveau2SolTab2, CheckBoxNiveau1SolTab2, LabelInfoMateriauFixeTab2, LabelInfoMateriauTab2, LabelWarningNumericTab2, LabelNiveau2SolParametreBSotoTab2, TextBoNiveau2SolParametreBSotoTab2, TextBoxNiveau1SolK3LabTab2, LabelNiveau1SolK3LabTab2, LabelNiveau1SolK33LabTab2)
            DeterminerParametreSol("Tab2", BD_renriLioDataSet2)

            ' The soil defaults match the granular ones: thickness 300, Poisson 0.35 and interface
            ' 1.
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
        ElseIf ComboBoxCouche2.Text = "Autre Couche" Or ComboBoxCouche2.Text = "Other layer" Then
            ' Unlike the three material branches, no controls are constructed here. The form's
            ' current Tab2 fields for this layer type are passed to CreerTabAutre as they stand,
            ' and no data set is passed.
            CreerTabAutre(Tab2, GroupBoxTypeCoucheAutreTab2, GroupBoxProprieteCoucheAutreTab2, LabelAVenirTab2, PictureBoxAVenirTab2, RadioButtonCoucheRenforcementTab2, RadioButtonCoucheDrainanteTab2, RadioButtonCoucheIsolanteTab2, GroupBoxInformationTab2, LabelInformationLigne2Tab2, LabelInformationLigne1Tab2, LabelInformationDrenajeLigne1Tab2, ComboBoxAutreMateriauTab2, LabelAutreCoucheSelectionTab2, TextBoxKfTab2, TextBoxResistanceCTab2, LabelKfTab2, LabelResistanceCTab2, TextBoxKuTab2, TextBoxModuleCTab2, LabelKuTab2, LabelModuleCTab2, NumericUpDownEpaisseurIsolantTab2, LabelEpaisseurIsolantTab2, RadioButtonMethode1Tab2, RadioButtonMethode2Tab2, LabelMethodeProtectionTab2, TextBoxWTab2, TextBoxMasseVolumiqueTab2, TextBoxFineTab2, TextBoxSp0Tab2, TextBoxKsTab2, LabelAvgSR_SRrefTab2, TextAvgSR_SRrefTab2, Label_FPTab2, Label_EteTab2, Label_AutTab2, Label_TempsTab2, Label_SRrefTab2, Label_SRdefTab2, Label_GainTab2, Label_FactorS_sdrTab2, Label_FactorS_drTab2, Text_Temps_FPTab2, Text_Temps_EteTab2, Text_Temps_AutTab2, Text_SRref_FPTab2, Text_SRref_EteTab2, Text_SRref_AutTab2, Text_SRdef_FPTab2, Text_SRdef_EteTab2, Text_SRdef_AutTab2, Text_Gain_FPTab2, Text_Gain_EteTab2, Text_Gain_AutTab2, Text_FactorS_sdr_FPTab2, Text_FactorS_sdr_EteTab2, Text_FactorS_sdr_AutTab2, Text_FactorS_dr_FPTab2, Text_FactorS_dr_EteTab2, Text_FactorS_dr_AutTab2)
            ' The thickness, Poisson and interface inputs are handed to ProprieteCoucheAutre
            ' instead of being given values here, so this branch's defaults and ranges come from
            ' that method. It runs after the widening above, and the next material choice widens
            ' the range again before assigning its own value.
            ProprieteCoucheAutre(NumericUpDownEpaisseur2, NumericUpDownPoisson2, NumericUpDownInterface2)
        End If

    End Sub
End Class
