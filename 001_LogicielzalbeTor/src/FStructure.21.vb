' Rebuilds the ninth layer page of the structure form each time the layer-type list for that layer
' changes, so the page shows input controls for the material now chosen. The handler first empties
' and selects the page. It then compares the list's displayed text with a French and an English
' label, creates a fresh set of controls for asphalt mixture, granular material, soil or another
' layer, and passes them to the builder routine for that material. The asphalt, granular and soil
' branches then call a routine that receives the page name and Donnee_logicielDataSet9, and every
' material branch ends by giving the thickness, Poisson and interface fields their defaults. Every
' selection other than asphalt gets a 0 to 3000 thickness range with a step of 10 before the
' material blocks run, and the later defaults depend on that range. Option Compare Text makes
' every = test on strings here ignore case, so "SOL" and "Sol" pick the same branch.
Option Compare Text

Imports CalculLineaireClassLib

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the selected index, whether made by the user or by code, and
    ''' rebuilds the page from nothing each time, so entries typed on the page are not kept across a
    ''' change of material. At most one of the four material blocks runs, since the label pairs they
    ''' test are all different. Text matching none of them, or no selection at all, leaves the page
    ''' with no controls; only the thickness and Poisson field settings are changed.
    ''' </summary>
    Private Sub ComboBoxCouche9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche9.SelectedIndexChanged
        ' ViderOnglet is given the page while its previous controls are still attached, before the
        ' Clear on the next line detaches every remaining child. The page must carry the Name
        ' "Tab9": the string lookup in TabCouche.Controls gives Nothing otherwise, and the
        ' Controls access on the next line would then throw.
        ViderOnglet(CType(TabCouche.Controls("Tab9"), TabPage))
        DirectCast(TabCouche.Controls("Tab9"), TabPage).Controls.Clear()
        ' SelectTab takes a zero-based index, so 8 brings forward the ninth page, the one just
        ' emptied, before it is refilled.
        TabCouche.SelectTab(8)
        ' The Poisson field is enabled here for every outcome; the -1 branch repeats this
        ' alongside the thickness field.
        NumericUpDownPoisson9.Enabled = True
        ' SelectedIndex is -1 when the list has no current item, for example after code clears the
        ' selection. Both fields are then zeroed and painted with the control colour for
        ' foreground and background alike, so the zeros blend into the field and it looks blank.
        If ComboBoxCouche9.SelectedIndex = -1 Then
            NumericUpDownEpaisseur9.Enabled = True
            NumericUpDownPoisson9.Enabled = True
            NumericUpDownEpaisseur9.Value = Decimal.Zero
            NumericUpDownEpaisseur9.BackColor = SystemColors.Control
            NumericUpDownEpaisseur9.ForeColor = SystemColors.Control
            NumericUpDownPoisson9.Value = Decimal.Zero
            NumericUpDownPoisson9.BackColor = SystemColors.Control
            NumericUpDownPoisson9.ForeColor = SystemColors.Control
        Else
            ' With a material selected, foreground and background are both white for now. The
            ' material blocks below set ForeColor to black, and the block at the end of the method
            ' replaces the back colour with the window colour.
            NumericUpDownEpaisseur9.BackColor = Color.White
            NumericUpDownEpaisseur9.ForeColor = Color.White
            NumericUpDownPoisson9.BackColor = Color.White
            NumericUpDownPoisson9.ForeColor = Color.White
        End If

        ' Matches the displayed text, not the index, so the French and the English label both lead
        ' here, and Option Compare Text makes the test ignore case.
        If ComboBoxCouche9.Text = "Enrobé bitumineux" Or ComboBoxCouche9.Text = "Asphalt mixture" Then

            '************************************************'
            '******** Création du groupbox général Enrobé**
            '************************************************'

            Me.GroupBoxPropriétéTab9 = New System.Windows.Forms.GroupBox()
            ' Every control of the asphalt page is created anew and stored in the form's fields,
            ' replacing the instances those fields held from an earlier selection. The Tab9 suffix
            ' keeps them apart from the matching controls of the other layer pages. A new control
            ' has no parent until code adds it to a container, and in this method only
            ' CreerTabEnrobe receives them, together with the page Tab9.
            Me.LabelTypeEnrobéTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxEnrobéTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeBitumeTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxBitumeTab9 = New System.Windows.Forms.ComboBox()
            Me.GroupBoxProprieteMecaniqueEnrobeTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2NomEnrobeTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2NomEnrobeTab9 = New System.Windows.Forms.ComboBox()
            Me.Label2Niveau3Tab9 = New System.Windows.Forms.Label()
            Me.Label1Niveau3Tab9 = New System.Windows.Forms.Label()
            ' The Niveau2 boxes with HS in their names are mirrored by the Niveau1 HS boxes
            ' created further down, one box per parameter at each of the two levels.
            Me.TextBoxNiveau2EoHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2EinfHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2kHSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2InifiniHSTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2hHSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2EHSTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2TauHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa2HSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1HSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA2HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA1HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2oHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2TauHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2hHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2kHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2EoHSTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1EoHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1EinfHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1DeltaHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1kHSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1InifiniHSTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1hHSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1EHSTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1TauHSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2HSTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1HSTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1Chiffre2HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA1HSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1oHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1TauHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1hHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1kHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1DeltaHSTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1EoHSTab9 = New System.Windows.Forms.Label()
            ' The boxes and labels without HS in their names form a second pair of Niveau1 and
            ' Niveau2 sets, interleaved in creation order. The order of creation has no effect;
            ' only the order of arguments in the call below matters.
            Me.TextBoxNiveau2Coeffa2Tab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2Tab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1Tab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1Tab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GammaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2BetaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GammaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2AlphaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1BetaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1AlphaTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2Tab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1DeltaTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2LettreA2Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre2Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreATab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GammaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreATab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2BetaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GammaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2AlphaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1BetaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1AlphaTab9 = New System.Windows.Forms.Label()
            ' Radio buttons exclude one another only within a shared parent, so which of these
            ' four can be checked together depends on the container each is added to, not on
            ' anything here.
            Me.RadioButtonNiveau2HSTab9 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1DeltaTab9 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2WitTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1HSTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1WitTab9 = New System.Windows.Forms.RadioButton()
            ' Three level check boxes and the Poisson check box; the Poisson box is the one ticked
            ' once the defaults below are in place.
            Me.CheckBoxNiveau3Tab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2Tab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1Tab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxPoissonTab9 = New System.Windows.Forms.CheckBox()
            ' The comment group box and its three labels are created in each of the asphalt,
            ' granular and soil branches, so these four fields always refer to the instances
            ' handed to the latest builder call.
            Me.GroupBoxCommentaireTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab9 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab9 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab9 = New System.Windows.Forms.Label()
            ' The arguments are positional and many share a type, so swapping two text boxes or
            ' two labels still compiles and silently connects a value to the wrong field. Any
            ' change here must follow the parameter order of CreerTabEnrobe. The dataset with the
            ' 9 suffix comes last, after all the controls.
            Call CreerTabEnrobe(Tab9, GroupBoxPropriétéTab9, LabelTypeEnrobéTab9, ComboBoxEnrobéTab9,
                                LabelTypeBitumeTab9, ComboBoxBitumeTab9,
                                GroupBoxProprieteMecaniqueEnrobeTab9, LabelNiveau2NomEnrobeTab9, ComboBoxNiveau2NomEnrobeTab9,
                                Label2Niveau3Tab9,
                                Label1Niveau3Tab9, TextBoxNiveau2EoHSTab9, TextBoxNiveau2EinfHSTab9,
                                TextBoxNiveau2DeltaHSTab9, TextBoxNiveau2kHSTab9, LabelNiveau2InifiniHSTab9,
                                TextBoxNiveau2hHSTab9, LabelNiveau2EHSTab9,
                                TextBoxNiveau2TauHSTab9, TextBoxNiveau2Coeffa2HSTab9, TextBoxNiveau2Coeffa1HSTab9,
                                LabelNiveau2Chiffre2HSTab9, LabelNiveau2LettreA2HSTab9, LabelNiveau2Chiffre1HSTab9,
                                LabelNiveau2LettreA1HSTab9,
                                LabelNiveau2oHSTab9, LabelNiveau2TauHSTab9,
                                LabelNiveau2hHSTab9, LabelNiveau2kHSTab9, LabelNiveau2DeltaHSTab9, LabelNiveau2EoHSTab9,
                                TextBoxNiveau1EoHSTab9, TextBoxNiveau1EinfHSTab9,
                                TextBoxNiveau1DeltaHSTab9, TextBoxNiveau1kHSTab9, LabelNiveau1InifiniHSTab9, TextBoxNiveau1hHSTab9, LabelNiveau1EHSTab9,
                                TextBoxNiveau1TauHSTab9, TextBoxNiveau1Coeffa2HSTab9,
                                TextBoxNiveau1Coeffa1HSTab9, LabelNiveau1Chiffre2HSTab9, LabelNiveau1LettreA2HSTab9,
                                LabelNiveau1Chiffre1HSTab9, LabelNiveau1LettreA1HSTab9, LabelNiveau1oHSTab9,
                                LabelNiveau1TauHSTab9,
                                LabelNiveau1hHSTab9, LabelNiveau1kHSTab9, LabelNiveau1DeltaHSTab9, LabelNiveau1EoHSTab9,
                                TextBoxNiveau2Coeffa2Tab9, TextBoxNiveau1Coeffa2Tab9,
                                TextBoxNiveau2Coeffa1Tab9, TextBoxNiveau1Coeffa1Tab9, TextBoxNiveau2GammaTab9,
                                TextBoxNiveau2BetaTab9, TextBoxNiveau1GammaTab9, TextBoxNiveau2AlphaTab9,
                                TextBoxNiveau1BetaTab9, TextBoxNiveau2DeltaTab9, TextBoxNiveau1AlphaTab9,
                                LabelNiveau2Chiffre2Tab9, TextBoxNiveau1DeltaTab9, LabelNiveau2LettreA2Tab9,
                                LabelNiveau1Chiffre2Tab9,
                                LabelNiveau2Chiffre1Tab9, LabelNiveau1LettreA2Tab9, LabelNiveau2LettreATab9,
                                LabelNiveau1Chiffre1Tab9, LabelNiveau2GammaTab9, LabelNiveau1LettreATab9,
                                LabelNiveau2BetaTab9, LabelNiveau1GammaTab9, LabelNiveau2AlphaTab9, LabelNiveau1BetaTab9,
                                LabelNiveau2DeltaTab9, LabelNiveau1AlphaTab9, RadioButtonNiveau2HSTab9,
                                LabelNiveau1DeltaTab9, RadioButtonNiveau2WitTab9, RadioButtonNiveau1HSTab9,
                                RadioButtonNiveau1WitTab9, CheckBoxNiveau3Tab9, CheckBoxNiveau2Tab9, CheckBoxNiveau1Tab9, CheckBoxPoissonTab9, GroupBoxCommentaireTab9, LabelInfoMateriauFixeTab9, LabelInfoMateriauTab9, LabelWarningNumericTab9, Donnee_logicielDataSet9)

            ' Receives the page by its name string rather than by the TabPage object, together
            ' with the same dataset, and is called only after CreerTabEnrobe has been given every
            ' new control.
            DeterminerParametretypeEnrobeEtGrade("Tab9", Donnee_logicielDataSet9)
            ' The asphalt branch resets the range to 0..3000, so 100 holds and larger thicknesses
            ' stay reachable whichever type was chosen before.
            NumericUpDownEpaisseur9.Minimum = 0
            NumericUpDownEpaisseur9.Maximum = 3000
            ' No decimals for asphalt, so thickness moves in whole units.
            NumericUpDownEpaisseur9.DecimalPlaces = 0
            Me.NumericUpDownEpaisseur9.Value = 100
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            ' A new Font object is built on each selection, 8.25 points and regular; the last
            ' argument is the GDI character set, given as a Byte.
            NumericUpDownEpaisseur9.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The value 0.35 is stored whatever DecimalPlaces is; setting DecimalPlaces to 2 only
            ' controls the display, with two digits after the point.
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            ' The interface field is reset to 1 and made editable, the same default that each
            ' material branch gives it.
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
            ' A step of 5 with no decimals means that, from the default 100, the arrows give 105
            ' or 95; layers that are not asphalt step by 10 instead.
            NumericUpDownEpaisseur9.Increment = 5
            ' Ticked only after CreerTabEnrobe has received the box and the Poisson field holds
            ' 0.35; the granular, soil and other-layer branches create no such box.
            CheckBoxPoissonTab9.Checked = True
        Else
            ' Runs for every selection that is not asphalt, including no selection, and always
            ' before the granular, soil and other-layer blocks, which depend on it. Granular and
            ' soil set 300 inside this 0 to 3000 range, and the other-layer block sets 0 while
            ' Minimum is still 0. With a step of 10, a thickness of 300 moves to 310 or 290.
            NumericUpDownEpaisseur9.Increment = 10
            NumericUpDownEpaisseur9.Minimum = 0
            NumericUpDownEpaisseur9.Maximum = 3000
        End If

        If ComboBoxCouche9.Text = "Matériaux granulaire" Or ComboBoxCouche9.Text = "Granular material" Then
            ' In this branch the comment group and info labels are created first, unlike the
            ' asphalt branch where they come last. Creation order has no effect; only their
            ' positions in the CreerTabGranulaire call matter.
            Me.GroupBoxCommentaireTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab9 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab9 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab9 = New System.Windows.Forms.Label()

            '***********************************
            '******** Creation du groupbox general pour la propriete du granulaire
            '************************************
            Me.GroupBoxProprieteMecaniqueGranulaireTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2GranulaireDonneeTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2GranulaireDonneeTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1GranulaireK33DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK11DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK1DonneeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK33LabTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3LabTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22LabTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2LabTab9 = New System.Windows.Forms.Label()
            ' Level 3 uses a NumericUpDown rather than a text box, and its range and step are not
            ' set in this method.
            Me.NumericUpDownNiveau3GranulaireTab9 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3GranulaireModuleTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireCBRTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireCBRTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireDensiteSecheTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireCuTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireFineTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteGrainTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWoptTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireSatTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireWTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite4Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite1Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireWoptTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireSatTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite7Tab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireFineTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireCuTab9 = New System.Windows.Forms.Label()
            ' Granular has two radio-button pairs, CBR and Mellizo at level 2 and Donnee and Lab
            ' at level 1. As with the asphalt ones, which buttons exclude each other follows their
            ' shared parent.
            Me.RadioButtonNiveau2CBRGranulaireTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2MellizoGranulaireTab9 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3DonneeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2DonneeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1DonneeTab9 = New System.Windows.Forms.TextBox()
            Me.ComboBoxNiveau1GranulaireTab9 = New System.Windows.Forms.ComboBox()
            Me.RadioButtonNiveau1DonneeGranulaireTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabGranulaireTab9 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3LabTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2LabTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1LabTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1GranulaireK11LabTab9 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3GranulaireTab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2GranulaireTab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1GranulaireTab9 = New System.Windows.Forms.CheckBox()
            Me.LabelNiveau1GranulaireK1LabTab9 = New System.Windows.Forms.Label()

            '***********************************
            '******** Creation du groupbox general pour la propriété du granulaire
            '************************************
            Me.GroupBoxPropriétéGranulaireTab9 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxGranulaireTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeGranulaireTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireAbsTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireAbsTab9 = New System.Windows.Forms.Label()

            ' Unlike CreerTabEnrobe, this builder takes no dataset; the dataset reaches this
            ' material only through DeterminerParametreMateriauGranulaire below. The arguments are
            ' positional here as well, so their order must match the builder's parameter list,
            ' from the page-level group boxes first to the Abs box and label last.
            Call CreerTabGranulaire(Tab9, GroupBoxPropriétéGranulaireTab9, GroupBoxProprieteMecaniqueGranulaireTab9, GroupBoxCommentaireTab9, ComboBoxGranulaireTab9, LabelTypeGranulaireTab9, LabelNiveau2GranulaireDonneeTab9, LabelNiveau1GranulaireK33DonneeTab9, LabelNiveau1GranulaireK3DonneeTab9, LabelNiveau1GranulaireK22DonneeTab9, LabelNiveau1GranulaireK2DonneeTab9, LabelNiveau1GranulaireK11DonneeTab9, LabelNiveau1GranulaireK1DonneeTab9, LabelNiveau1GranulaireK33LabTab9, LabelNiveau1GranulaireK3LabTab9, LabelNiveau1GranulaireK22LabTab9, LabelNiveau1GranulaireK2LabTab9, LabelNiveau3GranulaireModuleTab9, LabelNiveau2GranulaireCBRTab9, LabelNiveau2GranulaireWTab9,
            LabelNiveau2GranulaireDensite4Tab9, LabelNiveau2GranulaireDensite1Tab9, LabelNiveau2GranulaireWoptTab9, LabelNiveau2GranulaireSatTab9,
            LabelNiveau2GranulaireDensite7Tab9, LabelNiveau2GranulaireFineTab9, LabelNiveau2GranulaireCuTab9, LabelNiveau1GranulaireK11LabTab9, LabelNiveau1GranulaireK1LabTab9, ComboBoxNiveau2GranulaireDonneeTab9, ComboBoxNiveau1GranulaireTab9,
            TextBoxNiveau2GranulaireCBRTab9, TextBoxNiveau2GranulaireDensiteSecheTab9,
            TextBoxNiveau2GranulaireDensiteTab9, TextBoxNiveau2GranulaireCuTab9, TextBoxNiveau2GranulaireFineTab9, TextBoxNiveau2GranulaireDensiteGrainTab9, TextBoxNiveau2GranulaireWTab9, TextBoxNiveau2GranulaireWoptTab9,
            TextBoxNiveau2GranulaireSatTab9, TextBoxNiveau1GranulaireK3DonneeTab9, TextBoxNiveau1GranulaireK2DonneeTab9, TextBoxNiveau1GranulaireK1DonneeTab9, TextBoxNiveau1GranulaireK3LabTab9, TextBoxNiveau1GranulaireK2LabTab9,
            TextBoxNiveau1GranulaireK1LabTab9, NumericUpDownNiveau3GranulaireTab9, CheckBoxNiveau1GranulaireTab9, CheckBoxNiveau2GranulaireTab9, CheckBoxNiveau3GranulaireTab9, RadioButtonNiveau2CBRGranulaireTab9, RadioButtonNiveau2MellizoGranulaireTab9, RadioButtonNiveau1DonneeGranulaireTab9, RadioButtonNiveau1LabGranulaireTab9, LabelInfoMateriauFixeTab9, LabelInfoMateriauTab9, LabelWarningNumericTab9, TextBoxNiveau2GranulaireAbsTab9, LabelNiveau2GranulaireAbsTab9)

            ' Called after the builder, with the page name and the layer's dataset, as in the
            ' asphalt and soil branches.
            DeterminerParametreMateriauGranulaire("Tab9", Donnee_logicielDataSet9)
            ' 300 depends on the 0 to 3000 range set by the Else branch above, because this branch
            ' sets no range of its own, and a NumericUpDown throws ArgumentOutOfRangeException for
            ' a Value outside Minimum..Maximum. Only the asphalt and other-layer branches set
            ' DecimalPlaces on the thickness field, so here it keeps whatever the previous
            ' selection left.
            Me.NumericUpDownEpaisseur9.Value = 300
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            NumericUpDownEpaisseur9.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2

            ' Granular sets the window back colour here and again at the end of the method; soil
            ' and other layers set none in their own branch and get it only from the end block.
            NumericUpDownEpaisseur9.BackColor = SystemColors.Window
            NumericUpDownPoisson9.BackColor = SystemColors.Window
        End If
        ' The soil branch uses the same thickness default of 300 and Poisson default of 0.35 as
        ' granular, inside the same range from the Else branch.
        If ComboBoxCouche9.Text = "Sol" Or ComboBoxCouche9.Text = "Soil" Then
            ' As in the granular branch, the comment group and info labels are recreated so that
            ' the soil builder gets its own instances.
            Me.GroupBoxCommentaireTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab9 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab9 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab9 = New System.Windows.Forms.Label()
            '***********************************
            '******** Creation du groupbox general pour la propriete du sol
            '************************************
            Me.GroupBoxProprieteMecaniqueSolTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2SolGeorgeTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2SolGeorgeTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolTerrainDonneeTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolTerrainDonneeTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolLabTab9 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolLabTab9 = New System.Windows.Forms.ComboBox()
            ' ButtonNiveau2SolbSotoTab9 is the only Button created in any branch of this handler,
            ' and no Click handler is attached to it in this method.
            Me.ButtonNiveau2SolbSotoTab9 = New System.Windows.Forms.Button()
            Me.LabelNiveau2SolbSotoTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolModuleSotoTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolSatSotoTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolSatSotoTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolFineSotoTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolFineSotoTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolModuleSotoTab9 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2SotoSolTab9 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau2SolRhodGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolRhodmaxGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolCuGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolFineGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWoptGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolILGeorgeTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolWGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodmaxGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolWoptGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolILGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolFineGeorgeTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolCuGeorgeTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolCBRTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolCBRTab9 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2CBRSolTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2GeorgeSolTab9 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1SolK22LabTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK11LabTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolTerrainTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolTerrainTab9 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau1TerrainSolTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabSolTab9 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1SolK2LabTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK2LabTab9 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolK1LabTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK1LabTab9 = New System.Windows.Forms.Label()
            ' The level 3 soil value is a NumericUpDown, like the granular one, and its range is
            ' not set in this method.
            Me.NumericUpDownNiveau3SolModuleTab9 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3SolModuleTab9 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3SolTab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2SolTab9 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1SolTab9 = New System.Windows.Forms.CheckBox()
            '***********************************
            '******** Creation du groupbox general pour la propriété du sol
            '************************************
            Me.GroupBoxPropriétéSolTab9 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxSolTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeSolTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolParametreBSotoTab9 = New System.Windows.Forms.Label()
            Me.TextBoNiveau2SolParametreBSotoTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1SolK3LabTab9 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK3LabTab9 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK33LabTab9 = New System.Windows.Forms.Label()


            ' Another positional call, following CreerTabSol's parameters, which take the comment
            ' group before the mechanical and property groups. The three K3 controls come after
            ' the bSoto parameter controls rather than next to the other K controls, so any new
            ' argument must follow the parameter list, not the grouping used when the controls
            ' were created.
            Call CreerTabSol(Tab9, GroupBoxCommentaireTab9, GroupBoxProprieteMecaniqueSolTab9, GroupBoxPropriétéSolTab9, ComboBoxSolTab9, LabelTypeSolTab9,
                             LabelNiveau2SolGeorgeTab9, ComboBoxNiveau2SolGeorgeTab9,
                LabelNiveau1SolTerrainDonneeTab9, ComboBoxNiveau1SolTerrainDonneeTab9,
                LabelNiveau1SolLabTab9, ComboBoxNiveau1SolLabTab9,
                ButtonNiveau2SolbSotoTab9, LabelNiveau2SolbSotoTab9, TextBoxNiveau2SolModuleSotoTab9,
                             TextBoxNiveau2SolSatSotoTab9, LabelNiveau2SolSatSotoTab9,
                TextBoxNiveau2SolFineSotoTab9, LabelNiveau2SolFineSotoTab9,
                             LabelNiveau2SolModuleSotoTab9, RadioButtonNiveau2SotoSolTab9, TextBoxNiveau2SolRhodGeorgeTab9,
                TextBoxNiveau2SolRhodmaxGeorgeTab9,
                             TextBoxNiveau2SolCuGeorgeTab9, TextBoxNiveau2SolFineGeorgeTab9,
                TextBoxNiveau2SolWGeorgeTab9, TextBoxNiveau2SolWoptGeorgeTab9, TextBoxNiveau2SolILGeorgeTab9,
                             LabelNiveau2SolWGeorgeTab9, LabelNiveau2SolRhodGeorgeTab9,
                LabelNiveau2SolRhodmaxGeorgeTab9, LabelNiveau2SolWoptGeorgeTab9,
                             LabelNiveau2SolILGeorgeTab9, LabelNiveau2SolFineGeorgeTab9,
                LabelNiveau2SolCuGeorgeTab9, TextBoxNiveau2SolCBRTab9,
                LabelNiveau2SolCBRTab9, RadioButtonNiveau2CBRSolTab9, RadioButtonNiveau2GeorgeSolTab9,
                LabelNiveau1SolK22LabTab9, LabelNiveau1SolK11LabTab9, TextBoxNiveau1SolTerrainTab9, LabelNiveau1SolTerrainTab9, RadioButtonNiveau1TerrainSolTab9,
                             RadioButtonNiveau1LabSolTab9, TextBoxNiveau1SolK2LabTab9,
                             LabelNiveau1SolK2LabTab9, TextBoxNiveau1SolK1LabTab9, LabelNiveau1SolK1LabTab9, NumericUpDownNiveau3SolModuleTab9,
                             LabelNiveau3SolModuleTab9, CheckBoxNiveau3SolTab9, CheckBoxNiveau2SolTab9, CheckBoxNiveau1SolTab9,
                LabelInfoMateriauFixeTab9, LabelInfoMateriauTab9, LabelWarningNumericTab9, LabelNiveau2SolParametreBSotoTab9, TextBoNiveau2SolParametreBSotoTab9,
                             TextBoxNiveau1SolK3LabTab9, LabelNiveau1SolK3LabTab9, LabelNiveau1SolK33LabTab9)

            ' Same pattern as the other materials: the page name plus the dataset, called after
            ' the builder.
            DeterminerParametreSol("Tab9", Donnee_logicielDataSet9)
            Me.NumericUpDownEpaisseur9.Value = 300
            NumericUpDownEpaisseur9.ReadOnly = False
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            NumericUpDownEpaisseur9.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
        End If

        ' In the other-layer branch no dataset is passed and no parameter routine follows, so this
        ' page is filled only by CreerCoucheAutre and the defaults set below.
        If ComboBoxCouche9.Text = "Autre couche" Or ComboBoxCouche9.Text = "Other layer" Then
            Me.GroupBoxTypeCoucheAutreTab9 = New System.Windows.Forms.GroupBox()
            Me.GroupBoxProprieteCoucheAutreTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelAVenirTab9 = New System.Windows.Forms.Label()
            Me.PictureBoxAVenirTab9 = New System.Windows.Forms.PictureBox()
            ' The three layer-kind radio buttons can exclude one another only if CreerCoucheAutre
            ' places them under a shared parent.
            Me.RadioButtonCoucheRenforcementTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheDrainanteTab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheIsolanteTab9 = New System.Windows.Forms.RadioButton()
            Me.GroupBoxProprieteCoucheAutreTab9 = New System.Windows.Forms.GroupBox()
            ' NumericUpDownEpaisseurIsolantTab9 is a separate thickness input on the page,
            ' distinct from NumericUpDownEpaisseur9, whose settings follow the builder call.
            Me.NumericUpDownEpaisseurIsolantTab9 = New System.Windows.Forms.NumericUpDown()
            Me.LabelEpaisseurIsolantTab9 = New System.Windows.Forms.Label()
            Me.TextBoxKfTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxResistanceCTab9 = New System.Windows.Forms.TextBox()
            Me.LabelKfTab9 = New System.Windows.Forms.Label()
            Me.LabelResistanceCTab9 = New System.Windows.Forms.Label()
            Me.TextBoxKuTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxModuleCTab9 = New System.Windows.Forms.TextBox()
            Me.LabelKuTab9 = New System.Windows.Forms.Label()
            Me.LabelModuleCTab9 = New System.Windows.Forms.Label()
            Me.GroupBoxInformationTab9 = New System.Windows.Forms.GroupBox()
            Me.LabelInformationLigne2Tab9 = New System.Windows.Forms.Label()
            Me.LabelInformationLigne1Tab9 = New System.Windows.Forms.Label()
            Me.ComboBoxAutreMateriauTab9 = New System.Windows.Forms.ComboBox()
            Me.LabelAutreCoucheSelectionTab9 = New System.Windows.Forms.Label()
            Me.RadioButtonMethode1Tab9 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonMethode2Tab9 = New System.Windows.Forms.RadioButton()
            Me.LabelMethodeProtectionTab9 = New System.Windows.Forms.Label()
            Me.TextBoxWTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxMasseVolumiqueTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxFineTab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxSp0Tab9 = New System.Windows.Forms.TextBox()
            Me.TextBoxKsTab9 = New System.Windows.Forms.TextBox()
            Me.LabelInformationDrenajeLigne1Tab9 = New System.Windows.Forms.Label()
            Me.LabelAvgSR_SRrefTab9 = New System.Windows.Forms.Label()
            Me.TextAvgSR_SRrefTab9 = New System.Windows.Forms.TextBox()
            ' Labels and inputs for three parallel columns suffixed FP, Ete and Aut. In each
            ' column the time and SRref values are NumericUpDown controls, and the SRdef, Gain and
            ' two factor values are text boxes.
            Me.Label_FPTab9 = New System.Windows.Forms.Label()
            Me.Label_EteTab9 = New System.Windows.Forms.Label()
            Me.Label_AutTab9 = New System.Windows.Forms.Label()
            Me.Label_TempsTab9 = New System.Windows.Forms.Label()
            Me.Label_SRrefTab9 = New System.Windows.Forms.Label()
            Me.Label_SRdefTab9 = New System.Windows.Forms.Label()
            Me.Label_GainTab9 = New System.Windows.Forms.Label()
            Me.Label_FactorS_sdrTab9 = New System.Windows.Forms.Label()
            Me.Label_FactorS_drTab9 = New System.Windows.Forms.Label()
            Me.Text_Temps_FPTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_EteTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_AutTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_FPTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_EteTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_AutTab9 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRdef_FPTab9 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_EteTab9 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_AutTab9 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_FPTab9 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_EteTab9 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_AutTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_FPTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_EteTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_AutTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_FPTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_EteTab9 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_AutTab9 = New System.Windows.Forms.TextBox()


            ' The controls are listed positionally: the type group, property group and picture
            ' first, then the information labels, property boxes and method radio buttons, and
            ' finally the FP, Ete and Aut grid row by row. Keep this order in step with
            ' CreerCoucheAutre's parameters.
            Call CreerCoucheAutre(Tab9, GroupBoxTypeCoucheAutreTab9, GroupBoxProprieteCoucheAutreTab9, LabelAVenirTab9, PictureBoxAVenirTab9,
                                  RadioButtonCoucheRenforcementTab9, RadioButtonCoucheDrainanteTab9, RadioButtonCoucheIsolanteTab9,
                              GroupBoxInformationTab9, LabelInformationLigne2Tab9, LabelInformationLigne1Tab9, LabelInformationDrenajeLigne1Tab9, ComboBoxAutreMateriauTab9, LabelAutreCoucheSelectionTab9, TextBoxKfTab9, TextBoxResistanceCTab9, LabelKfTab9, LabelResistanceCTab9, TextBoxKuTab9, TextBoxModuleCTab9, LabelKuTab9, LabelModuleCTab9, NumericUpDownEpaisseurIsolantTab9, LabelEpaisseurIsolantTab9,
                              RadioButtonMethode1Tab9, RadioButtonMethode2Tab9, LabelMethodeProtectionTab9, TextBoxWTab9, TextBoxMasseVolumiqueTab9, TextBoxFineTab9, TextBoxSp0Tab9, TextBoxKsTab9,
                              LabelAvgSR_SRrefTab9, TextAvgSR_SRrefTab9, Label_FPTab9,
                              Label_EteTab9,
                              Label_AutTab9,
                              Label_TempsTab9,
                              Label_SRrefTab9,
                              Label_SRdefTab9,
                              Label_GainTab9,
                              Label_FactorS_sdrTab9,
                              Label_FactorS_drTab9,
                              Text_Temps_FPTab9,
                              Text_Temps_EteTab9,
                              Text_Temps_AutTab9,
                              Text_SRref_FPTab9,
                              Text_SRref_EteTab9,
                              Text_SRref_AutTab9,
                              Text_SRdef_FPTab9,
                              Text_SRdef_EteTab9,
                              Text_SRdef_AutTab9,
                              Text_Gain_FPTab9,
                              Text_Gain_EteTab9,
                              Text_Gain_AutTab9,
                              Text_FactorS_sdr_FPTab9,
                              Text_FactorS_sdr_EteTab9,
                              Text_FactorS_sdr_AutTab9,
                              Text_FactorS_dr_FPTab9,
                              Text_FactorS_dr_EteTab9,
                              Text_FactorS_dr_AutTab9)

            ' The order matters here. 0 is accepted only because Minimum is still 0 from the Else
            ' branch, and setting Minimum to 25 afterwards raises Value to 25, since NumericUpDown
            ' moves a Value below a new Minimum up to it. Setting Value to 0 after Minimum had
            ' become 25 would throw ArgumentOutOfRangeException instead.
            Me.NumericUpDownEpaisseur9.Value = 0
            ' ReadOnly on a NumericUpDown blocks only typing; the up and down buttons and the
            ' arrow keys still change the value, so the user picks among the fixed steps.
            NumericUpDownEpaisseur9.ReadOnly = True
            NumericUpDownEpaisseur9.ForeColor = Color.Black
            NumericUpDownEpaisseur9.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' With a step of 12.5 between 25 and 100, the arrows reach 25, 37.5, 50, 62.5, 75,
            ' 87.5 and 100, and one decimal place is enough to show each of them.
            NumericUpDownEpaisseur9.Increment = 12.5
            NumericUpDownEpaisseur9.DecimalPlaces = 1
            NumericUpDownEpaisseur9.Minimum = 25
            ' Maximum is set after Minimum and the previous Maximum was 3000, so Minimum never
            ' exceeds Maximum along the way.
            NumericUpDownEpaisseur9.Maximum = 100
            ' The same Poisson and interface defaults as the other materials.
            NumericUpDownPoisson9.Value = 0.35
            NumericUpDownPoisson9.ForeColor = Color.Black
            NumericUpDownPoisson9.ReadOnly = False
            NumericUpDownPoisson9.DecimalPlaces = 2
            NumericUpDownInterface9.Value = 1
            NumericUpDownInterface9.ReadOnly = False
            NumericUpDownInterface9.ForeColor = Color.Black
            NumericUpDownPoisson9.DecimalPlaces = 2
        End If
        ' This runs for every selected material, so it replaces the back colours set in the Else
        ' branch at the top. With no selection the colours of the -1 branch remain.
        If ComboBoxCouche9.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur9.BackColor = SystemColors.Window
            NumericUpDownPoisson9.BackColor = SystemColors.Window
        End If
    End Sub
End Class
