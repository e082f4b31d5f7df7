' Rebuilds the seventh layer tab whenever the layer-type combo box for layer 7 changes, and resets
' that layer's thickness, Poisson ratio and interface inputs. The handler first empties the tab.
' For a removal it blanks and disables the inputs. Otherwise it compares the combo box text with
' the French or English caption of each material. For asphalt, granular material or soil it
' creates fresh controls, passes them with BD_renriLioDataSet7 to the matching Creer... builder,
' calls the matching Determiner... routine, and sets starting values. For "Other layer" it hands
' existing fields to CreerTabAutre and ProprieteCoucheAutre. The thickness control keeps its
' Minimum, Maximum and Increment between selections, so each branch depends on what earlier steps
' of this same handler left on it.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Bitmap
Imports System.Math

Imports iTextSharp.text
Imports iTextSharp.text.pdf

Imports OxyPlot
Imports OxyPlot.Series
Imports OxyPlot.WindowsForms
Imports OxyPlot.Axes
Imports OxyPlot.WindowsForms.LinearAxis
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of ComboBoxCouche7, including a change this handler makes itself. The
    ''' removal branch's write of SelectedIndex is one such change.
    ''' </summary>
    Private Sub ComboBoxCouche7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxCouche7.SelectedIndexChanged

        ' Empties the layer-7 page before anything is rebuilt. The three material branches below
        ' then add newly built controls to an empty page rather than on top of the previous
        ' layer's controls. The page is looked up by the name "Tab7", the same literal later
        ' passed to the Determiner... routines.
        ViderOnglet(CType(TabCouche.Controls("Tab7"), TabPage))
        CType(TabCouche.Controls("Tab7"), System.Windows.Forms.TabPage).Controls.Clear()
        ' Index 6 is the seventh page, since TabControl indexes from zero. TabCouche must hold at
        ' least seven pages, or SelectTab throws ArgumentOutOfRangeException.
        TabCouche.SelectTab(6)

        ' Poisson starts enabled on every pass. Only the removal branch turns it off again.
        NumericUpDownPoisson7.Enabled = True

        ' A removal is either no selection or one of the two "remove" captions. Trace: the user
        ' picks "(remove)" at some index such as 4. This branch sets SelectedIndex to -1, which
        ' raises SelectedIndexChanged again. The nested call sees -1, takes this same branch, and
        ' writing -1 again is no change, so nothing further fires. The outer call then continues.
        ' None of the later text checks matches a removal caption, so after this branch only the
        ' Increment, Minimum and Maximum lines of the asphalt Else run.
        If ComboBoxCouche7.SelectedIndex = -1 Or ComboBoxCouche7.Text = "(supprimer)" Or ComboBoxCouche7.Text = "(remove)" Then
            'désactivé le reste
            ComboBoxCouche7.SelectedIndex = -1
            ' Both inputs are disabled. The final If at the end of the handler keys on this
            ' Enabled state to decide whether to restore the Window back colour.
            NumericUpDownEpaisseur7.Enabled = False
            NumericUpDownPoisson7.Enabled = False

            'numericupdwon
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur7.Minimum = 0
            ' With Minimum already 0, this zero is accepted. The removed layer then shows no
            ' thickness.
            NumericUpDownEpaisseur7.Value = 0
            ' Back and fore colours are both Control, so the zero is drawn in the background
            ' colour and is effectively hidden.
            NumericUpDownEpaisseur7.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownEpaisseur7.ForeColor = System.Drawing.SystemColors.Control
            ' NumericUpDown rejects any Value outside Minimum..Maximum. This line therefore
            ' requires NumericUpDownPoisson7's Minimum to be at most 0.
            NumericUpDownPoisson7.Value = 0
            NumericUpDownPoisson7.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson7.ForeColor = System.Drawing.SystemColors.Control

        Else
            'activer le reste
            NumericUpDownEpaisseur7.Enabled = True
            ' A real material or "Other layer" was chosen, so both inputs accept input again.
            NumericUpDownPoisson7.Enabled = True

            'numericupdwon
            NumericUpDownEpaisseur7.BackColor = System.Drawing.Color.White
            ' White text on a white background hides the value for now. Each of the three material
            ' branches later sets ForeColor to Black. The final If replaces only BackColor.
            NumericUpDownEpaisseur7.ForeColor = System.Drawing.Color.White
            NumericUpDownPoisson7.BackColor = System.Drawing.Color.White
            NumericUpDownPoisson7.ForeColor = System.Drawing.Color.White

        End If


        ' **************************************
        ' ***** Constatation sur l'enrobé ******
        ' **************************************

        'créer les données et l'affiche page
        'met l'epaisseur de départ à 100mm


        If ComboBoxCouche7.Text = "Enrobé bitumineux" Or ComboBoxCouche7.Text = "Asphalt mixture" Then 'deux format pour la visu

            'créer les options possible pour ce type d'enrobé
            'remplir les données

            GroupBoxPropriétéTab7 = New System.Windows.Forms.GroupBox
            ' Every field handed to CreerTabEnrobe gets a new instance here. Each asphalt build
            ' therefore starts from unused controls instead of ones still holding a previous
            ' layer's values or settings. The instances must exist before the call, because
            ' CreerTabEnrobe receives these references.
            LabelTypeEnrobéTab7 = New Label
            ComboBoxEnrobéTab7 = New ComboBox
            LabelTypeBitumeTab7 = New Label
            ComboBoxBitumeTab7 = New ComboBox
            GroupBoxProprieteMecaniqueEnrobeTab7 = New System.Windows.Forms.GroupBox
            LabelNiveau2NomEnrobeTab7 = New Label
            ComboBoxNiveau2NomEnrobeTab7 = New ComboBox
            Label2Niveau3Tab7 = New Label
            Label1Niveau3Tab7 = New Label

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
            RadioButtonNiveau2HSTab7 = New RadioButton
            LabelNiveau1DeltaTab7 = New Label
            RadioButtonNiveau2WitTab7 = New RadioButton
            RadioButtonNiveau1HSTab7 = New RadioButton
            RadioButtonNiveau1WitTab7 = New RadioButton
            CheckBoxNiveau3Tab7 = New CheckBox
            CheckBoxNiveau2Tab7 = New CheckBox
            CheckBoxNiveau1Tab7 = New CheckBox
            CheckBoxPoissonTab7 = New CheckBox

            GroupBoxCommentaireTab7 = New System.Windows.Forms.GroupBox

            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label
            LabelWarningNumericTab7 = New Label

            ' The arguments are positional and most share a type (Label, TextBox, RadioButton,
            ' CheckBox). Swapping two of them still compiles but hands the wrong control to
            ' CreerTabEnrobe, so keep the order in step with its parameter list.
            ' BD_renriLioDataSet7 is the data set tied to layer 7.
            CreerTabEnrobe(Tab7, GroupBoxPropriétéTab7, LabelTypeEnrobéTab7, ComboBoxEnrobéTab7, LabelTypeBitumeTab7, ComboBoxBitumeTab7, GroupBoxProprieteMecaniqueEnrobeTab7, LabelNiveau2NomEnrobeTab7, ComboBoxNiveau2NomEnrobeTab7, Label2Niveau3Tab7, Label1Niveau3Tab7, TextBoxNiveau2EoHSTab7, TextBoxNiveau2EinfHSTab7, TextBoxNiveau2DeltaHSTab7, TextBoxNiveau2kHSTab7, LabelNiveau2InifiniHSTab7, TextBoxNiveau2hHSTab7, LabelNiveau2EHSTab7, TextBoxNiveau2TauHSTab7, TextBoxNiveau2Coeffa2HSTab7, TextBoxNiveau2Coeffa1HSTab7, LabelNiveau2Chiffre2HSTab7, LabelNiveau2LettreA2HSTab7, LabelNiveau2Chiffre1HSTab7, LabelNiveau2LettreA1HSTab7, LabelNiveau2oHSTab7, LabelNiveau2TauHSTab7, LabelNiveau2hHSTab7, LabelNiveau2kHSTab7, LabelNiveau2DeltaHSTab7, LabelNiveau2EoHSTab7, TextBoxNiveau1EoHSTab7, TextBoxNiveau1EinfHSTab7, TextBoxNiveau1DeltaHSTab7, TextBoxNiveau1kHSTab7, LabelNiveau1InifiniHSTab7, TextBoxNiveau1hHSTab7, LabelNiveau1EHSTab7, TextBoxNiveau1TauHSTab7, TextBoxNiveau1Coeffa2HSTab7, TextBoxNiveau1Coeffa1HSTab7, LabelNiveau1Chiffre2HSTab7, LabelNiveau1LettreA2HSTab7, LabelNiveau1Chiffre1HSTab7, LabelNiveau1LettreA1HSTab7, LabelNiveau1oHSTab7, LabelNiveau1TauHSTab7, LabelNiveau1hHSTab7, LabelNiveau1kHSTab7, LabelNiveau1DeltaHSTab7, LabelNiveau1EoHSTab7, TextBoxNiveau2Coeffa2Tab7, TextBoxNiveau1Coeffa2Tab7, TextBoxNiveau2Coeffa1Tab7, TextBoxNiveau1Coeffa1Tab7, TextBoxNiveau2GammaTab7, TextBoxNiveau2BetaTab7, TextBoxNiveau1GammaTab7, TextBoxNiveau2AlphaTab7, TextBoxNiveau1BetaTab7, TextBoxNiveau2DeltaTab7, TextBoxNiveau1AlphaTab7, LabelNiveau2Chiffre2Tab7, TextBoxNiveau1DeltaTab7, LabelNiveau2LettreA2Tab7, LabelNiveau1Chiffre2Tab7, LabelNiveau2Chiffre1Tab7, LabelNiveau1LettreA2Tab7, LabelNiveau2LettreATab7, LabelNiveau1Chiffre1Tab7, LabelNiveau2GammaTab7, LabelNiveau1LettreATab7, LabelNiveau2BetaTab7, LabelNiveau1GammaTab7, LabelNiveau2AlphaTab7, LabelNiveau1BetaTab7, LabelNiveau2DeltaTab7, LabelNiveau1AlphaTab7, RadioButtonNiveau2HSTab7, LabelNiveau1DeltaTab7, RadioButtonNiveau2WitTab7, RadioButtonNiveau1HSTab7, RadioButtonNiveau1WitTab7, CheckBoxNiveau3Tab7, CheckBoxNiveau2Tab7, CheckBoxNiveau1Tab7, CheckBoxPoissonTab7, GroupBoxCommentaireTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, BD_renriLioDataSet7)

            ' Called only after CreerTabEnrobe has received the new controls. The tab is
            ' identified here by its name string, not by the Tab7 object.
            DeterminerParametretypeEnrobeEtGrade("Tab7", BD_renriLioDataSet7)

            'met l'epaisseur de départ à 100mm
            NumericUpDownEpaisseur7.Value = 100
            ' Asphalt starts at 100 mm thickness, Poisson 0.35 and interface 1. ReadOnly False and
            ' ForeColor Black make the values editable and visible again after the white-on-white
            ' state set above. This branch does not touch Minimum or Maximum, so 100 must fit
            ' whatever range an earlier pass left. For example, the removal branch or a granular
            ' pass leaves 0..3000, and 100 fits that.
            NumericUpDownEpaisseur7.ReadOnly = False
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            ' Font "Microsoft Sans Serif", 8.25 pt, regular, GDI character set 0. The same font is
            ' applied in the granular and soil branches.
            NumericUpDownEpaisseur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
            ' DecimalPlaces only changes how the value is displayed. The stored Value stays 0.35
            ' whether DecimalPlaces is set before or after it.
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2
            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2
            ' The arrows move the asphalt thickness in 5 mm steps, for example 100 to 105 to 110.
            NumericUpDownEpaisseur7.Increment = 5
            ' Ticks the Poisson check box that was created a few lines above for this build.
            CheckBoxPoissonTab7.Checked = True

        Else
            'si choix différent de Enrobé on augment l'epaisseur par tranche de 10mm

            NumericUpDownEpaisseur7.Increment = 10

            ' This Else runs for every non-asphalt choice, including a removal and "Other layer".
            ' The thickness arrows then step by 10 mm, for example 300 to 310, within 0..3000.
            ' Because this runs before the "Other layer" block, whatever range
            ' ProprieteCoucheAutre later sets on NumericUpDownEpaisseur7 is the one that stays.
            NumericUpDownEpaisseur7.Minimum = 0
            NumericUpDownEpaisseur7.Maximum = 3000

        End If


        ' **************************************
        ' **** Constatation sur le granulaire **
        ' **************************************

        'créer les données et l'affiche page
        'met l'epaisseur de départ à 300mm

        If ComboBoxCouche7.Text = "Matériaux granulaire" Or ComboBoxCouche7.Text = "Granular material" Then 'deux format pour la visu

            'remplir les données

            GroupBoxCommentaireTab7 = New System.Windows.Forms.GroupBox
            ' The comment group box and the three information labels are the same fields that the
            ' asphalt and soil branches fill. Whichever branch runs reassigns them to new
            ' instances.
            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label
            LabelWarningNumericTab7 = New Label

            ' New mechanical-property controls for the granular page. They are created before the
            ' CreerTabGranulaire call because that call receives these references.
            GroupBoxProprieteMecaniqueGranulaireTab7 = New System.Windows.Forms.GroupBox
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

            ' The material-choice group, its combo box and label, and the absorption text box and
            ' label complete the set of fields passed to CreerTabGranulaire.
            GroupBoxPropriétéGranulaireTab7 = New System.Windows.Forms.GroupBox
            ComboBoxGranulaireTab7 = New ComboBox
            LabelTypeGranulaireTab7 = New Label
            TextBoxNiveau2GranulaireAbsTab7 = New TextBox
            LabelNiveau2GranulaireAbsTab7 = New Label

            ' The argument order must match CreerTabGranulaire's parameter list exactly. Many
            ' arguments are Labels or TextBoxes, so a swap compiles silently. Unlike
            ' CreerTabEnrobe, this call gets no data set; the data set is passed to the next call
            ' instead.
            CreerTabGranulaire(Tab7, GroupBoxPropriétéGranulaireTab7, GroupBoxProprieteMecaniqueGranulaireTab7, GroupBoxCommentaireTab7, ComboBoxGranulaireTab7, LabelTypeGranulaireTab7, LabelNiveau2GranulaireDonneeTab7, LabelNiveau1GranulaireK33DonneeTab7, LabelNiveau1GranulaireK3DonneeTab7, LabelNiveau1GranulaireK22DonneeTab7, LabelNiveau1GranulaireK2DonneeTab7, LabelNiveau1GranulaireK11DonneeTab7, LabelNiveau1GranulaireK1DonneeTab7, LabelNiveau1GranulaireK33LabTab7, LabelNiveau1GranulaireK3LabTab7, LabelNiveau1GranulaireK22LabTab7, LabelNiveau1GranulaireK2LabTab7, LabelNiveau3GranulaireModuleTab7, LabelNiveau2GranulaireCBRTab7, LabelNiveau2GranulaireWTab7, LabelNiveau2GranulaireDensite4Tab7, LabelNiveau2GranulaireDensite1Tab7, LabelNiveau2GranulaireWoptTab7, LabelNiveau2GranulaireSatTab7, LabelNiveau2GranulaireDensite7Tab7, LabelNiveau2GranulaireFineTab7, LabelNiveau2GranulaireCuTab7, LabelNiveau1GranulaireK11LabTab7, LabelNiveau1GranulaireK1LabTab7, ComboBoxNiveau2GranulaireDonneeTab7, ComboBoxNiveau1GranulaireTab7, TextBoxNiveau2GranulaireCBRTab7, TextBoxNiveau2GranulaireDensiteSecheTab7, TextBoxNiveau2GranulaireDensiteTab7, TextBoxNiveau2GranulaireCuTab7, TextBoxNiveau2GranulaireFineTab7, TextBoxNiveau2GranulaireDensiteGrainTab7, TextBoxNiveau2GranulaireWTab7, TextBoxNiveau2GranulaireWoptTab7, TextBoxNiveau2GranulaireSatTab7, TextBoxNiveau1GranulaireK3DonneeTab7, TextBoxNiveau1GranulaireK2DonneeTab7, TextBoxNiveau1GranulaireK1DonneeTab7, TextBoxNiveau1GranulaireK3LabTab7, TextBoxNiveau1GranulaireK2LabTab7, TextBoxNiveau1GranulaireK1LabTab7, NumericUpDownNiveau3GranulaireTab7, CheckBoxNiveau1GranulaireTab7, CheckBoxNiveau2GranulaireTab7, CheckBoxNiveau3GranulaireTab7, RadioButtonNiveau2CBRGranulaireTab7, RadioButtonNiveau2MellizoGranulaireTab7, RadioButtonNiveau1DonneeGranulaireTab7, RadioButtonNiveau1LabGranulaireTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, TextBoxNiveau2GranulaireAbsTab7, LabelNiveau2GranulaireAbsTab7)

            ' Runs after the granular controls have been handed to CreerTabGranulaire, with the
            ' tab named "Tab7" and the layer-7 data set.
            DeterminerParametreMateriauGranulaire("Tab7", BD_renriLioDataSet7)

            'met l'epaisseur de départ à 300mm
            NumericUpDownEpaisseur7.Value = 300
            ' Granular material starts at 300 mm thickness, Poisson 0.35 and interface 1. The Else
            ' above has just set Minimum 0, Maximum 3000 and Increment 10, so 300 is in range.
            NumericUpDownEpaisseur7.ReadOnly = False
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            NumericUpDownEpaisseur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2
            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2

        End If


        ' **************************************
        ' ********* Constatation sur le sol ****
        ' **************************************

        'créer les données et l'affiche page
        'met l'epaisseur de départ à 300mm

        If ComboBoxCouche7.Text = "Sol" Or ComboBoxCouche7.Text = "Soil" Then 'deux format pour la visu

            'remplir les données

            GroupBoxCommentaireTab7 = New System.Windows.Forms.GroupBox
            ' The comment group box and information labels are recreated under the same field
            ' names used by the asphalt and granular branches.
            LabelInfoMateriauFixeTab7 = New Label
            LabelInfoMateriauTab7 = New Label
            LabelWarningNumericTab7 = New Label

            ' New instances for the soil mechanical-property group and its inputs. They must exist
            ' before the CreerTabSol call receives them.
            GroupBoxProprieteMecaniqueSolTab7 = New System.Windows.Forms.GroupBox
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

            ' The soil-type group, its combo box and label, and the remaining parameter and K3
            ' controls are also created fresh before CreerTabSol receives them.
            GroupBoxPropriétéSolTab7 = New System.Windows.Forms.GroupBox
            ComboBoxSolTab7 = New ComboBox
            LabelTypeSolTab7 = New Label
            LabelNiveau2SolParametreBSotoTab7 = New Label
            TextBoNiveau2SolParametreBSotoTab7 = New TextBox
            TextBoxNiveau1SolK3LabTab7 = New TextBox
            LabelNiveau1SolK3LabTab7 = New Label
            LabelNiveau1SolK33LabTab7 = New Label

            ' The argument order is bound to CreerTabSol's parameters. Control fields of the same
            ' type can be swapped without a compile error, so keep the order aligned.
            ' TextBoNiveau2SolParametreBSotoTab7 is a separate field with its own name and must be
            ' passed as it is.
            CreerTabSol(Tab7, GroupBoxCommentaireTab7, GroupBoxProprieteMecaniqueSolTab7, GroupBoxPropriétéSolTab7, ComboBoxSolTab7, LabelTypeSolTab7, LabelNiveau2SolGeorgeTab7, ComboBoxNiveau2SolGeorgeTab7, LabelNiveau1SolTerrainDonneeTab7, ComboBoxNiveau1SolTerrainDonneeTab7, LabelNiveau1SolLabTab7, ComboBoxNiveau1SolLabTab7, ButtonNiveau2SolbSotoTab7, LabelNiveau2SolbSotoTab7, TextBoxNiveau2SolModuleSotoTab7, TextBoxNiveau2SolSatSotoTab7, LabelNiveau2SolSatSotoTab7, TextBoxNiveau2SolFineSotoTab7, LabelNiveau2SolFineSotoTab7, LabelNiveau2SolModuleSotoTab7, RadioButtonNiveau2SotoSolTab7, TextBoxNiveau2SolRhodGeorgeTab7, TextBoxNiveau2SolRhodmaxGeorgeTab7, TextBoxNiveau2SolCuGeorgeTab7, TextBoxNiveau2SolFineGeorgeTab7, TextBoxNiveau2SolWGeorgeTab7, TextBoxNiveau2SolWoptGeorgeTab7, TextBoxNiveau2SolILGeorgeTab7, LabelNiveau2SolWGeorgeTab7, LabelNiveau2SolRhodGeorgeTab7, LabelNiveau2SolRhodmaxGeorgeTab7, LabelNiveau2SolWoptGeorgeTab7, LabelNiveau2SolILGeorgeTab7, LabelNiveau2SolFineGeorgeTab7, LabelNiveau2SolCuGeorgeTab7, TextBoxNiveau2SolCBRTab7, LabelNiveau2SolCBRTab7, RadioButtonNiveau2CBRSolTab7, RadioButtonNiveau2GeorgeSolTab7, LabelNiveau1SolK22LabTab7, LabelNiveau1SolK11LabTab7, TextBoxNiveau1SolTerrainTab7, LabelNiveau1SolTerrainTab7, RadioButtonNiveau1TerrainSolTab7, RadioButtonNiveau1LabSolTab7, TextBoxNiveau1SolK2LabTab7, LabelNiveau1SolK2LabTab7, TextBoxNiveau1SolK1LabTab7, LabelNiveau1SolK1LabTab7, NumericUpDownNiveau3SolModuleTab7, LabelNiveau3SolModuleTab7, CheckBoxNiveau3SolTab7, CheckBoxNiveau2SolTab7, CheckBoxNiveau1SolTab7, LabelInfoMateriauFixeTab7, LabelInfoMateriauTab7, LabelWarningNumericTab7, LabelNiveau2SolParametreBSotoTab7, TextBoNiveau2SolParametreBSotoTab7, TextBoxNiveau1SolK3LabTab7, LabelNiveau1SolK3LabTab7, LabelNiveau1SolK33LabTab7)

            ' Runs after the soil controls have been handed to CreerTabSol, with the tab named
            ' "Tab7" and the layer-7 data set.
            DeterminerParametreSol("Tab7", BD_renriLioDataSet7)

            'met l'epaisseur de départ à 300mm
            NumericUpDownEpaisseur7.Value = 300
            ' Soil also starts at 300 mm thickness, Poisson 0.35 and interface 1, inside the
            ' 0..3000 range the Else above has just set. Each arrow click moves it by 10 mm.
            NumericUpDownEpaisseur7.ReadOnly = False
            NumericUpDownEpaisseur7.ForeColor = Color.Black
            NumericUpDownEpaisseur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
            NumericUpDownPoisson7.Value = 0.35
            NumericUpDownPoisson7.ForeColor = Color.Black
            NumericUpDownPoisson7.ReadOnly = False
            NumericUpDownPoisson7.DecimalPlaces = 2
            NumericUpDownInterface7.Value = 1
            NumericUpDownInterface7.ReadOnly = False
            NumericUpDownInterface7.ForeColor = Color.Black
            NumericUpDownPoisson7.DecimalPlaces = 2

        End If
        ' At most one of the four caption checks can match, because each compares the same Text
        ' with different strings.
        If ComboBoxCouche7.Text = "Autre Couche" Or ComboBoxCouche7.Text = "Other layer" Then
            ' Unlike the three material branches, this handler creates no new instances for the
            ' fields passed here. CreerTabAutre receives the form's existing field values for
            ' them.
            CreerTabAutre(Tab7, GroupBoxTypeCoucheAutreTab7, GroupBoxProprieteCoucheAutreTab7, LabelAVenirTab7, PictureBoxAVenirTab7, RadioButtonCoucheRenforcementTab7, RadioButtonCoucheDrainanteTab7, RadioButtonCoucheIsolanteTab7, GroupBoxInformationTab7, LabelInformationLigne2Tab7, LabelInformationLigne1Tab7, LabelInformationDrenajeLigne1Tab7, ComboBoxAutreMateriauTab7, LabelAutreCoucheSelectionTab7, TextBoxKfTab7, TextBoxResistanceCTab7, LabelKfTab7, LabelResistanceCTab7, TextBoxKuTab7, TextBoxModuleCTab7, LabelKuTab7, LabelModuleCTab7, NumericUpDownEpaisseurIsolantTab7, LabelEpaisseurIsolantTab7, RadioButtonMethode1Tab7, RadioButtonMethode2Tab7, LabelMethodeProtectionTab7, TextBoxWTab7, TextBoxMasseVolumiqueTab7, TextBoxFineTab7, TextBoxSp0Tab7, TextBoxKsTab7, LabelAvgSR_SRrefTab7, TextAvgSR_SRrefTab7, Label_FPTab7, Label_EteTab7, Label_AutTab7, Label_TempsTab7, Label_SRrefTab7, Label_SRdefTab7, Label_GainTab7, Label_FactorS_sdrTab7, Label_FactorS_drTab7, Text_Temps_FPTab7, Text_Temps_EteTab7, Text_Temps_AutTab7, Text_SRref_FPTab7, Text_SRref_EteTab7, Text_SRref_AutTab7, Text_SRdef_FPTab7, Text_SRdef_EteTab7, Text_SRdef_AutTab7, Text_Gain_FPTab7, Text_Gain_EteTab7, Text_Gain_AutTab7, Text_FactorS_sdr_FPTab7, Text_FactorS_sdr_EteTab7, Text_FactorS_sdr_AutTab7, Text_FactorS_dr_FPTab7, Text_FactorS_dr_EteTab7, Text_FactorS_dr_AutTab7)
            ' Receives layer 7's thickness, Poisson and interface controls. It runs after the Else
            ' above set Minimum 0 and Maximum 3000, so whatever range it applies is the one that
            ' stays.
            ProprieteCoucheAutre(NumericUpDownEpaisseur7, NumericUpDownPoisson7, NumericUpDownInterface7)
        End If

        ' Runs on every path except removal, so it replaces the White back colours set in the
        ' first If, and a removed layer keeps Control.
        If NumericUpDownEpaisseur7.Enabled Then
            ' Only BackColor is reset to the system Window colour. ForeColor stays as the branch
            ' above left it: Black for the three material branches.
            NumericUpDownEpaisseur7.BackColor = System.Drawing.SystemColors.Window
            NumericUpDownPoisson7.BackColor = System.Drawing.SystemColors.Window
        End If

    End Sub

End Class
