' Rebuilds the tenth layer tab each time the layer type chosen in ComboBoxCouche10 changes, and
' resets that layer's thickness, Poisson and interface boxes to defaults for the new type. The
' handler first empties Tab10 and brings it forward. It then matches the combo text against one
' French and one English label per type and creates a fresh set of controls in the form's fields.
' Those controls go to the matching Creer builder and, for the three material types, to a
' Determiner routine together with Donnee_logicielDataSet10. Option Compare Text makes every =
' comparison on strings in this file ignore case.
Option Compare Text

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles SelectedIndexChanged, so it also runs when the index is changed from code or drops
    ''' to -1 when the selection is cleared. Each run discards the previous tab content before
    ''' anything is built, so switching type twice does not stack two control sets. The new controls
    ''' replace the old ones in the same form fields, so a reference to an old control kept
    ''' elsewhere points at a control that has been taken off the tab.
    ''' </summary>
    Private Sub ComboBoxCouche10_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxCouche10.SelectedIndexChanged
        ' The page is found by its Name key "Tab10" in TabCouche.Controls. ViderOnglet gets it
        ' before the Clear on the next line, so it still sees whatever the previous selection
        ' placed on the page.
        ViderOnglet(CType(TabCouche.Controls("Tab10"), TabPage))
        CType(TabCouche.Controls("Tab10"), TabPage).Controls.Clear() 'Supprime tout ce qui a pu être mis antérieurement dans le tab

        ' SelectTab counts from zero, so 9 is the tenth page. This relies on the page named
        ' "Tab10" sitting at that position; reordering or inserting tabs would bring forward a
        ' different page than the one being rebuilt.
        TabCouche.SelectTab(9) 'Se met automatiquement sur le tab sélectionné

        ' The Poisson box is enabled for every selection, including the cleared case handled just
        ' below.
        NumericUpDownPoisson10.Enabled = True

        ' SelectedIndex is -1 when no list entry is chosen. Both boxes then get 0 and the same
        ' colour for text and background, so the zero blends into the grey.
        ' NumericUpDownInterface10 is not touched in this case, while every type branch below sets
        ' it to 1.
        If ComboBoxCouche10.SelectedIndex = -1 Then 'En cas d'effacement du texte dans la comboBox
            NumericUpDownEpaisseur10.Enabled = True
            NumericUpDownPoisson10.Enabled = True
            NumericUpDownEpaisseur10.Value = 0 'Laisse un valeur à 0 de l'épaisseur
            NumericUpDownEpaisseur10.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownEpaisseur10.ForeColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson10.Value = 0
            NumericUpDownPoisson10.BackColor = System.Drawing.SystemColors.Control
            NumericUpDownPoisson10.ForeColor = System.Drawing.SystemColors.Control
        Else
            ' For a real selection both boxes start white on white, which hides their digits. Each
            ' matching branch below then sets ForeColor to black, and the closing block sets the
            ' background to the window colour. Only those later steps together make the values
            ' readable.
            NumericUpDownEpaisseur10.BackColor = System.Drawing.Color.White
            NumericUpDownEpaisseur10.ForeColor = System.Drawing.Color.White
            NumericUpDownPoisson10.BackColor = System.Drawing.Color.White
            NumericUpDownPoisson10.ForeColor = System.Drawing.Color.White
        End If

        '***********************************Créer les conteneurs associés au type de couches et matériaux****************************

        If ComboBoxCouche10.Text = "Enrobé bitumineux" Or ComboBoxCouche10.Text = "Asphalt mixture" Then 'Faire apparaitre les paramètres de la couche enrobé

            ' Asphalt mixture: every control of the asphalt tab is created new here, replacing in
            ' its form field the instance removed by the Clear above. The whole set, including the
            ' comment group and the info and warning labels, is created before CreerTabEnrobe
            ' runs, because that builder receives each control as a positional argument along with
            ' Tab10 and the dataset.
            Me.GroupBoxPropriétéTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelTypeEnrobéTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxEnrobéTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeBitumeTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxBitumeTab10 = New System.Windows.Forms.ComboBox()
            ' The names split the mechanical controls into Niveau1, Niveau2 and Niveau3 groups.
            ' The HS-suffixed boxes and labels form a second Niveau1/Niveau2 set next to the plain
            ' Alpha, Beta, Gamma, Delta and coefficient boxes, and the Wit/HS radio buttons are
            ' created in pairs per level.
            Me.GroupBoxProprieteMecaniqueEnrobeTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2NomEnrobeTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2NomEnrobeTab10 = New System.Windows.Forms.ComboBox()
            Me.Label2Niveau3Tab10 = New System.Windows.Forms.Label()
            Me.Label1Niveau3Tab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2EoHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2EinfHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2kHSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2InifiniHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2hHSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2EHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2TauHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa2HSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1HSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA2HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreA1HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2oHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2TauHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2hHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2kHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2EoHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1EoHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1EinfHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1DeltaHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1kHSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1InifiniHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1hHSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1EHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1TauHSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2HSTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1HSTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1Chiffre2HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA1HSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1oHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1TauHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1hHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1kHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1DeltaHSTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1EoHSTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2Coeffa2Tab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa2Tab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2Coeffa1Tab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1Coeffa1Tab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GammaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2BetaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GammaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2AlphaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1BetaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2DeltaTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1AlphaTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2Chiffre2Tab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1DeltaTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2LettreA2Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre2Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2Chiffre1Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreA2Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2LettreATab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1Chiffre1Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GammaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1LettreATab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2BetaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GammaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2AlphaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1BetaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2DeltaTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1AlphaTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2HSTab10 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1DeltaTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2WitTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1HSTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1WitTab10 = New System.Windows.Forms.RadioButton()
            ' Three level check boxes and a Poisson check box are created here. The Poisson box is
            ' ticked at the very end of this branch.
            Me.CheckBoxNiveau3Tab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2Tab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1Tab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxPoissonTab10 = New System.Windows.Forms.CheckBox()
            ' The comment group and the three info/warning labels are created in each of the three
            ' material branches (asphalt, granular, soil), but not in the other-layer branch,
            ' which is built without them.
            Me.GroupBoxCommentaireTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelInfoMateriauFixeTab10 = New System.Windows.Forms.Label()
            Me.LabelInfoMateriauTab10 = New System.Windows.Forms.Label()
            Me.LabelWarningNumericTab10 = New System.Windows.Forms.Label()

            'On crée les conteneurs pour pouvoir remplir le tab après
            CreerTabEnrobe(Tab10, GroupBoxPropriétéTab10, LabelTypeEnrobéTab10, ComboBoxEnrobéTab10, LabelTypeBitumeTab10, ComboBoxBitumeTab10, GroupBoxProprieteMecaniqueEnrobeTab10, LabelNiveau2NomEnrobeTab10, ComboBoxNiveau2NomEnrobeTab10,
                          Label2Niveau3Tab10, Label1Niveau3Tab10,
                          TextBoxNiveau2EoHSTab10, TextBoxNiveau2EinfHSTab10, TextBoxNiveau2DeltaHSTab10, TextBoxNiveau2kHSTab10, LabelNiveau2InifiniHSTab10, TextBoxNiveau2hHSTab10, LabelNiveau2EHSTab10, TextBoxNiveau2TauHSTab10, TextBoxNiveau2Coeffa2HSTab10, TextBoxNiveau2Coeffa1HSTab10, LabelNiveau2Chiffre2HSTab10, LabelNiveau2LettreA2HSTab10, LabelNiveau2Chiffre1HSTab10, LabelNiveau2LettreA1HSTab10, LabelNiveau2oHSTab10, LabelNiveau2TauHSTab10, LabelNiveau2hHSTab10, LabelNiveau2kHSTab10, LabelNiveau2DeltaHSTab10, LabelNiveau2EoHSTab10,
                          TextBoxNiveau1EoHSTab10, TextBoxNiveau1EinfHSTab10, TextBoxNiveau1DeltaHSTab10, TextBoxNiveau1kHSTab10, LabelNiveau1InifiniHSTab10, TextBoxNiveau1hHSTab10, LabelNiveau1EHSTab10, TextBoxNiveau1TauHSTab10, TextBoxNiveau1Coeffa2HSTab10, TextBoxNiveau1Coeffa1HSTab10, LabelNiveau1Chiffre2HSTab10, LabelNiveau1LettreA2HSTab10, LabelNiveau1Chiffre1HSTab10, LabelNiveau1LettreA1HSTab10, LabelNiveau1oHSTab10, LabelNiveau1TauHSTab10, LabelNiveau1hHSTab10, LabelNiveau1kHSTab10, LabelNiveau1DeltaHSTab10, LabelNiveau1EoHSTab10,
                          TextBoxNiveau2Coeffa2Tab10, TextBoxNiveau1Coeffa2Tab10, TextBoxNiveau2Coeffa1Tab10, TextBoxNiveau1Coeffa1Tab10, TextBoxNiveau2GammaTab10, TextBoxNiveau2BetaTab10, TextBoxNiveau1GammaTab10, TextBoxNiveau2AlphaTab10, TextBoxNiveau1BetaTab10, TextBoxNiveau2DeltaTab10, TextBoxNiveau1AlphaTab10, LabelNiveau2Chiffre2Tab10, TextBoxNiveau1DeltaTab10, LabelNiveau2LettreA2Tab10, LabelNiveau1Chiffre2Tab10, LabelNiveau2Chiffre1Tab10, LabelNiveau1LettreA2Tab10, LabelNiveau2LettreATab10, LabelNiveau1Chiffre1Tab10, LabelNiveau2GammaTab10, LabelNiveau1LettreATab10, LabelNiveau2BetaTab10, LabelNiveau1GammaTab10, LabelNiveau2AlphaTab10, LabelNiveau1BetaTab10, LabelNiveau2DeltaTab10, LabelNiveau1AlphaTab10,
                          RadioButtonNiveau2HSTab10, LabelNiveau1DeltaTab10, RadioButtonNiveau2WitTab10, RadioButtonNiveau1HSTab10, RadioButtonNiveau1WitTab10, CheckBoxNiveau3Tab10, CheckBoxNiveau2Tab10, CheckBoxNiveau1Tab10, CheckBoxPoissonTab10, GroupBoxCommentaireTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, Donnee_logicielDataSet10)

            ' Runs after CreerTabEnrobe, so the new controls already exist when it is called. It
            ' identifies the tab by the string "Tab10", not by the TabPage object, so that string
            ' has to stay equal to the page name used in the lookups at the top. The same holds
            ' for the granular and soil loaders further down.
            DeterminerParametretypeEnrobeEtGrade("Tab10", Donnee_logicielDataSet10) 'On associe les valeurs trouvés dans la DB

            ' This branch resets Minimum, Maximum and DecimalPlaces so that the range left by a
            ' previous selection does not carry over. A value of 100 fits the 0–3000 range.
            NumericUpDownEpaisseur10.Minimum = 0
            ' NumericUpDown throws ArgumentOutOfRangeException when Value is set outside
            ' Minimum..Maximum, so the range is widened before Value = 100. Coming from the
            ' other-layer type, whose range is 25 to 100, this is what allows values above 100
            ' again.
            NumericUpDownEpaisseur10.Maximum = 3000
            NumericUpDownEpaisseur10.DecimalPlaces = 0
            NumericUpDownEpaisseur10.Value = 100 'Permet de remettre une épaisseur en cas de passage de couche autre couche à couche enrobé et de passer de CBR à KR
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = Color.Black
            ' A new Font object is built on every asphalt selection: 8.25-point regular, with the
            ' Single literal 8.25! and character set 0.
            NumericUpDownEpaisseur10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' 0.35D is a Decimal literal, the type NumericUpDown.Value takes. The two decimal
            ' places set a few lines down are what let it show as 0.35; with DecimalPlaces 0 it
            ' would be displayed rounded to 0.
            NumericUpDownPoisson10.Value = 0.35D
            NumericUpDownPoisson10.ForeColor = System.Drawing.Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            ' The interface box gets 1 and is made editable in every branch that matches a type.
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2

            ' Asphalt thickness moves by 5 per arrow press, for example 100, 105, 110 inside
            ' 0..3000. Every other selection gets 10 from the Else below, unless a later branch
            ' changes it again, as the other-layer branch does.
            NumericUpDownEpaisseur10.Increment = 5 'Plusieurs comportements sont définis selon la valeur de la caractéristique du contrôle. Ici on a 5 en incrémentation
            ' This is set after both CreerTabEnrobe and the loader have run, so it is the state
            ' left on the new check box whatever those calls did with it.
            CheckBoxPoissonTab10.Checked = True
        Else

            ' Every selection other than asphalt lands here, including an empty text. Resetting
            ' the range to 0..3000 before the later branches assign values keeps those assignments
            ' legal. For example, switching from the other-layer type (range 25 to 100) to soil
            ' would otherwise make Value = 300 exceed Maximum 100 and throw. The other-layer
            ' branch's own Value = 0 would likewise fall below Minimum 25.
            NumericUpDownEpaisseur10.Increment = 10
            NumericUpDownEpaisseur10.Minimum = 0
            NumericUpDownEpaisseur10.Maximum = 3000 'pas d'erreur de rentrée sur la caractéristique

        End If

        ' The four type tests are separate If blocks rather than ElseIf. Because their labels are
        ' all distinct, at most one of them matches a given text.
        If ComboBoxCouche10.Text = "Matériaux granulaire" Or ComboBoxCouche10.Text = "Granular material" Then 'Faire apparaitre les paramètres de la couche granulaire

            ' Granular material: these four are assigned without Me., which refers to the same
            ' form fields as the Me. lines that follow.
            GroupBoxCommentaireTab10 = New System.Windows.Forms.GroupBox()
            LabelInfoMateriauFixeTab10 = New System.Windows.Forms.Label()
            LabelInfoMateriauTab10 = New System.Windows.Forms.Label()
            LabelWarningNumericTab10 = New System.Windows.Forms.Label()

            Me.GroupBoxProprieteMecaniqueGranulaireTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2GranulaireDonneeTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2GranulaireDonneeTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1GranulaireK33DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK11DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK1DonneeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK33LabTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK3LabTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK22LabTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1GranulaireK2LabTab10 = New System.Windows.Forms.Label()
            ' This is the only NumericUpDown in the granular set. The level 1 and level 2 values
            ' use text boxes.
            Me.NumericUpDownNiveau3GranulaireTab10 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3GranulaireModuleTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireCBRTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireCBRTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireDensiteSecheTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireCuTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireFineTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireDensiteGrainTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireWoptTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2GranulaireSatTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireWTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite4Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite1Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireWoptTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireSatTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireDensite7Tab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireFineTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2GranulaireCuTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2CBRGranulaireTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2MellizoGranulaireTab10 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3DonneeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2DonneeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1DonneeTab10 = New System.Windows.Forms.TextBox()
            Me.ComboBoxNiveau1GranulaireTab10 = New System.Windows.Forms.ComboBox()
            Me.RadioButtonNiveau1DonneeGranulaireTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabGranulaireTab10 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1GranulaireK3LabTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK2LabTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1GranulaireK1LabTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1GranulaireK11LabTab10 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3GranulaireTab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2GranulaireTab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1GranulaireTab10 = New System.Windows.Forms.CheckBox()
            Me.LabelNiveau1GranulaireK1LabTab10 = New System.Windows.Forms.Label()

            Me.GroupBoxPropriétéGranulaireTab10 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxGranulaireTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeGranulaireTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2GranulaireAbsTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2GranulaireAbsTab10 = New System.Windows.Forms.Label()


            ' The argument order differs from CreerTabEnrobe: the three group boxes come first and
            ' the Abs text box and label come last. Arguments are positional, so a control added
            ' here must sit at the matching position in both this call and the builder's
            ' signature.
            CreerTabGranulaire(Tab10, GroupBoxPropriétéGranulaireTab10, GroupBoxProprieteMecaniqueGranulaireTab10, GroupBoxCommentaireTab10, ComboBoxGranulaireTab10, LabelTypeGranulaireTab10, LabelNiveau2GranulaireDonneeTab10, LabelNiveau1GranulaireK33DonneeTab10, LabelNiveau1GranulaireK3DonneeTab10, LabelNiveau1GranulaireK22DonneeTab10, LabelNiveau1GranulaireK2DonneeTab10, LabelNiveau1GranulaireK11DonneeTab10, LabelNiveau1GranulaireK1DonneeTab10, LabelNiveau1GranulaireK33LabTab10, LabelNiveau1GranulaireK3LabTab10, LabelNiveau1GranulaireK22LabTab10, LabelNiveau1GranulaireK2LabTab10, LabelNiveau3GranulaireModuleTab10, LabelNiveau2GranulaireCBRTab10, LabelNiveau2GranulaireWTab10, LabelNiveau2GranulaireDensite4Tab10, LabelNiveau2GranulaireDensite1Tab10, LabelNiveau2GranulaireWoptTab10, LabelNiveau2GranulaireSatTab10, LabelNiveau2GranulaireDensite7Tab10, LabelNiveau2GranulaireFineTab10, LabelNiveau2GranulaireCuTab10, LabelNiveau1GranulaireK11LabTab10, LabelNiveau1GranulaireK1LabTab10, ComboBoxNiveau2GranulaireDonneeTab10, ComboBoxNiveau1GranulaireTab10, TextBoxNiveau2GranulaireCBRTab10, TextBoxNiveau2GranulaireDensiteSecheTab10, TextBoxNiveau2GranulaireDensiteTab10, TextBoxNiveau2GranulaireCuTab10, TextBoxNiveau2GranulaireFineTab10, TextBoxNiveau2GranulaireDensiteGrainTab10, TextBoxNiveau2GranulaireWTab10, TextBoxNiveau2GranulaireWoptTab10, TextBoxNiveau2GranulaireSatTab10, TextBoxNiveau1GranulaireK3DonneeTab10, TextBoxNiveau1GranulaireK2DonneeTab10, TextBoxNiveau1GranulaireK1DonneeTab10, TextBoxNiveau1GranulaireK3LabTab10, TextBoxNiveau1GranulaireK2LabTab10, TextBoxNiveau1GranulaireK1LabTab10, NumericUpDownNiveau3GranulaireTab10, CheckBoxNiveau1GranulaireTab10, CheckBoxNiveau2GranulaireTab10, CheckBoxNiveau3GranulaireTab10, RadioButtonNiveau2CBRGranulaireTab10, RadioButtonNiveau2MellizoGranulaireTab10, RadioButtonNiveau1DonneeGranulaireTab10, RadioButtonNiveau1LabGranulaireTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, TextBoxNiveau2GranulaireAbsTab10, LabelNiveau2GranulaireAbsTab10)

            ' Granular loader, called after its builder with the tab name and the same dataset.
            DeterminerParametreMateriauGranulaire("Tab10", Donnee_logicielDataSet10)

            ' The default of 300 fits the 0..3000 range restored by the Else branch. DecimalPlaces
            ' and Increment for thickness are not set here, so they keep what the Else branch
            ' (Increment 10) and any earlier selection left.
            NumericUpDownEpaisseur10.Value = 300
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = System.Drawing.Color.Black
            NumericUpDownEpaisseur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson10.Value = 0.35D
            NumericUpDownPoisson10.ForeColor = System.Drawing.Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2
            ' This branch sets the window background itself; the closing block does the same again
            ' for any non-cleared selection.
            NumericUpDownEpaisseur10.BackColor = SystemColors.Window
            NumericUpDownPoisson10.BackColor = SystemColors.Window

        End If

        ' Soil: same pattern as granular. The comment group and info labels are created fresh
        ' because the Clear at the top dropped the previous instances.
        If ComboBoxCouche10.Text = "Sol" Or ComboBoxCouche10.Text = "Soil" Then 'Faire apparaitre les paramètres de la couche sol

            GroupBoxCommentaireTab10 = New System.Windows.Forms.GroupBox()
            LabelInfoMateriauFixeTab10 = New System.Windows.Forms.Label()
            LabelInfoMateriauTab10 = New System.Windows.Forms.Label()
            LabelWarningNumericTab10 = New System.Windows.Forms.Label()

            Me.GroupBoxProprieteMecaniqueSolTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelNiveau2SolGeorgeTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau2SolGeorgeTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolTerrainDonneeTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolTerrainDonneeTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelNiveau1SolLabTab10 = New System.Windows.Forms.Label()
            Me.ComboBoxNiveau1SolLabTab10 = New System.Windows.Forms.ComboBox()
            Me.ButtonNiveau2SolbSotoTab10 = New System.Windows.Forms.Button()
            Me.LabelNiveau2SolbSotoTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolModuleSotoTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolSatSotoTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolSatSotoTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolFineSotoTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolFineSotoTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolModuleSotoTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2SotoSolTab10 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau2SolRhodGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolRhodmaxGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolCuGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolFineGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolWoptGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau2SolILGeorgeTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolWGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolRhodmaxGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolWoptGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolILGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolFineGeorgeTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolCuGeorgeTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau2SolCBRTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau2SolCBRTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau2CBRSolTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau2GeorgeSolTab10 = New System.Windows.Forms.RadioButton()
            Me.LabelNiveau1SolK22LabTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK11LabTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolTerrainTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolTerrainTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonNiveau1TerrainSolTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonNiveau1LabSolTab10 = New System.Windows.Forms.RadioButton()
            Me.TextBoxNiveau1SolK2LabTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK2LabTab10 = New System.Windows.Forms.Label()
            Me.TextBoxNiveau1SolK1LabTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK1LabTab10 = New System.Windows.Forms.Label()
            ' This is the only NumericUpDown in the soil set, and ButtonNiveau2SolbSotoTab10 is
            ' its only button.
            Me.NumericUpDownNiveau3SolModuleTab10 = New System.Windows.Forms.NumericUpDown()
            Me.LabelNiveau3SolModuleTab10 = New System.Windows.Forms.Label()
            Me.CheckBoxNiveau3SolTab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau2SolTab10 = New System.Windows.Forms.CheckBox()
            Me.CheckBoxNiveau1SolTab10 = New System.Windows.Forms.CheckBox()

            Me.GroupBoxPropriétéSolTab10 = New System.Windows.Forms.GroupBox()
            Me.ComboBoxSolTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelTypeSolTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau2SolParametreBSotoTab10 = New System.Windows.Forms.Label()
            ' The field is spelled with "TextBo", and that exact name is used both here and as the
            ' CreerTabSol argument.
            Me.TextBoNiveau2SolParametreBSotoTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxNiveau1SolK3LabTab10 = New System.Windows.Forms.TextBox()
            Me.LabelNiveau1SolK3LabTab10 = New System.Windows.Forms.Label()
            Me.LabelNiveau1SolK33LabTab10 = New System.Windows.Forms.Label()

            ' CreerTabSol receives the comment group box first, then the mechanical and property
            ' group boxes, an order unlike the other two builders. The positional list must match
            ' its signature exactly.
            CreerTabSol(Tab10, GroupBoxCommentaireTab10, GroupBoxProprieteMecaniqueSolTab10, GroupBoxPropriétéSolTab10, ComboBoxSolTab10, LabelTypeSolTab10, LabelNiveau2SolGeorgeTab10, ComboBoxNiveau2SolGeorgeTab10, LabelNiveau1SolTerrainDonneeTab10, ComboBoxNiveau1SolTerrainDonneeTab10, LabelNiveau1SolLabTab10, ComboBoxNiveau1SolLabTab10, ButtonNiveau2SolbSotoTab10, LabelNiveau2SolbSotoTab10, TextBoxNiveau2SolModuleSotoTab10, TextBoxNiveau2SolSatSotoTab10, LabelNiveau2SolSatSotoTab10, TextBoxNiveau2SolFineSotoTab10, LabelNiveau2SolFineSotoTab10, LabelNiveau2SolModuleSotoTab10, RadioButtonNiveau2SotoSolTab10, TextBoxNiveau2SolRhodGeorgeTab10, TextBoxNiveau2SolRhodmaxGeorgeTab10, TextBoxNiveau2SolCuGeorgeTab10, TextBoxNiveau2SolFineGeorgeTab10, TextBoxNiveau2SolWGeorgeTab10, TextBoxNiveau2SolWoptGeorgeTab10, TextBoxNiveau2SolILGeorgeTab10, LabelNiveau2SolWGeorgeTab10, LabelNiveau2SolRhodGeorgeTab10, LabelNiveau2SolRhodmaxGeorgeTab10, LabelNiveau2SolWoptGeorgeTab10, LabelNiveau2SolILGeorgeTab10, LabelNiveau2SolFineGeorgeTab10, LabelNiveau2SolCuGeorgeTab10, TextBoxNiveau2SolCBRTab10, LabelNiveau2SolCBRTab10, RadioButtonNiveau2CBRSolTab10, RadioButtonNiveau2GeorgeSolTab10, LabelNiveau1SolK22LabTab10, LabelNiveau1SolK11LabTab10, TextBoxNiveau1SolTerrainTab10, LabelNiveau1SolTerrainTab10, RadioButtonNiveau1TerrainSolTab10, RadioButtonNiveau1LabSolTab10, TextBoxNiveau1SolK2LabTab10, LabelNiveau1SolK2LabTab10, TextBoxNiveau1SolK1LabTab10, LabelNiveau1SolK1LabTab10, NumericUpDownNiveau3SolModuleTab10, LabelNiveau3SolModuleTab10, CheckBoxNiveau3SolTab10, CheckBoxNiveau2SolTab10, CheckBoxNiveau1SolTab10, LabelInfoMateriauFixeTab10, LabelInfoMateriauTab10, LabelWarningNumericTab10, LabelNiveau2SolParametreBSotoTab10, TextBoNiveau2SolParametreBSotoTab10, TextBoxNiveau1SolK3LabTab10, LabelNiveau1SolK3LabTab10, LabelNiveau1SolK33LabTab10)

            ' Soil loader. Like the others, it runs after its builder and finds the page through
            ' the string "Tab10".
            DeterminerParametreSol("Tab10", Donnee_logicielDataSet10)

            ' Soil gets the same 300 thickness and the same Poisson and interface defaults as
            ' granular. Its background colour is left to the closing block.
            NumericUpDownEpaisseur10.Value = 300
            NumericUpDownEpaisseur10.ReadOnly = False
            NumericUpDownEpaisseur10.ForeColor = System.Drawing.Color.Black
            NumericUpDownEpaisseur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson10.Value = 0.35D
            NumericUpDownPoisson10.ForeColor = System.Drawing.Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2
        End If

        ' Other layer: the controls include three radio buttons named for reinforcement, drainage
        ' and insulation layers. Unlike the three material branches, no Determiner loader is
        ' called and Donnee_logicielDataSet10 is not passed, so nothing in this handler fills
        ' these controls from the dataset.
        If ComboBoxCouche10.Text = "Autre couche" Or ComboBoxCouche10.Text = "Other layer" Then 'Faire apparaitre les paramètres de la couche autre couche

            Me.GroupBoxTypeCoucheAutreTab10 = New System.Windows.Forms.GroupBox()
            Me.GroupBoxProprieteCoucheAutreTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelAVenirTab10 = New System.Windows.Forms.Label()
            Me.PictureBoxAVenirTab10 = New System.Windows.Forms.PictureBox()
            Me.RadioButtonCoucheRenforcementTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheDrainanteTab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonCoucheIsolanteTab10 = New System.Windows.Forms.RadioButton()
            Me.GroupBoxProprieteCoucheAutreTab10 = New System.Windows.Forms.GroupBox()
            Me.NumericUpDownEpaisseurIsolantTab10 = New System.Windows.Forms.NumericUpDown()
            Me.LabelEpaisseurIsolantTab10 = New System.Windows.Forms.Label()
            Me.TextBoxKfTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxResistanceCTab10 = New System.Windows.Forms.TextBox()
            Me.LabelKfTab10 = New System.Windows.Forms.Label()
            Me.LabelResistanceCTab10 = New System.Windows.Forms.Label()
            Me.TextBoxKuTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxModuleCTab10 = New System.Windows.Forms.TextBox()
            Me.LabelKuTab10 = New System.Windows.Forms.Label()
            Me.LabelModuleCTab10 = New System.Windows.Forms.Label()
            Me.GroupBoxInformationTab10 = New System.Windows.Forms.GroupBox()
            Me.LabelInformationLigne2Tab10 = New System.Windows.Forms.Label()
            Me.LabelInformationLigne1Tab10 = New System.Windows.Forms.Label()
            Me.ComboBoxAutreMateriauTab10 = New System.Windows.Forms.ComboBox()
            Me.LabelAutreCoucheSelectionTab10 = New System.Windows.Forms.Label()
            Me.RadioButtonMethode1Tab10 = New System.Windows.Forms.RadioButton()
            Me.RadioButtonMethode2Tab10 = New System.Windows.Forms.RadioButton()
            Me.LabelMethodeProtectionTab10 = New System.Windows.Forms.Label()
            Me.TextBoxWTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxMasseVolumiqueTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxFineTab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxSp0Tab10 = New System.Windows.Forms.TextBox()
            Me.TextBoxKsTab10 = New System.Windows.Forms.TextBox()
            Me.LabelInformationDrenajeLigne1Tab10 = New System.Windows.Forms.Label()
            Me.LabelAvgSR_SRrefTab10 = New System.Windows.Forms.Label()
            Me.TextAvgSR_SRrefTab10 = New System.Windows.Forms.TextBox()
            Me.Label_FPTab10 = New System.Windows.Forms.Label()
            Me.Label_EteTab10 = New System.Windows.Forms.Label()
            Me.Label_AutTab10 = New System.Windows.Forms.Label()
            Me.Label_TempsTab10 = New System.Windows.Forms.Label()
            Me.Label_SRrefTab10 = New System.Windows.Forms.Label()
            Me.Label_SRdefTab10 = New System.Windows.Forms.Label()
            Me.Label_GainTab10 = New System.Windows.Forms.Label()
            Me.Label_FactorS_sdrTab10 = New System.Windows.Forms.Label()
            Me.Label_FactorS_drTab10 = New System.Windows.Forms.Label()
            ' Despite the shared Text_ prefix, Text_Temps and Text_SRref are NumericUpDown
            ' controls, while Text_SRdef, Text_Gain and the FactorS boxes are TextBox controls.
            ' Each comes in FP, Ete and Aut variants.
            Me.Text_Temps_FPTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_EteTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_Temps_AutTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_FPTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_EteTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRref_AutTab10 = New System.Windows.Forms.NumericUpDown()
            Me.Text_SRdef_FPTab10 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_EteTab10 = New System.Windows.Forms.TextBox()
            Me.Text_SRdef_AutTab10 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_FPTab10 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_EteTab10 = New System.Windows.Forms.TextBox()
            Me.Text_Gain_AutTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_FPTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_EteTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_sdr_AutTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_FPTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_EteTab10 = New System.Windows.Forms.TextBox()
            Me.Text_FactorS_dr_AutTab10 = New System.Windows.Forms.TextBox()

            ' Every control created in this branch goes to CreerCoucheAutre by position, after
            ' Tab10. Adding one means updating this list and the builder's parameter list in the
            ' same order.
            CreerCoucheAutre(Tab10, GroupBoxTypeCoucheAutreTab10, GroupBoxProprieteCoucheAutreTab10, LabelAVenirTab10, PictureBoxAVenirTab10, RadioButtonCoucheRenforcementTab10, RadioButtonCoucheDrainanteTab10, RadioButtonCoucheIsolanteTab10, GroupBoxInformationTab10, LabelInformationLigne2Tab10, LabelInformationLigne1Tab10, LabelInformationDrenajeLigne1Tab10, ComboBoxAutreMateriauTab10, LabelAutreCoucheSelectionTab10, TextBoxKfTab10, TextBoxResistanceCTab10, LabelKfTab10, LabelResistanceCTab10, TextBoxKuTab10, TextBoxModuleCTab10, LabelKuTab10, LabelModuleCTab10, NumericUpDownEpaisseurIsolantTab10, LabelEpaisseurIsolantTab10, RadioButtonMethode1Tab10, RadioButtonMethode2Tab10, LabelMethodeProtectionTab10, TextBoxWTab10, TextBoxMasseVolumiqueTab10, TextBoxFineTab10, TextBoxSp0Tab10, TextBoxKsTab10, LabelAvgSR_SRrefTab10, TextAvgSR_SRrefTab10, Label_FPTab10, Label_EteTab10, Label_AutTab10, Label_TempsTab10, Label_SRrefTab10, Label_SRdefTab10, Label_GainTab10, Label_FactorS_sdrTab10, Label_FactorS_drTab10, Text_Temps_FPTab10, Text_Temps_EteTab10, Text_Temps_AutTab10, Text_SRref_FPTab10, Text_SRref_EteTab10, Text_SRref_AutTab10, Text_SRdef_FPTab10, Text_SRdef_EteTab10, Text_SRdef_AutTab10, Text_Gain_FPTab10, Text_Gain_EteTab10, Text_Gain_AutTab10, Text_FactorS_sdr_FPTab10, Text_FactorS_sdr_EteTab10, Text_FactorS_sdr_AutTab10, Text_FactorS_dr_FPTab10, Text_FactorS_dr_EteTab10, Text_FactorS_dr_AutTab10)

            ' Value is set to 0 while Minimum is still 0 from the Else branch. Minimum = 25 a few
            ' lines down then makes NumericUpDown raise Value to 25, so the box shows 25.0.
            ' Setting Minimum first would make this assignment throw ArgumentOutOfRangeException.
            NumericUpDownEpaisseur10.Value = 0
            NumericUpDownEpaisseur10.ReadOnly = True 'Empeche l'utilisateur de spéficier une épaisseur pour une couche autre couche car elle est automatiquement générée
            NumericUpDownEpaisseur10.ForeColor = System.Drawing.Color.Black
            NumericUpDownEpaisseur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' ReadOnly on a NumericUpDown blocks typing, but the up/down arrows still change the
            ' value. With Increment 12.5 and range 25..100, the arrows step through 25, 37.5, 50,
            ' 62.5, 75, 87.5 and 100. One decimal place lets 37.5 and 62.5 show without rounding.
            NumericUpDownEpaisseur10.Increment = 12.5D
            NumericUpDownEpaisseur10.DecimalPlaces = 1
            NumericUpDownEpaisseur10.Minimum = 25
            NumericUpDownEpaisseur10.Maximum = 100
            ' Poisson and interface defaults match those of the material branches: 0.35 with two
            ' decimals, and 1.
            NumericUpDownPoisson10.Value = 0.35D
            NumericUpDownPoisson10.ForeColor = System.Drawing.Color.Black
            NumericUpDownPoisson10.ReadOnly = False
            NumericUpDownPoisson10.DecimalPlaces = 2
            NumericUpDownInterface10.Value = 1
            NumericUpDownInterface10.ReadOnly = False
            NumericUpDownInterface10.ForeColor = Color.Black
            NumericUpDownPoisson10.DecimalPlaces = 2

        End If

        ' These lines run after whichever branch matched when a material is selected, so both
        ' boxes then end with the standard window background.
        If ComboBoxCouche10.SelectedIndex <> -1 Then
            NumericUpDownEpaisseur10.BackColor = SystemColors.Window
            NumericUpDownPoisson10.BackColor = SystemColors.Window
        End If

    End Sub

End Class
