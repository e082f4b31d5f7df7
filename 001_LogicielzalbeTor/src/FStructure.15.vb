' Rebuilds the layer-3 tab of the structure form each time the layer-3 material choice changes.
' The tab is emptied, and a fresh set of controls for the chosen material family is created into
' the form's fields and passed to a builder routine. For the asphalt, granular and soil families,
' a second routine then receives the tab name and Donnee_logicielDataSet3. The thickness, Poisson
' and interface spinners then get defaults, limits and colours that depend on the family. Each
' family is matched by its French or English label, and Option Compare Text makes those label
' tests case-insensitive, so "soil" also matches "Soil".
Option Compare Text

Imports System.ComponentModel
Imports CalculLineaireClassLib
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Data.SqlClient

Partial Class FStructure
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs in a fixed order on every change of ComboBoxCouche3. First it clears the tab, then it
    ''' sets colours according to whether anything is selected, then it runs at most one of four
    ''' family branches, and finally it sets the spinner backgrounds. The Else at the asphalt test
    ''' also runs for every other selection, so the granular, soil and other-layer branches start
    ''' from the range it sets.
    ''' </summary>
    Private Sub ComboBoxCouche3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche3.SelectedIndexChanged
        ' ViderOnglet is given the tab while its old controls are still attached. Controls.Clear
        ' then detaches all of them, so each branch below fills an empty Tab3. Both calls find the
        ' tab through the Controls collection's name key "Tab3".
        ViderOnglet(CType(TabCouche.Controls("Tab3"), TabPage))
        DirectCast(TabCouche.Controls("Tab3"), TabPage).Controls.Clear()
        ' SelectTab uses a zero-based index, so 2 brings the third tab, the one for layer 3, to
        ' the front each time the choice changes.
        TabCouche.SelectTab(2)
        NumericUpDownPoisson3.Enabled = True
        ' SelectedIndex is -1 when the combo has no selection. The thickness and Poisson spinners
        ' are then zeroed, and their text colour is made equal to their background, so the zeros
        ' do not show.
        If ComboBoxCouche3.SelectedIndex = -1 Then
            NumericUpDownEpaisseur3.Enabled = True
            NumericUpDownPoisson3.Enabled = True
            NumericUpDownEpaisseur3.Value = 0
            NumericUpDownEpaisseur3.BackColor = SystemColors.Control
            NumericUpDownEpaisseur3.ForeColor = SystemColors.Control
            NumericUpDownPoisson3.Value = 0
            NumericUpDownPoisson3.BackColor = SystemColors.Control
            NumericUpDownPoisson3.ForeColor = SystemColors.Control
        Else
            ' Text and background are both White at this point, so any number stays invisible
            ' until a family branch below sets ForeColor to Black. A selection whose text matches
            ' none of the four families keeps white text, and the closing block then gives it a
            ' Window background.
            NumericUpDownEpaisseur3.BackColor = Color.White
            NumericUpDownEpaisseur3.ForeColor = Color.White
            NumericUpDownPoisson3.BackColor = Color.White
            NumericUpDownPoisson3.ForeColor = Color.White
        End If
        ' Or evaluates both comparisons, and either label selects the asphalt family. Because of
        ' Option Compare Text, a difference in letter case does not prevent a match.
        If (ComboBoxCouche3.Text = "Enrobé bitumineux" Or ComboBoxCouche3.Text = "Asphalt mixture") Then

            'tab generale 
            GroupBoxPropriétéTab3 = New GroupBox
            ' Every control is created anew rather than reused, because the previous instances
            ' were detached by Controls.Clear above. The form fields now point at the new
            ' instances, so later handlers that read these fields see only the controls built in
            ' this pass.
            LabelTypeEnrobéTab3 = New Label
            ComboBoxEnrobéTab3 = New ComboBox
            LabelTypeBitumeTab3 = New Label
            ComboBoxBitumeTab3 = New ComboBox
            'tab HS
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
            'tab HR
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
            CheckBoxNiveau3Tab3 = New CheckBox
            CheckBoxNiveau2Tab3 = New CheckBox
            CheckBoxNiveau1Tab3 = New CheckBox
            CheckBoxPoissonTab3 = New CheckBox
            'tabcommun
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label
            ' CreerTabEnrobe receives the tab, every new asphalt control and the layer-3 dataset
            ' in one call. The argument order must match its parameter list exactly, because many
            ' arguments share a type, and a swap would compile but wire the wrong control.
            CreerTabEnrobe(Tab3, GroupBoxPropriétéTab3, LabelTypeEnrobéTab3, ComboBoxEnrobéTab3, LabelTypeBitumeTab3, ComboBoxBitumeTab3, GroupBoxProprieteMecaniqueEnrobeTab3, LabelNiveau2NomEnrobeTab3, ComboBoxNiveau2NomEnrobeTab3, Label2Niveau3Tab3, Label1Niveau3Tab3, TextBoxNiveau2EoHSTab3, TextBoxNiveau2EinfHSTab3, TextBoxNiveau2DeltaHSTab3, TextBoxNiveau2kHSTab3, LabelNiveau2InifiniHSTab3, TextBoxNiveau2hHSTab3, LabelNiveau2EHSTab3, TextBoxNiveau2TauHSTab3, TextBoxNiveau2Coeffa2HSTab3, TextBoxNiveau2Coeffa1HSTab3, LabelNiveau2Chiffre2HSTab3, LabelNiveau2LettreA2HSTab3, LabelNiveau2Chiffre1HSTab3, LabelNiveau2LettreA1HSTab3, LabelNiveau2oHSTab3, LabelNiveau2TauHSTab3, LabelNiveau2hHSTab3, LabelNiveau2kHSTab3, LabelNiveau2DeltaHSTab3, LabelNiveau2EoHSTab3, TextBoxNiveau1EoHSTab3, TextBoxNiveau1EinfHSTab3, TextBoxNiveau1DeltaHSTab3, TextBoxNiveau1kHSTab3, LabelNiveau1InifiniHSTab3, TextBoxNiveau1hHSTab3, LabelNiveau1EHSTab3, TextBoxNiveau1TauHSTab3, TextBoxNiveau1Coeffa2HSTab3, TextBoxNiveau1Coeffa1HSTab3, LabelNiveau1Chiffre2HSTab3, LabelNiveau1LettreA2HSTab3, LabelNiveau1Chiffre1HSTab3, LabelNiveau1LettreA1HSTab3, LabelNiveau1oHSTab3, LabelNiveau1TauHSTab3, LabelNiveau1hHSTab3, LabelNiveau1kHSTab3, LabelNiveau1DeltaHSTab3, LabelNiveau1EoHSTab3, TextBoxNiveau2Coeffa2Tab3, TextBoxNiveau1Coeffa2Tab3, TextBoxNiveau2Coeffa1Tab3, TextBoxNiveau1Coeffa1Tab3, TextBoxNiveau2GammaTab3, TextBoxNiveau2BetaTab3, TextBoxNiveau1GammaTab3, TextBoxNiveau2AlphaTab3, TextBoxNiveau1BetaTab3, TextBoxNiveau2DeltaTab3, TextBoxNiveau1AlphaTab3, LabelNiveau2Chiffre2Tab3, TextBoxNiveau1DeltaTab3, LabelNiveau2LettreA2Tab3, LabelNiveau1Chiffre2Tab3, LabelNiveau2Chiffre1Tab3, LabelNiveau1LettreA2Tab3, LabelNiveau2LettreATab3, LabelNiveau1Chiffre1Tab3, LabelNiveau2GammaTab3, LabelNiveau1LettreATab3, LabelNiveau2BetaTab3, LabelNiveau1GammaTab3, LabelNiveau2AlphaTab3, LabelNiveau1BetaTab3, LabelNiveau2DeltaTab3, LabelNiveau1AlphaTab3, RadioButtonNiveau2HSTab3, LabelNiveau1DeltaTab3, RadioButtonNiveau2WitTab3, RadioButtonNiveau1HSTab3, RadioButtonNiveau1WitTab3, CheckBoxNiveau3Tab3, CheckBoxNiveau2Tab3, CheckBoxNiveau1Tab3, CheckBoxPoissonTab3, GroupBoxCommentaireTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, Donnee_logicielDataSet3)
            ' This is called only after CreerTabEnrobe has received the new controls. It gets the
            ' tab as the string "Tab3" rather than the TabPage, together with the same dataset.
            DeterminerParametretypeEnrobeEtGrade("Tab3", Donnee_logicielDataSet3)
            ' Restores the range 0 to 3000 and whole-number display that an "Other layer"
            ' selection narrowed to 25–100, before 100 is set.
            NumericUpDownEpaisseur3.DecimalPlaces = 0
            NumericUpDownEpaisseur3.Minimum = 0
            NumericUpDownEpaisseur3.Maximum = 3000
            ' 100 is set only after the range has been reset to 0–3000. With the 25–100 range
            ' still in place, 100 would also fit, but the later lower bound of 0 would not.
            NumericUpDownEpaisseur3.Value = 100
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            ' The font is rebuilt at 8.25 points, regular style. The asphalt, granular and
            ' other-layer branches reset it, but the soil branch leaves the font unchanged.
            NumericUpDownEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            ' The value is assigned before DecimalPlaces. DecimalPlaces only changes how the value
            ' is shown, so 0.35 is kept exactly and is then displayed as 0.35 rather than rounded.
            NumericUpDownPoisson3.Value = 0.35
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' The interface spinner is set to 1 and made editable. Its DecimalPlaces is not set
            ' here, so it keeps whatever it already had.
            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' With this step, the arrows move the asphalt thickness from the default 100 to 105 or
            ' 95. Other families use steps of 10 or 12.5.
            NumericUpDownEpaisseur3.Increment = 5
            ' This is set last, after the Poisson spinner already holds 0.35, on the check box
            ' that CreerTabEnrobe has just received.
            CheckBoxPoissonTab3.Checked = True
        Else
            ' This runs for every non-asphalt selection, including the granular, soil and
            ' other-layer choices and an empty selection. Those branches therefore start with a
            ' step of 10 and a range of 0–3000. For example, a granular thickness of 300 steps to
            ' 310 or 290.
            NumericUpDownEpaisseur3.Increment = 10
            NumericUpDownEpaisseur3.Minimum = 0
            NumericUpDownEpaisseur3.Maximum = 3000
        End If
        ' This is a separate If rather than an ElseIf. It still matches at most once, because the
        ' labels of the four families all differ.
        If (ComboBoxCouche3.Text = "Matériaux granulaire" Or ComboBoxCouche3.Text = "Granular material") Then
            ' The four shared comment controls are recreated in every family branch, because each
            ' branch passes its own fresh instances to its builder.
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label

            ' These are the mechanical-property controls for the granular family, created before
            ' the builder call that receives them.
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
            ' Unlike CreerTabEnrobe, CreerTabGranulaire is not passed the dataset. Only the
            ' parameter routine on the next line receives Donnee_logicielDataSet3.
            CreerTabGranulaire(Tab3, GroupBoxPropriétéGranulaireTab3, GroupBoxProprieteMecaniqueGranulaireTab3, GroupBoxCommentaireTab3, ComboBoxGranulaireTab3, LabelTypeGranulaireTab3, LabelNiveau2GranulaireDonneeTab3, LabelNiveau1GranulaireK33DonneeTab3, LabelNiveau1GranulaireK3DonneeTab3, LabelNiveau1GranulaireK22DonneeTab3, LabelNiveau1GranulaireK2DonneeTab3, LabelNiveau1GranulaireK11DonneeTab3, LabelNiveau1GranulaireK1DonneeTab3, LabelNiveau1GranulaireK33LabTab3, LabelNiveau1GranulaireK3LabTab3, LabelNiveau1GranulaireK22LabTab3, LabelNiveau1GranulaireK2LabTab3, LabelNiveau3GranulaireModuleTab3, LabelNiveau2GranulaireCBRTab3, LabelNiveau2GranulaireWTab3, LabelNiveau2GranulaireDensite4Tab3, LabelNiveau2GranulaireDensite1Tab3, LabelNiveau2GranulaireWoptTab3, LabelNiveau2GranulaireSatTab3, LabelNiveau2GranulaireDensite7Tab3, LabelNiveau2GranulaireFineTab3, LabelNiveau2GranulaireCuTab3, LabelNiveau1GranulaireK11LabTab3, LabelNiveau1GranulaireK1LabTab3, ComboBoxNiveau2GranulaireDonneeTab3, ComboBoxNiveau1GranulaireTab3, TextBoxNiveau2GranulaireCBRTab3, TextBoxNiveau2GranulaireDensiteSecheTab3, TextBoxNiveau2GranulaireDensiteTab3, TextBoxNiveau2GranulaireCuTab3, TextBoxNiveau2GranulaireFineTab3, TextBoxNiveau2GranulaireDensiteGrainTab3, TextBoxNiveau2GranulaireWTab3, TextBoxNiveau2GranulaireWoptTab3, TextBoxNiveau2GranulaireSatTab3, TextBoxNiveau1GranulaireK3DonneeTab3, TextBoxNiveau1GranulaireK2DonneeTab3, TextBoxNiveau1GranulaireK1DonneeTab3, TextBoxNiveau1GranulaireK3LabTab3, TextBoxNiveau1GranulaireK2LabTab3, TextBoxNiveau1GranulaireK1LabTab3, NumericUpDownNiveau3GranulaireTab3, CheckBoxNiveau1GranulaireTab3, CheckBoxNiveau2GranulaireTab3, CheckBoxNiveau3GranulaireTab3, RadioButtonNiveau2CBRGranulaireTab3, RadioButtonNiveau2MellizoGranulaireTab3, RadioButtonNiveau1DonneeGranulaireTab3, RadioButtonNiveau1LabGranulaireTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, TextBoxNiveau2GranulaireAbsTab3, LabelNiveau2GranulaireAbsTab3)
            ' This runs only after the builder call, with the tab given by the name "Tab3".
            DeterminerParametreMateriauGranulaire("Tab3", Donnee_logicielDataSet3)


            ' 300 lies inside the 0–3000 range set by the Else above, so the assignment is
            ' accepted. The step stays at 10 from that Else.
            NumericUpDownEpaisseur3.Value = 300
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            NumericUpDownEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            NumericUpDownPoisson3.Value = 0.35
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

        End If
        ' For the soil family, both "Sol" and "Soil" match without regard to case.
        If (ComboBoxCouche3.Text = "Sol" Or ComboBoxCouche3.Text = "Soil") Then
            GroupBoxCommentaireTab3 = New GroupBox
            LabelInfoMateriauFixeTab3 = New Label
            LabelInfoMateriauTab3 = New Label
            LabelWarningNumericTab3 = New Label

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
            ' CreerTabSol receives the new soil controls without the dataset, in the order of its
            ' parameter list. Several of these arguments are labels or text boxes that are easily
            ' swapped.
            CreerTabSol(Tab3, GroupBoxCommentaireTab3, GroupBoxProprieteMecaniqueSolTab3, GroupBoxPropriétéSolTab3, ComboBoxSolTab3, LabelTypeSolTab3, LabelNiveau2SolGeorgeTab3, ComboBoxNiveau2SolGeorgeTab3, LabelNiveau1SolTerrainDonneeTab3, ComboBoxNiveau1SolTerrainDonneeTab3, LabelNiveau1SolLabTab3, ComboBoxNiveau1SolLabTab3, ButtonNiveau2SolbSotoTab3, LabelNiveau2SolbSotoTab3, TextBoxNiveau2SolModuleSotoTab3, TextBoxNiveau2SolSatSotoTab3, LabelNiveau2SolSatSotoTab3, TextBoxNiveau2SolFineSotoTab3, LabelNiveau2SolFineSotoTab3, LabelNiveau2SolModuleSotoTab3, RadioButtonNiveau2SotoSolTab3, TextBoxNiveau2SolRhodGeorgeTab3, TextBoxNiveau2SolRhodmaxGeorgeTab3, TextBoxNiveau2SolCuGeorgeTab3, TextBoxNiveau2SolFineGeorgeTab3, TextBoxNiveau2SolWGeorgeTab3, TextBoxNiveau2SolWoptGeorgeTab3, TextBoxNiveau2SolILGeorgeTab3, LabelNiveau2SolWGeorgeTab3, LabelNiveau2SolRhodGeorgeTab3, LabelNiveau2SolRhodmaxGeorgeTab3, LabelNiveau2SolWoptGeorgeTab3, LabelNiveau2SolILGeorgeTab3, LabelNiveau2SolFineGeorgeTab3, LabelNiveau2SolCuGeorgeTab3, TextBoxNiveau2SolCBRTab3, LabelNiveau2SolCBRTab3, RadioButtonNiveau2CBRSolTab3, RadioButtonNiveau2GeorgeSolTab3, LabelNiveau1SolK22LabTab3, LabelNiveau1SolK11LabTab3, TextBoxNiveau1SolTerrainTab3, LabelNiveau1SolTerrainTab3, RadioButtonNiveau1TerrainSolTab3, RadioButtonNiveau1LabSolTab3, TextBoxNiveau1SolK2LabTab3, LabelNiveau1SolK2LabTab3, TextBoxNiveau1SolK1LabTab3, LabelNiveau1SolK1LabTab3, NumericUpDownNiveau3SolModuleTab3, LabelNiveau3SolModuleTab3, CheckBoxNiveau3SolTab3, CheckBoxNiveau2SolTab3, CheckBoxNiveau1SolTab3, LabelInfoMateriauFixeTab3, LabelInfoMateriauTab3, LabelWarningNumericTab3, LabelNiveau2SolParametreBSotoTab3, TextBoNiveau2SolParametreBSotoTab3, TextBoxNiveau1SolK3LabTab3, LabelNiveau1SolK3LabTab3, LabelNiveau1SolK33LabTab3)
            ' This is called after CreerTabSol, with the tab name and the dataset, following the
            ' same order as the other two material families.
            DeterminerParametreSol("Tab3", Donnee_logicielDataSet3)


            ' Soil starts at the same 300 thickness as granular material, within the 0–3000 range
            ' and with the step of 10 from the Else. The font is not reset in this branch.
            NumericUpDownEpaisseur3.Value = 300
            NumericUpDownEpaisseur3.ReadOnly = False
            NumericUpDownEpaisseur3.ForeColor = Color.Black

            NumericUpDownPoisson3.Value = 0.35
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

        End If
        ' In the other-layer branch, no parameter routine is called and no dataset is passed. Only
        ' the controls and the spinner limits are set.
        If (ComboBoxCouche3.Text = "Autre couche" Or ComboBoxCouche3.Text = "Other layer") Then

            GroupBoxTypeCoucheAutreTab3 = New GroupBox
            GroupBoxProprieteCoucheAutreTab3 = New GroupBox
            LabelAVenirTab3 = New Label
            PictureBoxAVenirTab3 = New PictureBox
            RadioButtonCoucheRenforcementTab3 = New RadioButton
            RadioButtonCoucheDrainanteTab3 = New RadioButton
            RadioButtonCoucheIsolanteTab3 = New RadioButton

            GroupBoxProprieteCoucheAutreTab3 = New GroupBox
            NumericUpDownEpaisseurIsolantTab3 = New NumericUpDown
            LabelEpaisseurIsolantTab3 = New Label
            TextBoxKfTab3 = New TextBox
            TextBoxResistanceCTab3 = New TextBox
            LabelKfTab3 = New Label
            LabelResistanceCTab3 = New Label
            TextBoxKuTab3 = New TextBox
            TextBoxModuleCTab3 = New TextBox
            LabelKuTab3 = New Label
            LabelModuleCTab3 = New Label

            GroupBoxInformationTab3 = New GroupBox
            LabelInformationLigne2Tab3 = New Label
            LabelInformationLigne1Tab3 = New Label
            ComboBoxAutreMateriauTab3 = New ComboBox
            LabelAutreCoucheSelectionTab3 = New Label
            RadioButtonMethode1Tab3 = New RadioButton
            RadioButtonMethode2Tab3 = New RadioButton
            LabelMethodeProtectionTab3 = New Label
            TextBoxWTab3 = New TextBox
            TextBoxMasseVolumiqueTab3 = New TextBox
            TextBoxFineTab3 = New TextBox
            TextBoxSp0Tab3 = New TextBox
            TextBoxKsTab3 = New TextBox
            LabelInformationDrenajeLigne1Tab3 = New Label
            LabelAvgSR_SRrefTab3 = New Label
            TextAvgSR_SRrefTab3 = New TextBox
            Label_FPTab3 = New Label
            Label_EteTab3 = New Label
            Label_AutTab3 = New Label
            Label_TempsTab3 = New Label
            Label_SRrefTab3 = New Label
            Label_SRdefTab3 = New Label
            Label_GainTab3 = New Label
            Label_FactorS_sdrTab3 = New Label
            Label_FactorS_drTab3 = New Label
            Text_Temps_FPTab3 = New NumericUpDown
            Text_Temps_EteTab3 = New NumericUpDown
            Text_Temps_AutTab3 = New NumericUpDown
            Text_SRref_FPTab3 = New NumericUpDown
            Text_SRref_EteTab3 = New NumericUpDown
            Text_SRref_AutTab3 = New NumericUpDown
            Text_SRdef_FPTab3 = New TextBox
            Text_SRdef_EteTab3 = New TextBox
            Text_SRdef_AutTab3 = New TextBox
            Text_Gain_FPTab3 = New TextBox
            Text_Gain_EteTab3 = New TextBox
            Text_Gain_AutTab3 = New TextBox
            Text_FactorS_sdr_FPTab3 = New TextBox
            Text_FactorS_sdr_EteTab3 = New TextBox
            Text_FactorS_sdr_AutTab3 = New TextBox
            Text_FactorS_dr_FPTab3 = New TextBox
            Text_FactorS_dr_EteTab3 = New TextBox
            Text_FactorS_dr_AutTab3 = New TextBox
            ' CreerCoucheAutre receives the new controls for the layer type, properties,
            ' information and seasonal values in its parameter order. The three NumericUpDown
            ' fields named Text_ are passed alongside text boxes of similar names.
            CreerCoucheAutre(Tab3, GroupBoxTypeCoucheAutreTab3, GroupBoxProprieteCoucheAutreTab3, LabelAVenirTab3, PictureBoxAVenirTab3, RadioButtonCoucheRenforcementTab3, RadioButtonCoucheDrainanteTab3, RadioButtonCoucheIsolanteTab3, GroupBoxInformationTab3, LabelInformationLigne2Tab3, LabelInformationLigne1Tab3, LabelInformationDrenajeLigne1Tab3, ComboBoxAutreMateriauTab3, LabelAutreCoucheSelectionTab3, TextBoxKfTab3, TextBoxResistanceCTab3, LabelKfTab3, LabelResistanceCTab3, TextBoxKuTab3, TextBoxModuleCTab3, LabelKuTab3, LabelModuleCTab3, NumericUpDownEpaisseurIsolantTab3, LabelEpaisseurIsolantTab3, RadioButtonMethode1Tab3, RadioButtonMethode2Tab3, LabelMethodeProtectionTab3, TextBoxWTab3, TextBoxMasseVolumiqueTab3, TextBoxFineTab3, TextBoxSp0Tab3, TextBoxKsTab3, LabelAvgSR_SRrefTab3, TextAvgSR_SRrefTab3, Label_FPTab3, Label_EteTab3, Label_AutTab3, Label_TempsTab3, Label_SRrefTab3, Label_SRdefTab3, Label_GainTab3, Label_FactorS_sdrTab3, Label_FactorS_drTab3, Text_Temps_FPTab3, Text_Temps_EteTab3, Text_Temps_AutTab3, Text_SRref_FPTab3, Text_SRref_EteTab3, Text_SRref_AutTab3, Text_SRdef_FPTab3, Text_SRdef_EteTab3, Text_SRdef_AutTab3, Text_Gain_FPTab3, Text_Gain_EteTab3, Text_Gain_AutTab3, Text_FactorS_sdr_FPTab3, Text_FactorS_sdr_EteTab3, Text_FactorS_sdr_AutTab3, Text_FactorS_dr_FPTab3, Text_FactorS_dr_EteTab3, Text_FactorS_dr_AutTab3)

            ' Value is set to 0 while Minimum is still 0 from the Else above. Raising Minimum to
            ' 25 below then moves Value up to 25, because a NumericUpDown keeps its value inside
            ' its range.
            NumericUpDownEpaisseur3.Value = 0
            ' ReadOnly blocks typing in the box, but the up and down arrows still change the
            ' value. The thickness can therefore only take values reached by stepping.
            NumericUpDownEpaisseur3.ReadOnly = True
            NumericUpDownEpaisseur3.ForeColor = Color.Black
            NumericUpDownEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)

            ' With a step of 12.5, one decimal place and the range 25–100, the arrows reach
            ' exactly 25.0, 37.5, 50.0, 62.5, 75.0, 87.5 and 100.0.
            NumericUpDownEpaisseur3.Increment = 12.5
            NumericUpDownEpaisseur3.DecimalPlaces = 1
            ' Minimum is raised before Maximum is lowered. The value is 25 after the first
            ' assignment, so lowering Maximum to 100 does not move it.
            NumericUpDownEpaisseur3.Minimum = 25
            NumericUpDownEpaisseur3.Maximum = 100

            ' Poisson gets the same 0.35 default and two-decimal display as the other families,
            ' and it stays editable.
            NumericUpDownPoisson3.Value = 0.35
            NumericUpDownPoisson3.ForeColor = Color.Black
            NumericUpDownPoisson3.ReadOnly = False
            NumericUpDownPoisson3.DecimalPlaces = 2

            ' The interface spinner gets the same editable default of 1 as in the three other
            ' branches.
            NumericUpDownInterface3.Value = 1
            NumericUpDownInterface3.ReadOnly = False
            NumericUpDownInterface3.ForeColor = Color.Black
            NumericUpDownPoisson3.DecimalPlaces = 2

        End If
        'Sinon blanc
        If ComboBoxCouche3.SelectedIndex <> -1 Then
            ' Window is applied after any branch has run, so the backgrounds end the same for all
            ' four families.
            NumericUpDownEpaisseur3.BackColor = SystemColors.Window
            ' This pair runs for every actual selection, so the White backgrounds chosen at the
            ' top never remain. With nothing selected, the Control colours set there remain.
            NumericUpDownPoisson3.BackColor = SystemColors.Window
        End If
    End Sub

End Class
