' Rebuilds the tab for layer 5 each time a new material is chosen for that layer, and resets the
' thickness, Poisson and interface inputs to suit the material. The tab is emptied and brought to
' the front, and its input colours are set. The combo text, in French or English, then picks one
' of four branches. Each branch creates a fresh set of controls in the form's Tab5 fields and
' passes them, with Tab5, to a builder routine. Three of the branches then call a parameter
' routine with Donnee_logicielDataSet5. The thickness limits are reset before any default value is
' written, and the background colours are settled at the very end.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of selection in ComboBoxCouche5, including when the selection becomes
    ''' -1. The order inside matters: the page is cleared before any builder adds to it, and
    ''' thickness limits are reset before the branches write their default values.
    ''' </summary>
    Private Sub ComboBoxCouche5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche5.SelectedIndexChanged
        ' The page is looked up by its Name key "Tab5" in TabCouche.Controls. ViderOnglet receives
        ' it first, then Controls.Clear removes every control still on it. The builder below
        ' therefore starts from an empty page, and controls of the previous material do not remain
        ' beside the new ones.
        ViderOnglet(CType(TabCouche.Controls("Tab5"), TabPage))
        CType(TabCouche.Controls("Tab5"), TabPage).Controls.Clear() ' efface le contenu qui pourrait etre dans l'onglet associe a la couche 5

        ' SelectTab takes a zero-based index, so 4 brings the fifth tab, the one for layer 5, to
        ' the front as soon as the selection changes.
        TabCouche.SelectTab(4)
        ' The Poisson input is enabled whatever was selected, before any branch runs. The
        ' thickness input is enabled again only in the no-selection case just below.
        NumericUpDownPoisson5.Enabled = True
        ' SelectedIndex is -1 when the combo has no selected item. In that case both inputs go
        ' back to 0 and take the system control colour.
        If ComboBoxCouche5.SelectedIndex = -1 Then 'si aucun materiaux n'a ete choisi pour la couche 5
            NumericUpDownEpaisseur5.Enabled = True 'valeurs de base
            NumericUpDownPoisson5.Enabled = True
            NumericUpDownEpaisseur5.Value = CDec(0)
            NumericUpDownEpaisseur5.BackColor = SystemColors.Control
            ' ForeColor is set equal to BackColor in both branches of this If, so the digits are
            ' drawn in the background colour. The material branches below set ForeColor to black
            ' when they write their defaults.
            NumericUpDownEpaisseur5.ForeColor = SystemColors.Control
            NumericUpDownPoisson5.Value = CDec(0)
            NumericUpDownPoisson5.BackColor = SystemColors.Control
            NumericUpDownPoisson5.ForeColor = SystemColors.Control
        Else
            ' A selected item gets white here. The block at the end of the method later replaces
            ' these backgrounds with SystemColors.Window.
            NumericUpDownEpaisseur5.BackColor = Color.White
            NumericUpDownEpaisseur5.ForeColor = Color.White
            NumericUpDownPoisson5.BackColor = Color.White
            NumericUpDownPoisson5.ForeColor = Color.White
        End If

        ' Option Compare Text at the top of the file makes these = comparisons ignore case. Each
        ' layer type is matched under its French and its English label. The four If blocks test
        ' distinct texts, so at most one of them runs for a given selection.
        If ComboBoxCouche5.Text = "Enrobé bitumineux" Or ComboBoxCouche5.Text = "Asphalt mixture" Then
            'si la couche est de l'enrobé
            GroupBoxPropriétéTab5 = New GroupBox()
            ' Every control is a new instance stored in a form field, so the builder works on
            ' objects never placed on a page before. The fields from the previous selection are
            ' overwritten, and their old controls were already cleared from the page above.
            LabelTypeEnrobéTab5 = New Label()
            ComboBoxEnrobéTab5 = New ComboBox()
            LabelTypeBitumeTab5 = New Label()
            ComboBoxBitumeTab5 = New ComboBox()
            GroupBoxProprieteMecaniqueEnrobeTab5 = New GroupBox()
            LabelNiveau2NomEnrobeTab5 = New Label()
            ComboBoxNiveau2NomEnrobeTab5 = New ComboBox()
            Label2Niveau3Tab5 = New Label()
            Label1Niveau3Tab5 = New Label()
            TextBoxNiveau2EoHSTab5 = New TextBox()
            TextBoxNiveau2EinfHSTab5 = New TextBox()
            TextBoxNiveau2DeltaHSTab5 = New TextBox()
            TextBoxNiveau2kHSTab5 = New TextBox()
            LabelNiveau2InifiniHSTab5 = New Label()
            TextBoxNiveau2hHSTab5 = New TextBox()
            LabelNiveau2EHSTab5 = New Label()
            TextBoxNiveau2TauHSTab5 = New TextBox()
            TextBoxNiveau2Coeffa2HSTab5 = New TextBox()
            TextBoxNiveau2Coeffa1HSTab5 = New TextBox()
            LabelNiveau2Chiffre2HSTab5 = New Label()
            LabelNiveau2LettreA2HSTab5 = New Label()
            LabelNiveau2Chiffre1HSTab5 = New Label()
            LabelNiveau2LettreA1HSTab5 = New Label()
            LabelNiveau2oHSTab5 = New Label()
            LabelNiveau2TauHSTab5 = New Label()
            LabelNiveau2hHSTab5 = New Label()
            LabelNiveau2kHSTab5 = New Label()
            LabelNiveau2DeltaHSTab5 = New Label()
            LabelNiveau2EoHSTab5 = New Label()
            TextBoxNiveau1EoHSTab5 = New TextBox()
            TextBoxNiveau1EinfHSTab5 = New TextBox()
            TextBoxNiveau1DeltaHSTab5 = New TextBox()
            TextBoxNiveau1kHSTab5 = New TextBox()
            LabelNiveau1InifiniHSTab5 = New Label()
            TextBoxNiveau1hHSTab5 = New TextBox()
            LabelNiveau1EHSTab5 = New Label()
            TextBoxNiveau1TauHSTab5 = New TextBox()
            TextBoxNiveau1Coeffa2HSTab5 = New TextBox()
            TextBoxNiveau1Coeffa1HSTab5 = New TextBox()
            LabelNiveau1Chiffre2HSTab5 = New Label()
            LabelNiveau1LettreA2HSTab5 = New Label()
            LabelNiveau1Chiffre1HSTab5 = New Label()
            LabelNiveau1LettreA1HSTab5 = New Label()
            LabelNiveau1oHSTab5 = New Label()
            LabelNiveau1TauHSTab5 = New Label()
            LabelNiveau1hHSTab5 = New Label()
            LabelNiveau1kHSTab5 = New Label()
            LabelNiveau1DeltaHSTab5 = New Label()
            LabelNiveau1EoHSTab5 = New Label()
            TextBoxNiveau2Coeffa2Tab5 = New TextBox()
            TextBoxNiveau1Coeffa2Tab5 = New TextBox()
            TextBoxNiveau2Coeffa1Tab5 = New TextBox()
            TextBoxNiveau1Coeffa1Tab5 = New TextBox()
            TextBoxNiveau2GammaTab5 = New TextBox()
            TextBoxNiveau2BetaTab5 = New TextBox()
            TextBoxNiveau1GammaTab5 = New TextBox()
            TextBoxNiveau2AlphaTab5 = New TextBox()
            TextBoxNiveau1BetaTab5 = New TextBox()
            TextBoxNiveau2DeltaTab5 = New TextBox()
            TextBoxNiveau1AlphaTab5 = New TextBox()
            LabelNiveau2Chiffre2Tab5 = New Label()
            TextBoxNiveau1DeltaTab5 = New TextBox()
            LabelNiveau2LettreA2Tab5 = New Label()
            LabelNiveau1Chiffre2Tab5 = New Label()
            LabelNiveau2Chiffre1Tab5 = New Label()
            LabelNiveau1LettreA2Tab5 = New Label()
            LabelNiveau2LettreATab5 = New Label()
            LabelNiveau1Chiffre1Tab5 = New Label()
            LabelNiveau2GammaTab5 = New Label()
            LabelNiveau1LettreATab5 = New Label()
            LabelNiveau2BetaTab5 = New Label()
            LabelNiveau1GammaTab5 = New Label()
            LabelNiveau2AlphaTab5 = New Label()
            LabelNiveau1BetaTab5 = New Label()
            LabelNiveau2DeltaTab5 = New Label()
            LabelNiveau1AlphaTab5 = New Label()
            RadioButtonNiveau2HSTab5 = New RadioButton()
            LabelNiveau1DeltaTab5 = New Label()
            RadioButtonNiveau2WitTab5 = New RadioButton()
            RadioButtonNiveau1HSTab5 = New RadioButton()
            RadioButtonNiveau1WitTab5 = New RadioButton()
            CheckBoxNiveau3Tab5 = New CheckBox()
            CheckBoxNiveau2Tab5 = New CheckBox()
            CheckBoxNiveau1Tab5 = New CheckBox()
            CheckBoxPoissonTab5 = New CheckBox()
            GroupBoxCommentaireTab5 = New GroupBox()
            LabelInfoMateriauFixeTab5 = New Label()
            LabelInfoMateriauTab5 = New Label()
            LabelWarningNumericTab5 = New Label()
            ' The host page is the Tab5 field, followed by every control created above. Visual
            ' Basic matches these arguments by position, so the list must follow the builder's
            ' parameter order exactly. The dataset passed last is the same one given to the
            ' parameter routine on the next statement.
            CreerTabEnrobe(Tab5,
                           GroupBoxPropriétéTab5, LabelTypeEnrobéTab5, ComboBoxEnrobéTab5, LabelTypeBitumeTab5, ComboBoxBitumeTab5,
                           GroupBoxProprieteMecaniqueEnrobeTab5, LabelNiveau2NomEnrobeTab5, ComboBoxNiveau2NomEnrobeTab5, Label2Niveau3Tab5, Label1Niveau3Tab5,
                           TextBoxNiveau2EoHSTab5, TextBoxNiveau2EinfHSTab5, TextBoxNiveau2DeltaHSTab5, TextBoxNiveau2kHSTab5, LabelNiveau2InifiniHSTab5,
                           TextBoxNiveau2hHSTab5, LabelNiveau2EHSTab5, TextBoxNiveau2TauHSTab5, TextBoxNiveau2Coeffa2HSTab5, TextBoxNiveau2Coeffa1HSTab5,
                           LabelNiveau2Chiffre2HSTab5, LabelNiveau2LettreA2HSTab5, LabelNiveau2Chiffre1HSTab5, LabelNiveau2LettreA1HSTab5, LabelNiveau2oHSTab5, LabelNiveau2TauHSTab5, LabelNiveau2hHSTab5, LabelNiveau2kHSTab5, LabelNiveau2DeltaHSTab5, LabelNiveau2EoHSTab5,
                           TextBoxNiveau1EoHSTab5, TextBoxNiveau1EinfHSTab5, TextBoxNiveau1DeltaHSTab5, TextBoxNiveau1kHSTab5, LabelNiveau1InifiniHSTab5,
                           TextBoxNiveau1hHSTab5, LabelNiveau1EHSTab5, TextBoxNiveau1TauHSTab5, TextBoxNiveau1Coeffa2HSTab5, TextBoxNiveau1Coeffa1HSTab5,
                           LabelNiveau1Chiffre2HSTab5, LabelNiveau1LettreA2HSTab5, LabelNiveau1Chiffre1HSTab5, LabelNiveau1LettreA1HSTab5, LabelNiveau1oHSTab5, LabelNiveau1TauHSTab5, LabelNiveau1hHSTab5, LabelNiveau1kHSTab5, LabelNiveau1DeltaHSTab5, LabelNiveau1EoHSTab5,
                           TextBoxNiveau2Coeffa2Tab5, TextBoxNiveau1Coeffa2Tab5, TextBoxNiveau2Coeffa1Tab5, TextBoxNiveau1Coeffa1Tab5, TextBoxNiveau2GammaTab5, TextBoxNiveau2BetaTab5, TextBoxNiveau1GammaTab5, TextBoxNiveau2AlphaTab5, TextBoxNiveau1BetaTab5, TextBoxNiveau2DeltaTab5, TextBoxNiveau1AlphaTab5,
                           LabelNiveau2Chiffre2Tab5, TextBoxNiveau1DeltaTab5, LabelNiveau2LettreA2Tab5, LabelNiveau1Chiffre2Tab5, LabelNiveau2Chiffre1Tab5, LabelNiveau1LettreA2Tab5,
                           LabelNiveau2LettreATab5, LabelNiveau1Chiffre1Tab5, LabelNiveau2GammaTab5, LabelNiveau1LettreATab5, LabelNiveau2BetaTab5, LabelNiveau1GammaTab5, LabelNiveau2AlphaTab5, LabelNiveau1BetaTab5, LabelNiveau2DeltaTab5, LabelNiveau1AlphaTab5,
                           RadioButtonNiveau2HSTab5, LabelNiveau1DeltaTab5, RadioButtonNiveau2WitTab5, RadioButtonNiveau1HSTab5, RadioButtonNiveau1WitTab5,
                           CheckBoxNiveau3Tab5, CheckBoxNiveau2Tab5, CheckBoxNiveau1Tab5,
                           CheckBoxPoissonTab5, GroupBoxCommentaireTab5, LabelInfoMateriauFixeTab5, LabelInfoMateriauTab5, LabelWarningNumericTab5,
                           Donnee_logicielDataSet5)
            ' Called only once CreerTabEnrobe has returned. It identifies the tab by the string
            ' key "Tab5" rather than the page object, and it receives the same dataset as the
            ' builder.
            Call DeterminerParametretypeEnrobeEtGrade("Tab5", Donnee_logicielDataSet5)
            ' The asphalt branch sets the same 0 to 3000 range as the Else below, so limits from
            ' the previous choice do not stay in force.
            NumericUpDownEpaisseur5.Minimum = CDec(0)
            NumericUpDownEpaisseur5.Maximum = CDec(3000)
            ' Zero decimal places shows whole numbers, which undoes the single decimal place that
            ' the "Autre couche" branch sets.
            NumericUpDownEpaisseur5.DecimalPlaces = 0
            ' The default of 100 is written only after the 0 to 3000 limits above are in place, so
            ' it always lies inside the range.
            NumericUpDownEpaisseur5.Value = CDec(100)
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            ' A new Font object, Microsoft Sans Serif 8.25 pt regular, replaces whatever font the
            ' control had. Every material branch assigns this same font.
            NumericUpDownEpaisseur5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The Poisson default of 0.35 is displayed with the two decimal places set on this
            ' control.
            NumericUpDownPoisson5.Value = CDec(0.35)
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False
            NumericUpDownPoisson5.DecimalPlaces = 2
            ' The interface input is reset to 1 and made editable. The granular, soil and
            ' other-layer branches do the same.
            NumericUpDownInterface5.Value = CDec(1)
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2
            ' The arrows change an asphalt thickness by 5, for example 100 to 105, compared with
            ' 10 for every other selection.
            NumericUpDownEpaisseur5.Increment = CDec(5)
            ' Set after the builder and the parameter routine have run, so it checks the CheckBox
            ' instance created in this branch, not one left from an earlier selection.
            CheckBoxPoissonTab5.Checked = True
        Else
            ' The Else covers every text other than the two asphalt labels, including the
            ' granular, soil and other-layer choices. Resetting Minimum and Maximum here, before
            ' the branches below write a Value, matters. After "Autre couche" the range is 25 to
            ' 100, so writing 300 for a granular or soil layer while Maximum is still 100 would
            ' raise ArgumentOutOfRangeException. With 0 to 3000 in force, 300 is accepted.
            NumericUpDownEpaisseur5.Increment = CDec(10)
            NumericUpDownEpaisseur5.Minimum = CDec(0)
            NumericUpDownEpaisseur5.Maximum = CDec(3000)
        End If

        If ComboBoxCouche5.Text = "Matériaux granulaire" Or ComboBoxCouche5.Text = "Granular material" Then
            'si la couche est de type granulaire
            GroupBoxCommentaireTab5 = New GroupBox()
            LabelInfoMateriauFixeTab5 = New Label()
            LabelInfoMateriauTab5 = New Label()
            LabelWarningNumericTab5 = New Label()
            ' The mechanical-property group and its level 1, 2 and 3 inputs follow. The field
            ' names carry the Niveau number of the block each control belongs to.
            GroupBoxProprieteMecaniqueGranulaireTab5 = New GroupBox()
            LabelNiveau2GranulaireDonneeTab5 = New Label()
            ComboBoxNiveau2GranulaireDonneeTab5 = New ComboBox()
            LabelNiveau1GranulaireK33DonneeTab5 = New Label()
            LabelNiveau1GranulaireK3DonneeTab5 = New Label()
            LabelNiveau1GranulaireK22DonneeTab5 = New Label()
            LabelNiveau1GranulaireK2DonneeTab5 = New Label()
            LabelNiveau1GranulaireK11DonneeTab5 = New Label()
            LabelNiveau1GranulaireK1DonneeTab5 = New Label()
            LabelNiveau1GranulaireK33LabTab5 = New Label()
            LabelNiveau1GranulaireK3LabTab5 = New Label()
            LabelNiveau1GranulaireK22LabTab5 = New Label()
            LabelNiveau1GranulaireK2LabTab5 = New Label()
            NumericUpDownNiveau3GranulaireTab5 = New NumericUpDown()
            LabelNiveau3GranulaireModuleTab5 = New Label()
            TextBoxNiveau2GranulaireCBRTab5 = New TextBox()
            LabelNiveau2GranulaireCBRTab5 = New Label()
            TextBoxNiveau2GranulaireDensiteSecheTab5 = New TextBox()
            TextBoxNiveau2GranulaireDensiteTab5 = New TextBox()
            TextBoxNiveau2GranulaireCuTab5 = New TextBox()
            TextBoxNiveau2GranulaireFineTab5 = New TextBox()
            TextBoxNiveau2GranulaireDensiteGrainTab5 = New TextBox()
            TextBoxNiveau2GranulaireWTab5 = New TextBox()
            TextBoxNiveau2GranulaireWoptTab5 = New TextBox()
            TextBoxNiveau2GranulaireSatTab5 = New TextBox()
            LabelNiveau2GranulaireWTab5 = New Label()
            LabelNiveau2GranulaireDensite4Tab5 = New Label()
            LabelNiveau2GranulaireDensite1Tab5 = New Label()
            LabelNiveau2GranulaireWoptTab5 = New Label()
            LabelNiveau2GranulaireSatTab5 = New Label()
            LabelNiveau2GranulaireDensite7Tab5 = New Label()
            LabelNiveau2GranulaireFineTab5 = New Label()
            LabelNiveau2GranulaireCuTab5 = New Label()
            RadioButtonNiveau2CBRGranulaireTab5 = New RadioButton()
            RadioButtonNiveau2MellizoGranulaireTab5 = New RadioButton()
            TextBoxNiveau1GranulaireK3DonneeTab5 = New TextBox()
            TextBoxNiveau1GranulaireK2DonneeTab5 = New TextBox()
            TextBoxNiveau1GranulaireK1DonneeTab5 = New TextBox()
            ComboBoxNiveau1GranulaireTab5 = New ComboBox()
            RadioButtonNiveau1DonneeGranulaireTab5 = New RadioButton()
            RadioButtonNiveau1LabGranulaireTab5 = New RadioButton()
            TextBoxNiveau1GranulaireK3LabTab5 = New TextBox()
            TextBoxNiveau1GranulaireK2LabTab5 = New TextBox()
            TextBoxNiveau1GranulaireK1LabTab5 = New TextBox()
            LabelNiveau1GranulaireK11LabTab5 = New Label()
            CheckBoxNiveau3GranulaireTab5 = New CheckBox()
            CheckBoxNiveau2GranulaireTab5 = New CheckBox()
            CheckBoxNiveau1GranulaireTab5 = New CheckBox()
            LabelNiveau1GranulaireK1LabTab5 = New Label()
            GroupBoxPropriétéGranulaireTab5 = New GroupBox()
            ComboBoxGranulaireTab5 = New ComboBox()
            LabelTypeGranulaireTab5 = New Label()
            TextBoxNiveau2GranulaireAbsTab5 = New TextBox()
            LabelNiveau2GranulaireAbsTab5 = New Label()
            ' The argument order here differs from the asphalt builder. The three group boxes come
            ' first, then labels, combos, text boxes, the level 3 NumericUpDown, check boxes and
            ' radio buttons, then the info labels, with the Abs text box and label last.
            CreerTabGranulaire(Tab5,
                               GroupBoxPropriétéGranulaireTab5, GroupBoxProprieteMecaniqueGranulaireTab5, GroupBoxCommentaireTab5,
                               ComboBoxGranulaireTab5, LabelTypeGranulaireTab5,
                               LabelNiveau2GranulaireDonneeTab5, LabelNiveau1GranulaireK33DonneeTab5, LabelNiveau1GranulaireK3DonneeTab5, LabelNiveau1GranulaireK22DonneeTab5, LabelNiveau1GranulaireK2DonneeTab5,
                               LabelNiveau1GranulaireK11DonneeTab5, LabelNiveau1GranulaireK1DonneeTab5, LabelNiveau1GranulaireK33LabTab5, LabelNiveau1GranulaireK3LabTab5,
                               LabelNiveau1GranulaireK22LabTab5, LabelNiveau1GranulaireK2LabTab5, LabelNiveau3GranulaireModuleTab5,
                               LabelNiveau2GranulaireCBRTab5, LabelNiveau2GranulaireWTab5, LabelNiveau2GranulaireDensite4Tab5, LabelNiveau2GranulaireDensite1Tab5,
                               LabelNiveau2GranulaireWoptTab5, LabelNiveau2GranulaireSatTab5, LabelNiveau2GranulaireDensite7Tab5, LabelNiveau2GranulaireFineTab5,
                               LabelNiveau2GranulaireCuTab5, LabelNiveau1GranulaireK11LabTab5, LabelNiveau1GranulaireK1LabTab5,
                               ComboBoxNiveau2GranulaireDonneeTab5,
                               ComboBoxNiveau1GranulaireTab5,
                               TextBoxNiveau2GranulaireCBRTab5, TextBoxNiveau2GranulaireDensiteSecheTab5, TextBoxNiveau2GranulaireDensiteTab5 _
                               , TextBoxNiveau2GranulaireCuTab5, TextBoxNiveau2GranulaireFineTab5, TextBoxNiveau2GranulaireDensiteGrainTab5 _
                               , TextBoxNiveau2GranulaireWTab5, TextBoxNiveau2GranulaireWoptTab5, TextBoxNiveau2GranulaireSatTab5 _
                               , TextBoxNiveau1GranulaireK3DonneeTab5, TextBoxNiveau1GranulaireK2DonneeTab5 _
                               , TextBoxNiveau1GranulaireK1DonneeTab5, TextBoxNiveau1GranulaireK3LabTab5, TextBoxNiveau1GranulaireK2LabTab5 _
                               , TextBoxNiveau1GranulaireK1LabTab5,
                               NumericUpDownNiveau3GranulaireTab5, CheckBoxNiveau1GranulaireTab5, CheckBoxNiveau2GranulaireTab5,
                               CheckBoxNiveau3GranulaireTab5, RadioButtonNiveau2CBRGranulaireTab5, RadioButtonNiveau2MellizoGranulaireTab5,
                               RadioButtonNiveau1DonneeGranulaireTab5, RadioButtonNiveau1LabGranulaireTab5,
                               LabelInfoMateriauFixeTab5, LabelInfoMateriauTab5, LabelWarningNumericTab5, TextBoxNiveau2GranulaireAbsTab5, LabelNiveau2GranulaireAbsTab5)
            ' Follows the same pattern as the asphalt branch: the builder runs first, then the
            ' parameter routine for granular material, with the key "Tab5" and the layer 5
            ' dataset.
            Call DeterminerParametreMateriauGranulaire("Tab5", Donnee_logicielDataSet5)
            ' 300 lies inside the 0 to 3000 range set by the Else. Increment stays at the 10 set
            ' there, so the arrows step 300 to 310.
            NumericUpDownEpaisseur5.Value = CDec(300)
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            NumericUpDownEpaisseur5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson5.Value = CDec(0.35)
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False
            NumericUpDownPoisson5.DecimalPlaces = 2

            ' The interface value and colours are reset exactly as in the asphalt branch.
            NumericUpDownInterface5.Value = CDec(1)
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2
        End If

        ' Same two-label, case-insensitive test, here for the soil layer type.
        If ComboBoxCouche5.Text = "Sol" Or ComboBoxCouche5.Text = "Soil" Then
            'si la couche est de type de sol
            GroupBoxCommentaireTab5 = New GroupBox()
            LabelInfoMateriauFixeTab5 = New Label()
            LabelInfoMateriauTab5 = New Label()
            LabelWarningNumericTab5 = New Label()
            ' The soil group box holds three input levels. The Georges, Soto and CBR fields belong
            ' to level 2, the laboratory and field fields to level 1, and the module to level 3.
            GroupBoxProprieteMecaniqueSolTab5 = New GroupBox()
            LabelNiveau2SolGeorgeTab5 = New Label()
            ComboBoxNiveau2SolGeorgeTab5 = New ComboBox()
            LabelNiveau1SolTerrainDonneeTab5 = New Label()
            ComboBoxNiveau1SolTerrainDonneeTab5 = New ComboBox()
            LabelNiveau1SolLabTab5 = New Label()
            ComboBoxNiveau1SolLabTab5 = New ComboBox()
            ButtonNiveau2SolbSotoTab5 = New Button()
            LabelNiveau2SolbSotoTab5 = New Label()
            TextBoxNiveau2SolModuleSotoTab5 = New TextBox()
            TextBoxNiveau2SolSatSotoTab5 = New TextBox()
            LabelNiveau2SolSatSotoTab5 = New Label()
            TextBoxNiveau2SolFineSotoTab5 = New TextBox()
            LabelNiveau2SolFineSotoTab5 = New Label()
            LabelNiveau2SolModuleSotoTab5 = New Label()
            RadioButtonNiveau2SotoSolTab5 = New RadioButton()
            TextBoxNiveau2SolRhodGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolRhodmaxGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolCuGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolFineGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolWGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolWoptGeorgeTab5 = New TextBox()
            TextBoxNiveau2SolILGeorgeTab5 = New TextBox()
            LabelNiveau2SolWGeorgeTab5 = New Label()
            LabelNiveau2SolRhodGeorgeTab5 = New Label()
            LabelNiveau2SolRhodmaxGeorgeTab5 = New Label()
            LabelNiveau2SolWoptGeorgeTab5 = New Label()
            LabelNiveau2SolILGeorgeTab5 = New Label()
            LabelNiveau2SolFineGeorgeTab5 = New Label()
            LabelNiveau2SolCuGeorgeTab5 = New Label()
            TextBoxNiveau2SolCBRTab5 = New TextBox()
            LabelNiveau2SolCBRTab5 = New Label()
            RadioButtonNiveau2CBRSolTab5 = New RadioButton()
            RadioButtonNiveau2GeorgeSolTab5 = New RadioButton()
            LabelNiveau1SolK22LabTab5 = New Label()
            LabelNiveau1SolK11LabTab5 = New Label()
            TextBoxNiveau1SolTerrainTab5 = New TextBox()
            LabelNiveau1SolTerrainTab5 = New Label()
            RadioButtonNiveau1TerrainSolTab5 = New RadioButton()
            RadioButtonNiveau1LabSolTab5 = New RadioButton()
            TextBoxNiveau1SolK2LabTab5 = New TextBox()
            LabelNiveau1SolK2LabTab5 = New Label()
            TextBoxNiveau1SolK1LabTab5 = New TextBox()
            LabelNiveau1SolK1LabTab5 = New Label()
            NumericUpDownNiveau3SolModuleTab5 = New NumericUpDown()
            LabelNiveau3SolModuleTab5 = New Label()
            CheckBoxNiveau3SolTab5 = New CheckBox()
            CheckBoxNiveau2SolTab5 = New CheckBox()
            CheckBoxNiveau1SolTab5 = New CheckBox()
            GroupBoxPropriétéSolTab5 = New GroupBox()
            ComboBoxSolTab5 = New ComboBox()
            LabelTypeSolTab5 = New Label()
            LabelNiveau2SolParametreBSotoTab5 = New Label()
            TextBoNiveau2SolParametreBSotoTab5 = New TextBox()
            TextBoxNiveau1SolK3LabTab5 = New TextBox()
            LabelNiveau1SolK3LabTab5 = New Label()
            LabelNiveau1SolK33LabTab5 = New Label()
            ' CreerTabSol takes the commentary group first and the type group last among its three
            ' group boxes, an order that differs from CreerTabGranulaire.
            CreerTabSol(Tab5,
                        GroupBoxCommentaireTab5, GroupBoxProprieteMecaniqueSolTab5, GroupBoxPropriétéSolTab5,
                        ComboBoxSolTab5, LabelTypeSolTab5, LabelNiveau2SolGeorgeTab5, ComboBoxNiveau2SolGeorgeTab5, LabelNiveau1SolTerrainDonneeTab5, ComboBoxNiveau1SolTerrainDonneeTab5,
                        LabelNiveau1SolLabTab5, ComboBoxNiveau1SolLabTab5, ButtonNiveau2SolbSotoTab5, LabelNiveau2SolbSotoTab5, TextBoxNiveau2SolModuleSotoTab5,
                        TextBoxNiveau2SolSatSotoTab5, LabelNiveau2SolSatSotoTab5, TextBoxNiveau2SolFineSotoTab5, LabelNiveau2SolFineSotoTab5,
                        LabelNiveau2SolModuleSotoTab5, RadioButtonNiveau2SotoSolTab5, TextBoxNiveau2SolRhodGeorgeTab5, TextBoxNiveau2SolRhodmaxGeorgeTab5 _
                        , TextBoxNiveau2SolCuGeorgeTab5, TextBoxNiveau2SolFineGeorgeTab5, TextBoxNiveau2SolWGeorgeTab5, TextBoxNiveau2SolWoptGeorgeTab5 _
                        , TextBoxNiveau2SolILGeorgeTab5, LabelNiveau2SolWGeorgeTab5, LabelNiveau2SolRhodGeorgeTab5, LabelNiveau2SolRhodmaxGeorgeTab5 _
                        , LabelNiveau2SolWoptGeorgeTab5, LabelNiveau2SolILGeorgeTab5, LabelNiveau2SolFineGeorgeTab5, LabelNiveau2SolCuGeorgeTab5, TextBoxNiveau2SolCBRTab5, LabelNiveau2SolCBRTab5, RadioButtonNiveau2CBRSolTab5, RadioButtonNiveau2GeorgeSolTab5, LabelNiveau1SolK22LabTab5, LabelNiveau1SolK11LabTab5,
                        TextBoxNiveau1SolTerrainTab5, LabelNiveau1SolTerrainTab5, RadioButtonNiveau1TerrainSolTab5, RadioButtonNiveau1LabSolTab5, TextBoxNiveau1SolK2LabTab5, LabelNiveau1SolK2LabTab5, TextBoxNiveau1SolK1LabTab5, LabelNiveau1SolK1LabTab5,
                        NumericUpDownNiveau3SolModuleTab5, LabelNiveau3SolModuleTab5, CheckBoxNiveau3SolTab5, CheckBoxNiveau2SolTab5, CheckBoxNiveau1SolTab5,
                        LabelInfoMateriauFixeTab5, LabelInfoMateriauTab5, LabelWarningNumericTab5, LabelNiveau2SolParametreBSotoTab5, TextBoNiveau2SolParametreBSotoTab5, TextBoxNiveau1SolK3LabTab5, LabelNiveau1SolK3LabTab5, LabelNiveau1SolK33LabTab5)
            ' Runs only after CreerTabSol, so it is given the key of a page that has already been
            ' rebuilt with the soil controls.
            Call DeterminerParametreSol("Tab5", Donnee_logicielDataSet5)
            ' The defaults are the same as for granular material: a thickness of 300 within 0 to
            ' 3000, a Poisson value of 0.35 and an interface value of 1.
            NumericUpDownEpaisseur5.Value = CDec(300)
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            NumericUpDownEpaisseur5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson5.Value = CDec(0.35)
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False
            NumericUpDownPoisson5.DecimalPlaces = 2

            NumericUpDownInterface5.Value = CDec(1)
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2
        End If

        ' Unlike the three branches above, this one calls no parameter routine with
        ' Donnee_logicielDataSet5.
        If ComboBoxCouche5.Text = "Autre couche" Or ComboBoxCouche5.Text = "Other layer" Then
            GroupBoxTypeCoucheAutreTab5 = New GroupBox()
            GroupBoxProprieteCoucheAutreTab5 = New GroupBox()
            LabelAVenirTab5 = New Label()
            PictureBoxAVenirTab5 = New PictureBox()
            RadioButtonCoucheRenforcementTab5 = New RadioButton()
            RadioButtonCoucheDrainanteTab5 = New RadioButton()
            RadioButtonCoucheIsolanteTab5 = New RadioButton()
            ' This second New replaces the instance created at the start of this block, so the
            ' group box passed to CreerCoucheAutre is the one from this line.
            GroupBoxProprieteCoucheAutreTab5 = New GroupBox()
            NumericUpDownEpaisseurIsolantTab5 = New NumericUpDown()
            LabelEpaisseurIsolantTab5 = New Label()
            TextBoxKfTab5 = New TextBox()
            TextBoxResistanceCTab5 = New TextBox()
            LabelKfTab5 = New Label()
            LabelResistanceCTab5 = New Label()
            TextBoxKuTab5 = New TextBox()
            TextBoxModuleCTab5 = New TextBox()
            LabelKuTab5 = New Label()
            LabelModuleCTab5 = New Label()
            GroupBoxInformationTab5 = New GroupBox()
            LabelInformationLigne2Tab5 = New Label()
            LabelInformationLigne1Tab5 = New Label()
            ComboBoxAutreMateriauTab5 = New ComboBox()
            LabelAutreCoucheSelectionTab5 = New Label()
            RadioButtonMethode1Tab5 = New RadioButton()
            RadioButtonMethode2Tab5 = New RadioButton()
            LabelMethodeProtectionTab5 = New Label()
            TextBoxWTab5 = New TextBox()
            TextBoxMasseVolumiqueTab5 = New TextBox()
            TextBoxFineTab5 = New TextBox()
            TextBoxSp0Tab5 = New TextBox()
            TextBoxKsTab5 = New TextBox()
            LabelInformationDrenajeLigne1Tab5 = New Label()
            LabelAvgSR_SRrefTab5 = New Label()
            TextAvgSR_SRrefTab5 = New TextBox()
            Label_FPTab5 = New Label()
            Label_EteTab5 = New Label()
            Label_AutTab5 = New Label()
            Label_TempsTab5 = New Label()
            Label_SRrefTab5 = New Label()
            Label_SRdefTab5 = New Label()
            Label_GainTab5 = New Label()
            Label_FactorS_sdrTab5 = New Label()
            Label_FactorS_drTab5 = New Label()
            ' Three rows of NumericUpDown and TextBox fields follow, one per FP, Ete and Aut
            ' suffix, each matching one of the labels created just above.
            Text_Temps_FPTab5 = New NumericUpDown()
            Text_Temps_EteTab5 = New NumericUpDown()
            Text_Temps_AutTab5 = New NumericUpDown()
            Text_SRref_FPTab5 = New NumericUpDown()
            Text_SRref_EteTab5 = New NumericUpDown()
            Text_SRref_AutTab5 = New NumericUpDown()
            Text_SRdef_FPTab5 = New TextBox()
            Text_SRdef_EteTab5 = New TextBox()
            Text_SRdef_AutTab5 = New TextBox()
            Text_Gain_FPTab5 = New TextBox()
            Text_Gain_EteTab5 = New TextBox()
            Text_Gain_AutTab5 = New TextBox()
            Text_FactorS_sdr_FPTab5 = New TextBox()
            Text_FactorS_sdr_EteTab5 = New TextBox()
            Text_FactorS_sdr_AutTab5 = New TextBox()
            Text_FactorS_dr_FPTab5 = New TextBox()
            Text_FactorS_dr_EteTab5 = New TextBox()
            Text_FactorS_dr_AutTab5 = New TextBox()
            ' The other-layer builder receives its group boxes, the three layer-type radio buttons
            ' and the per-suffix inputs, again matched by position.
            CreerCoucheAutre(Tab5,
                             GroupBoxTypeCoucheAutreTab5, GroupBoxProprieteCoucheAutreTab5, LabelAVenirTab5, PictureBoxAVenirTab5, RadioButtonCoucheRenforcementTab5,
                             RadioButtonCoucheDrainanteTab5, RadioButtonCoucheIsolanteTab5, GroupBoxInformationTab5, LabelInformationLigne2Tab5, LabelInformationLigne1Tab5,
                             LabelInformationDrenajeLigne1Tab5, ComboBoxAutreMateriauTab5, LabelAutreCoucheSelectionTab5, TextBoxKfTab5, TextBoxResistanceCTab5,
                             LabelKfTab5, LabelResistanceCTab5, TextBoxKuTab5, TextBoxModuleCTab5, LabelKuTab5, LabelModuleCTab5,
                             NumericUpDownEpaisseurIsolantTab5, LabelEpaisseurIsolantTab5,
                             RadioButtonMethode1Tab5, RadioButtonMethode2Tab5, LabelMethodeProtectionTab5,
                             TextBoxWTab5, TextBoxMasseVolumiqueTab5, TextBoxFineTab5, TextBoxSp0Tab5, TextBoxKsTab5, LabelAvgSR_SRrefTab5, TextAvgSR_SRrefTab5, Label_FPTab5, Label_EteTab5, Label_AutTab5, Label_TempsTab5, Label_SRrefTab5, Label_SRdefTab5, Label_GainTab5, Label_FactorS_sdrTab5, Label_FactorS_drTab5, Text_Temps_FPTab5, Text_Temps_EteTab5, Text_Temps_AutTab5, Text_SRref_FPTab5, Text_SRref_EteTab5, Text_SRref_AutTab5, Text_SRdef_FPTab5, Text_SRdef_EteTab5, Text_SRdef_AutTab5, Text_Gain_FPTab5, Text_Gain_EteTab5, Text_Gain_AutTab5, Text_FactorS_sdr_FPTab5, Text_FactorS_sdr_EteTab5, Text_FactorS_sdr_AutTab5, Text_FactorS_dr_FPTab5, Text_FactorS_dr_EteTab5, Text_FactorS_dr_AutTab5)
            ' Value is written while Minimum is still 0 from the Else. Raising Minimum to 25 a few
            ' lines later moves any Value below it up to the new Minimum, so the thickness ends at
            ' 25, not 0.
            NumericUpDownEpaisseur5.Value = CDec(0)
            ' ReadOnly blocks typing in the box, but the up and down arrows still change the
            ' value.
            NumericUpDownEpaisseur5.ReadOnly = True
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            NumericUpDownEpaisseur5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' With an Increment of 12.5 and one decimal shown, the arrows step 25, 37.5, 50 and so
            ' on.
            NumericUpDownEpaisseur5.Increment = CDec(12.5)
            NumericUpDownEpaisseur5.DecimalPlaces = 1
            NumericUpDownEpaisseur5.Minimum = CDec(25)
            ' 25 + 6 × 12.5 = 100, so the arrow steps land exactly on this upper limit.
            NumericUpDownEpaisseur5.Maximum = CDec(100)
            ' The Poisson and interface defaults match those of the other material branches.
            NumericUpDownPoisson5.Value = CDec(0.35)
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False
            NumericUpDownPoisson5.DecimalPlaces = 2

            NumericUpDownInterface5.Value = CDec(1)
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2

        End If

        ' Runs last for every selected material and replaces the background set at the top of the method. The
        ' foreground colour chosen earlier is kept, so a hidden value stays hidden.
        If ComboBoxCouche5.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur5.BackColor = SystemColors.Window
            NumericUpDownPoisson5.BackColor = SystemColors.Window
        End If
    End Sub

End Class
