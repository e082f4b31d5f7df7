' Rebuilds the eighth layer tab whenever the user picks a layer type in its combo box, and resets
' the thickness, Poisson and interface spin boxes that go with that layer. The handler first
' empties the tab, then either greys out the spin boxes for a removal or enables them, and then
' runs the block whose French or English label matches the combo text. For asphalt, granular
' material and soil it points a set of form fields at new controls, passes them with the tab and
' BD_renriLioDataSet8 to a shared builder, then calls a matching parameter routine with the tab
' name and the same data set. Each of these material blocks writes its own spin-box defaults after
' building, while an "Other layer" pick hands the three spin boxes to ProprieteCoucheAutre
' instead.
Option Explicit On
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the eighth layer combo box, including changes made from code such as
    ''' the reset to -1 below. The page is rebuilt from nothing each time, so switching to another
    ''' type and back discards whatever the user had entered in the previous controls.
    ''' </summary>
    Private Sub ComboBoxCouche8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche8.SelectedIndexChanged

        ' Empties the page found under the name "Tab8" in TabCouche before anything new is built
        ' on it.
        ViderOnglet(CType(TabCouche.Controls("Tab8"), TabPage))
        ' Clearing the collection as well leaves the page with no controls when a builder below
        ' adds its own, so two layer types never share the page.
        CType(TabCouche.Controls("Tab8"), TabPage).Controls.Clear()
        ' Tab indexes are zero-based, so 7 brings the eighth tab, the one this combo box drives,
        ' to the front.
        TabCouche.SelectTab(7)

        ' Every path starts from an enabled Poisson box; only the removal branch below turns it
        ' off again.
        NumericUpDownPoisson8.Enabled = True

        ' A cleared combo (index -1) and the removal entry in either language are handled alike.
        ' Or evaluates all three tests, and each one only reads the combo.
        If ComboBoxCouche8.SelectedIndex = -1 Or ComboBoxCouche8.Text = "(supprimer)" Or ComboBoxCouche8.Text = "(remove)" Then

            ' When the removal entry was picked, this changes the index and raises this handler
            ' once more; that second run sees -1, takes this branch again, and its own assignment
            ' leaves the index unchanged, so no further event follows.
            ComboBoxCouche8.SelectedIndex = -1

            ' Both boxes are disabled so a removed layer's thickness and Poisson ratio cannot be
            ' edited.
            NumericUpDownEpaisseur8.Enabled = False
            NumericUpDownPoisson8.Enabled = False

            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur8.Minimum = 0
            NumericUpDownEpaisseur8.Value = 0
            ' Back and fore colors are both the system control color, so the 0 reads as blank on
            ' the greyed box.
            NumericUpDownEpaisseur8.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownEpaisseur8.ForeColor = System.Drawing.SystemColors.Control
            ' The Poisson range is not touched here, so its Minimum must already allow 0, or
            ' NumericUpDown rejects the value.
            NumericUpDownPoisson8.Value = 0
            NumericUpDownPoisson8.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson8.ForeColor = System.Drawing.SystemColors.Control

        Else
            ' Any other pick re-enables both boxes, including a text that matches none of the four
            ' layer types tested below.
            NumericUpDownEpaisseur8.Enabled = True
            NumericUpDownPoisson8.Enabled = True
            ' White text on a white background hides the value for now; each material block below
            ' sets the fore color back to black after writing its defaults, and the "Other layer"
            ' block sets no colors in this method.
            NumericUpDownEpaisseur8.BackColor = Color.White
            NumericUpDownEpaisseur8.ForeColor = Color.White
            NumericUpDownPoisson8.BackColor = Color.White
            NumericUpDownPoisson8.ForeColor = Color.White
        End If

        ' Asphalt mix in French or English. The text must match the combo item exactly, so an item
        ' label changed in the list has to be changed here too.
        If ComboBoxCouche8.Text = "Enrobé bitumineux" Or ComboBoxCouche8.Text = "Asphalt mixture" Then

            ' Each field is pointed at a new control. The previous instances were already taken
            ' off the page above, and form code that reads these fields from now on sees the new
            ' ones.
            GroupBoxPropriétéTab8 = New GroupBox
            LabelTypeEnrobéTab8 = New Label
            ComboBoxEnrobéTab8 = New ComboBox
            LabelTypeBitumeTab8 = New Label
            ComboBoxBitumeTab8 = New ComboBox


            ' Controls of the mechanical-property group. The HS-suffixed and plain sets under both
            ' Niveau1 and Niveau2 are all created, because the builder takes every one of them as
            ' an argument.
            GroupBoxProprieteMecaniqueEnrobeTab8 = New GroupBox
            LabelNiveau2NomEnrobeTab8 = New Label
            ComboBoxNiveau2NomEnrobeTab8 = New ComboBox
            Label2Niveau3Tab8 = New Label
            Label1Niveau3Tab8 = New Label
            TextBoxNiveau2EoHSTab8 = New TextBox
            TextBoxNiveau2EinfHSTab8 = New TextBox
            TextBoxNiveau2DeltaHSTab8 = New TextBox
            TextBoxNiveau2kHSTab8 = New TextBox
            LabelNiveau2InifiniHSTab8 = New Label
            TextBoxNiveau2hHSTab8 = New TextBox
            LabelNiveau2EHSTab8 = New Label
            TextBoxNiveau2TauHSTab8 = New TextBox

            TextBoxNiveau2Coeffa2HSTab8 = New TextBox
            TextBoxNiveau2Coeffa1HSTab8 = New TextBox
            LabelNiveau2Chiffre2HSTab8 = New Label
            LabelNiveau2LettreA2HSTab8 = New Label
            LabelNiveau2Chiffre1HSTab8 = New Label
            LabelNiveau2LettreA1HSTab8 = New Label
            LabelNiveau2oHSTab8 = New Label
            LabelNiveau2TauHSTab8 = New Label
            LabelNiveau2hHSTab8 = New Label
            LabelNiveau2kHSTab8 = New Label
            LabelNiveau2DeltaHSTab8 = New Label
            LabelNiveau2EoHSTab8 = New Label
            TextBoxNiveau1EoHSTab8 = New TextBox
            TextBoxNiveau1EinfHSTab8 = New TextBox
            TextBoxNiveau1DeltaHSTab8 = New TextBox
            TextBoxNiveau1kHSTab8 = New TextBox
            LabelNiveau1InifiniHSTab8 = New Label
            TextBoxNiveau1hHSTab8 = New TextBox
            LabelNiveau1EHSTab8 = New Label
            TextBoxNiveau1TauHSTab8 = New TextBox

            TextBoxNiveau1Coeffa2HSTab8 = New TextBox
            TextBoxNiveau1Coeffa1HSTab8 = New TextBox
            LabelNiveau1Chiffre2HSTab8 = New Label
            LabelNiveau1LettreA2HSTab8 = New Label
            LabelNiveau1Chiffre1HSTab8 = New Label
            LabelNiveau1LettreA1HSTab8 = New Label
            LabelNiveau1oHSTab8 = New Label
            LabelNiveau1TauHSTab8 = New Label
            LabelNiveau1hHSTab8 = New Label
            LabelNiveau1kHSTab8 = New Label
            LabelNiveau1DeltaHSTab8 = New Label
            LabelNiveau1EoHSTab8 = New Label

            TextBoxNiveau2Coeffa2Tab8 = New TextBox
            TextBoxNiveau1Coeffa2Tab8 = New TextBox
            TextBoxNiveau2Coeffa1Tab8 = New TextBox
            TextBoxNiveau1Coeffa1Tab8 = New TextBox
            TextBoxNiveau2GammaTab8 = New TextBox
            TextBoxNiveau2BetaTab8 = New TextBox
            TextBoxNiveau1GammaTab8 = New TextBox
            TextBoxNiveau2AlphaTab8 = New TextBox
            TextBoxNiveau1BetaTab8 = New TextBox
            TextBoxNiveau2DeltaTab8 = New TextBox
            TextBoxNiveau1AlphaTab8 = New TextBox

            LabelNiveau2Chiffre2Tab8 = New Label
            TextBoxNiveau1DeltaTab8 = New TextBox
            LabelNiveau2LettreA2Tab8 = New Label
            LabelNiveau1Chiffre2Tab8 = New Label
            LabelNiveau2Chiffre1Tab8 = New Label
            LabelNiveau1LettreA2Tab8 = New Label
            LabelNiveau2LettreATab8 = New Label

            LabelNiveau1Chiffre1Tab8 = New Label
            LabelNiveau2GammaTab8 = New Label
            LabelNiveau1LettreATab8 = New Label
            LabelNiveau2BetaTab8 = New Label
            LabelNiveau1GammaTab8 = New Label
            LabelNiveau2AlphaTab8 = New Label
            LabelNiveau1BetaTab8 = New Label
            LabelNiveau2DeltaTab8 = New Label
            LabelNiveau1AlphaTab8 = New Label

            ' Radio buttons and check boxes for the page; CheckBoxPoissonTab8 is ticked only at
            ' the end of this branch, after the builder has placed it.
            RadioButtonNiveau2HSTab8 = New RadioButton()
            LabelNiveau1DeltaTab8 = New Label
            RadioButtonNiveau2WitTab8 = New RadioButton
            RadioButtonNiveau1HSTab8 = New RadioButton
            RadioButtonNiveau1WitTab8 = New RadioButton
            CheckBoxNiveau3Tab8 = New CheckBox
            CheckBoxNiveau2Tab8 = New CheckBox
            CheckBoxNiveau1Tab8 = New CheckBox
            CheckBoxPoissonTab8 = New CheckBox
            ' The comment group and the three information and warning labels get new instances in
            ' each material block, so whichever type is chosen builds on its own set.
            GroupBoxCommentaireTab8 = New GroupBox
            LabelInfoMateriauFixeTab8 = New Label
            LabelInfoMateriauTab8 = New Label
            LabelWarningNumericTab8 = New Label

            ' Builds the asphalt page from the tab, every control above and BD_renriLioDataSet8 in
            ' one call. Arguments are matched by position and many share a type, so a swapped pair
            ' would compile and misplace controls; the order must follow the builder's parameter
            ' list.
            CreerTabEnrobe(Tab8, GroupBoxPropriétéTab8, LabelTypeEnrobéTab8, ComboBoxEnrobéTab8, LabelTypeBitumeTab8, ComboBoxBitumeTab8, GroupBoxProprieteMecaniqueEnrobeTab8, LabelNiveau2NomEnrobeTab8, ComboBoxNiveau2NomEnrobeTab8, Label2Niveau3Tab8, Label1Niveau3Tab8,
            TextBoxNiveau2EoHSTab8, TextBoxNiveau2EinfHSTab8, TextBoxNiveau2DeltaHSTab8, TextBoxNiveau2kHSTab8, LabelNiveau2InifiniHSTab8, TextBoxNiveau2hHSTab8, LabelNiveau2EHSTab8, TextBoxNiveau2TauHSTab8, TextBoxNiveau2Coeffa2HSTab8, TextBoxNiveau2Coeffa1HSTab8, LabelNiveau2Chiffre2HSTab8, LabelNiveau2LettreA2HSTab8, LabelNiveau2Chiffre1HSTab8, LabelNiveau2LettreA1HSTab8,
            LabelNiveau2oHSTab8, LabelNiveau2TauHSTab8, LabelNiveau2hHSTab8, LabelNiveau2kHSTab8, LabelNiveau2DeltaHSTab8, LabelNiveau2EoHSTab8, TextBoxNiveau1EoHSTab8, TextBoxNiveau1EinfHSTab8, TextBoxNiveau1DeltaHSTab8, TextBoxNiveau1kHSTab8, LabelNiveau1InifiniHSTab8, TextBoxNiveau1hHSTab8, LabelNiveau1EHSTab8, TextBoxNiveau1TauHSTab8, TextBoxNiveau1Coeffa2HSTab8, TextBoxNiveau1Coeffa1HSTab8, LabelNiveau1Chiffre2HSTab8, LabelNiveau1LettreA2HSTab8,
            LabelNiveau1Chiffre1HSTab8, LabelNiveau1LettreA1HSTab8, LabelNiveau1oHSTab8, LabelNiveau1TauHSTab8, LabelNiveau1hHSTab8, LabelNiveau1kHSTab8, LabelNiveau1DeltaHSTab8, LabelNiveau1EoHSTab8, TextBoxNiveau2Coeffa2Tab8, TextBoxNiveau1Coeffa2Tab8, TextBoxNiveau2Coeffa1Tab8, TextBoxNiveau1Coeffa1Tab8, TextBoxNiveau2GammaTab8, TextBoxNiveau2BetaTab8, TextBoxNiveau1GammaTab8, TextBoxNiveau2AlphaTab8, TextBoxNiveau1BetaTab8, TextBoxNiveau2DeltaTab8, TextBoxNiveau1AlphaTab8,
            LabelNiveau2Chiffre2Tab8, TextBoxNiveau1DeltaTab8, LabelNiveau2LettreA2Tab8, LabelNiveau1Chiffre2Tab8, LabelNiveau2Chiffre1Tab8, LabelNiveau1LettreA2Tab8, LabelNiveau2LettreATab8, LabelNiveau1Chiffre1Tab8, LabelNiveau2GammaTab8, LabelNiveau1LettreATab8, LabelNiveau2BetaTab8, LabelNiveau1GammaTab8, LabelNiveau2AlphaTab8, LabelNiveau1BetaTab8, LabelNiveau2DeltaTab8, LabelNiveau1AlphaTab8, RadioButtonNiveau2HSTab8, LabelNiveau1DeltaTab8, RadioButtonNiveau2WitTab8,
            RadioButtonNiveau1HSTab8, RadioButtonNiveau1WitTab8, CheckBoxNiveau3Tab8, CheckBoxNiveau2Tab8, CheckBoxNiveau1Tab8, CheckBoxPoissonTab8, GroupBoxCommentaireTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8, BD_renriLioDataSet8)

            ' This call comes after CreerTabEnrobe, which receives the new controls; both calls
            ' use BD_renriLioDataSet8.
            DeterminerParametretypeEnrobeEtGrade("Tab8", BD_renriLioDataSet8)

            ' Asphalt defaults to a thickness of 100. No range is set in this branch, so 100 must
            ' fit the Minimum and Maximum left by the previous pick; the Else below sets 0 to 3000
            ' for every other pick.
            NumericUpDownEpaisseur8.Value = 100
            NumericUpDownEpaisseur8.ReadOnly = False
            NumericUpDownEpaisseur8.ForeColor = Color.Black
            NumericUpDownEpaisseur8.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            ' Poisson ratio defaults to 0.35, displayed with two decimal places.
            NumericUpDownPoisson8.Value = 0.35
            NumericUpDownPoisson8.ForeColor = Color.Black
            NumericUpDownPoisson8.ReadOnly = False
            NumericUpDownPoisson8.DecimalPlaces = 2

            ' The interface box defaults to 1 and is made editable with black text.
            NumericUpDownInterface8.Value = 1
            NumericUpDownInterface8.ReadOnly = False
            NumericUpDownInterface8.ForeColor = Color.Black
            NumericUpDownPoisson8.DecimalPlaces = 2
            ' Asphalt thickness steps by 5, so an arrow click moves 100 to 105; every other type
            ' gets steps of 10 from the Else below.
            NumericUpDownEpaisseur8.Increment = 5
            ' Ticked last, once CreerTabEnrobe has placed the check box on the page; if this
            ' changes its state, its CheckedChanged event is raised at this point. Only the
            ' asphalt block ticks it.
            CheckBoxPoissonTab8.Checked = True

        Else
            ' Runs for every non-asphalt pick, removal included, and resets the thickness box to
            ' steps of 10 within 0 to 3000. For "Other layer" this happens before
            ' ProprieteCoucheAutre receives the spin boxes.
            NumericUpDownEpaisseur8.Increment = 10
            NumericUpDownEpaisseur8.Minimum = 0
            ' With Minimum 0 and Maximum 3000, the 300 default of the granular and soil blocks
            ' fits, and an arrow click moves 300 to 310.
            NumericUpDownEpaisseur8.Maximum = 3000
        End If

        ' Granular material in French or English. These are separate If blocks rather than ElseIf,
        ' but their label texts differ, so at most one of them runs per change.
        If ComboBoxCouche8.Text = "Matériaux granulaire" Or ComboBoxCouche8.Text = "Granular material" Then

            ' New comment group and information labels, then the granular mechanical-property
            ' controls, all stored in the form's Tab8 fields.
            GroupBoxCommentaireTab8 = New GroupBox
            LabelInfoMateriauFixeTab8 = New Label
            LabelInfoMateriauTab8 = New Label
            LabelWarningNumericTab8 = New Label
            GroupBoxProprieteMecaniqueGranulaireTab8 = New GroupBox


            LabelNiveau2GranulaireDonneeTab8 = New Label
            ComboBoxNiveau2GranulaireDonneeTab8 = New ComboBox
            LabelNiveau1GranulaireK33DonneeTab8 = New Label
            LabelNiveau1GranulaireK3DonneeTab8 = New Label
            LabelNiveau1GranulaireK22DonneeTab8 = New Label
            LabelNiveau1GranulaireK2DonneeTab8 = New Label
            LabelNiveau1GranulaireK11DonneeTab8 = New Label
            LabelNiveau1GranulaireK1DonneeTab8 = New Label

            LabelNiveau1GranulaireK33LabTab8 = New Label
            LabelNiveau1GranulaireK3LabTab8 = New Label
            LabelNiveau1GranulaireK22LabTab8 = New Label
            LabelNiveau1GranulaireK2LabTab8 = New Label

            NumericUpDownNiveau3GranulaireTab8 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab8 = New Label
            TextBoxNiveau2GranulaireCBRTab8 = New TextBox
            LabelNiveau2GranulaireCBRTab8 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab8 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab8 = New TextBox
            TextBoxNiveau2GranulaireCuTab8 = New TextBox
            TextBoxNiveau2GranulaireFineTab8 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab8 = New TextBox
            TextBoxNiveau2GranulaireWTab8 = New TextBox
            TextBoxNiveau2GranulaireWoptTab8 = New TextBox
            TextBoxNiveau2GranulaireSatTab8 = New TextBox
            LabelNiveau2GranulaireWTab8 = New Label
            LabelNiveau2GranulaireDensite4Tab8 = New Label
            LabelNiveau2GranulaireDensite1Tab8 = New Label
            LabelNiveau2GranulaireWoptTab8 = New Label
            LabelNiveau2GranulaireSatTab8 = New Label
            LabelNiveau2GranulaireDensite7Tab8 = New Label
            LabelNiveau2GranulaireFineTab8 = New Label
            LabelNiveau2GranulaireCuTab8 = New Label
            RadioButtonNiveau2CBRGranulaireTab8 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab8 = New RadioButton

            ' Niveau1 inputs come as a Donnee set and a Lab set, each with its own radio button;
            ' both sets are created and passed to the builder.
            TextBoxNiveau1GranulaireK3DonneeTab8 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab8 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab8 = New TextBox
            ComboBoxNiveau1GranulaireTab8 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab8 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab8 = New RadioButton

            TextBoxNiveau1GranulaireK3LabTab8 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab8 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab8 = New TextBox
            LabelNiveau1GranulaireK11LabTab8 = New Label
            CheckBoxNiveau3GranulaireTab8 = New CheckBox
            CheckBoxNiveau2GranulaireTab8 = New CheckBox
            CheckBoxNiveau1GranulaireTab8 = New CheckBox

            LabelNiveau1GranulaireK1LabTab8 = New Label
            GroupBoxPropriétéGranulaireTab8 = New GroupBox
            ComboBoxGranulaireTab8 = New ComboBox
            LabelTypeGranulaireTab8 = New Label
            TextBoxNiveau2GranulaireAbsTab8 = New TextBox
            LabelNiveau2GranulaireAbsTab8 = New Label

            ' Builds the granular page. As with the asphalt call, arguments are matched by
            ' position, so their order must follow CreerTabGranulaire's parameters.
            CreerTabGranulaire(Tab8, GroupBoxPropriétéGranulaireTab8, GroupBoxProprieteMecaniqueGranulaireTab8, GroupBoxCommentaireTab8, ComboBoxGranulaireTab8, LabelTypeGranulaireTab8, LabelNiveau2GranulaireDonneeTab8, LabelNiveau1GranulaireK33DonneeTab8, LabelNiveau1GranulaireK3DonneeTab8, LabelNiveau1GranulaireK22DonneeTab8, LabelNiveau1GranulaireK2DonneeTab8, LabelNiveau1GranulaireK11DonneeTab8,
            LabelNiveau1GranulaireK1DonneeTab8, LabelNiveau1GranulaireK33LabTab8, LabelNiveau1GranulaireK3LabTab8, LabelNiveau1GranulaireK22LabTab8,
            LabelNiveau1GranulaireK2LabTab8, LabelNiveau3GranulaireModuleTab8, LabelNiveau2GranulaireCBRTab8,
            LabelNiveau2GranulaireWTab8, LabelNiveau2GranulaireDensite4Tab8, LabelNiveau2GranulaireDensite1Tab8, LabelNiveau2GranulaireWoptTab8, LabelNiveau2GranulaireSatTab8,
            LabelNiveau2GranulaireDensite7Tab8, LabelNiveau2GranulaireFineTab8, LabelNiveau2GranulaireCuTab8, LabelNiveau1GranulaireK11LabTab8, LabelNiveau1GranulaireK1LabTab8, ComboBoxNiveau2GranulaireDonneeTab8, ComboBoxNiveau1GranulaireTab8,
            TextBoxNiveau2GranulaireCBRTab8, TextBoxNiveau2GranulaireDensiteSecheTab8, TextBoxNiveau2GranulaireDensiteTab8, TextBoxNiveau2GranulaireCuTab8, TextBoxNiveau2GranulaireFineTab8, TextBoxNiveau2GranulaireDensiteGrainTab8, TextBoxNiveau2GranulaireWTab8, TextBoxNiveau2GranulaireWoptTab8,
            TextBoxNiveau2GranulaireSatTab8, TextBoxNiveau1GranulaireK3DonneeTab8, TextBoxNiveau1GranulaireK2DonneeTab8, TextBoxNiveau1GranulaireK1DonneeTab8, TextBoxNiveau1GranulaireK3LabTab8, TextBoxNiveau1GranulaireK2LabTab8, TextBoxNiveau1GranulaireK1LabTab8, NumericUpDownNiveau3GranulaireTab8, CheckBoxNiveau1GranulaireTab8, CheckBoxNiveau2GranulaireTab8, CheckBoxNiveau3GranulaireTab8, RadioButtonNiveau2CBRGranulaireTab8, RadioButtonNiveau2MellizoGranulaireTab8, RadioButtonNiveau1DonneeGranulaireTab8, RadioButtonNiveau1LabGranulaireTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8, TextBoxNiveau2GranulaireAbsTab8, LabelNiveau2GranulaireAbsTab8)

            ' Called after the builder, with the tab name and the same data set, so it runs
            ' against a page that CreerTabGranulaire has already filled.
            DeterminerParametreMateriauGranulaire("Tab8", BD_renriLioDataSet8)

            ' Granular defaults: thickness 300 within the 0 to 3000 range set above, Poisson 0.35,
            ' interface 1; the step of 10 from the Else stays in effect.
            NumericUpDownEpaisseur8.Value = 300
            NumericUpDownEpaisseur8.ReadOnly = False
            NumericUpDownEpaisseur8.ForeColor = Color.Black
            NumericUpDownEpaisseur8.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NumericUpDownPoisson8.Value = 0.35
            NumericUpDownPoisson8.ForeColor = Color.Black
            NumericUpDownPoisson8.ReadOnly = False
            NumericUpDownPoisson8.DecimalPlaces = 2

            NumericUpDownInterface8.Value = 1
            NumericUpDownInterface8.ReadOnly = False
            NumericUpDownInterface8.ForeColor = Color.Black
            NumericUpDownPoisson8.DecimalPlaces = 2
        End If

        ' Soil in French or English, built in the same sequence as the granular layer.
        If ComboBoxCouche8.Text = "Sol" Or ComboBoxCouche8.Text = "Soil" Then

            ' As in the other material blocks, the shared comment group and information labels get
            ' new instances before the soil-specific controls.
            GroupBoxCommentaireTab8 = New GroupBox
            LabelInfoMateriauFixeTab8 = New Label
            LabelInfoMateriauTab8 = New Label
            LabelWarningNumericTab8 = New Label

            GroupBoxProprieteMecaniqueSolTab8 = New GroupBox

            LabelNiveau2SolGeorgeTab8 = New Label
            ComboBoxNiveau2SolGeorgeTab8 = New ComboBox
            LabelNiveau1SolTerrainDonneeTab8 = New Label()
            ComboBoxNiveau1SolTerrainDonneeTab8 = New ComboBox()
            LabelNiveau1SolLabTab8 = New Label()
            ComboBoxNiveau1SolLabTab8 = New ComboBox()
            ButtonNiveau2SolbSotoTab8 = New Button()
            LabelNiveau2SolbSotoTab8 = New Label()
            TextBoxNiveau2SolModuleSotoTab8 = New TextBox()
            TextBoxNiveau2SolSatSotoTab8 = New TextBox()
            LabelNiveau2SolSatSotoTab8 = New Label()
            TextBoxNiveau2SolFineSotoTab8 = New TextBox()
            LabelNiveau2SolFineSotoTab8 = New Label()
            LabelNiveau2SolModuleSotoTab8 = New Label()
            RadioButtonNiveau2SotoSolTab8 = New RadioButton()
            TextBoxNiveau2SolRhodGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolRhodmaxGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolCuGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolFineGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolWGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolWoptGeorgeTab8 = New TextBox()
            TextBoxNiveau2SolILGeorgeTab8 = New TextBox()
            LabelNiveau2SolWGeorgeTab8 = New Label()
            LabelNiveau2SolRhodGeorgeTab8 = New Label()
            LabelNiveau2SolRhodmaxGeorgeTab8 = New Label()
            LabelNiveau2SolWoptGeorgeTab8 = New Label()
            LabelNiveau2SolILGeorgeTab8 = New Label()
            LabelNiveau2SolFineGeorgeTab8 = New Label()
            LabelNiveau2SolCuGeorgeTab8 = New Label()
            TextBoxNiveau2SolCBRTab8 = New TextBox()
            LabelNiveau2SolCBRTab8 = New Label()
            RadioButtonNiveau2CBRSolTab8 = New RadioButton()
            RadioButtonNiveau2GeorgeSolTab8 = New RadioButton()
            LabelNiveau1SolK22LabTab8 = New Label()
            LabelNiveau1SolK11LabTab8 = New Label()
            TextBoxNiveau1SolTerrainTab8 = New TextBox()
            LabelNiveau1SolTerrainTab8 = New Label()
            RadioButtonNiveau1TerrainSolTab8 = New RadioButton()
            RadioButtonNiveau1LabSolTab8 = New RadioButton()
            TextBoxNiveau1SolK2LabTab8 = New TextBox()
            LabelNiveau1SolK2LabTab8 = New Label()
            TextBoxNiveau1SolK1LabTab8 = New TextBox()
            LabelNiveau1SolK1LabTab8 = New Label()
            NumericUpDownNiveau3SolModuleTab8 = New NumericUpDown()
            LabelNiveau3SolModuleTab8 = New Label()
            CheckBoxNiveau3SolTab8 = New CheckBox()
            CheckBoxNiveau2SolTab8 = New CheckBox()
            CheckBoxNiveau1SolTab8 = New CheckBox()
            GroupBoxPropriétéSolTab8 = New GroupBox()
            ComboBoxSolTab8 = New ComboBox()
            LabelTypeSolTab8 = New Label()

            ' These five controls go at the very end of CreerTabSol's argument list, after the
            ' information and warning labels.
            LabelNiveau2SolParametreBSotoTab8 = New Label
            TextBoNiveau2SolParametreBSotoTab8 = New TextBox

            TextBoxNiveau1SolK3LabTab8 = New TextBox
            LabelNiveau1SolK3LabTab8 = New Label
            LabelNiveau1SolK33LabTab8 = New Label


            ' Builds the soil page. CreerTabSol takes the comment group before the mechanical and
            ' property groups, the reverse of CreerTabGranulaire, so argument lists cannot be
            ' copied between the two calls.
            CreerTabSol(Tab8, GroupBoxCommentaireTab8, GroupBoxProprieteMecaniqueSolTab8, GroupBoxPropriétéSolTab8, ComboBoxSolTab8, LabelTypeSolTab8,
            LabelNiveau2SolGeorgeTab8, ComboBoxNiveau2SolGeorgeTab8, LabelNiveau1SolTerrainDonneeTab8, ComboBoxNiveau1SolTerrainDonneeTab8, LabelNiveau1SolLabTab8,
            ComboBoxNiveau1SolLabTab8, ButtonNiveau2SolbSotoTab8, LabelNiveau2SolbSotoTab8, TextBoxNiveau2SolModuleSotoTab8, TextBoxNiveau2SolSatSotoTab8,
            LabelNiveau2SolSatSotoTab8, TextBoxNiveau2SolFineSotoTab8, LabelNiveau2SolFineSotoTab8, LabelNiveau2SolModuleSotoTab8, RadioButtonNiveau2SotoSolTab8, TextBoxNiveau2SolRhodGeorgeTab8,
             TextBoxNiveau2SolRhodmaxGeorgeTab8, TextBoxNiveau2SolCuGeorgeTab8, TextBoxNiveau2SolFineGeorgeTab8, TextBoxNiveau2SolWGeorgeTab8,
             TextBoxNiveau2SolWoptGeorgeTab8, TextBoxNiveau2SolILGeorgeTab8, LabelNiveau2SolWGeorgeTab8, LabelNiveau2SolRhodGeorgeTab8, LabelNiveau2SolRhodmaxGeorgeTab8,
             LabelNiveau2SolWoptGeorgeTab8, LabelNiveau2SolILGeorgeTab8, LabelNiveau2SolFineGeorgeTab8, LabelNiveau2SolCuGeorgeTab8, TextBoxNiveau2SolCBRTab8,
             LabelNiveau2SolCBRTab8, RadioButtonNiveau2CBRSolTab8, RadioButtonNiveau2GeorgeSolTab8,
            LabelNiveau1SolK22LabTab8, LabelNiveau1SolK11LabTab8, TextBoxNiveau1SolTerrainTab8, LabelNiveau1SolTerrainTab8, RadioButtonNiveau1TerrainSolTab8,
            RadioButtonNiveau1LabSolTab8, TextBoxNiveau1SolK2LabTab8, LabelNiveau1SolK2LabTab8, TextBoxNiveau1SolK1LabTab8,
             LabelNiveau1SolK1LabTab8, NumericUpDownNiveau3SolModuleTab8, LabelNiveau3SolModuleTab8,
              CheckBoxNiveau3SolTab8, CheckBoxNiveau2SolTab8, CheckBoxNiveau1SolTab8, LabelInfoMateriauFixeTab8, LabelInfoMateriauTab8, LabelWarningNumericTab8,
               LabelNiveau2SolParametreBSotoTab8, TextBoNiveau2SolParametreBSotoTab8, TextBoxNiveau1SolK3LabTab8, LabelNiveau1SolK3LabTab8, LabelNiveau1SolK33LabTab8)

            ' Runs with the tab name and BD_renriLioDataSet8 once CreerTabSol has filled the page.
            DeterminerParametreSol("Tab8", BD_renriLioDataSet8)

            ' Soil takes the same defaults as granular material: thickness 300, Poisson 0.35,
            ' interface 1.
            NumericUpDownEpaisseur8.Value = 300
            NumericUpDownEpaisseur8.ReadOnly = False
            NumericUpDownEpaisseur8.ForeColor = Color.Black
            NumericUpDownEpaisseur8.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NumericUpDownPoisson8.Value = 0.35
            NumericUpDownPoisson8.ForeColor = Color.Black
            NumericUpDownPoisson8.ReadOnly = False
            NumericUpDownPoisson8.DecimalPlaces = 2

            NumericUpDownInterface8.Value = 1
            NumericUpDownInterface8.ReadOnly = False
            NumericUpDownInterface8.ForeColor = Color.Black
            NumericUpDownPoisson8.DecimalPlaces = 2
        End If
        ' "Other layer" in either language. Unlike the three material blocks, this one creates no
        ' new controls and passes the existing Tab8 fields to CreerTabAutre.
        If ComboBoxCouche8.Text = "Autre Couche" Or ComboBoxCouche8.Text = "Other layer" Then
            CreerTabAutre(Tab8, GroupBoxTypeCoucheAutreTab8, GroupBoxProprieteCoucheAutreTab8, LabelAVenirTab8, PictureBoxAVenirTab8, RadioButtonCoucheRenforcementTab8, RadioButtonCoucheDrainanteTab8, RadioButtonCoucheIsolanteTab8, GroupBoxInformationTab8, LabelInformationLigne2Tab8, LabelInformationLigne1Tab8, LabelInformationDrenajeLigne1Tab8, ComboBoxAutreMateriauTab8, LabelAutreCoucheSelectionTab8, TextBoxKfTab8, TextBoxResistanceCTab8, LabelKfTab8, LabelResistanceCTab8, TextBoxKuTab8, TextBoxModuleCTab8, LabelKuTab8, LabelModuleCTab8, NumericUpDownEpaisseurIsolantTab8, LabelEpaisseurIsolantTab8, RadioButtonMethode1Tab8, RadioButtonMethode2Tab8, LabelMethodeProtectionTab8, TextBoxWTab8, TextBoxMasseVolumiqueTab8, TextBoxFineTab8, TextBoxSp0Tab8, TextBoxKsTab8, LabelAvgSR_SRrefTab8, TextAvgSR_SRrefTab8, Label_FPTab8, Label_EteTab8, Label_AutTab8, Label_TempsTab8, Label_SRrefTab8, Label_SRdefTab8, Label_GainTab8, Label_FactorS_sdrTab8, Label_FactorS_drTab8, Text_Temps_FPTab8, Text_Temps_EteTab8, Text_Temps_AutTab8, Text_SRref_FPTab8, Text_SRref_EteTab8, Text_SRref_AutTab8, Text_SRdef_FPTab8, Text_SRdef_EteTab8, Text_SRdef_AutTab8, Text_Gain_FPTab8, Text_Gain_EteTab8, Text_Gain_AutTab8, Text_FactorS_sdr_FPTab8, Text_FactorS_sdr_EteTab8, Text_FactorS_sdr_AutTab8, Text_FactorS_dr_FPTab8, Text_FactorS_dr_EteTab8, Text_FactorS_dr_AutTab8)
            ' The spin boxes are handed over after the page is built and after the Else above has
            ' set the 0 to 3000 range, so any range ProprieteCoucheAutre sets on them is the one
            ' left in place.
            ProprieteCoucheAutre(NumericUpDownEpaisseur8, NumericUpDownPoisson8, NumericUpDownInterface8)
        End If

        ' This runs on every path except removal, so the back color set in the removal branch
        ' keeps matching the fore color.
        If ComboBoxCouche8.SelectedIndex <> -1 Then
            ' For any pick other than removal this replaces the White back color from the enable
            ' branch; fore colors set to black by a material block are left as they are.
            NumericUpDownEpaisseur8.BackColor = SystemColors.Window
            NumericUpDownPoisson8.BackColor = SystemColors.Window
        End If

    End Sub

End Class
