' Rebuilds the sixth layer's property page each time the layer-6 material choice changes, and sets
' that layer's thickness, Poisson and interface boxes to fit the new choice. The handler first
' empties the page, then either disables the boxes for a removed layer or enables them. It then
' runs at most one material block, since each block compares the combo text with a different pair
' of French and English item names. Each of the asphalt, granular and soil blocks assigns new
' controls to the form's Tab6 fields, hands them to a Creer builder that places them on Tab6,
' calls a Determiner routine with BD_renriLioDataSet6, and writes default values. The Other layer
' block builds its page and passes the three boxes to ProprieteCoucheAutre instead. Option Strict
' Off lets Double literals such as 0.35 be assigned to the Decimal Value properties without an
' explicit conversion.
Option Strict Off

Imports System.Data.OleDb
Imports System.Math
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports OxyPlot.WindowsForms
Imports OxyPlot.Annotations
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports Microsoft


Partial Class frmStructure

    ''' <summary>
    ''' Runs on every change of ComboBoxCouche6's selected index, including changes made from code,
    ''' such as the -1 assignment in the removal branch. The work follows a fixed order: clear the
    ''' page, enable or disable the boxes, build the material controls, then set defaults. The Else
    ''' under the asphalt block runs before the granular and soil blocks, so their value of 300 is
    ''' assigned while the thickness range is 0 to 3000.
    ''' </summary>
    Private Sub ComboBoxCouche6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche6.SelectedIndexChanged
        'Libérer l'espace réserver à la couche (retirer les propiétés de construction et les controls)
        ViderOnglet(CType(TabCouche.Controls("Tab6"), TabPage))
        ' Controls("Tab6") finds the page by its Name, so if TabCouche has no child with that name
        ' the lookup yields Nothing and this line throws. Clear detaches every control still on
        ' the page after ViderOnglet has been given it. Each material block below therefore starts
        ' from an empty page, and the previous controls are no longer shown.
        TabCouche.Controls("Tab6").Controls.Clear()
        ' SelectTab takes a zero-based index, so 5 brings the sixth page forward before it is
        ' rebuilt.
        TabCouche.SelectTab(5)

        'Activer les NumericUpDown de base
        NumericUpDownPoisson6.Enabled = True

        'Vider les groupbox dans le cas où on quitte un matériau vers l'état '(supprimer)' ou elles ne vont pas être exploitées (Commentaire Matériau possède des élément construtcion...)
        If ComboBoxCouche6.SelectedIndex = -1 Or ComboBoxCouche6.Text = "(supprimer)" Or ComboBoxCouche6.Text = "(remove)" Then
            ' When the index was not already -1, this assignment changes it and raises
            ' SelectedIndexChanged again. The handler re-enters, passes the -1 test, runs this
            ' branch a second time and assigns -1 with no change, which raises no further event.
            ' The clearing below therefore runs once in the nested call and again when the outer
            ' call resumes.
            ComboBoxCouche6.SelectedIndex = -1

            'Bloquer et vider les champs :
            NumericUpDownEpaisseur6.Enabled = False
            ' Both boxes are disabled for a removed layer, while the interface box is left as it
            ' is.
            NumericUpDownPoisson6.Enabled = False
            ' NumericUpDown throws ArgumentOutOfRangeException when Value falls outside
            ' Minimum..Maximum, so this needs Minimum at most 0. The same rule holds for the
            ' Poisson zero below and for every default assigned in the material blocks.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur6.Minimum = 0
            NumericUpDownEpaisseur6.Value = 0
            ' BackColor and ForeColor both take SystemColors.Control, so the zero is drawn in the
            ' background color and the cell looks empty and grey.
            NumericUpDownEpaisseur6.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownEpaisseur6.ForeColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson6.Value = 0
            NumericUpDownPoisson6.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson6.ForeColor = System.Drawing.SystemColors.Control

        Else
            ' Every choice other than removal enables both boxes again, including a text that
            ' matches none of the material blocks below.
            NumericUpDownEpaisseur6.Enabled = True
            NumericUpDownPoisson6.Enabled = True
            ' White on white hides the digits for now. Each material block below sets ForeColor
            ' back to Color.Black, and the end of the handler sets BackColor to Window. A choice
            ' that matches no block keeps the white ForeColor.
            NumericUpDownEpaisseur6.BackColor = System.Drawing.Color.White
            NumericUpDownEpaisseur6.ForeColor = System.Drawing.Color.White
            NumericUpDownPoisson6.BackColor = System.Drawing.Color.White
            NumericUpDownPoisson6.ForeColor = System.Drawing.Color.White
        End If

        'Si matériau Enrobé
        If ComboBoxCouche6.Text = "Enrobé bitumineux" Or ComboBoxCouche6.Text = "Asphalt mixture" Then

            ' Every asphalt control is created anew before the builder call. The fields are
            ' reassigned, so any member of frmStructure that reads them afterwards gets the
            ' instances placed on the page now, not the ones Clear detached above.
            GroupBoxPropriétéTab6 = New GroupBox
            LabelTypeEnrobéTab6 = New Label
            ComboBoxEnrobéTab6 = New ComboBox
            LabelTypeBitumeTab6 = New Label
            ComboBoxBitumeTab6 = New ComboBox

            ' Only the existence of each control matters before the call, not the order of
            ' creation, because CreerTabEnrobe receives every one of them by argument position.
            GroupBoxProprieteMecaniqueEnrobeTab6 = New System.Windows.Forms.GroupBox()
            LabelNiveau2NomEnrobeTab6 = New System.Windows.Forms.Label()
            ComboBoxNiveau2NomEnrobeTab6 = New System.Windows.Forms.ComboBox()
            Label2Niveau3Tab6 = New System.Windows.Forms.Label()
            Label1Niveau3Tab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2EoHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2EinfHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2DeltaHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2kHSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2InifiniHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2hHSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2EHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2TauHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2Coeffa2HSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2Coeffa1HSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2Chiffre2HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2LettreA2HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2Chiffre1HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2LettreA1HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2oHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2TauHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2hHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2kHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2DeltaHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau2EoHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1EoHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1EinfHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1DeltaHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1kHSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1InifiniHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1hHSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1EHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1TauHSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1Coeffa2HSTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1Coeffa1HSTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1Chiffre2HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1LettreA2HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1Chiffre1HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1LettreA1HSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1oHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1TauHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1hHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1kHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1DeltaHSTab6 = New System.Windows.Forms.Label()
            LabelNiveau1EoHSTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2Coeffa2Tab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1Coeffa2Tab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2Coeffa1Tab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1Coeffa1Tab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GammaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2BetaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1GammaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2AlphaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1BetaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2DeltaTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1AlphaTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2Chiffre2Tab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1DeltaTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2LettreA2Tab6 = New System.Windows.Forms.Label()
            LabelNiveau1Chiffre2Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2Chiffre1Tab6 = New System.Windows.Forms.Label()
            LabelNiveau1LettreA2Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2LettreATab6 = New System.Windows.Forms.Label()
            LabelNiveau1Chiffre1Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2GammaTab6 = New System.Windows.Forms.Label()
            LabelNiveau1LettreATab6 = New System.Windows.Forms.Label()
            LabelNiveau2BetaTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GammaTab6 = New System.Windows.Forms.Label()
            LabelNiveau2AlphaTab6 = New System.Windows.Forms.Label()
            LabelNiveau1BetaTab6 = New System.Windows.Forms.Label()
            LabelNiveau2DeltaTab6 = New System.Windows.Forms.Label()
            LabelNiveau1AlphaTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau2HSTab6 = New System.Windows.Forms.RadioButton()
            LabelNiveau1DeltaTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau2WitTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau1HSTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau1WitTab6 = New System.Windows.Forms.RadioButton()
            ' The three level checkboxes and the Poisson checkbox are created here. The Poisson
            ' checkbox is checked only at the end of this block, after the builder has received
            ' it.
            CheckBoxNiveau3Tab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau2Tab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau1Tab6 = New System.Windows.Forms.CheckBox()
            CheckBoxPoissonTab6 = New System.Windows.Forms.CheckBox()
            ' GroupBoxCommentaireTab6 and the three info labels are shared field names. The
            ' asphalt, granular and soil blocks each create them again, so after any of those
            ' choices the fields point at the set built for that material.
            GroupBoxCommentaireTab6 = New System.Windows.Forms.GroupBox()
            LabelInfoMateriauFixeTab6 = New System.Windows.Forms.Label()
            LabelInfoMateriauTab6 = New System.Windows.Forms.Label()
            LabelWarningNumericTab6 = New System.Windows.Forms.Label()


            ' The argument list has to follow CreerTabEnrobe's parameter order exactly. Many
            ' arguments share the same control type, so a swapped pair still compiles and has to
            ' be caught by checking against the parameter list. The page comes first and
            ' BD_renriLioDataSet6 comes last.
            CreerTabEnrobe(Tab6, GroupBoxPropriétéTab6, LabelTypeEnrobéTab6, ComboBoxEnrobéTab6, LabelTypeBitumeTab6, ComboBoxBitumeTab6,
                           GroupBoxProprieteMecaniqueEnrobeTab6, LabelNiveau2NomEnrobeTab6, ComboBoxNiveau2NomEnrobeTab6, Label2Niveau3Tab6, Label1Niveau3Tab6, TextBoxNiveau2EoHSTab6,
                           TextBoxNiveau2EinfHSTab6, TextBoxNiveau2DeltaHSTab6, TextBoxNiveau2kHSTab6, LabelNiveau2InifiniHSTab6, TextBoxNiveau2hHSTab6, LabelNiveau2EHSTab6, TextBoxNiveau2TauHSTab6, TextBoxNiveau2Coeffa2HSTab6,
                           TextBoxNiveau2Coeffa1HSTab6, LabelNiveau2Chiffre2HSTab6, LabelNiveau2LettreA2HSTab6, LabelNiveau2Chiffre1HSTab6, LabelNiveau2LettreA1HSTab6, LabelNiveau2oHSTab6, LabelNiveau2TauHSTab6,
                           LabelNiveau2hHSTab6, LabelNiveau2kHSTab6, LabelNiveau2DeltaHSTab6, LabelNiveau2EoHSTab6, TextBoxNiveau1EoHSTab6, TextBoxNiveau1EinfHSTab6, TextBoxNiveau1DeltaHSTab6, TextBoxNiveau1kHSTab6, LabelNiveau1InifiniHSTab6, TextBoxNiveau1hHSTab6,
                           LabelNiveau1EHSTab6, TextBoxNiveau1TauHSTab6, TextBoxNiveau1Coeffa2HSTab6, TextBoxNiveau1Coeffa1HSTab6, LabelNiveau1Chiffre2HSTab6, LabelNiveau1LettreA2HSTab6, LabelNiveau1Chiffre1HSTab6, LabelNiveau1LettreA1HSTab6, LabelNiveau1oHSTab6, LabelNiveau1TauHSTab6, LabelNiveau1hHSTab6, LabelNiveau1kHSTab6, LabelNiveau1DeltaHSTab6, LabelNiveau1EoHSTab6,
                           TextBoxNiveau2Coeffa2Tab6, TextBoxNiveau1Coeffa2Tab6, TextBoxNiveau2Coeffa1Tab6, TextBoxNiveau1Coeffa1Tab6, TextBoxNiveau2GammaTab6, TextBoxNiveau2BetaTab6, TextBoxNiveau1GammaTab6, TextBoxNiveau2AlphaTab6, TextBoxNiveau1BetaTab6, TextBoxNiveau2DeltaTab6, TextBoxNiveau1AlphaTab6, LabelNiveau2Chiffre2Tab6, TextBoxNiveau1DeltaTab6,
                           LabelNiveau2LettreA2Tab6, LabelNiveau1Chiffre2Tab6, LabelNiveau2Chiffre1Tab6, LabelNiveau1LettreA2Tab6, LabelNiveau2LettreATab6, LabelNiveau1Chiffre1Tab6, LabelNiveau2GammaTab6, LabelNiveau1LettreATab6, LabelNiveau2BetaTab6, LabelNiveau1GammaTab6, LabelNiveau2AlphaTab6, LabelNiveau1BetaTab6, LabelNiveau2DeltaTab6, LabelNiveau1AlphaTab6, RadioButtonNiveau2HSTab6,
                           LabelNiveau1DeltaTab6, RadioButtonNiveau2WitTab6, RadioButtonNiveau1HSTab6, RadioButtonNiveau1WitTab6, CheckBoxNiveau3Tab6, CheckBoxNiveau2Tab6, CheckBoxNiveau1Tab6, CheckBoxPoissonTab6, GroupBoxCommentaireTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, BD_renriLioDataSet6)

            ' Called only after the builder has received the new controls. It names the page by
            ' the string "Tab6" rather than by the TabPage object, and it takes the same
            ' BD_renriLioDataSet6 that was passed to CreerTabEnrobe.
            DeterminerParametretypeEnrobeEtGrade("Tab6", BD_renriLioDataSet6)

            ' 100 is the asphalt default thickness. This block sets no range of its own, so the
            ' assignment depends on the Minimum and Maximum left by the previous choice.
            NumericUpDownEpaisseur6.Value = 100
            NumericUpDownEpaisseur6.ReadOnly = False
            NumericUpDownEpaisseur6.ForeColor = Color.Black
            ' Restores a regular 8.25-point Microsoft Sans Serif on the thickness box. The last
            ' argument is the GDI character set, given as 0.
            NumericUpDownEpaisseur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' DecimalPlaces affects only the display, so setting it after Value leaves the stored
            ' 0.35 unchanged. With two places it is shown in full.
            NumericUpDownPoisson6.Value = 0.35
            NumericUpDownPoisson6.ForeColor = Color.Black
            NumericUpDownPoisson6.ReadOnly = False
            NumericUpDownPoisson6.DecimalPlaces = 2
            ' The interface box gets 1 here and in the granular and soil blocks. The removal
            ' branch does not touch it, so after a removal it keeps its last value.
            NumericUpDownInterface6.Value = 1
            NumericUpDownInterface6.ReadOnly = False
            NumericUpDownInterface6.ForeColor = Color.Black

            NumericUpDownPoisson6.DecimalPlaces = 2
            NumericUpDownEpaisseur6.BackColor = System.Drawing.SystemColors.Window
            NumericUpDownPoisson6.BackColor = System.Drawing.SystemColors.Window

            ' Asphalt thickness moves by 5 per arrow click, while the other materials move by 10,
            ' set in the Else below. For example, one click up from the asphalt default of 100
            ' gives 105, and one click up from a granular 300 gives 310.
            NumericUpDownEpaisseur6.Increment = 5
            ' The checkbox is checked after CreerTabEnrobe has received it, so the state lands on
            ' the instance now on the page. Any CheckedChanged handler attached to it runs at this
            ' point.
            CheckBoxPoissonTab6.Checked = True
        Else
            'Epaisseur
            NumericUpDownEpaisseur6.Increment = 10
            ' Runs for every choice other than asphalt, including removal and Other layer, and
            ' before those blocks write their values. On removal, Minimum is already 0 from the
            ' branch above. For Other layer, ProprieteCoucheAutre runs later.
            NumericUpDownEpaisseur6.Minimum = 0
            ' Gives the granular and soil blocks a 0 to 3000 range, so their default of 300 is
            ' accepted. For example, a thickness of 3010 would fall outside this range and be
            ' rejected.
            NumericUpDownEpaisseur6.Maximum = 3000

        End If

        'Si matériau Granulaire
        If ComboBoxCouche6.Text = "Matériaux granulaire" Or ComboBoxCouche6.Text = "Granular material" Then

            ' The comment group and info labels are created first because CreerTabGranulaire takes
            ' them as arguments alongside the granular controls. Unlike the asphalt builder, this
            ' builder receives no dataset.
            GroupBoxCommentaireTab6 = New GroupBox
            LabelInfoMateriauFixeTab6 = New Label
            LabelInfoMateriauTab6 = New Label
            LabelWarningNumericTab6 = New Label

            ' NumericUpDownNiveau3GranulaireTab6 is created without a range or value here. Any
            ' limits it gets come from the builder or the Determiner routine, not from this
            ' handler.
            GroupBoxProprieteMecaniqueGranulaireTab6 = New System.Windows.Forms.GroupBox()
            LabelNiveau2GranulaireDonneeTab6 = New System.Windows.Forms.Label()
            ComboBoxNiveau2GranulaireDonneeTab6 = New System.Windows.Forms.ComboBox()
            LabelNiveau1GranulaireK33DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK3DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK22DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK2DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK11DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK1DonneeTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK33LabTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK3LabTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK22LabTab6 = New System.Windows.Forms.Label()
            LabelNiveau1GranulaireK2LabTab6 = New System.Windows.Forms.Label()
            NumericUpDownNiveau3GranulaireTab6 = New System.Windows.Forms.NumericUpDown()
            LabelNiveau3GranulaireModuleTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2GranulaireCBRTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2GranulaireCBRTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2GranulaireDensiteSecheTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireDensiteTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireCuTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireFineTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireDensiteGrainTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireWTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireWoptTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2GranulaireSatTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2GranulaireWTab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireDensite4Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireDensite1Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireWoptTab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireSatTab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireDensite7Tab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireFineTab6 = New System.Windows.Forms.Label()
            LabelNiveau2GranulaireCuTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau2CBRGranulaireTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau2MellizoGranulaireTab6 = New System.Windows.Forms.RadioButton()
            TextBoxNiveau1GranulaireK3DonneeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1GranulaireK2DonneeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1GranulaireK1DonneeTab6 = New System.Windows.Forms.TextBox()
            ComboBoxNiveau1GranulaireTab6 = New System.Windows.Forms.ComboBox()
            RadioButtonNiveau1DonneeGranulaireTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau1LabGranulaireTab6 = New System.Windows.Forms.RadioButton()
            TextBoxNiveau1GranulaireK3LabTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1GranulaireK2LabTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1GranulaireK1LabTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1GranulaireK11LabTab6 = New System.Windows.Forms.Label()
            CheckBoxNiveau3GranulaireTab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau2GranulaireTab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau1GranulaireTab6 = New System.Windows.Forms.CheckBox()
            LabelNiveau1GranulaireK1LabTab6 = New System.Windows.Forms.Label()

            ' The type group, its combo and label, and the Abs text box and label are created
            ' last. They appear at different positions in the builder's argument list, which is
            ' fine because each only needs to exist before the call.
            GroupBoxPropriétéGranulaireTab6 = New System.Windows.Forms.GroupBox()
            ComboBoxGranulaireTab6 = New System.Windows.Forms.ComboBox()
            LabelTypeGranulaireTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2GranulaireAbsTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2GranulaireAbsTab6 = New System.Windows.Forms.Label()

            'Création du controle Granulaire
            CreerTabGranulaire(Tab6, GroupBoxPropriétéGranulaireTab6, GroupBoxProprieteMecaniqueGranulaireTab6, GroupBoxCommentaireTab6, ComboBoxGranulaireTab6, LabelTypeGranulaireTab6, LabelNiveau2GranulaireDonneeTab6, LabelNiveau1GranulaireK33DonneeTab6, LabelNiveau1GranulaireK3DonneeTab6, LabelNiveau1GranulaireK22DonneeTab6, LabelNiveau1GranulaireK2DonneeTab6, LabelNiveau1GranulaireK11DonneeTab6, LabelNiveau1GranulaireK1DonneeTab6, LabelNiveau1GranulaireK33LabTab6, LabelNiveau1GranulaireK3LabTab6, LabelNiveau1GranulaireK22LabTab6, LabelNiveau1GranulaireK2LabTab6, LabelNiveau3GranulaireModuleTab6, LabelNiveau2GranulaireCBRTab6, LabelNiveau2GranulaireWTab6, LabelNiveau2GranulaireDensite4Tab6, LabelNiveau2GranulaireDensite1Tab6, LabelNiveau2GranulaireWoptTab6, LabelNiveau2GranulaireSatTab6, LabelNiveau2GranulaireDensite7Tab6, LabelNiveau2GranulaireFineTab6, LabelNiveau2GranulaireCuTab6, LabelNiveau1GranulaireK11LabTab6, LabelNiveau1GranulaireK1LabTab6, ComboBoxNiveau2GranulaireDonneeTab6, ComboBoxNiveau1GranulaireTab6, TextBoxNiveau2GranulaireCBRTab6, TextBoxNiveau2GranulaireDensiteSecheTab6, TextBoxNiveau2GranulaireDensiteTab6, TextBoxNiveau2GranulaireCuTab6, TextBoxNiveau2GranulaireFineTab6, TextBoxNiveau2GranulaireDensiteGrainTab6, TextBoxNiveau2GranulaireWTab6, TextBoxNiveau2GranulaireWoptTab6, TextBoxNiveau2GranulaireSatTab6, TextBoxNiveau1GranulaireK3DonneeTab6, TextBoxNiveau1GranulaireK2DonneeTab6, TextBoxNiveau1GranulaireK1DonneeTab6, TextBoxNiveau1GranulaireK3LabTab6, TextBoxNiveau1GranulaireK2LabTab6, TextBoxNiveau1GranulaireK1LabTab6, NumericUpDownNiveau3GranulaireTab6, CheckBoxNiveau1GranulaireTab6, CheckBoxNiveau2GranulaireTab6, CheckBoxNiveau3GranulaireTab6, RadioButtonNiveau2CBRGranulaireTab6, RadioButtonNiveau2MellizoGranulaireTab6, RadioButtonNiveau1DonneeGranulaireTab6, RadioButtonNiveau1LabGranulaireTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, TextBoxNiveau2GranulaireAbsTab6, LabelNiveau2GranulaireAbsTab6)

            'Création des différents niveaux de propriétés selon le nouveau matériau sélectionner
            DeterminerParametreMateriauGranulaire("Tab6", BD_renriLioDataSet6)

            'Graphisme colonne épaisseur
            NumericUpDownEpaisseur6.Value = 300
            NumericUpDownEpaisseur6.ReadOnly = False
            ' The black foreground makes the 300 written above visible again after the
            ' white-on-white state set near the top of the handler.
            NumericUpDownEpaisseur6.ForeColor = Color.Black
            NumericUpDownEpaisseur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            'Graphisme colonne poisson
            NumericUpDownPoisson6.Value = 0.35
            NumericUpDownPoisson6.ForeColor = Color.Black
            NumericUpDownPoisson6.ReadOnly = False
            NumericUpDownPoisson6.DecimalPlaces = 2
            'Graphisme colonne interface
            NumericUpDownInterface6.Value = 1
            NumericUpDownInterface6.ReadOnly = False
            NumericUpDownInterface6.ForeColor = Color.Black

            NumericUpDownPoisson6.DecimalPlaces = 2
        End If

        'Si matériau sol
        If ComboBoxCouche6.Text = "Sol" Or ComboBoxCouche6.Text = "Soil" Then

            'Détermine les valeurs des numeric suivant le matériau choisi
            GroupBoxCommentaireTab6 = New GroupBox
            ' As in the granular block, the comment group and info labels are recreated before the
            ' soil controls, since CreerTabSol also takes them as arguments.
            LabelInfoMateriauFixeTab6 = New Label
            LabelInfoMateriauTab6 = New Label
            LabelWarningNumericTab6 = New Label
            GroupBoxProprieteMecaniqueSolTab6 = New System.Windows.Forms.GroupBox()
            LabelNiveau2SolGeorgeTab6 = New System.Windows.Forms.Label()
            ComboBoxNiveau2SolGeorgeTab6 = New System.Windows.Forms.ComboBox()
            LabelNiveau1SolTerrainDonneeTab6 = New System.Windows.Forms.Label()
            ComboBoxNiveau1SolTerrainDonneeTab6 = New System.Windows.Forms.ComboBox()
            LabelNiveau1SolLabTab6 = New System.Windows.Forms.Label()
            ComboBoxNiveau1SolLabTab6 = New System.Windows.Forms.ComboBox()
            ButtonNiveau2SolbSotoTab6 = New System.Windows.Forms.Button()
            LabelNiveau2SolbSotoTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2SolModuleSotoTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolSatSotoTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2SolSatSotoTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2SolFineSotoTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2SolFineSotoTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolModuleSotoTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau2SotoSolTab6 = New System.Windows.Forms.RadioButton()
            TextBoxNiveau2SolRhodGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolRhodmaxGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolCuGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolFineGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolWGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolWoptGeorgeTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau2SolILGeorgeTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2SolWGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolRhodGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolRhodmaxGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolWoptGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolILGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolFineGeorgeTab6 = New System.Windows.Forms.Label()
            LabelNiveau2SolCuGeorgeTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau2SolCBRTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau2SolCBRTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau2CBRSolTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau2GeorgeSolTab6 = New System.Windows.Forms.RadioButton()
            LabelNiveau1SolK22LabTab6 = New System.Windows.Forms.Label()
            LabelNiveau1SolK11LabTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1SolTerrainTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1SolTerrainTab6 = New System.Windows.Forms.Label()
            RadioButtonNiveau1TerrainSolTab6 = New System.Windows.Forms.RadioButton()
            RadioButtonNiveau1LabSolTab6 = New System.Windows.Forms.RadioButton()
            TextBoxNiveau1SolK2LabTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1SolK2LabTab6 = New System.Windows.Forms.Label()
            TextBoxNiveau1SolK1LabTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1SolK1LabTab6 = New System.Windows.Forms.Label()
            ' The level-3 soil module box is created without a range here. Its limits come from
            ' code outside this handler.
            NumericUpDownNiveau3SolModuleTab6 = New System.Windows.Forms.NumericUpDown()
            LabelNiveau3SolModuleTab6 = New System.Windows.Forms.Label()
            CheckBoxNiveau3SolTab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau2SolTab6 = New System.Windows.Forms.CheckBox()
            CheckBoxNiveau1SolTab6 = New System.Windows.Forms.CheckBox()

            GroupBoxPropriétéSolTab6 = New System.Windows.Forms.GroupBox()
            ComboBoxSolTab6 = New System.Windows.Forms.ComboBox()
            LabelTypeSolTab6 = New System.Windows.Forms.Label()

            LabelNiveau2SolParametreBSotoTab6 = New System.Windows.Forms.Label()
            TextBoNiveau2SolParametreBSotoTab6 = New System.Windows.Forms.TextBox()
            TextBoxNiveau1SolK3LabTab6 = New System.Windows.Forms.TextBox()
            LabelNiveau1SolK3LabTab6 = New System.Windows.Forms.Label()
            LabelNiveau1SolK33LabTab6 = New System.Windows.Forms.Label()


            ' CreerTabGranulaire takes the comment group fourth, after its two other groups, but
            ' CreerTabSol takes it second, right after the page. Each builder has its own
            ' parameter order, so an argument list cannot be copied from one call to another.
            CreerTabSol(Tab6, GroupBoxCommentaireTab6, GroupBoxProprieteMecaniqueSolTab6, GroupBoxPropriétéSolTab6, ComboBoxSolTab6, LabelTypeSolTab6, LabelNiveau2SolGeorgeTab6, ComboBoxNiveau2SolGeorgeTab6, LabelNiveau1SolTerrainDonneeTab6, ComboBoxNiveau1SolTerrainDonneeTab6, LabelNiveau1SolLabTab6, ComboBoxNiveau1SolLabTab6, ButtonNiveau2SolbSotoTab6, LabelNiveau2SolbSotoTab6, TextBoxNiveau2SolModuleSotoTab6, TextBoxNiveau2SolSatSotoTab6, LabelNiveau2SolSatSotoTab6, TextBoxNiveau2SolFineSotoTab6, LabelNiveau2SolFineSotoTab6, LabelNiveau2SolModuleSotoTab6, RadioButtonNiveau2SotoSolTab6, TextBoxNiveau2SolRhodGeorgeTab6, TextBoxNiveau2SolRhodmaxGeorgeTab6, TextBoxNiveau2SolCuGeorgeTab6, TextBoxNiveau2SolFineGeorgeTab6, TextBoxNiveau2SolWGeorgeTab6, TextBoxNiveau2SolWoptGeorgeTab6, TextBoxNiveau2SolILGeorgeTab6, LabelNiveau2SolWGeorgeTab6, LabelNiveau2SolRhodGeorgeTab6, LabelNiveau2SolRhodmaxGeorgeTab6, LabelNiveau2SolWoptGeorgeTab6, LabelNiveau2SolILGeorgeTab6, LabelNiveau2SolFineGeorgeTab6, LabelNiveau2SolCuGeorgeTab6, TextBoxNiveau2SolCBRTab6, LabelNiveau2SolCBRTab6, RadioButtonNiveau2CBRSolTab6, RadioButtonNiveau2GeorgeSolTab6, LabelNiveau1SolK22LabTab6, LabelNiveau1SolK11LabTab6, TextBoxNiveau1SolTerrainTab6, LabelNiveau1SolTerrainTab6, RadioButtonNiveau1TerrainSolTab6, RadioButtonNiveau1LabSolTab6, TextBoxNiveau1SolK2LabTab6, LabelNiveau1SolK2LabTab6, TextBoxNiveau1SolK1LabTab6, LabelNiveau1SolK1LabTab6, NumericUpDownNiveau3SolModuleTab6, LabelNiveau3SolModuleTab6, CheckBoxNiveau3SolTab6, CheckBoxNiveau2SolTab6, CheckBoxNiveau1SolTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, LabelNiveau2SolParametreBSotoTab6, TextBoNiveau2SolParametreBSotoTab6, TextBoxNiveau1SolK3LabTab6, LabelNiveau1SolK3LabTab6, LabelNiveau1SolK33LabTab6)

            ' Like the other Determiner calls, this one names the page by the "Tab6" string. It
            ' uses BD_renriLioDataSet6, which CreerTabSol did not receive.
            DeterminerParametreSol("Tab6", BD_renriLioDataSet6)

            'Graphisme colonne épaisseur
            NumericUpDownEpaisseur6.Value = 300
            NumericUpDownEpaisseur6.ReadOnly = False
            NumericUpDownEpaisseur6.ForeColor = Color.Black
            NumericUpDownEpaisseur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            'Graphisme colonne poisson
            NumericUpDownPoisson6.Value = 0.35
            NumericUpDownPoisson6.ForeColor = Color.Black
            NumericUpDownPoisson6.ReadOnly = False
            NumericUpDownPoisson6.DecimalPlaces = 2

            'Graphisme colonne interface
            NumericUpDownInterface6.Value = 1
            NumericUpDownInterface6.ReadOnly = False
            NumericUpDownInterface6.ForeColor = Color.Black

            NumericUpDownPoisson6.DecimalPlaces = 2
        End If
        ' This block writes no thickness, Poisson or interface value itself. Those three boxes are
        ' handed to ProprieteCoucheAutre once the page is built.
        If ComboBoxCouche6.Text = "Autre Couche" Or ComboBoxCouche6.Text = "Other layer" Then
            ' None of the controls passed here is created in this handler, so CreerTabAutre
            ' receives whatever objects these Tab6 fields already reference.
            CreerTabAutre(Tab6, GroupBoxTypeCoucheAutreTab6, GroupBoxProprieteCoucheAutreTab6, LabelAVenirTab6, PictureBoxAVenirTab6, RadioButtonCoucheRenforcementTab6, RadioButtonCoucheDrainanteTab6, RadioButtonCoucheIsolanteTab6, GroupBoxInformationTab6, LabelInformationLigne2Tab6, LabelInformationLigne1Tab6, LabelInformationDrenajeLigne1Tab6, ComboBoxAutreMateriauTab6, LabelAutreCoucheSelectionTab6, TextBoxKfTab6, TextBoxResistanceCTab6, LabelKfTab6, LabelResistanceCTab6, TextBoxKuTab6, TextBoxModuleCTab6, LabelKuTab6, LabelModuleCTab6, NumericUpDownEpaisseurIsolantTab6, LabelEpaisseurIsolantTab6, RadioButtonMethode1Tab6, RadioButtonMethode2Tab6, LabelMethodeProtectionTab6, TextBoxWTab6, TextBoxMasseVolumiqueTab6, TextBoxFineTab6, TextBoxSp0Tab6, TextBoxKsTab6, LabelAvgSR_SRrefTab6, TextAvgSR_SRrefTab6, Label_FPTab6, Label_EteTab6, Label_AutTab6, Label_TempsTab6, Label_SRrefTab6, Label_SRdefTab6, Label_GainTab6, Label_FactorS_sdrTab6, Label_FactorS_drTab6, Text_Temps_FPTab6, Text_Temps_EteTab6, Text_Temps_AutTab6, Text_SRref_FPTab6, Text_SRref_EteTab6, Text_SRref_AutTab6, Text_SRdef_FPTab6, Text_SRdef_EteTab6, Text_SRdef_AutTab6, Text_Gain_FPTab6, Text_Gain_EteTab6, Text_Gain_AutTab6, Text_FactorS_sdr_FPTab6, Text_FactorS_sdr_EteTab6, Text_FactorS_sdr_AutTab6, Text_FactorS_dr_FPTab6, Text_FactorS_dr_EteTab6, Text_FactorS_dr_AutTab6)
            ' Called after CreerTabAutre and after the Else above set Minimum 0 and Maximum 3000.
            ' Any range ProprieteCoucheAutre sets on the thickness box therefore replaces those
            ' two limits.
            ProprieteCoucheAutre(NumericUpDownEpaisseur6, NumericUpDownPoisson6, NumericUpDownInterface6)
        End If
        ' These run after every branch except removal, so the final background is Window for
        ' an enabled layer. The Control background set on removal remains.
        If NumericUpDownEpaisseur6.Enabled Then
            NumericUpDownEpaisseur6.BackColor = System.Drawing.SystemColors.Window
            NumericUpDownPoisson6.BackColor = System.Drawing.SystemColors.Window
        End If
    End Sub

End Class
