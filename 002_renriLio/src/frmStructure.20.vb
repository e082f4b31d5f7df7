' Rebuilds the ninth layer tab of the structure form whenever its layer-type combo box changes,
' and resets that layer's thickness, Poisson and interface spinners to suit the chosen material.
' The handler first empties Tab9. It then either treats the layer as removed or enables the
' spinners. Finally it runs at most one material branch, chosen by comparing the combo text
' against French and English labels. The asphalt, granular and soil branches each assign new
' control instances to the form's variables, pass them with Tab9 to a Creer routine, then call a
' Determiner routine with the tab name and BD_renriLioDataSet9.
Imports System.Data.SqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.draw
Imports iTextSharp.tool.xml
Imports System.Security.Cryptography


Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters throughout this handler. The tab is emptied before any branch adds controls.
    ''' The enable state chosen in the first If decides the final background colour at the end. The
    ''' Else of the asphalt test sets the thickness range that the granular and soil defaults rely
    ''' on. The four material tests are separate If blocks rather than ElseIf, but their labels all
    ''' differ, so one selection enters at most one of them.
    ''' </summary>
    Private Sub ComboBoxCouche9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche9.SelectedIndexChanged
        ' The tab is found by its key "Tab9" among TabCouche's direct children, so a TabPage with
        ' that exact name must exist there; otherwise the cast yields Nothing and these two lines
        ' fail. After ViderOnglet, Controls.Clear detaches every child still on the page, so no
        ' control placed there by the previous selection remains on Tab9 when the branches below
        ' add their own.
        ViderOnglet(CType(TabCouche.Controls("Tab9"), TabPage))
        CType(TabCouche.Controls.Item("Tab9"), TabPage).Controls.Clear()
        ' SelectTab takes a zero-based index, so 8 brings the ninth page, the one just cleared, to
        ' the front.
        TabCouche.SelectTab(8)
        ' This value is provisional: both branches of the next If set Enabled again, so only their
        ' choice stands.
        NumericUpDownPoisson9.Enabled = True

        ' Three cases count as removal: nothing selected (index -1), or the removal entry in
        ' either of the two languages.
        If ComboBoxCouche9.SelectedIndex = -1 Or ComboBoxCouche9.Text = "(supprimer)" Or ComboBoxCouche9.Text = "(remove)" Then
            ' When the removal entry was picked, setting SelectedIndex to -1 changes the index and
            ' so raises this event again. The nested call enters this same branch through the -1
            ' test, sets -1 once more without a change, and therefore does not recurse further.
            ' The outer call then resumes and runs the rest of this method a second time.
            ComboBoxCouche9.SelectedIndex = -1
            NumericUpDownEpaisseur9.Enabled = False
            NumericUpDownPoisson9.Enabled = False
            ' This runs before the Minimum of 0 is set further down, so 0 must already be inside
            ' the control's range. NumericUpDownPoisson9's range is never set in this method at
            ' all.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur9.Minimum = 0
            ' Because the removal path also passes through the non-asphalt Else further down, the
            ' thickness range afterwards is 0 to 3000, which still contains this 0.
            NumericUpDownEpaisseur9.Value = 0
            NumericUpDownEpaisseur9.BackColor = SystemColors.Control
            ' Background and text both become SystemColors.Control, so the zero is drawn in its
            ' background colour and the disabled spinner shows no visible number.
            NumericUpDownEpaisseur9.ForeColor = SystemColors.Control
            ' NumericUpDown throws ArgumentOutOfRangeException when Value falls outside Minimum to
            ' Maximum, so this assignment depends on the Poisson control's current Minimum being
            ' at most 0.
            NumericUpDownPoisson9.Value = 0
            NumericUpDownPoisson9.BackColor = SystemColors.Control
            NumericUpDownPoisson9.ForeColor = SystemColors.Control
        Else
            ' Any other selection enables both spinners. The matching material branch below then
            ' supplies their values.
            NumericUpDownEpaisseur9.Enabled = True
            NumericUpDownPoisson9.Enabled = True
            NumericUpDownEpaisseur9.BackColor = Color.White
            ' ForeColor equals BackColor at this point, so the number is not readable yet. The
            ' asphalt, granular and soil branches each switch ForeColor to black. The Other layer
            ' branch leaves the colour to ProprieteCoucheAutre.
            NumericUpDownEpaisseur9.ForeColor = Color.White
            NumericUpDownPoisson9.BackColor = Color.White
            NumericUpDownPoisson9.ForeColor = Color.White
        End If

        ' Asphalt mixture in either language. Every asphalt control variable receives a new
        ' instance before being passed on, so CreerTabEnrobe works with fresh objects rather than
        ' the ones Controls.Clear detached above.
        If ComboBoxCouche9.Text = "Enrobé bitumineux" Or ComboBoxCouche9.Text = "Asphalt mixture" Then
            GroupBoxPropriétéTab9 = New GroupBox
            LabelTypeEnrobéTab9 = New Label
            ComboBoxEnrobéTab9 = New ComboBox
            LabelTypeBitumeTab9 = New Label
            ComboBoxBitumeTab9 = New ComboBox
            GroupBoxProprieteMecaniqueEnrobeTab9 = New GroupBox
            LabelNiveau2NomEnrobeTab9 = New Label
            ComboBoxNiveau2NomEnrobeTab9 = New ComboBox
            Label2Niveau3Tab9 = New Label
            Label1Niveau3Tab9 = New Label
            TextBoxNiveau2EoHSTab9 = New TextBox
            TextBoxNiveau2EinfHSTab9 = New TextBox
            TextBoxNiveau2DeltaHSTab9 = New TextBox
            TextBoxNiveau2kHSTab9 = New TextBox
            LabelNiveau2InifiniHSTab9 = New Label
            TextBoxNiveau2hHSTab9 = New TextBox
            LabelNiveau2EHSTab9 = New Label
            TextBoxNiveau2TauHSTab9 = New TextBox
            TextBoxNiveau2Coeffa2HSTab9 = New TextBox
            TextBoxNiveau2Coeffa1HSTab9 = New TextBox
            LabelNiveau2Chiffre2HSTab9 = New Label
            LabelNiveau2LettreA2HSTab9 = New Label
            LabelNiveau2Chiffre1HSTab9 = New Label
            LabelNiveau2LettreA1HSTab9 = New Label
            LabelNiveau2oHSTab9 = New Label
            LabelNiveau2TauHSTab9 = New Label
            LabelNiveau2hHSTab9 = New Label
            LabelNiveau2kHSTab9 = New Label
            LabelNiveau2DeltaHSTab9 = New Label
            LabelNiveau2EoHSTab9 = New Label
            TextBoxNiveau1EoHSTab9 = New TextBox
            TextBoxNiveau1EinfHSTab9 = New TextBox
            TextBoxNiveau1DeltaHSTab9 = New TextBox
            TextBoxNiveau1kHSTab9 = New TextBox
            LabelNiveau1InifiniHSTab9 = New Label
            TextBoxNiveau1hHSTab9 = New TextBox
            LabelNiveau1EHSTab9 = New Label
            TextBoxNiveau1TauHSTab9 = New TextBox
            TextBoxNiveau1Coeffa2HSTab9 = New TextBox
            TextBoxNiveau1Coeffa1HSTab9 = New TextBox
            LabelNiveau1Chiffre2HSTab9 = New Label
            LabelNiveau1LettreA2HSTab9 = New Label
            LabelNiveau1Chiffre1HSTab9 = New Label
            LabelNiveau1LettreA1HSTab9 = New Label
            LabelNiveau1oHSTab9 = New Label
            LabelNiveau1TauHSTab9 = New Label
            LabelNiveau1hHSTab9 = New Label
            LabelNiveau1kHSTab9 = New Label
            LabelNiveau1DeltaHSTab9 = New Label
            LabelNiveau1EoHSTab9 = New Label
            TextBoxNiveau2Coeffa2Tab9 = New TextBox
            TextBoxNiveau1Coeffa2Tab9 = New TextBox
            TextBoxNiveau2Coeffa1Tab9 = New TextBox
            TextBoxNiveau1Coeffa1Tab9 = New TextBox
            TextBoxNiveau2GammaTab9 = New TextBox
            TextBoxNiveau2BetaTab9 = New TextBox
            TextBoxNiveau1GammaTab9 = New TextBox
            TextBoxNiveau2AlphaTab9 = New TextBox
            TextBoxNiveau1BetaTab9 = New TextBox
            TextBoxNiveau2DeltaTab9 = New TextBox
            TextBoxNiveau1AlphaTab9 = New TextBox
            LabelNiveau2Chiffre2Tab9 = New Label
            TextBoxNiveau1DeltaTab9 = New TextBox
            LabelNiveau2LettreA2Tab9 = New Label
            LabelNiveau1Chiffre2Tab9 = New Label
            LabelNiveau2Chiffre1Tab9 = New Label
            LabelNiveau1LettreA2Tab9 = New Label
            LabelNiveau2LettreATab9 = New Label
            LabelNiveau1Chiffre1Tab9 = New Label
            LabelNiveau2GammaTab9 = New Label
            LabelNiveau1LettreATab9 = New Label
            LabelNiveau2BetaTab9 = New Label
            LabelNiveau1GammaTab9 = New Label
            LabelNiveau2AlphaTab9 = New Label
            LabelNiveau1BetaTab9 = New Label
            LabelNiveau2DeltaTab9 = New Label
            LabelNiveau1AlphaTab9 = New Label
            RadioButtonNiveau2HSTab9 = New RadioButton
            LabelNiveau1DeltaTab9 = New Label
            RadioButtonNiveau2WitTab9 = New RadioButton
            RadioButtonNiveau1HSTab9 = New RadioButton
            RadioButtonNiveau1WitTab9 = New RadioButton
            CheckBoxNiveau3Tab9 = New CheckBox
            CheckBoxNiveau2Tab9 = New CheckBox
            CheckBoxNiveau1Tab9 = New CheckBox
            CheckBoxPoissonTab9 = New CheckBox
            GroupBoxCommentaireTab9 = New GroupBox
            LabelInfoMateriauFixeTab9 = New Label
            LabelInfoMateriauTab9 = New Label
            LabelWarningNumericTab9 = New Label

            ' The argument list is purely positional, and many neighbouring parameters share a
            ' type (TextBox or Label). A swapped pair would therefore still compile, so any added
            ' or reordered control must be changed in this call and in CreerTabEnrobe's signature
            ' together.
            CreerTabEnrobe(Tab9, GroupBoxPropriétéTab9, LabelTypeEnrobéTab9, ComboBoxEnrobéTab9, LabelTypeBitumeTab9, ComboBoxBitumeTab9,
                           GroupBoxProprieteMecaniqueEnrobeTab9, LabelNiveau2NomEnrobeTab9, ComboBoxNiveau2NomEnrobeTab9, Label2Niveau3Tab9,
                           Label1Niveau3Tab9, TextBoxNiveau2EoHSTab9, TextBoxNiveau2EinfHSTab9, TextBoxNiveau2DeltaHSTab9, TextBoxNiveau2kHSTab9,
                           LabelNiveau2InifiniHSTab9, TextBoxNiveau2hHSTab9, LabelNiveau2EHSTab9, TextBoxNiveau2TauHSTab9, TextBoxNiveau2Coeffa2HSTab9,
                           TextBoxNiveau2Coeffa1HSTab9, LabelNiveau2Chiffre2HSTab9, LabelNiveau2LettreA2HSTab9, LabelNiveau2Chiffre1HSTab9, LabelNiveau2LettreA1HSTab9,
                           LabelNiveau2oHSTab9, LabelNiveau2TauHSTab9, LabelNiveau2hHSTab9, LabelNiveau2kHSTab9, LabelNiveau2DeltaHSTab9,
                           LabelNiveau2EoHSTab9, TextBoxNiveau1EoHSTab9, TextBoxNiveau1EinfHSTab9, TextBoxNiveau1DeltaHSTab9, TextBoxNiveau1kHSTab9,
                           LabelNiveau1InifiniHSTab9, TextBoxNiveau1hHSTab9, LabelNiveau1EHSTab9, TextBoxNiveau1TauHSTab9, TextBoxNiveau1Coeffa2HSTab9,
                           TextBoxNiveau1Coeffa1HSTab9, LabelNiveau1Chiffre2HSTab9, LabelNiveau1LettreA2HSTab9, LabelNiveau1Chiffre1HSTab9, LabelNiveau1LettreA1HSTab9,
                           LabelNiveau1oHSTab9, LabelNiveau1TauHSTab9, LabelNiveau1hHSTab9, LabelNiveau1kHSTab9, LabelNiveau1DeltaHSTab9, LabelNiveau1EoHSTab9,
                           TextBoxNiveau2Coeffa2Tab9, TextBoxNiveau1Coeffa2Tab9, TextBoxNiveau2Coeffa1Tab9, TextBoxNiveau1Coeffa1Tab9, TextBoxNiveau2GammaTab9,
                           TextBoxNiveau2BetaTab9, TextBoxNiveau1GammaTab9, TextBoxNiveau2AlphaTab9, TextBoxNiveau1BetaTab9, TextBoxNiveau2DeltaTab9,
                           TextBoxNiveau1AlphaTab9, LabelNiveau2Chiffre2Tab9, TextBoxNiveau1DeltaTab9, LabelNiveau2LettreA2Tab9, LabelNiveau1Chiffre2Tab9,
                           LabelNiveau2Chiffre1Tab9, LabelNiveau1LettreA2Tab9, LabelNiveau2LettreATab9, LabelNiveau1Chiffre1Tab9, LabelNiveau2GammaTab9,
                           LabelNiveau1LettreATab9, LabelNiveau2BetaTab9, LabelNiveau1GammaTab9, LabelNiveau2AlphaTab9, LabelNiveau1BetaTab9,
                           LabelNiveau2DeltaTab9, LabelNiveau1AlphaTab9, RadioButtonNiveau2HSTab9, LabelNiveau1DeltaTab9, RadioButtonNiveau2WitTab9,
                           RadioButtonNiveau1HSTab9, RadioButtonNiveau1WitTab9, CheckBoxNiveau3Tab9, CheckBoxNiveau2Tab9, CheckBoxNiveau1Tab9,
                           CheckBoxPoissonTab9, GroupBoxCommentaireTab9, LabelInfoMateriauFixeTab9, LabelInfoMateriauTab9, LabelWarningNumericTab9, BD_renriLioDataSet9)

            ' This routine receives no controls directly, only the tab name and the same dataset
            ' given to the builder. It is therefore called only after CreerTabEnrobe has received
            ' the newly created controls.
            DeterminerParametretypeEnrobeEtGrade("Tab9", BD_renriLioDataSet9)
            ' This branch never sets the thickness range, so 100 must fit whatever Minimum and
            ' Maximum the control already holds. For example, a previous granular, soil or removal
            ' selection leaves 0 to 3000, and 100 lies inside it.
            NumericUpDownEpaisseur9.Value = 100
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            ' The font is rebuilt as 8.25 point regular, measured in points; the final argument is
            ' the GDI character set byte, passed as 0.
            NumericUpDownEpaisseur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The Double 0.35 is converted to Decimal for Value. DecimalPlaces only changes how
            ' many digits are displayed, so setting 2 afterwards makes it show as 0.35 instead of
            ' a rounded 0.
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            ' The interface spinner is reset to 1 and made editable by each material branch. The
            ' removal branch does not touch it, so a removed layer keeps the interface value it
            ' last had.
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
            ' Asphalt steps the thickness by 5. Every other selection passes through the Else
            ' below and steps by 10, so this step lasts until the next non-asphalt choice.
            NumericUpDownEpaisseur9.Increment = 5
            ' The Poisson check box is a new instance on every asphalt selection, so it starts
            ' ticked each time rather than keeping an earlier state.
            CheckBoxPoissonTab9.Checked = True
        Else
            ' This Else runs for every non-asphalt selection, removal included, and before the
            ' granular, soil and Other layer branches. That is what keeps their defaults in range:
            ' choosing soil sets 0 to 3000 here and then Value 300 below.
            NumericUpDownEpaisseur9.Increment = 10
            ' Moving Minimum or Maximum past the current Value pulls Value onto that bound. A
            ' previous 100 stays 100 here, while a value above 3000 would become 3000.
            NumericUpDownEpaisseur9.Minimum = 0
            NumericUpDownEpaisseur9.Maximum = 3000
        End If

        ' Granular material in either language. As with asphalt, each control variable receives a
        ' new instance first, including the comment group box and the info and warning labels,
        ' which the asphalt and soil branches also renew.
        If ComboBoxCouche9.Text = "Matériaux granulaire" Or ComboBoxCouche9.Text = "Granular material" Then
            GroupBoxCommentaireTab9 = New GroupBox
            LabelInfoMateriauFixeTab9 = New Label
            LabelInfoMateriauTab9 = New Label
            LabelWarningNumericTab9 = New Label
            GroupBoxProprieteMecaniqueGranulaireTab9 = New GroupBox
            LabelNiveau2GranulaireDonneeTab9 = New Label
            ComboBoxNiveau2GranulaireDonneeTab9 = New ComboBox
            LabelNiveau1GranulaireK33DonneeTab9 = New Label
            LabelNiveau1GranulaireK3DonneeTab9 = New Label
            LabelNiveau1GranulaireK22DonneeTab9 = New Label
            LabelNiveau1GranulaireK2DonneeTab9 = New Label
            LabelNiveau1GranulaireK11DonneeTab9 = New Label
            LabelNiveau1GranulaireK1DonneeTab9 = New Label
            LabelNiveau1GranulaireK33LabTab9 = New Label
            LabelNiveau1GranulaireK3LabTab9 = New Label
            LabelNiveau1GranulaireK22LabTab9 = New Label
            LabelNiveau1GranulaireK2LabTab9 = New Label
            NumericUpDownNiveau3GranulaireTab9 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab9 = New Label
            TextBoxNiveau2GranulaireCBRTab9 = New TextBox
            LabelNiveau2GranulaireCBRTab9 = New Label
            TextBoxNiveau2GranulaireDensiteSecheTab9 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab9 = New TextBox
            TextBoxNiveau2GranulaireCuTab9 = New TextBox
            TextBoxNiveau2GranulaireFineTab9 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab9 = New TextBox
            TextBoxNiveau2GranulaireWTab9 = New TextBox
            TextBoxNiveau2GranulaireWoptTab9 = New TextBox
            TextBoxNiveau2GranulaireSatTab9 = New TextBox
            LabelNiveau2GranulaireWTab9 = New Label
            LabelNiveau2GranulaireDensite4Tab9 = New Label
            LabelNiveau2GranulaireDensite1Tab9 = New Label
            LabelNiveau2GranulaireWoptTab9 = New Label
            LabelNiveau2GranulaireSatTab9 = New Label
            LabelNiveau2GranulaireDensite7Tab9 = New Label
            LabelNiveau2GranulaireFineTab9 = New Label
            LabelNiveau2GranulaireCuTab9 = New Label
            RadioButtonNiveau2CBRGranulaireTab9 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab9 = New RadioButton
            TextBoxNiveau1GranulaireK3DonneeTab9 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab9 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab9 = New TextBox
            ComboBoxNiveau1GranulaireTab9 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab9 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab9 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab9 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab9 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab9 = New TextBox
            LabelNiveau1GranulaireK11LabTab9 = New Label
            CheckBoxNiveau3GranulaireTab9 = New CheckBox
            CheckBoxNiveau2GranulaireTab9 = New CheckBox
            CheckBoxNiveau1GranulaireTab9 = New CheckBox
            LabelNiveau1GranulaireK1LabTab9 = New Label
            GroupBoxPropriétéGranulaireTab9 = New GroupBox
            ComboBoxGranulaireTab9 = New ComboBox
            LabelTypeGranulaireTab9 = New Label
            TextBoxNiveau2GranulaireAbsTab9 = New TextBox
            LabelNiveau2GranulaireAbsTab9 = New Label

            ' This parameter order differs from the asphalt builder's: the three group boxes come
            ' first, followed by mixed labels, combos and text boxes. Match each argument by
            ' position against CreerTabGranulaire's signature when editing.
            CreerTabGranulaire(Tab9, GroupBoxPropriétéGranulaireTab9, GroupBoxProprieteMecaniqueGranulaireTab9, GroupBoxCommentaireTab9, ComboBoxGranulaireTab9, LabelTypeGranulaireTab9,
                       LabelNiveau2GranulaireDonneeTab9, LabelNiveau1GranulaireK33DonneeTab9, LabelNiveau1GranulaireK3DonneeTab9, LabelNiveau1GranulaireK22DonneeTab9,
                       LabelNiveau1GranulaireK2DonneeTab9, LabelNiveau1GranulaireK11DonneeTab9, LabelNiveau1GranulaireK1DonneeTab9, LabelNiveau1GranulaireK33LabTab9, LabelNiveau1GranulaireK3LabTab9,
                       LabelNiveau1GranulaireK22LabTab9, LabelNiveau1GranulaireK2LabTab9, LabelNiveau3GranulaireModuleTab9, LabelNiveau2GranulaireCBRTab9, LabelNiveau2GranulaireWTab9,
                       LabelNiveau2GranulaireDensite4Tab9, LabelNiveau2GranulaireDensite1Tab9, LabelNiveau2GranulaireWoptTab9, LabelNiveau2GranulaireSatTab9, LabelNiveau2GranulaireDensite7Tab9,
                       LabelNiveau2GranulaireFineTab9, LabelNiveau2GranulaireCuTab9, LabelNiveau1GranulaireK11LabTab9, LabelNiveau1GranulaireK1LabTab9, ComboBoxNiveau2GranulaireDonneeTab9,
                       ComboBoxNiveau1GranulaireTab9, TextBoxNiveau2GranulaireCBRTab9, TextBoxNiveau2GranulaireDensiteSecheTab9, TextBoxNiveau2GranulaireDensiteTab9,
                       TextBoxNiveau2GranulaireCuTab9, TextBoxNiveau2GranulaireFineTab9, TextBoxNiveau2GranulaireDensiteGrainTab9, TextBoxNiveau2GranulaireWTab9,
                       TextBoxNiveau2GranulaireWoptTab9, TextBoxNiveau2GranulaireSatTab9, TextBoxNiveau1GranulaireK3DonneeTab9, TextBoxNiveau1GranulaireK2DonneeTab9, TextBoxNiveau1GranulaireK1DonneeTab9,
                       TextBoxNiveau1GranulaireK3LabTab9, TextBoxNiveau1GranulaireK2LabTab9, TextBoxNiveau1GranulaireK1LabTab9, NumericUpDownNiveau3GranulaireTab9, CheckBoxNiveau1GranulaireTab9,
                       CheckBoxNiveau2GranulaireTab9, CheckBoxNiveau3GranulaireTab9, RadioButtonNiveau2CBRGranulaireTab9, RadioButtonNiveau2MellizoGranulaireTab9, RadioButtonNiveau1DonneeGranulaireTab9,
                       RadioButtonNiveau1LabGranulaireTab9, LabelInfoMateriauFixeTab9, LabelInfoMateriauTab9, LabelWarningNumericTab9, TextBoxNiveau2GranulaireAbsTab9, LabelNiveau2GranulaireAbsTab9)

            ' This is called with the tab name and dataset only once the new granular controls
            ' have gone to CreerTabGranulaire, the same order the asphalt branch uses.
            DeterminerParametreMateriauGranulaire("Tab9", BD_renriLioDataSet9)
            ' 300 lies inside the 0 to 3000 range set by the non-asphalt Else, which always runs
            ' before this branch; Increment also stays at 10 from there.
            NumericUpDownEpaisseur9.Value = 300
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            NumericUpDownEpaisseur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
            ' The Window background is set here and again by the block at the end. Both give the
            ' same result for this branch because the thickness spinner is enabled.
            NumericUpDownEpaisseur9.BackColor = SystemColors.Window
            NumericUpDownPoisson9.BackColor = SystemColors.Window
        End If

        ' Soil in either language, following the granular pattern: fresh instances, then
        ' CreerTabSol, then DeterminerParametreSol.
        If ComboBoxCouche9.Text = "Sol" Or ComboBoxCouche9.Text = "Soil" Then
            GroupBoxCommentaireTab9 = New GroupBox
            LabelInfoMateriauFixeTab9 = New Label
            LabelInfoMateriauTab9 = New Label
            LabelWarningNumericTab9 = New Label
            GroupBoxProprieteMecaniqueSolTab9 = New GroupBox
            LabelNiveau2SolGeorgeTab9 = New Label
            ComboBoxNiveau2SolGeorgeTab9 = New ComboBox
            LabelNiveau1SolTerrainDonneeTab9 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab9 = New ComboBox
            LabelNiveau1SolLabTab9 = New Label
            ComboBoxNiveau1SolLabTab9 = New ComboBox
            ButtonNiveau2SolbSotoTab9 = New Button
            LabelNiveau2SolbSotoTab9 = New Label
            TextBoxNiveau2SolModuleSotoTab9 = New TextBox
            TextBoxNiveau2SolSatSotoTab9 = New TextBox
            LabelNiveau2SolSatSotoTab9 = New Label
            TextBoxNiveau2SolFineSotoTab9 = New TextBox
            LabelNiveau2SolFineSotoTab9 = New Label
            LabelNiveau2SolModuleSotoTab9 = New Label
            RadioButtonNiveau2SotoSolTab9 = New RadioButton
            TextBoxNiveau2SolRhodGeorgeTab9 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab9 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab9 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab9 = New TextBox
            TextBoxNiveau2SolWGeorgeTab9 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab9 = New TextBox
            TextBoxNiveau2SolILGeorgeTab9 = New TextBox
            LabelNiveau2SolWGeorgeTab9 = New Label
            LabelNiveau2SolRhodGeorgeTab9 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab9 = New Label
            LabelNiveau2SolWoptGeorgeTab9 = New Label
            LabelNiveau2SolILGeorgeTab9 = New Label
            LabelNiveau2SolFineGeorgeTab9 = New Label
            LabelNiveau2SolCuGeorgeTab9 = New Label
            TextBoxNiveau2SolCBRTab9 = New TextBox
            LabelNiveau2SolCBRTab9 = New Label
            RadioButtonNiveau2CBRSolTab9 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab9 = New RadioButton
            LabelNiveau1SolK22LabTab9 = New Label
            LabelNiveau1SolK11LabTab9 = New Label
            TextBoxNiveau1SolTerrainTab9 = New TextBox
            LabelNiveau1SolTerrainTab9 = New Label
            RadioButtonNiveau1TerrainSolTab9 = New RadioButton
            RadioButtonNiveau1LabSolTab9 = New RadioButton
            TextBoxNiveau1SolK2LabTab9 = New TextBox
            LabelNiveau1SolK2LabTab9 = New Label
            TextBoxNiveau1SolK1LabTab9 = New TextBox
            LabelNiveau1SolK1LabTab9 = New Label
            NumericUpDownNiveau3SolModuleTab9 = New NumericUpDown
            LabelNiveau3SolModuleTab9 = New Label
            CheckBoxNiveau3SolTab9 = New CheckBox
            CheckBoxNiveau2SolTab9 = New CheckBox
            CheckBoxNiveau1SolTab9 = New CheckBox
            GroupBoxPropriétéSolTab9 = New GroupBox
            ComboBoxSolTab9 = New ComboBox
            LabelTypeSolTab9 = New Label
            LabelNiveau2SolParametreBSotoTab9 = New Label
            TextBoNiveau2SolParametreBSotoTab9 = New TextBox
            TextBoxNiveau1SolK3LabTab9 = New TextBox
            LabelNiveau1SolK3LabTab9 = New Label
            LabelNiveau1SolK33LabTab9 = New Label

            CreerTabSol(Tab9, GroupBoxCommentaireTab9, GroupBoxProprieteMecaniqueSolTab9, GroupBoxPropriétéSolTab9, ComboBoxSolTab9, LabelTypeSolTab9, LabelNiveau2SolGeorgeTab9, ComboBoxNiveau2SolGeorgeTab9, LabelNiveau1SolTerrainDonneeTab9,
                        ComboBoxNiveau1SolTerrainDonneeTab9, LabelNiveau1SolLabTab9, ComboBoxNiveau1SolLabTab9, ButtonNiveau2SolbSotoTab9, LabelNiveau2SolbSotoTab9, TextBoxNiveau2SolModuleSotoTab9,
                        TextBoxNiveau2SolSatSotoTab9, LabelNiveau2SolSatSotoTab9, TextBoxNiveau2SolFineSotoTab9, LabelNiveau2SolFineSotoTab9, LabelNiveau2SolModuleSotoTab9,
                        RadioButtonNiveau2SotoSolTab9, TextBoxNiveau2SolRhodGeorgeTab9, TextBoxNiveau2SolRhodmaxGeorgeTab9, TextBoxNiveau2SolCuGeorgeTab9,
                        TextBoxNiveau2SolFineGeorgeTab9, TextBoxNiveau2SolWGeorgeTab9, TextBoxNiveau2SolWoptGeorgeTab9, TextBoxNiveau2SolILGeorgeTab9, LabelNiveau2SolWGeorgeTab9,
                        LabelNiveau2SolRhodGeorgeTab9, LabelNiveau2SolRhodmaxGeorgeTab9, LabelNiveau2SolWoptGeorgeTab9, LabelNiveau2SolILGeorgeTab9, LabelNiveau2SolFineGeorgeTab9, LabelNiveau2SolCuGeorgeTab9,
                        TextBoxNiveau2SolCBRTab9, LabelNiveau2SolCBRTab9, RadioButtonNiveau2CBRSolTab9, RadioButtonNiveau2GeorgeSolTab9, LabelNiveau1SolK22LabTab9,
                        LabelNiveau1SolK11LabTab9, TextBoxNiveau1SolTerrainTab9, LabelNiveau1SolTerrainTab9, RadioButtonNiveau1TerrainSolTab9, RadioButtonNiveau1LabSolTab9,
                        TextBoxNiveau1SolK2LabTab9, LabelNiveau1SolK2LabTab9, TextBoxNiveau1SolK1LabTab9, LabelNiveau1SolK1LabTab9, NumericUpDownNiveau3SolModuleTab9,
                        LabelNiveau3SolModuleTab9, CheckBoxNiveau3SolTab9, CheckBoxNiveau2SolTab9, CheckBoxNiveau1SolTab9, LabelInfoMateriauFixeTab9,
                        LabelInfoMateriauTab9, LabelWarningNumericTab9, LabelNiveau2SolParametreBSotoTab9, TextBoNiveau2SolParametreBSotoTab9, TextBoxNiveau1SolK3LabTab9,
                        LabelNiveau1SolK3LabTab9, LabelNiveau1SolK33LabTab9)

            DeterminerParametreSol("Tab9", BD_renriLioDataSet9)
            ' These are the same defaults as granular. Unlike that branch, BackColor is not set
            ' here; it comes from the final block, which sees the spinner enabled.
            NumericUpDownEpaisseur9.Value = 300
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            NumericUpDownEpaisseur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
        End If
        ' Other layer in either language. No control variable is renewed in this branch:
        ' CreerTabAutre receives whatever objects those variables currently hold, which
        ' Controls.Clear above detached from Tab9.
        If ComboBoxCouche9.Text = "Autre Couche" Or ComboBoxCouche9.Text = "Other layer" Then
            CreerTabAutre(Tab9, GroupBoxTypeCoucheAutreTab9, GroupBoxProprieteCoucheAutreTab9, LabelAVenirTab9, PictureBoxAVenirTab9, RadioButtonCoucheRenforcementTab9, RadioButtonCoucheDrainanteTab9, RadioButtonCoucheIsolanteTab9, GroupBoxInformationTab9, LabelInformationLigne2Tab9, LabelInformationLigne1Tab9, LabelInformationDrenajeLigne1Tab9, ComboBoxAutreMateriauTab9, LabelAutreCoucheSelectionTab9, TextBoxKfTab9, TextBoxResistanceCTab9, LabelKfTab9, LabelResistanceCTab9, TextBoxKuTab9, TextBoxModuleCTab9, LabelKuTab9, LabelModuleCTab9, NumericUpDownEpaisseurIsolantTab9, LabelEpaisseurIsolantTab9, RadioButtonMethode1Tab9, RadioButtonMethode2Tab9, LabelMethodeProtectionTab9, TextBoxWTab9, TextBoxMasseVolumiqueTab9, TextBoxFineTab9, TextBoxSp0Tab9, TextBoxKsTab9, LabelAvgSR_SRrefTab9, TextAvgSR_SRrefTab9, Label_FPTab9, Label_EteTab9, Label_AutTab9, Label_TempsTab9, Label_SRrefTab9, Label_SRdefTab9, Label_GainTab9, Label_FactorS_sdrTab9, Label_FactorS_drTab9, Text_Temps_FPTab9, Text_Temps_EteTab9, Text_Temps_AutTab9, Text_SRref_FPTab9, Text_SRref_EteTab9, Text_SRref_AutTab9, Text_SRdef_FPTab9, Text_SRdef_EteTab9, Text_SRdef_AutTab9, Text_Gain_FPTab9, Text_Gain_EteTab9, Text_Gain_AutTab9, Text_FactorS_sdr_FPTab9, Text_FactorS_sdr_EteTab9, Text_FactorS_sdr_AutTab9, Text_FactorS_dr_FPTab9, Text_FactorS_dr_EteTab9, Text_FactorS_dr_AutTab9)
            ' The three spinners reach ProprieteCoucheAutre after the non-asphalt Else has set
            ' thickness to 0 to 3000 with a step of 10. Any range, step or colour it sets
            ' therefore overrides those values.
            ProprieteCoucheAutre(NumericUpDownEpaisseur9, NumericUpDownPoisson9, NumericUpDownInterface9)
        End If

        ' This runs for every selection except removal, so a removed layer keeps the Control
        ' colour set above for both background and text.
        If NumericUpDownEpaisseur9.Enabled Then
            ' Window is the standard edit-field background and replaces the white set earlier.
            ' ForeColor is left as each branch set it.
            NumericUpDownEpaisseur9.BackColor = SystemColors.Window
            NumericUpDownPoisson9.BackColor = SystemColors.Window
        End If
    End Sub

End Class
