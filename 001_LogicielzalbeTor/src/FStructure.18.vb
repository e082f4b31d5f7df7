' Handles a change of the material chosen for layer 6. The tab page for that layer is emptied and
' shown, then refilled by one of four builder routines picked from the combo box text, while the
' thickness, Poisson and interface spin boxes next to the combo box get defaults, limits and
' colours to match. Each branch first stores new control instances in the form's fields, then
' hands those same fields to its builder with the page Tab6. Three of the branches then call a
' parameter routine that gets the page's name and Donnee_logicielDataSet6. Order matters: the page
' is cleared before anything is built, the asphalt If or its Else sets the thickness range before
' later branches assign a value, and the last block settles the back colour. Option Compare Text
' makes every string comparison in the file ignore case.
Option Compare Text

Imports System.ComponentModel
Imports CalculLineaireClassLib
Imports GMap
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Partial Class FStructure
    Inherits System.Windows.Forms.Form 'La Form FStructure hérite de la classe "System.Windows.Forms.Form"

    ''' <summary>
    ''' Runs on any change of the selected index, including a change to -1 when the selection is
    ''' cleared in code. The page is torn down and rebuilt every time, so any values typed on the
    ''' previous material's page are replaced by that material's defaults.
    ''' </summary>
    Private Sub ComboBoxCouche6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche6.SelectedIndexChanged
        ' The page is found through its Name key "Tab6", both here and on the next line. If no
        ' control has that name, the lookup returns Nothing, CType passes Nothing on, and the
        ' Clear call below throws a null reference error.
        ViderOnglet(CType(TabCouche.Controls("Tab6"), TabPage))
        ' Whatever ViderOnglet leaves on the page is removed here, so each builder below starts
        ' from an empty page.
        CType(TabCouche.Controls.Item("Tab6"), System.Windows.Forms.TabPage).Controls.Clear() 'On efface tous les contrôles du tabPage6 en fonction du choix déjà réalisait
        ' SelectTab takes a zero-based index, so 5 is the sixth page of TabCouche. The page is
        ' chosen by position, not by name, so inserting or reordering pages changes which page is
        ' shown.
        TabCouche.SelectTab(5) 'quand on selectionne un nouveau matériau, on va sur l'onglet de cette  nouvelle couche (on affiche par par défaut les caractéristiques par défaut)
        ' The Poisson box is re-enabled on every change, and nothing in this method disables it,
        ' so it stays enabled whatever the material.
        Me.NumericUpDownPoisson6.Enabled = True
        ' SelectedIndex -1 means no item is selected. In that case the Else of the asphalt test
        ' further down still runs, so the thickness box also ends with step 10 and range 0 to
        ' 3000.
        If ComboBoxCouche6.SelectedIndex = -1 Then ' On récupére l'epaisseur et poisson que l'on met en noir tant qu'aucun Mat est selectionné
            ' Only this no-selection path sets the thickness box's Enabled flag. Choosing a
            ' material leaves that flag as it was.
            Me.NumericUpDownEpaisseur6.Enabled = True ' On récupére l'epaisseur et poisson que l'on met en noir tant qu'aucun Mat est selectionné
            Me.NumericUpDownPoisson6.Enabled = True ' On récupére l'epaisseur et poisson que l'on met en noir tant qu'aucun Mat est selectionné
            ' Zero is assigned before this method reapplies any limits, so the thickness box's
            ' current Minimum must still allow 0 at this point. Otherwise the NumericUpDown
            ' rejects the value with an out-of-range error.
            Me.NumericUpDownEpaisseur6.Value = 0 ' On met l'yaura plus la valeur 100
            Me.NumericUpDownEpaisseur6.BackColor = SystemColors.Control
            ' The foreground takes the control colour, as the back colour set beside it, so the
            ' zero is hidden.
            Me.NumericUpDownEpaisseur6.ForeColor = SystemColors.Control
            ' The Poisson box is blanked the same way: value 0, with back and fore colours both
            ' Control, so no digit shows until a material is chosen.
            Me.NumericUpDownPoisson6.Value = 0 ' On met l'yaura plus la valeur 100
            Me.NumericUpDownPoisson6.BackColor = SystemColors.Control
            Me.NumericUpDownPoisson6.ForeColor = SystemColors.Control
        Else ' Ici on met un BackColor blanc à la case epaisseur 
            ' With a material selected, both boxes first get white text on a white back. The
            ' matching material branch below turns the text black, and the last block of the
            ' method sets the back to Window, so the white back never lasts past this handler.
            Me.NumericUpDownEpaisseur6.BackColor = Color.White
            Me.NumericUpDownEpaisseur6.ForeColor = Color.White
            Me.NumericUpDownPoisson6.BackColor = Color.White
            Me.NumericUpDownPoisson6.ForeColor = Color.White
        End If
        'Mise à jour de l'affichage Pour la couche 6
        If ComboBoxCouche6.Text = "Enrobé bitumineux" Or ComboBoxCouche6.Text = "Asphalt mixture" Then ' Selectionne le modèle de la couche 6 selon le choix effectué dans le ComboBoxCouche6. Ici on 'Enrobé bitumineux'
            ' Every control of the asphalt page is created anew and stored in its form field
            ' before the builder is called. The fields therefore refer to exactly the instances
            ' that end up on the page, not to the ones cleared from it above.
            GroupBoxPropriétéTab6 = New System.Windows.Forms.GroupBox
            LabelTypeEnrobéTab6 = New System.Windows.Forms.Label
            ComboBoxEnrobéTab6 = New System.Windows.Forms.ComboBox
            LabelTypeBitumeTab6 = New System.Windows.Forms.Label
            ComboBoxBitumeTab6 = New System.Windows.Forms.ComboBox
            GroupBoxProprieteMecaniqueEnrobeTab6 = New System.Windows.Forms.GroupBox
            LabelNiveau2NomEnrobeTab6 = New System.Windows.Forms.Label
            ComboBoxNiveau2NomEnrobeTab6 = New System.Windows.Forms.ComboBox
            Label2Niveau3Tab6 = New System.Windows.Forms.Label
            Label1Niveau3Tab6 = New System.Windows.Forms.Label
            ' The Niveau1 and Niveau2 controls are created in matching sets that share suffixes
            ' (HS and plain variants), and the builder receives both sets.
            TextBoxNiveau2EoHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2EinfHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2DeltaHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2kHSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2InifiniHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2hHSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2EHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2TauHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2Coeffa2HSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2Coeffa1HSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2Chiffre2HSTab6 = New System.Windows.Forms.Label
            LabelNiveau2LettreA2HSTab6 = New System.Windows.Forms.Label
            LabelNiveau2Chiffre1HSTab6 = New System.Windows.Forms.Label
            LabelNiveau2LettreA1HSTab6 = New System.Windows.Forms.Label
            LabelNiveau2oHSTab6 = New System.Windows.Forms.Label
            LabelNiveau2TauHSTab6 = New System.Windows.Forms.Label
            LabelNiveau2hHSTab6 = New System.Windows.Forms.Label
            LabelNiveau2kHSTab6 = New System.Windows.Forms.Label
            LabelNiveau2DeltaHSTab6 = New System.Windows.Forms.Label
            LabelNiveau2EoHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau1EoHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1EinfHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1DeltaHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1kHSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1InifiniHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau1hHSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1EHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau1TauHSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1Coeffa2HSTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1Coeffa1HSTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1Chiffre2HSTab6 = New System.Windows.Forms.Label
            LabelNiveau1LettreA2HSTab6 = New System.Windows.Forms.Label
            LabelNiveau1Chiffre1HSTab6 = New System.Windows.Forms.Label
            LabelNiveau1LettreA1HSTab6 = New System.Windows.Forms.Label
            LabelNiveau1oHSTab6 = New System.Windows.Forms.Label
            LabelNiveau1TauHSTab6 = New System.Windows.Forms.Label
            LabelNiveau1hHSTab6 = New System.Windows.Forms.Label
            LabelNiveau1kHSTab6 = New System.Windows.Forms.Label
            LabelNiveau1DeltaHSTab6 = New System.Windows.Forms.Label
            LabelNiveau1EoHSTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2Coeffa2Tab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1Coeffa2Tab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2Coeffa1Tab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1Coeffa1Tab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GammaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2BetaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1GammaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2AlphaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1BetaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2DeltaTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1AlphaTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2Chiffre2Tab6 = New System.Windows.Forms.Label
            TextBoxNiveau1DeltaTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2LettreA2Tab6 = New System.Windows.Forms.Label
            LabelNiveau1Chiffre2Tab6 = New System.Windows.Forms.Label
            LabelNiveau2Chiffre1Tab6 = New System.Windows.Forms.Label
            LabelNiveau1LettreA2Tab6 = New System.Windows.Forms.Label
            LabelNiveau2LettreATab6 = New System.Windows.Forms.Label
            LabelNiveau1Chiffre1Tab6 = New System.Windows.Forms.Label
            LabelNiveau2GammaTab6 = New System.Windows.Forms.Label
            LabelNiveau1LettreATab6 = New System.Windows.Forms.Label
            LabelNiveau2BetaTab6 = New System.Windows.Forms.Label
            LabelNiveau1GammaTab6 = New System.Windows.Forms.Label
            LabelNiveau2AlphaTab6 = New System.Windows.Forms.Label
            LabelNiveau1BetaTab6 = New System.Windows.Forms.Label
            LabelNiveau2DeltaTab6 = New System.Windows.Forms.Label
            LabelNiveau1AlphaTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau2HSTab6 = New System.Windows.Forms.RadioButton
            LabelNiveau1DeltaTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau2WitTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau1HSTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau1WitTab6 = New System.Windows.Forms.RadioButton
            ' The level check boxes and CheckBoxPoissonTab6 are fresh instances.
            ' CheckBoxPoissonTab6 is checked only at the end of this branch, after the builder has
            ' received it.
            CheckBoxNiveau3Tab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau2Tab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau1Tab6 = New System.Windows.Forms.CheckBox
            CheckBoxPoissonTab6 = New System.Windows.Forms.CheckBox
            ' GroupBoxCommentaireTab6 and the three labels after it are field names shared with
            ' the granular and soil branches, which recreate them too. After each change they
            ' refer only to the controls of the current material.
            GroupBoxCommentaireTab6 = New System.Windows.Forms.GroupBox
            LabelInfoMateriauFixeTab6 = New System.Windows.Forms.Label
            LabelInfoMateriauTab6 = New System.Windows.Forms.Label
            LabelWarningNumericTab6 = New System.Windows.Forms.Label
            ' CreerTabEnrobe receives the page Tab6, every control just created in a fixed
            ' positional order, and Donnee_logicielDataSet6 last. Tab6 is used directly here,
            ' while the top of the method looks the page up by name, so both must refer to the
            ' same page. Because the arguments are positional, adding or removing a control means
            ' changing this call and the routine's parameter list together.
            CreerTabEnrobe(Tab6, GroupBoxPropriétéTab6, LabelTypeEnrobéTab6, ComboBoxEnrobéTab6, LabelTypeBitumeTab6, ComboBoxBitumeTab6, GroupBoxProprieteMecaniqueEnrobeTab6, LabelNiveau2NomEnrobeTab6, ComboBoxNiveau2NomEnrobeTab6, Label2Niveau3Tab6, Label1Niveau3Tab6, TextBoxNiveau2EoHSTab6, TextBoxNiveau2EinfHSTab6, TextBoxNiveau2DeltaHSTab6, TextBoxNiveau2kHSTab6, LabelNiveau2InifiniHSTab6, TextBoxNiveau2hHSTab6, LabelNiveau2EHSTab6, TextBoxNiveau2TauHSTab6, TextBoxNiveau2Coeffa2HSTab6, TextBoxNiveau2Coeffa1HSTab6, LabelNiveau2Chiffre2HSTab6, LabelNiveau2LettreA2HSTab6, LabelNiveau2Chiffre1HSTab6, LabelNiveau2LettreA1HSTab6, LabelNiveau2oHSTab6, LabelNiveau2TauHSTab6, LabelNiveau2hHSTab6, LabelNiveau2kHSTab6, LabelNiveau2DeltaHSTab6, LabelNiveau2EoHSTab6, TextBoxNiveau1EoHSTab6, TextBoxNiveau1EinfHSTab6, TextBoxNiveau1DeltaHSTab6, TextBoxNiveau1kHSTab6, LabelNiveau1InifiniHSTab6, TextBoxNiveau1hHSTab6, LabelNiveau1EHSTab6, TextBoxNiveau1TauHSTab6, TextBoxNiveau1Coeffa2HSTab6, TextBoxNiveau1Coeffa1HSTab6, LabelNiveau1Chiffre2HSTab6, LabelNiveau1LettreA2HSTab6, LabelNiveau1Chiffre1HSTab6, LabelNiveau1LettreA1HSTab6, LabelNiveau1oHSTab6, LabelNiveau1TauHSTab6, LabelNiveau1hHSTab6, LabelNiveau1kHSTab6, LabelNiveau1DeltaHSTab6, LabelNiveau1EoHSTab6, TextBoxNiveau2Coeffa2Tab6, TextBoxNiveau1Coeffa2Tab6, TextBoxNiveau2Coeffa1Tab6, TextBoxNiveau1Coeffa1Tab6, TextBoxNiveau2GammaTab6, TextBoxNiveau2BetaTab6, TextBoxNiveau1GammaTab6, TextBoxNiveau2AlphaTab6, TextBoxNiveau1BetaTab6, TextBoxNiveau2DeltaTab6, TextBoxNiveau1AlphaTab6, LabelNiveau2Chiffre2Tab6, TextBoxNiveau1DeltaTab6, LabelNiveau2LettreA2Tab6, LabelNiveau1Chiffre2Tab6, LabelNiveau2Chiffre1Tab6, LabelNiveau1LettreA2Tab6, LabelNiveau2LettreATab6, LabelNiveau1Chiffre1Tab6, LabelNiveau2GammaTab6, LabelNiveau1LettreATab6, LabelNiveau2BetaTab6, LabelNiveau1GammaTab6, LabelNiveau2AlphaTab6, LabelNiveau1BetaTab6, LabelNiveau2DeltaTab6, LabelNiveau1AlphaTab6, RadioButtonNiveau2HSTab6, LabelNiveau1DeltaTab6, RadioButtonNiveau2WitTab6, RadioButtonNiveau1HSTab6, RadioButtonNiveau1WitTab6, CheckBoxNiveau3Tab6, CheckBoxNiveau2Tab6, CheckBoxNiveau1Tab6, CheckBoxPoissonTab6, GroupBoxCommentaireTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, Donnee_logicielDataSet6)
            ' The parameter routine gets the page by its name string rather than the TabPage
            ' object, together with the same dataset. It runs only after CreerTabEnrobe has built
            ' the page.
            DeterminerParametretypeEnrobeEtGrade("Tab6", Donnee_logicielDataSet6)
            ' The limits and decimal places left by the previous material are reset here before
            ' 100 is assigned.
            ' Increment 5 is set below and replaces the step of 10 used by the other materials.
            Me.NumericUpDownEpaisseur6.Minimum = 0
            ' 3000 is the upper thickness bound for every material except the other layer, which
            ' narrows the range to 25 to 100.
            Me.NumericUpDownEpaisseur6.Maximum = 3000
            Me.NumericUpDownEpaisseur6.DecimalPlaces = 0
            ' The default thickness for asphalt is 100. Granular and soil get 300, and the other
            ' layer gets 0, which its Minimum then lifts to 25.
            Me.NumericUpDownEpaisseur6.Value = 100
            ' Typing is allowed again, undoing the read-only state that the other-layer branch
            ' sets on the same box.
            Me.NumericUpDownEpaisseur6.ReadOnly = False
            Me.NumericUpDownEpaisseur6.ForeColor = Color.Black
            ' A new regular 8.25-point Font is assigned, replacing any style the box had. The
            ' final 0 is the GDI character set argument of the Font constructor.
            Me.NumericUpDownEpaisseur6.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' 0.35 is converted to the box's Decimal Value. With DecimalPlaces 2 it shows as 0.35;
            ' with 0 places the same value would be displayed as 0. The Poisson box's limits are
            ' not set in this method, so 0.35 must lie within whatever range it already has.
            Me.NumericUpDownPoisson6.Value = 0.35
            Me.NumericUpDownPoisson6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.ReadOnly = False
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
            ' The interface box is reset to 1 for every material. Like the Poisson box, its range
            ' is not set here, so 1 must fit the limits it was given elsewhere.
            Me.NumericUpDownInterface6.Value = 1
            Me.NumericUpDownInterface6.ReadOnly = False
            Me.NumericUpDownInterface6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
            ' The asphalt branch sets the Window back colour itself. The final block of the method
            ' sets the same colour for every selection, so both paths end alike.
            Me.NumericUpDownEpaisseur6.BackColor = SystemColors.Window
            Me.NumericUpDownPoisson6.BackColor = SystemColors.Window
            Me.NumericUpDownEpaisseur6.Increment = 5
            'Pour la poisson il s'agit d'un CheckBox dans lequel on fait true car poisson etant read only il ne peut pas être modifié
            Me.CheckBoxPoissonTab6.Checked = True
        Else ' si différent de 'Enrobé bitumineux'
            ' Runs for every text other than the two asphalt labels: granular, soil, the other
            ' layer, an unlisted text and no selection. It restores step 10 and the 0 to 3000
            ' range before the branches below assign 300. Example: after an earlier other-layer
            ' choice the maximum is 100; choosing granular raises it to 3000 here, so the value
            ' 300 set later is accepted instead of raising an out-of-range error.
            Me.NumericUpDownEpaisseur6.Increment = 10
            Me.NumericUpDownEpaisseur6.Minimum = 0
            Me.NumericUpDownEpaisseur6.Maximum = 3000
        End If
        ' This is a separate If rather than ElseIf. The labels tested are all different, so at
        ' most one of the remaining material branches runs for a given text.
        If ComboBoxCouche6.Text = "Matériaux granulaire" Or ComboBoxCouche6.Text = "Granular material" Then
            ' As in the asphalt branch, the shared comment group box and info labels get new
            ' instances here so the granular page owns its own copies.
            GroupBoxCommentaireTab6 = New System.Windows.Forms.GroupBox
            LabelInfoMateriauFixeTab6 = New System.Windows.Forms.Label
            LabelInfoMateriauTab6 = New System.Windows.Forms.Label
            LabelWarningNumericTab6 = New System.Windows.Forms.Label
            GroupBoxProprieteMecaniqueGranulaireTab6 = New System.Windows.Forms.GroupBox
            LabelNiveau2GranulaireDonneeTab6 = New System.Windows.Forms.Label
            ComboBoxNiveau2GranulaireDonneeTab6 = New System.Windows.Forms.ComboBox
            LabelNiveau1GranulaireK33DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK3DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK22DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK2DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK11DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK1DonneeTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK33LabTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK3LabTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK22LabTab6 = New System.Windows.Forms.Label
            LabelNiveau1GranulaireK2LabTab6 = New System.Windows.Forms.Label
            NumericUpDownNiveau3GranulaireTab6 = New System.Windows.Forms.NumericUpDown
            LabelNiveau3GranulaireModuleTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2GranulaireCBRTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2GranulaireCBRTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2GranulaireDensiteSecheTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireDensiteTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireCuTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireFineTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireWTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireWoptTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2GranulaireSatTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2GranulaireWTab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireDensite4Tab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireDensite1Tab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireWoptTab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireSatTab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireDensite7Tab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireFineTab6 = New System.Windows.Forms.Label
            LabelNiveau2GranulaireCuTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau2CBRGranulaireTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau2MellizoGranulaireTab6 = New System.Windows.Forms.RadioButton
            TextBoxNiveau1GranulaireK3DonneeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1GranulaireK2DonneeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1GranulaireK1DonneeTab6 = New System.Windows.Forms.TextBox
            ComboBoxNiveau1GranulaireTab6 = New System.Windows.Forms.ComboBox
            RadioButtonNiveau1DonneeGranulaireTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau1LabGranulaireTab6 = New System.Windows.Forms.RadioButton
            TextBoxNiveau1GranulaireK3LabTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1GranulaireK2LabTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1GranulaireK1LabTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1GranulaireK11LabTab6 = New System.Windows.Forms.Label
            CheckBoxNiveau3GranulaireTab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau2GranulaireTab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau1GranulaireTab6 = New System.Windows.Forms.CheckBox
            LabelNiveau1GranulaireK1LabTab6 = New System.Windows.Forms.Label
            GroupBoxPropriétéGranulaireTab6 = New System.Windows.Forms.GroupBox
            ComboBoxGranulaireTab6 = New System.Windows.Forms.ComboBox
            LabelTypeGranulaireTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2GranulaireAbsTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2GranulaireAbsTab6 = New System.Windows.Forms.Label
            ' CreerTabGranulaire takes the page, then its three group boxes, then the remaining
            ' controls mostly grouped by kind: labels, combo boxes, text boxes, the numeric box,
            ' check boxes and radio buttons, with the info labels and the two Abs controls last.
            ' This order differs from the creation order above, so follow the parameter list when
            ' editing the call.
            CreerTabGranulaire(Tab6, GroupBoxPropriétéGranulaireTab6, GroupBoxProprieteMecaniqueGranulaireTab6, GroupBoxCommentaireTab6, ComboBoxGranulaireTab6, LabelTypeGranulaireTab6, LabelNiveau2GranulaireDonneeTab6, LabelNiveau1GranulaireK33DonneeTab6, LabelNiveau1GranulaireK3DonneeTab6, LabelNiveau1GranulaireK22DonneeTab6, LabelNiveau1GranulaireK2DonneeTab6, LabelNiveau1GranulaireK11DonneeTab6, LabelNiveau1GranulaireK1DonneeTab6, LabelNiveau1GranulaireK33LabTab6, LabelNiveau1GranulaireK3LabTab6, LabelNiveau1GranulaireK22LabTab6, LabelNiveau1GranulaireK2LabTab6, LabelNiveau3GranulaireModuleTab6, LabelNiveau2GranulaireCBRTab6, LabelNiveau2GranulaireWTab6, LabelNiveau2GranulaireDensite4Tab6, LabelNiveau2GranulaireDensite1Tab6, LabelNiveau2GranulaireWoptTab6, LabelNiveau2GranulaireSatTab6, LabelNiveau2GranulaireDensite7Tab6, LabelNiveau2GranulaireFineTab6, LabelNiveau2GranulaireCuTab6, LabelNiveau1GranulaireK11LabTab6, LabelNiveau1GranulaireK1LabTab6, ComboBoxNiveau2GranulaireDonneeTab6, ComboBoxNiveau1GranulaireTab6, TextBoxNiveau2GranulaireCBRTab6, TextBoxNiveau2GranulaireDensiteSecheTab6, TextBoxNiveau2GranulaireDensiteTab6, TextBoxNiveau2GranulaireCuTab6, TextBoxNiveau2GranulaireFineTab6, TextBoxNiveau2GranulaireDensiteGrainTab6, TextBoxNiveau2GranulaireWTab6, TextBoxNiveau2GranulaireWoptTab6, TextBoxNiveau2GranulaireSatTab6, TextBoxNiveau1GranulaireK3DonneeTab6, TextBoxNiveau1GranulaireK2DonneeTab6, TextBoxNiveau1GranulaireK1DonneeTab6, TextBoxNiveau1GranulaireK3LabTab6, TextBoxNiveau1GranulaireK2LabTab6, TextBoxNiveau1GranulaireK1LabTab6, NumericUpDownNiveau3GranulaireTab6, CheckBoxNiveau1GranulaireTab6, CheckBoxNiveau2GranulaireTab6, CheckBoxNiveau3GranulaireTab6, RadioButtonNiveau2CBRGranulaireTab6, RadioButtonNiveau2MellizoGranulaireTab6, RadioButtonNiveau1DonneeGranulaireTab6, RadioButtonNiveau1LabGranulaireTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, TextBoxNiveau2GranulaireAbsTab6, LabelNiveau2GranulaireAbsTab6)
            ' Unlike the asphalt builder, CreerTabGranulaire is not given the dataset. Only this
            ' parameter routine receives Donnee_logicielDataSet6, and it runs after the page has
            ' been built.
            DeterminerParametreMateriauGranulaire("Tab6", Donnee_logicielDataSet6)
            ' 300 fits because the Else of the asphalt test has just set the range to 0 to 3000;
            ' Minimum and Maximum are not set again in this branch. The step stays at the 10 set
            ' by that Else.
            Me.NumericUpDownEpaisseur6.Value = 300
            Me.NumericUpDownEpaisseur6.ReadOnly = False
            Me.NumericUpDownEpaisseur6.ForeColor = Color.Black
            Me.NumericUpDownEpaisseur6.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The Poisson and interface defaults match the asphalt ones: 0.35 shown with two
            ' decimals, and 1.
            Me.NumericUpDownPoisson6.Value = 0.35
            Me.NumericUpDownPoisson6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.ReadOnly = False
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
            Me.NumericUpDownInterface6.Value = 1
            Me.NumericUpDownInterface6.ReadOnly = False
            Me.NumericUpDownInterface6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
        End If
        ' Soil follows the granular pattern: fresh controls go into the fields, then the builder
        ' runs, then the parameter routine gets the page name and dataset, and the thickness
        ' becomes 300 within the 0 to 3000 range left by the Else.
        If ComboBoxCouche6.Text = "Sol" Or ComboBoxCouche6.Text = "Soil" Then
            GroupBoxCommentaireTab6 = New System.Windows.Forms.GroupBox
            LabelInfoMateriauFixeTab6 = New System.Windows.Forms.Label
            LabelInfoMateriauTab6 = New System.Windows.Forms.Label
            LabelWarningNumericTab6 = New System.Windows.Forms.Label
            GroupBoxProprieteMecaniqueSolTab6 = New System.Windows.Forms.GroupBox
            LabelNiveau2SolGeorgeTab6 = New System.Windows.Forms.Label
            ComboBoxNiveau2SolGeorgeTab6 = New System.Windows.Forms.ComboBox
            LabelNiveau1SolTerrainDonneeTab6 = New System.Windows.Forms.Label
            ComboBoxNiveau1SolTerrainDonneeTab6 = New System.Windows.Forms.ComboBox
            LabelNiveau1SolLabTab6 = New System.Windows.Forms.Label
            ComboBoxNiveau1SolLabTab6 = New System.Windows.Forms.ComboBox
            ButtonNiveau2SolbSotoTab6 = New System.Windows.Forms.Button
            LabelNiveau2SolbSotoTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2SolModuleSotoTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolSatSotoTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2SolSatSotoTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2SolFineSotoTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2SolFineSotoTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolModuleSotoTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau2SotoSolTab6 = New System.Windows.Forms.RadioButton
            TextBoxNiveau2SolRhodGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolCuGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolFineGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolWGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolWoptGeorgeTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau2SolILGeorgeTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2SolWGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolRhodGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolRhodmaxGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolWoptGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolILGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolFineGeorgeTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolCuGeorgeTab6 = New System.Windows.Forms.Label
            TextBoxNiveau2SolCBRTab6 = New System.Windows.Forms.TextBox
            LabelNiveau2SolCBRTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau2CBRSolTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau2GeorgeSolTab6 = New System.Windows.Forms.RadioButton
            LabelNiveau1SolK22LabTab6 = New System.Windows.Forms.Label
            LabelNiveau1SolK11LabTab6 = New System.Windows.Forms.Label
            TextBoxNiveau1SolTerrainTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1SolTerrainTab6 = New System.Windows.Forms.Label
            RadioButtonNiveau1TerrainSolTab6 = New System.Windows.Forms.RadioButton
            RadioButtonNiveau1LabSolTab6 = New System.Windows.Forms.RadioButton
            TextBoxNiveau1SolK2LabTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1SolK2LabTab6 = New System.Windows.Forms.Label
            TextBoxNiveau1SolK1LabTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1SolK1LabTab6 = New System.Windows.Forms.Label
            NumericUpDownNiveau3SolModuleTab6 = New System.Windows.Forms.NumericUpDown
            LabelNiveau3SolModuleTab6 = New System.Windows.Forms.Label
            CheckBoxNiveau3SolTab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau2SolTab6 = New System.Windows.Forms.CheckBox
            CheckBoxNiveau1SolTab6 = New System.Windows.Forms.CheckBox
            GroupBoxPropriétéSolTab6 = New System.Windows.Forms.GroupBox
            ComboBoxSolTab6 = New System.Windows.Forms.ComboBox
            LabelTypeSolTab6 = New System.Windows.Forms.Label
            LabelNiveau2SolParametreBSotoTab6 = New System.Windows.Forms.Label
            TextBoNiveau2SolParametreBSotoTab6 = New System.Windows.Forms.TextBox
            TextBoxNiveau1SolK3LabTab6 = New System.Windows.Forms.TextBox
            LabelNiveau1SolK3LabTab6 = New System.Windows.Forms.Label
            LabelNiveau1SolK33LabTab6 = New System.Windows.Forms.Label
            ' CreerTabSol orders its parameters differently from CreerTabGranulaire: the comment
            ' group box comes right after the page, before the two other group boxes. Arguments
            ' therefore cannot be carried over between the two calls by position.
            CreerTabSol(Tab6, GroupBoxCommentaireTab6, GroupBoxProprieteMecaniqueSolTab6, GroupBoxPropriétéSolTab6, ComboBoxSolTab6, LabelTypeSolTab6, LabelNiveau2SolGeorgeTab6, ComboBoxNiveau2SolGeorgeTab6, LabelNiveau1SolTerrainDonneeTab6, ComboBoxNiveau1SolTerrainDonneeTab6, LabelNiveau1SolLabTab6, ComboBoxNiveau1SolLabTab6, ButtonNiveau2SolbSotoTab6, LabelNiveau2SolbSotoTab6, TextBoxNiveau2SolModuleSotoTab6, TextBoxNiveau2SolSatSotoTab6, LabelNiveau2SolSatSotoTab6, TextBoxNiveau2SolFineSotoTab6, LabelNiveau2SolFineSotoTab6, LabelNiveau2SolModuleSotoTab6, RadioButtonNiveau2SotoSolTab6, TextBoxNiveau2SolRhodGeorgeTab6, TextBoxNiveau2SolRhodmaxGeorgeTab6, TextBoxNiveau2SolCuGeorgeTab6, TextBoxNiveau2SolFineGeorgeTab6, TextBoxNiveau2SolWGeorgeTab6, TextBoxNiveau2SolWoptGeorgeTab6, TextBoxNiveau2SolILGeorgeTab6, LabelNiveau2SolWGeorgeTab6, LabelNiveau2SolRhodGeorgeTab6, LabelNiveau2SolRhodmaxGeorgeTab6, LabelNiveau2SolWoptGeorgeTab6, LabelNiveau2SolILGeorgeTab6, LabelNiveau2SolFineGeorgeTab6, LabelNiveau2SolCuGeorgeTab6, TextBoxNiveau2SolCBRTab6, LabelNiveau2SolCBRTab6, RadioButtonNiveau2CBRSolTab6, RadioButtonNiveau2GeorgeSolTab6, LabelNiveau1SolK22LabTab6, LabelNiveau1SolK11LabTab6, TextBoxNiveau1SolTerrainTab6, LabelNiveau1SolTerrainTab6, RadioButtonNiveau1TerrainSolTab6, RadioButtonNiveau1LabSolTab6, TextBoxNiveau1SolK2LabTab6, LabelNiveau1SolK2LabTab6, TextBoxNiveau1SolK1LabTab6, LabelNiveau1SolK1LabTab6, NumericUpDownNiveau3SolModuleTab6, LabelNiveau3SolModuleTab6, CheckBoxNiveau3SolTab6, CheckBoxNiveau2SolTab6, CheckBoxNiveau1SolTab6, LabelInfoMateriauFixeTab6, LabelInfoMateriauTab6, LabelWarningNumericTab6, LabelNiveau2SolParametreBSotoTab6, TextBoNiveau2SolParametreBSotoTab6, TextBoxNiveau1SolK3LabTab6, LabelNiveau1SolK3LabTab6, LabelNiveau1SolK33LabTab6)
            ' DeterminerParametreSol runs after the soil page exists and receives the page name
            ' and Donnee_logicielDataSet6, as the two other parameter routines do.
            DeterminerParametreSol("Tab6", Donnee_logicielDataSet6)
            Me.NumericUpDownEpaisseur6.Value = 300
            Me.NumericUpDownEpaisseur6.ReadOnly = False
            Me.NumericUpDownEpaisseur6.ForeColor = Color.Black
            Me.NumericUpDownEpaisseur6.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownPoisson6.Value = 0.35
            Me.NumericUpDownPoisson6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.ReadOnly = False
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
            Me.NumericUpDownInterface6.Value = 1
            Me.NumericUpDownInterface6.ReadOnly = False
            Me.NumericUpDownInterface6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
        End If
        ' The other-layer branch builds its page with CreerCoucheAutre alone. It calls no
        ' parameter routine and passes no dataset, so nothing from Donnee_logicielDataSet6 is
        ' loaded for this page here.
        If ComboBoxCouche6.Text = "Autre couche" Or ComboBoxCouche6.Text = "Other layer" Then
            GroupBoxTypeCoucheAutreTab6 = New System.Windows.Forms.GroupBox
            GroupBoxProprieteCoucheAutreTab6 = New System.Windows.Forms.GroupBox
            LabelAVenirTab6 = New System.Windows.Forms.Label
            PictureBoxAVenirTab6 = New System.Windows.Forms.PictureBox
            RadioButtonCoucheRenforcementTab6 = New System.Windows.Forms.RadioButton
            RadioButtonCoucheDrainanteTab6 = New System.Windows.Forms.RadioButton
            RadioButtonCoucheIsolanteTab6 = New System.Windows.Forms.RadioButton
            GroupBoxProprieteCoucheAutreTab6 = New System.Windows.Forms.GroupBox
            ' NumericUpDownEpaisseurIsolantTab6 is a separate box on the page, distinct from
            ' NumericUpDownEpaisseur6, which is configured after the builder.
            NumericUpDownEpaisseurIsolantTab6 = New System.Windows.Forms.NumericUpDown
            LabelEpaisseurIsolantTab6 = New System.Windows.Forms.Label
            TextBoxKfTab6 = New System.Windows.Forms.TextBox
            TextBoxResistanceCTab6 = New System.Windows.Forms.TextBox
            LabelKfTab6 = New System.Windows.Forms.Label
            LabelResistanceCTab6 = New System.Windows.Forms.Label
            TextBoxKuTab6 = New System.Windows.Forms.TextBox
            TextBoxModuleCTab6 = New System.Windows.Forms.TextBox
            LabelKuTab6 = New System.Windows.Forms.Label
            LabelModuleCTab6 = New System.Windows.Forms.Label
            GroupBoxInformationTab6 = New System.Windows.Forms.GroupBox
            LabelInformationLigne2Tab6 = New System.Windows.Forms.Label
            LabelInformationLigne1Tab6 = New System.Windows.Forms.Label
            ComboBoxAutreMateriauTab6 = New System.Windows.Forms.ComboBox
            LabelAutreCoucheSelectionTab6 = New System.Windows.Forms.Label
            RadioButtonMethode1Tab6 = New System.Windows.Forms.RadioButton
            RadioButtonMethode2Tab6 = New System.Windows.Forms.RadioButton
            LabelMethodeProtectionTab6 = New System.Windows.Forms.Label
            TextBoxWTab6 = New System.Windows.Forms.TextBox
            TextBoxMasseVolumiqueTab6 = New System.Windows.Forms.TextBox
            TextBoxFineTab6 = New System.Windows.Forms.TextBox
            TextBoxSp0Tab6 = New System.Windows.Forms.TextBox
            TextBoxKsTab6 = New System.Windows.Forms.TextBox
            LabelInformationDrenajeLigne1Tab6 = New System.Windows.Forms.Label
            LabelAvgSR_SRrefTab6 = New System.Windows.Forms.Label
            TextAvgSR_SRrefTab6 = New System.Windows.Forms.TextBox
            Label_FPTab6 = New System.Windows.Forms.Label
            Label_EteTab6 = New System.Windows.Forms.Label
            Label_AutTab6 = New System.Windows.Forms.Label
            Label_TempsTab6 = New System.Windows.Forms.Label
            Label_SRrefTab6 = New System.Windows.Forms.Label
            Label_SRdefTab6 = New System.Windows.Forms.Label
            Label_GainTab6 = New System.Windows.Forms.Label
            Label_FactorS_sdrTab6 = New System.Windows.Forms.Label
            Label_FactorS_drTab6 = New System.Windows.Forms.Label
            ' Despite the shared Text_ prefix, the Text_Temps and Text_SRref controls are
            ' NumericUpDown boxes, while the Text_SRdef, Text_Gain and Text_FactorS controls are
            ' TextBoxes. Each group comes in FP, Ete and Aut variants.
            Text_Temps_FPTab6 = New System.Windows.Forms.NumericUpDown
            Text_Temps_EteTab6 = New System.Windows.Forms.NumericUpDown
            Text_Temps_AutTab6 = New System.Windows.Forms.NumericUpDown
            Text_SRref_FPTab6 = New System.Windows.Forms.NumericUpDown
            Text_SRref_EteTab6 = New System.Windows.Forms.NumericUpDown
            Text_SRref_AutTab6 = New System.Windows.Forms.NumericUpDown
            Text_SRdef_FPTab6 = New System.Windows.Forms.TextBox
            Text_SRdef_EteTab6 = New System.Windows.Forms.TextBox
            Text_SRdef_AutTab6 = New System.Windows.Forms.TextBox
            Text_Gain_FPTab6 = New System.Windows.Forms.TextBox
            Text_Gain_EteTab6 = New System.Windows.Forms.TextBox
            Text_Gain_AutTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_sdr_FPTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_sdr_EteTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_sdr_AutTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_dr_FPTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_dr_EteTab6 = New System.Windows.Forms.TextBox
            Text_FactorS_dr_AutTab6 = New System.Windows.Forms.TextBox
            ' CreerCoucheAutre takes the page and the new controls in its own positional order,
            ' which again differs from the order in which they are created above.
            CreerCoucheAutre(Tab6, GroupBoxTypeCoucheAutreTab6, GroupBoxProprieteCoucheAutreTab6, LabelAVenirTab6, PictureBoxAVenirTab6, RadioButtonCoucheRenforcementTab6, RadioButtonCoucheDrainanteTab6, RadioButtonCoucheIsolanteTab6, GroupBoxInformationTab6, LabelInformationLigne2Tab6, LabelInformationLigne1Tab6, LabelInformationDrenajeLigne1Tab6, ComboBoxAutreMateriauTab6, LabelAutreCoucheSelectionTab6, TextBoxKfTab6, TextBoxResistanceCTab6, LabelKfTab6, LabelResistanceCTab6, TextBoxKuTab6, TextBoxModuleCTab6, LabelKuTab6, LabelModuleCTab6, NumericUpDownEpaisseurIsolantTab6, LabelEpaisseurIsolantTab6, RadioButtonMethode1Tab6, RadioButtonMethode2Tab6, LabelMethodeProtectionTab6, TextBoxWTab6, TextBoxMasseVolumiqueTab6, TextBoxFineTab6, TextBoxSp0Tab6, TextBoxKsTab6, LabelAvgSR_SRrefTab6, TextAvgSR_SRrefTab6, Label_FPTab6, Label_EteTab6, Label_AutTab6, Label_TempsTab6, Label_SRrefTab6, Label_SRdefTab6, Label_GainTab6, Label_FactorS_sdrTab6, Label_FactorS_drTab6, Text_Temps_FPTab6, Text_Temps_EteTab6, Text_Temps_AutTab6, Text_SRref_FPTab6, Text_SRref_EteTab6, Text_SRref_AutTab6, Text_SRdef_FPTab6, Text_SRdef_EteTab6, Text_SRdef_AutTab6, Text_Gain_FPTab6, Text_Gain_EteTab6, Text_Gain_AutTab6, Text_FactorS_sdr_FPTab6, Text_FactorS_sdr_EteTab6, Text_FactorS_sdr_AutTab6, Text_FactorS_dr_FPTab6, Text_FactorS_dr_EteTab6, Text_FactorS_dr_AutTab6)
            ' Value 0 is assigned while the Minimum is still 0 from the Else. The Minimum of 25
            ' set below then lifts the value to 25, because a NumericUpDown constrains its value
            ' whenever its limits change. The thickness shown after this branch is therefore 25.
            Me.NumericUpDownEpaisseur6.Value = 0
            Me.NumericUpDownEpaisseur6.ReadOnly = True 'Modifiable selon mé 1 ou 2 de protection 
            Me.NumericUpDownEpaisseur6.ForeColor = Color.Black
            Me.NumericUpDownEpaisseur6.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Step 12.5 with one decimal place gives the sequence 25, 37.5, 50, 62.5, 75, 87.5,
            ' 100. With 0 decimal places, values such as 37.5 could not be shown exactly.
            Me.NumericUpDownEpaisseur6.Increment = 12.5
            Me.NumericUpDownEpaisseur6.DecimalPlaces = 1
            ' The Minimum is raised before the Maximum is lowered. 25 is below the current maximum
            ' of 3000 and 100 is above the new minimum, so neither setter has to move the other
            ' limit.
            Me.NumericUpDownEpaisseur6.Minimum = 25
            Me.NumericUpDownEpaisseur6.Maximum = 100
            ' The Poisson and interface boxes get the same defaults as for the other materials,
            ' and both stay editable.
            Me.NumericUpDownPoisson6.Value = 0.35
            Me.NumericUpDownPoisson6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.ReadOnly = False
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
            Me.NumericUpDownInterface6.Value = 1
            Me.NumericUpDownInterface6.ReadOnly = False
            Me.NumericUpDownInterface6.ForeColor = Color.Black
            Me.NumericUpDownPoisson6.DecimalPlaces = 2
        End If
        ' Runs for every selected material, so the final back colour is then Window. With no
        ' selection the Control colour set above is kept.
        If ComboBoxCouche6.SelectedIndex <> -1 Then
            ' Window is the standard editable back colour. For an asphalt selection this repeats
            ' what that branch already set.
            Me.NumericUpDownEpaisseur6.BackColor = SystemColors.Window
            Me.NumericUpDownPoisson6.BackColor = SystemColors.Window
        End If
    End Sub

End Class
