Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one asphalt-layer tab from controls the caller has already created. It places them in
    ''' three group boxes: material selection, mechanical properties by level, and information. Each
    ''' control gets a position, a name suffixed with the tab's name, and French or English text.
    ''' When this returns, only the group captions, the material selection controls and the three
    ''' level check boxes are visible. Every coefficient box, radio button, level 3 formula label
    ''' and information label starts hidden.
    ''' </summary>
    Private Sub CreerTabEnrobe(ByVal Tab As TabPage, _
                               ByVal GroupBoxPropriétéTab As GroupBox, _
                               ByVal LabelTypeEnrobéTab As Label, _
                               ByVal ComboBoxEnrobéTab As ComboBox, _
                               ByVal LabelTypeBitumeTab As Label, _
                               ByVal ComboBoxBitumeTab As ComboBox, _
                               ByVal GroupBoxProprieteMecaniqueEnrobeTab As GroupBox, _
                               ByVal LabelNiveau2NomEnrobeTab As Label, _
                               ByVal ComboBoxNiveau2NomEnrobeTab As ComboBox, _
                               ByVal Label2Niveau3Tab As Label, _
                               ByVal Label1Niveau3Tab As Label, _
                               ByVal TextBoxNiveau2EoHSTab As TextBox, _
                               ByVal TextBoxNiveau2EinfHSTab As TextBox, _
                               ByVal TextBoxNiveau2DeltaHSTab As TextBox, _
                               ByVal TextBoxNiveau2kHSTab As TextBox, _
                               ByVal LabelNiveau2InifiniHSTab As Label, _
                               ByVal TextBoxNiveau2hHSTab As TextBox, _
                               ByVal LabelNiveau2EHSTab As Label, _
                               ByVal TextBoxNiveau2TauHSTab As TextBox, _
                               ByVal TextBoxNiveau2Coeffa2HSTab As TextBox, _
                               ByVal TextBoxNiveau2Coeffa1HSTab As TextBox, _
                               ByVal LabelNiveau2Chiffre2HSTab As Label, _
                               ByVal LabelNiveau2LettreA2HSTab As Label, _
                               ByVal LabelNiveau2Chiffre1HSTab As Label, _
                               ByVal LabelNiveau2LettreA1HSTab As Label, _
                               ByVal LabelNiveau2oHSTab As Label, _
                               ByVal LabelNiveau2TauHSTab As Label, _
                               ByVal LabelNiveau2hHSTab As Label, _
                               ByVal LabelNiveau2kHSTab As Label, _
                               ByVal LabelNiveau2DeltaHSTab As Label, _
                               ByVal LabelNiveau2EoHSTab As Label, _
                               ByVal TextBoxNiveau1EoHSTab As TextBox, _
                               ByVal TextBoxNiveau1EinfHSTab As TextBox, _
                               ByVal TextBoxNiveau1DeltaHSTab As TextBox, _
                               ByVal TextBoxNiveau1kHSTab As TextBox, _
                               ByVal LabelNiveau1InifiniHSTab As Label, _
                               ByVal TextBoxNiveau1hHSTab As TextBox, _
                               ByVal LabelNiveau1EHSTab As Label, _
                               ByVal TextBoxNiveau1TauHSTab As TextBox, _
                               ByVal TextBoxNiveau1Coeffa2HSTab As TextBox, _
                               ByVal TextBoxNiveau1Coeffa1HSTab As TextBox, _
                               ByVal LabelNiveau1Chiffre2HSTab As Label, _
                               ByVal LabelNiveau1LettreA2HSTab As Label, _
                               ByVal LabelNiveau1Chiffre1HSTab As Label, _
                               ByVal LabelNiveau1LettreA1HSTab As Label, _
                               ByVal LabelNiveau1oHSTab As Label, _
                               ByVal LabelNiveau1TauHSTab As Label, _
                               ByVal LabelNiveau1hHSTab As Label, _
                               ByVal LabelNiveau1kHSTab As Label, _
                               ByVal LabelNiveau1DeltaHSTab As Label, _
                               ByVal LabelNiveau1EoHSTab As Label, _
                               ByVal TextBoxNiveau2Coeffa2Tab As TextBox, _
                               ByVal TextBoxNiveau1Coeffa2Tab As TextBox, _
                               ByVal TextBoxNiveau2Coeffa1Tab As TextBox, _
                               ByVal TextBoxNiveau1Coeffa1Tab As TextBox, _
                               ByVal TextBoxNiveau2GammaTab As TextBox, _
                               ByVal TextBoxNiveau2BetaTab As TextBox, _
                               ByVal TextBoxNiveau1GammaTab As TextBox, _
                               ByVal TextBoxNiveau2AlphaTab As TextBox, _
                               ByVal TextBoxNiveau1BetaTab As TextBox, _
                               ByVal TextBoxNiveau2DeltaTab As TextBox, _
                               ByVal TextBoxNiveau1AlphaTab As TextBox, _
                               ByVal LabelNiveau2Chiffre2Tab As Label, _
                               ByVal TextBoxNiveau1DeltaTab As TextBox, _
                               ByVal LabelNiveau2LettreA2Tab As Label, _
                               ByVal LabelNiveau1Chiffre2Tab As Label, _
                               ByVal LabelNiveau2Chiffre1Tab As Label, _
                               ByVal LabelNiveau1LettreA2Tab As Label, _
                               ByVal LabelNiveau2LettreATab As Label, _
                               ByVal LabelNiveau1Chiffre1Tab As Label, _
                               ByVal LabelNiveau2GammaTab As Label, _
                               ByVal LabelNiveau1LettreATab As Label, _
                               ByVal LabelNiveau2BetaTab As Label, _
                               ByVal LabelNiveau1GammaTab As Label, _
                               ByVal LabelNiveau2AlphaTab As Label, _
                               ByVal LabelNiveau1BetaTab As Label, _
                               ByVal LabelNiveau2DeltaTab As Label, _
                               ByVal LabelNiveau1AlphaTab As Label, _
                               ByVal RadioButtonNiveau2HSTab As RadioButton, _
                               ByVal LabelNiveau1DeltaTab As Label, _
                               ByVal RadioButtonNiveau2WitTab As RadioButton, _
                               ByVal RadioButtonNiveau1HSTab As RadioButton, _
                               ByVal RadioButtonNiveau1WitTab As RadioButton, _
                               ByVal CheckBoxNiveau3Tab As CheckBox, _
                               ByVal CheckBoxNiveau2Tab As CheckBox, _
                               ByVal CheckBoxNiveau1Tab As CheckBox, _
                               ByVal CheckBoxPoissonTab As CheckBox, _
                               ByVal GroupBoxCommentaireTab As GroupBox, _
                               ByVal LabelInfoMateriauFixeTab As Label, _
                               ByVal LabelInfoMateriauTab As Label, _
                               ByVal LabelWarningNumericTab As Label, _
                               ByVal Base_donnee As donnee_logicielDataSet)
        '
        '----- Création de la Tab Enrobé
        GroupBoxPropriétéTab.SuspendLayout()
        ' Controls.Add appends, and Windows Forms paints lower indices in front, so the
        ' information group, added first, would cover the other two wherever they met. Their
        ' vertical bands do not meet, so this order has no visible effect in the current layout.
        ' It starts to matter only if one group grows into the next.
        Tab.Controls.Add(GroupBoxCommentaireTab)
        Tab.Controls.Add(GroupBoxProprieteMecaniqueEnrobeTab)
        Tab.Controls.Add(GroupBoxPropriétéTab)
        ' The tab's Name is read once, here. Every control name below is built from this copy, so
        ' renaming the tab after the call leaves all of them with the old suffix. Any code that
        ' later looks these controls up by name must use the suffix that was current when this
        ' method ran.
        Dim NomTab As String = Tab.Name
        ' The three groups are hidden while their children are added and positioned, so the tab
        ' never draws a half-built group. The last lines of the method show them again.
        GroupBoxCommentaireTab.Visible = False
        GroupBoxProprieteMecaniqueEnrobeTab.Visible = False
        GroupBoxPropriétéTab.Visible = False
        '
        '----- GroupBoxPropriétéTab
        GroupBoxPropriétéTab.Controls.Add(ComboBoxBitumeTab)
        GroupBoxPropriétéTab.Controls.Add(LabelTypeBitumeTab)
        GroupBoxPropriétéTab.Controls.Add(LabelTypeEnrobéTab)
        GroupBoxPropriétéTab.Controls.Add(ComboBoxEnrobéTab)
        GroupBoxPropriétéTab.Controls.Add(CheckBoxPoissonTab)
        ' x 12 is the left margin shared with the mechanical group, while the information group
        ' uses x 14. With the common width of 650, the right edges fall at 662, 662 and 664.
        GroupBoxPropriétéTab.Location = New System.Drawing.Point(12, 23)
        ' Each control name gets the tab's name as a suffix. Names therefore stay distinct only
        ' when every tab passed in has its own Name; two tabs with the same Name would produce
        ' controls with identical names.
        GroupBoxPropriétéTab.Name = "GroupBoxPropriété" & NomTab
        ' Height 67 holds a single row. The two combo boxes at y 27 are 21 px tall and end at y
        ' 48, which leaves 19 px above the group's bottom edge.
        GroupBoxPropriétéTab.Size = New System.Drawing.Size(650, 67)
        ' TabIndex 4, 5 and 6 order the three groups among the tab's children, so focus passes
        ' from the material group to the mechanical group and then to the information group.
        ' TabStop False keeps each group box itself out of the tab order, while its children can
        ' still receive focus.
        GroupBoxPropriétéTab.TabIndex = 4
        GroupBoxPropriétéTab.TabStop = False
        ' The language comes from the two FHome choices. If neither is checked, this block sets no
        ' text and the control keeps whatever Text it already had. Every bilingual caption below
        ' follows the same rule.
        If FHome.ChangeToFrancais.Checked Then
            GroupBoxPropriétéTab.Text = "Selectionner les propriétés du matériau"
        ElseIf FHome.ChangeToAnglais.Checked Then
            GroupBoxPropriétéTab.Text = "Select material properties"
        End If
        ' ResumeLayout(False) lifts the suspension without running the pending layout pass, and
        ' PerformLayout then runs that pass once. The children's positions, sizes and texts are
        ' set after this point, while layout is already active. They use absolute Location values,
        ' so their final places come from those values rather than from this pass.
        GroupBoxPropriétéTab.ResumeLayout(False)
        GroupBoxPropriétéTab.PerformLayout()
        '
        '----- LabelTypeEnrobéTab
        LabelTypeEnrobéTab.AutoSize = True
        ' With AutoSize on, the label sizes itself to its text and the Size given below is
        ' replaced. The caption, which differs in length between French and English, decides the
        ' real width.
        LabelTypeEnrobéTab.Location = New System.Drawing.Point(15, 30)
        ' y 30 against the combo's y 27 puts the middle of this 13 px label (36.5) about one pixel
        ' above the middle of the 21 px combo (37.5). The caption therefore reads on the same line
        ' as the selected item.
        LabelTypeEnrobéTab.Name = "LabelTypeEnrobé" & NomTab
        LabelTypeEnrobéTab.Size = New System.Drawing.Size(75, 13)
        LabelTypeEnrobéTab.TabIndex = 1
        ' The French option is tested first. If both FHome options were checked, every bilingual
        ' caption in this method would come out in French. The English option is consulted only
        ' when the French one is unchecked.
        If FHome.ChangeToFrancais.Checked Then
            LabelTypeEnrobéTab.Text = "Type d'enrobé:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelTypeEnrobéTab.Text = "Asphalt mixture:"
        End If
        '
        '----- ComboBoxEnrobéTab
        ComboBoxEnrobéTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' The DropDownList style restricts the value to items in the list, and no items are added
        ' here, so the list starts empty.
        ComboBoxEnrobéTab.FormattingEnabled = True
        ' The combo starts 85 px to the right of the label at x 15. With AutoSize on, a caption
        ' wider than that runs into the combo's area, so a longer translation would need the
        ' combo, and everything to its right, moved along.
        ComboBoxEnrobéTab.Location = New System.Drawing.Point(100, 27)
        ' Within the material group this combo has TabIndex 0 and the bitumen combo has 3, so the
        ' mixture choice receives focus before the bitumen choice.
        ComboBoxEnrobéTab.Name = "ComboBoxEnrobé" & NomTab
        ComboBoxEnrobéTab.Size = New System.Drawing.Size(127, 21)
        ComboBoxEnrobéTab.TabIndex = 0
        '
        '----- LabelTypeBitumeTab
        LabelTypeBitumeTab.AutoSize = True
        ' The bitumen pair repeats the first pair's vertical layout, with the label at y 30 and
        ' the combo at y 27. The gap from label to combo is 100 px instead of 85. The label starts
        ' 30 px after the first combo's right edge at 227.
        LabelTypeBitumeTab.Location = New System.Drawing.Point(257, 30)
        LabelTypeBitumeTab.Name = "LabelTypeBitume" & NomTab
        LabelTypeBitumeTab.Size = New System.Drawing.Size(90, 13)
        LabelTypeBitumeTab.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            LabelTypeBitumeTab.Text = "Grade de Bitume:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            ' The leading spaces shift the shorter English caption to the right, toward the combo
            ' box at x 357.
            LabelTypeBitumeTab.Text = "  Bitumen Grade:"
        End If
        '
        '----- ComboBoxBitumeTab
        ComboBoxBitumeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxBitumeTab.FormattingEnabled = True
        ComboBoxBitumeTab.Location = New System.Drawing.Point(357, 27)
        ' With both operands of type String, + concatenates exactly like the & used for every
        ' other name here, so this name follows the same pattern. If a numeric operand were ever
        ' joined this way, + would attempt addition instead of concatenation.
        ComboBoxBitumeTab.Name = "ComboBoxBitume" + NomTab
        ComboBoxBitumeTab.Size = New System.Drawing.Size(127, 21)
        ComboBoxBitumeTab.TabIndex = 3
        '
        '----- CheckBoxPoissonTab
        CheckBoxPoissonTab.AutoSize = True
        ' x 502 is 18 px past the bitumen combo's right edge at 484. Because the check box sizes
        ' itself to its caption, the caption length in each language decides how far it reaches
        ' toward the group's right edge at 650.
        CheckBoxPoissonTab.Location = New System.Drawing.Point(502, 30)
        CheckBoxPoissonTab.Name = "CheckBoxPoisson" & NomTab
        CheckBoxPoissonTab.Size = New System.Drawing.Size(80, 17)
        CheckBoxPoissonTab.TabIndex = 2
        ' Set on every build, so a newly created tab always starts with the computed Poisson ratio
        ' option off.
        CheckBoxPoissonTab.Checked = False
        If FHome.ChangeToFrancais.Checked Then
            CheckBoxPoissonTab.Text = "Ratio de Poisson calculé"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxPoissonTab.Text = "Poisson ratio calculated"
        End If
        '
        '----- GroupBoxProprieteMecaniqueEnrobeTab
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2NomEnrobeTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(ComboBoxNiveau2NomEnrobeTab)
        ' The level 3 formula labels are children of this group like everything else in this list.
        ' Their y of 454 is therefore measured from the group's top-left corner, not from the
        ' tab's.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(Label2Niveau3Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(Label1Niveau3Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2EoHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2EinfHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2DeltaHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2kHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2InifiniHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2hHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2EHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2TauHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2Coeffa2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2Coeffa1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2Chiffre2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2LettreA2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2Chiffre1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2LettreA1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2oHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2TauHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2hHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2kHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2DeltaHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2EoHSTab)
        ' The level 1 Huet-Sayegh controls are added after the level 2 ones. The order of these
        ' Add calls does not decide where anything appears. Position comes only from each
        ' control's Location, so a control's level on screen is set entirely by its y value.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1EoHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1EinfHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1DeltaHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1kHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1InifiniHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1hHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1EHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1TauHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1Coeffa2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1Coeffa1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1Chiffre2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1LettreA2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1Chiffre1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1LettreA1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1oHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1TauHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1hHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1kHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1DeltaHSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1EoHSTab)
        ' The Witczak boxes and labels of both levels are added interleaved. Because nothing
        ' groups them by level, every level 2 control must carry a y inside the level 2 band, and
        ' every level 1 control a y inside the level 1 band.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2Coeffa2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1Coeffa2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2Coeffa1Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1Coeffa1Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2GammaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2BetaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1GammaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2AlphaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1BetaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau2DeltaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1AlphaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2Chiffre2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(TextBoxNiveau1DeltaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2LettreA2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1Chiffre2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2Chiffre1Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1LettreA2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2LettreATab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1Chiffre1Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2GammaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1LettreATab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2BetaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1GammaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2AlphaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1BetaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2DeltaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1AlphaTab)
        ' All four radio buttons have this group box as their parent, so Windows Forms treats them
        ' as one group. Choosing a Witczak or Huet-Sayegh option at one level clears the choice
        ' made at the other level. Keeping a separate choice per level would need a separate
        ' container for each level.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1DeltaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau2WitTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau1WitTab)
        ' The three level check boxes are added last, so they get the highest indices in the
        ' group. Any control placed over their long underscore captions would be painted in front
        ' of them. In the current layout, nothing shares their rows at y 20, 199 and 423.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau3Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau1Tab)
        ' The three group boxes stack vertically. The properties group sits at y 23 with height 67
        ' and ends at 90; this group sits at y 107 with height 500 and ends at 607; the
        ' information group starts at y 612. Changing one height means shifting the boxes below
        ' it.
        GroupBoxProprieteMecaniqueEnrobeTab.Location = New System.Drawing.Point(12, 107)
        ' Like every name here, this one ends with the tab's name. Its base name differs from the
        ' material group's, so the two group names never collide within one tab.
        GroupBoxProprieteMecaniqueEnrobeTab.Name = "GroupBoxProprieteMecaniqueEnrobe" & NomTab
        ' Height 500 leaves room below the lowest content. The level 3 formula labels at y 454 are
        ' 15 px tall and end near y 469, about 31 px above the group's bottom edge.
        GroupBoxProprieteMecaniqueEnrobeTab.Size = New System.Drawing.Size(650, 500)
        GroupBoxProprieteMecaniqueEnrobeTab.TabIndex = 5
        GroupBoxProprieteMecaniqueEnrobeTab.TabStop = False
        If FHome.ChangeToFrancais.Checked Then
            GroupBoxProprieteMecaniqueEnrobeTab.Text = "Propriétés mécaniques du matériau"
        ElseIf FHome.ChangeToAnglais.Checked Then
            GroupBoxProprieteMecaniqueEnrobeTab.Text = "Mechanical properties of the material"
        End If
        '
        '----- LabelNiveau2NomEnrobeTab
        LabelNiveau2NomEnrobeTab.AutoSize = True
        ' The caption at y 237 and the list at y 233 share a middle line at 243.5 (237 + 13/2 and
        ' 233 + 21/2). The 4 px offset therefore aligns the text of a 13 px label with a 21 px
        ' combo. This row lies between the level 2 check box at y 199 and the level 2 Witczak
        ' option at y 266.
        LabelNiveau2NomEnrobeTab.Location = New System.Drawing.Point(14, 237)
        LabelNiveau2NomEnrobeTab.Name = "LabelNiveau2NomEnrobe" & NomTab
        ' The list starts at x 373, which leaves 359 px from this caption's x. Since the label
        ' sizes itself to its text, a caption wider than that would run under the list, and both
        ' language versions are long sentences.
        LabelNiveau2NomEnrobeTab.Size = New System.Drawing.Size(347, 13)
        LabelNiveau2NomEnrobeTab.TabIndex = 155
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2NomEnrobeTab.Text = "Liste des materiaux correspond au type d'enrobé et au grade de bitume :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2NomEnrobeTab.Text = "List of materials corresponds to the type of asphalt and grade of bitumen :"
        End If
        ' This stays hidden even after its group becomes visible.
        LabelNiveau2NomEnrobeTab.Visible = False
        '
        '----- ComboBoxNiveau2NomEnrobeTab
        ComboBoxNiveau2NomEnrobeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau2NomEnrobeTab.FormattingEnabled = True
        ComboBoxNiveau2NomEnrobeTab.Location = New System.Drawing.Point(373, 233)
        ComboBoxNiveau2NomEnrobeTab.Name = "ComboBoxNiveau2NomEnrobe" & NomTab
        ComboBoxNiveau2NomEnrobeTab.Size = New System.Drawing.Size(225, 21)
        ' TabIndex 152 is higher than that of every coefficient box in the group (85 to 147).
        ' Tabbing therefore reaches this list after all the coefficient boxes, even though it sits
        ' above the level 2 rows.
        ComboBoxNiveau2NomEnrobeTab.TabIndex = 152
        ' No items are added and the style is DropDownList, so whenever this list is shown it
        ' offers nothing until items are put into it.
        ComboBoxNiveau2NomEnrobeTab.Visible = False
        '
        '----- Label2Niveau3Tab
        Label2Niveau3Tab.AutoSize = True
        ' Placed at x 353, on the same line (y 454) as Label1Niveau3 at x 218, so it follows
        ' straight after that label's roughly 139 px of text. The two read as one expression. Both
        ' texts are fixed display strings with comma decimals, the same in both languages, and
        ' nothing here parses them.
        Label2Niveau3Tab.Location = New System.Drawing.Point(353, 454)
        Label2Niveau3Tab.Name = "Label2Niveau3" & NomTab
        Label2Niveau3Tab.Size = New System.Drawing.Size(53, 13)
        Label2Niveau3Tab.TabIndex = 149
        Label2Niveau3Tab.Text = "-0,0594 T"
        Label2Niveau3Tab.Visible = False
        '
        '----- Label1Niveau3Tab
        Label1Niveau3Tab.AutoSize = True
        ' Only this half of the formula gets an explicit 9 pt font. Label2Niveau3 sets no font and
        ' keeps the one it was created with, so the two halves can differ in size. The spacing
        ' that Label2Niveau3's x position assumes depends on the width of this label's text in
        ' this font.
        Label1Niveau3Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1Niveau3Tab.Location = New System.Drawing.Point(218, 454)
        Label1Niveau3Tab.Name = "Label1Niveau3" & NomTab
        Label1Niveau3Tab.Size = New System.Drawing.Size(139, 15)
        Label1Niveau3Tab.TabIndex = 148
        Label1Niveau3Tab.Text = "Module (GPa)=11,437 e"
        Label1Niveau3Tab.Visible = False
        '
        '----- TextBoxNiveau2EoHSTab
        TextBoxNiveau2EoHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' Level 2 boxes are read-only, so they display values rather than take typed input. A
        ' read-only TextBox would otherwise paint with the grey control colour; ControlLightLight
        ' keeps the usual light background. The columns match the level 1 Huet-Sayegh row (x 103,
        ' 199/200, 282, 366, 453), placed 229 px lower, so the two levels line up.
        TextBoxNiveau2EoHSTab.Location = New System.Drawing.Point(103, 361)
        TextBoxNiveau2EoHSTab.Name = "TextBoxNiveau2EoHS" & NomTab
        TextBoxNiveau2EoHSTab.ReadOnly = True
        TextBoxNiveau2EoHSTab.Size = New System.Drawing.Size(54, 20)
        ' The level 2 Huet-Sayegh boxes take TabIndex 147 (Eo) down to 140 (a1), twenty above the
        ' matching level 1 boxes (127 to 120). Read-only boxes still accept focus, so these stay
        ' in the tab order once they are visible.
        TextBoxNiveau2EoHSTab.TabIndex = 147
        TextBoxNiveau2EoHSTab.Visible = False
        '
        '----- TextBoxNiveau2EinfHSTab
        TextBoxNiveau2EinfHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2EinfHSTab.Location = New System.Drawing.Point(200, 361)
        TextBoxNiveau2EinfHSTab.Name = "TextBoxNiveau2EinfHS" & NomTab
        TextBoxNiveau2EinfHSTab.ReadOnly = True
        TextBoxNiveau2EinfHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2EinfHSTab.TabIndex = 146
        TextBoxNiveau2EinfHSTab.Visible = False
        '
        '----- TextBoxNiveau2DeltaHSTab
        TextBoxNiveau2DeltaHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2DeltaHSTab.Location = New System.Drawing.Point(282, 361)
        TextBoxNiveau2DeltaHSTab.Name = "TextBoxNiveau2DeltaHS" & NomTab
        TextBoxNiveau2DeltaHSTab.ReadOnly = True
        TextBoxNiveau2DeltaHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2DeltaHSTab.TabIndex = 145
        TextBoxNiveau2DeltaHSTab.Visible = False
        '
        '----- TextBoxNiveau2kHSTab
        TextBoxNiveau2kHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2kHSTab.Location = New System.Drawing.Point(366, 361)
        TextBoxNiveau2kHSTab.Name = "TextBoxNiveau2kHS" & NomTab
        TextBoxNiveau2kHSTab.ReadOnly = True
        TextBoxNiveau2kHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2kHSTab.TabIndex = 144
        TextBoxNiveau2kHSTab.Visible = False
        '
        '----- LabelNiveau2InifiniHSTab
        LabelNiveau2InifiniHSTab.AutoSize = True
        LabelNiveau2InifiniHSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2InifiniHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This "∞" at x 178 sits between the "E" label at x 163 and the text box at x 200, so
        ' together they read as E∞ in front of the Einf box. The 13 pt font keeps the symbol
        ' legible at the height of the neighbouring labels.
        LabelNiveau2InifiniHSTab.Location = New System.Drawing.Point(178, 363)
        LabelNiveau2InifiniHSTab.Name = "LabelNiveau2InifiniHS" & NomTab
        LabelNiveau2InifiniHSTab.Size = New System.Drawing.Size(21, 22)
        LabelNiveau2InifiniHSTab.TabIndex = 128
        ' The infinity sign is written as the Unicode character itself, in Microsoft Sans Serif.
        ' The Greek letters elsewhere in this method instead depend on the Symbol font showing
        ' Latin letters as Greek ones.
        LabelNiveau2InifiniHSTab.Text = "∞"
        LabelNiveau2InifiniHSTab.Visible = False
        '
        '----- TextBoxNiveau2hHSTab
        TextBoxNiveau2hHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2hHSTab.Location = New System.Drawing.Point(453, 361)
        TextBoxNiveau2hHSTab.Name = "TextBoxNiveau2hHS" & NomTab
        TextBoxNiveau2hHSTab.ReadOnly = True
        TextBoxNiveau2hHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2hHSTab.TabIndex = 143
        TextBoxNiveau2hHSTab.Visible = False
        '
        '----- LabelNiveau2EHSTab
        LabelNiveau2EHSTab.AutoSize = True
        ' The E sits at x 163 and, by its nominal width of 14, ends at 177, just before the
        ' infinity label. Its y of 364 puts its 13 px text near the middle of the 20 px box at y
        ' 361.
        LabelNiveau2EHSTab.Location = New System.Drawing.Point(163, 364)
        LabelNiveau2EHSTab.Name = "LabelNiveau2EHS" & NomTab
        LabelNiveau2EHSTab.Size = New System.Drawing.Size(14, 13)
        LabelNiveau2EHSTab.TabIndex = 130
        LabelNiveau2EHSTab.Text = "E"
        LabelNiveau2EHSTab.Visible = False
        '
        '----- TextBoxNiveau2TauHSTab
        TextBoxNiveau2TauHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The second Huet-Sayegh row is 35 px below the first (396 against 361) and has three
        ' boxes. The Tau box sits under the Einf column, a1 under the Delta column at x 282, and
        ' a2 under the k column at x 366. The h column at x 453 has no second-row box.
        TextBoxNiveau2TauHSTab.Location = New System.Drawing.Point(199, 396)
        TextBoxNiveau2TauHSTab.Name = "TextBoxNiveau2TauHS" & NomTab
        TextBoxNiveau2TauHSTab.ReadOnly = True
        TextBoxNiveau2TauHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2TauHSTab.TabIndex = 142
        TextBoxNiveau2TauHSTab.Visible = False
        '
        '----- TextBoxNiveau2Coeffa2HSTab
        TextBoxNiveau2Coeffa2HSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2Coeffa2HSTab.Location = New System.Drawing.Point(366, 396)
        TextBoxNiveau2Coeffa2HSTab.Name = "TextBoxNiveau2Coeffa2HS" & NomTab
        TextBoxNiveau2Coeffa2HSTab.ReadOnly = True
        TextBoxNiveau2Coeffa2HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa2HSTab.TabIndex = 141
        TextBoxNiveau2Coeffa2HSTab.Visible = False
        '
        '----- TextBoxNiveau2Coeffa1HSTab
        TextBoxNiveau2Coeffa1HSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2Coeffa1HSTab.Location = New System.Drawing.Point(282, 396)
        TextBoxNiveau2Coeffa1HSTab.Name = "TextBoxNiveau2Coeffa1HS" & NomTab
        TextBoxNiveau2Coeffa1HSTab.ReadOnly = True
        TextBoxNiveau2Coeffa1HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa1HSTab.TabIndex = 140
        TextBoxNiveau2Coeffa1HSTab.Visible = False
        '
        '----- LabelNiveau2Chiffre2HSTab
        LabelNiveau2Chiffre2HSTab.AutoSize = True
        ' The letter and digit labels set BackColor explicitly to the system Control colour. The
        ' digits also use FlatStyle System and a 7.5 pt font, against the letters' 8.25 pt. Their
        ' nominal 13 px boxes overlap by a few pixels, and the digit, being in front, is drawn
        ' over that shared strip.
        LabelNiveau2Chiffre2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre2HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Here the digit is 10 px right of its "a" at (340, 398) and 6 px below it. The a1 pair
        ' uses 12 px right and 7 px down. A new subscript pair needs the same offsets to look like
        ' these.
        LabelNiveau2Chiffre2HSTab.Location = New System.Drawing.Point(350, 404)
        LabelNiveau2Chiffre2HSTab.Name = "LabelNiveau2Chiffre2HS" & NomTab
        LabelNiveau2Chiffre2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre2HSTab.TabIndex = 139
        LabelNiveau2Chiffre2HSTab.Text = "2"
        LabelNiveau2Chiffre2HSTab.Visible = False
        '
        '----- LabelNiveau2LettreA2HSTab
        LabelNiveau2LettreA2HSTab.AutoSize = True
        LabelNiveau2LettreA2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreA2HSTab.Location = New System.Drawing.Point(340, 398)
        LabelNiveau2LettreA2HSTab.Name = "LabelNiveau2LettreA2HS" & NomTab
        LabelNiveau2LettreA2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA2HSTab.TabIndex = 138
        LabelNiveau2LettreA2HSTab.Text = "a"
        LabelNiveau2LettreA2HSTab.Visible = False
        '
        '----- LabelNiveau2Chiffre1HSTab
        LabelNiveau2Chiffre1HSTab.AutoSize = True
        LabelNiveau2Chiffre1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre1HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2Chiffre1HSTab.Location = New System.Drawing.Point(267, 403)
        LabelNiveau2Chiffre1HSTab.Name = "LabelNiveau2Chiffre1HS" & NomTab
        LabelNiveau2Chiffre1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre1HSTab.TabIndex = 137
        LabelNiveau2Chiffre1HSTab.Text = "1"
        LabelNiveau2Chiffre1HSTab.Visible = False
        '
        '----- LabelNiveau2LettreA1HSTab
        LabelNiveau2LettreA1HSTab.AutoSize = True
        LabelNiveau2LettreA1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreA1HSTab.Location = New System.Drawing.Point(255, 396)
        LabelNiveau2LettreA1HSTab.Name = "LabelNiveau2LettreA1HS" & NomTab
        LabelNiveau2LettreA1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA1HSTab.TabIndex = 136
        LabelNiveau2LettreA1HSTab.Text = "a"
        LabelNiveau2LettreA1HSTab.Visible = False
        '
        '----- LabelNiveau2oHSTab
        LabelNiveau2oHSTab.AutoSize = True
        ' The Tau label at x 166 and this label at x 178 stand side by side in front of the Tau
        ' box at x 199, in the same way as the E and infinity labels stand in front of the box
        ' above.
        LabelNiveau2oHSTab.Location = New System.Drawing.Point(178, 399)
        LabelNiveau2oHSTab.Name = "LabelNiveau2oHS" & NomTab
        LabelNiveau2oHSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2oHSTab.TabIndex = 135
        LabelNiveau2oHSTab.Text = "о"
        LabelNiveau2oHSTab.Visible = False
        '
        '----- LabelNiveau2TauHSTab
        LabelNiveau2TauHSTab.AutoSize = True
        ' At 11 pt this glyph is larger than its neighbour. Its label starts at y 393, 6 px above
        ' the neighbouring label at y 399, which offsets the taller font so the two sit on a
        ' similar line.
        LabelNiveau2TauHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2TauHSTab.Location = New System.Drawing.Point(166, 393)
        LabelNiveau2TauHSTab.Name = "LabelNiveau2TauHS" & NomTab
        LabelNiveau2TauHSTab.Size = New System.Drawing.Size(15, 18)
        LabelNiveau2TauHSTab.TabIndex = 134
        LabelNiveau2TauHSTab.Text = "τ"
        LabelNiveau2TauHSTab.Visible = False
        '
        '----- LabelNiveau2hHSTab
        LabelNiveau2hHSTab.AutoSize = True
        ' The h and k labels use 9 pt, and each sits 18 px before its box: h at 435 for the box at
        ' 453, and k at 348 for the box at 366. The Delta label has a 22 px lead (260 to 282), and
        ' the Eo label has a 30 px lead (73 to 103).
        LabelNiveau2hHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2hHSTab.Location = New System.Drawing.Point(435, 364)
        LabelNiveau2hHSTab.Name = "LabelNiveau2hHS" & NomTab
        LabelNiveau2hHSTab.Size = New System.Drawing.Size(14, 15)
        LabelNiveau2hHSTab.TabIndex = 133
        LabelNiveau2hHSTab.Text = "h"
        LabelNiveau2hHSTab.Visible = False
        '
        '----- LabelNiveau2kHSTab
        LabelNiveau2kHSTab.AutoSize = True
        LabelNiveau2kHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2kHSTab.Location = New System.Drawing.Point(348, 364)
        LabelNiveau2kHSTab.Name = "LabelNiveau2kHS" & NomTab
        LabelNiveau2kHSTab.Size = New System.Drawing.Size(13, 15)
        LabelNiveau2kHSTab.TabIndex = 132
        LabelNiveau2kHSTab.Text = "k"
        LabelNiveau2kHSTab.Visible = False
        '
        '----- LabelNiveau2DeltaHSTab
        LabelNiveau2DeltaHSTab.AutoSize = True
        ' The "d" relies on the Symbol font to appear as a Greek letter, as with the coefficient
        ' labels further down. Here it uses character set 0.
        LabelNiveau2DeltaHSTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2DeltaHSTab.Location = New System.Drawing.Point(260, 362)
        LabelNiveau2DeltaHSTab.Name = "LabelNiveau2DeltaHS" & NomTab
        LabelNiveau2DeltaHSTab.Size = New System.Drawing.Size(17, 19)
        LabelNiveau2DeltaHSTab.TabIndex = 131
        LabelNiveau2DeltaHSTab.Text = "d"
        LabelNiveau2DeltaHSTab.Visible = False
        '
        '----- LabelNiveau2EoHSTab
        LabelNiveau2EoHSTab.AutoSize = True
        ' The Eo label starts the first row at x 73, left of the first box at x 103. Its level 1
        ' copy is one pixel further left, at x 72.
        LabelNiveau2EoHSTab.Location = New System.Drawing.Point(73, 365)
        LabelNiveau2EoHSTab.Name = "LabelNiveau2EoHS" & NomTab
        LabelNiveau2EoHSTab.Size = New System.Drawing.Size(23, 13)
        LabelNiveau2EoHSTab.TabIndex = 129
        LabelNiveau2EoHSTab.Text = "E о"
        LabelNiveau2EoHSTab.Visible = False
        '
        '----- TextBoxNiveau1EoHSTab
        TextBoxNiveau1EoHSTab.Location = New System.Drawing.Point(103, 132)
        TextBoxNiveau1EoHSTab.Name = "TextBoxNiveau1EoHS" & NomTab
        TextBoxNiveau1EoHSTab.Size = New System.Drawing.Size(54, 20)
        ' TabIndex runs from 127 here down to 120 on Coeffa1HS. Ascending tab order therefore
        ' visits this level's boxes as Coeffa1HS, Coeffa2HS, TauHS, hHS, kHS, DeltaHS, EinfHS and
        ' finally EoHS. Renumbering any one box changes where it falls in that sequence.
        TextBoxNiveau1EoHSTab.TabIndex = 127
        TextBoxNiveau1EoHSTab.Visible = False
        '
        '----- TextBoxNiveau1EinfHSTab
        TextBoxNiveau1EinfHSTab.Location = New System.Drawing.Point(199, 132)
        TextBoxNiveau1EinfHSTab.Name = "TextBoxNiveau1EinfHS" & NomTab
        TextBoxNiveau1EinfHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1EinfHSTab.TabIndex = 126
        TextBoxNiveau1EinfHSTab.Visible = False
        '
        '----- TextBoxNiveau1DeltaHSTab
        TextBoxNiveau1DeltaHSTab.Location = New System.Drawing.Point(282, 132)
        TextBoxNiveau1DeltaHSTab.Name = "TextBoxNiveau1DeltaHS" & NomTab
        TextBoxNiveau1DeltaHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1DeltaHSTab.TabIndex = 125
        TextBoxNiveau1DeltaHSTab.Visible = False
        '
        '----- TextBoxNiveau1kHSTab
        TextBoxNiveau1kHSTab.Location = New System.Drawing.Point(366, 132)
        TextBoxNiveau1kHSTab.Name = "TextBoxNiveau1kHS" & NomTab
        TextBoxNiveau1kHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1kHSTab.TabIndex = 124
        TextBoxNiveau1kHSTab.Visible = False
        '
        '----- LabelNiveau1InifiniHSTab
        LabelNiveau1InifiniHSTab.AutoSize = True
        LabelNiveau1InifiniHSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1InifiniHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1InifiniHSTab.Location = New System.Drawing.Point(177, 134)
        LabelNiveau1InifiniHSTab.Name = "LabelNiveau1InifiniHS" & NomTab
        LabelNiveau1InifiniHSTab.Size = New System.Drawing.Size(21, 22)
        LabelNiveau1InifiniHSTab.TabIndex = 107
        LabelNiveau1InifiniHSTab.Text = "∞"
        LabelNiveau1InifiniHSTab.Visible = False
        '
        '----- TextBoxNiveau1hHSTab
        TextBoxNiveau1hHSTab.Location = New System.Drawing.Point(453, 132)
        TextBoxNiveau1hHSTab.Name = "TextBoxNiveau1hHS" & NomTab
        TextBoxNiveau1hHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1hHSTab.TabIndex = 123
        TextBoxNiveau1hHSTab.Visible = False
        '
        '----- LabelNiveau1EHSTab
        LabelNiveau1EHSTab.AutoSize = True
        LabelNiveau1EHSTab.Location = New System.Drawing.Point(163, 135)
        LabelNiveau1EHSTab.Name = "LabelNiveau1EHS" & NomTab
        LabelNiveau1EHSTab.Size = New System.Drawing.Size(14, 13)
        LabelNiveau1EHSTab.TabIndex = 110
        LabelNiveau1EHSTab.Text = "E"
        LabelNiveau1EHSTab.Visible = False
        '
        '----- TextBoxNiveau1TauHSTab
        TextBoxNiveau1TauHSTab.Location = New System.Drawing.Point(199, 167)
        TextBoxNiveau1TauHSTab.Name = "TextBoxNiveau1TauHS" & NomTab
        TextBoxNiveau1TauHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1TauHSTab.TabIndex = 122
        TextBoxNiveau1TauHSTab.Visible = False
        '
        '----- TextBoxNiveau1Coeffa2HSTab
        TextBoxNiveau1Coeffa2HSTab.Location = New System.Drawing.Point(366, 167)
        TextBoxNiveau1Coeffa2HSTab.Name = "TextBoxNiveau1Coeffa2HS" & NomTab
        TextBoxNiveau1Coeffa2HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa2HSTab.TabIndex = 121
        TextBoxNiveau1Coeffa2HSTab.Visible = False
        '
        '----- TextBoxNiveau1Coeffa1HSTab
        TextBoxNiveau1Coeffa1HSTab.Location = New System.Drawing.Point(282, 167)
        TextBoxNiveau1Coeffa1HSTab.Name = "TextBoxNiveau1Coeffa1HS" & NomTab
        TextBoxNiveau1Coeffa1HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa1HSTab.TabIndex = 120
        TextBoxNiveau1Coeffa1HSTab.Visible = False
        '
        '----- LabelNiveau1Chiffre2HSTab
        LabelNiveau1Chiffre2HSTab.AutoSize = True
        LabelNiveau1Chiffre2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre2HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The level 1 a2 digit is 11 px right of its "a" at (340, 169) and 6 px below it. The a1
        ' digit is 9 px right of its "a" at (257, 167) and 7 px below it. These offsets differ by
        ' a pixel or two from the level 2 ones.
        LabelNiveau1Chiffre2HSTab.Location = New System.Drawing.Point(351, 175)
        LabelNiveau1Chiffre2HSTab.Name = "LabelNiveau1Chiffre2HS" & NomTab
        LabelNiveau1Chiffre2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre2HSTab.TabIndex = 119
        LabelNiveau1Chiffre2HSTab.Text = "2"
        LabelNiveau1Chiffre2HSTab.Visible = False
        '
        '----- LabelNiveau1LettreA2HSTab
        LabelNiveau1LettreA2HSTab.AutoSize = True
        LabelNiveau1LettreA2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreA2HSTab.Location = New System.Drawing.Point(340, 169)
        LabelNiveau1LettreA2HSTab.Name = "LabelNiveau1LettreA2HS" & NomTab
        LabelNiveau1LettreA2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA2HSTab.TabIndex = 118
        LabelNiveau1LettreA2HSTab.Text = "a"
        LabelNiveau1LettreA2HSTab.Visible = False
        '
        '----- LabelNiveau1Chiffre1HSTab
        LabelNiveau1Chiffre1HSTab.AutoSize = True
        LabelNiveau1Chiffre1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre1HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1Chiffre1HSTab.Location = New System.Drawing.Point(266, 174)
        LabelNiveau1Chiffre1HSTab.Name = "LabelNiveau1Chiffre1HS" & NomTab
        LabelNiveau1Chiffre1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre1HSTab.TabIndex = 117
        LabelNiveau1Chiffre1HSTab.Text = "1"
        LabelNiveau1Chiffre1HSTab.Visible = False
        '
        '----- LabelNiveau1LettreA1HSTab
        LabelNiveau1LettreA1HSTab.AutoSize = True
        LabelNiveau1LettreA1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreA1HSTab.Location = New System.Drawing.Point(257, 167)
        LabelNiveau1LettreA1HSTab.Name = "LabelNiveau1LettreA1HS" & NomTab
        LabelNiveau1LettreA1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA1HSTab.TabIndex = 116
        LabelNiveau1LettreA1HSTab.Text = "a"
        LabelNiveau1LettreA1HSTab.Visible = False
        '
        '----- LabelNiveau1oHSTab
        LabelNiveau1oHSTab.AutoSize = True
        LabelNiveau1oHSTab.Location = New System.Drawing.Point(178, 170)
        LabelNiveau1oHSTab.Name = "LabelNiveau1oHS" & NomTab
        LabelNiveau1oHSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1oHSTab.TabIndex = 115
        LabelNiveau1oHSTab.Text = "о"
        LabelNiveau1oHSTab.Visible = False
        '
        '----- LabelNiveau1TauHSTab
        LabelNiveau1TauHSTab.AutoSize = True
        LabelNiveau1TauHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Tau label is at x 169 here, 3 px right of its level 2 copy, while the label beside
        ' it stays at x 178 on both levels.
        LabelNiveau1TauHSTab.Location = New System.Drawing.Point(169, 164)
        LabelNiveau1TauHSTab.Name = "LabelNiveau1TauHS" & NomTab
        LabelNiveau1TauHSTab.Size = New System.Drawing.Size(15, 18)
        LabelNiveau1TauHSTab.TabIndex = 114
        LabelNiveau1TauHSTab.Text = "τ"
        LabelNiveau1TauHSTab.Visible = False
        '
        '----- LabelNiveau1hHSTab
        LabelNiveau1hHSTab.AutoSize = True
        LabelNiveau1hHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At this level, h at x 434 and its box at 453 leave a 19 px lead, one more than at level
        ' 2.
        LabelNiveau1hHSTab.Location = New System.Drawing.Point(434, 135)
        LabelNiveau1hHSTab.Name = "LabelNiveau1hHS" & NomTab
        LabelNiveau1hHSTab.Size = New System.Drawing.Size(14, 15)
        LabelNiveau1hHSTab.TabIndex = 113
        LabelNiveau1hHSTab.Text = "h"
        LabelNiveau1hHSTab.Visible = False
        '
        '----- LabelNiveau1kHSTab
        LabelNiveau1kHSTab.AutoSize = True
        LabelNiveau1kHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1kHSTab.Location = New System.Drawing.Point(348, 135)
        LabelNiveau1kHSTab.Name = "LabelNiveau1kHS" & NomTab
        LabelNiveau1kHSTab.Size = New System.Drawing.Size(13, 15)
        LabelNiveau1kHSTab.TabIndex = 112
        LabelNiveau1kHSTab.Text = "k"
        LabelNiveau1kHSTab.Visible = False
        '
        '----- LabelNiveau1DeltaHSTab
        LabelNiveau1DeltaHSTab.AutoSize = True
        LabelNiveau1DeltaHSTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1DeltaHSTab.Location = New System.Drawing.Point(260, 133)
        LabelNiveau1DeltaHSTab.Name = "LabelNiveau1DeltaHS" & NomTab
        LabelNiveau1DeltaHSTab.Size = New System.Drawing.Size(17, 19)
        LabelNiveau1DeltaHSTab.TabIndex = 111
        LabelNiveau1DeltaHSTab.Text = "d"
        LabelNiveau1DeltaHSTab.Visible = False
        '
        '----- LabelNiveau1EoHSTab
        LabelNiveau1EoHSTab.AutoSize = True
        LabelNiveau1EoHSTab.Location = New System.Drawing.Point(72, 136)
        LabelNiveau1EoHSTab.Name = "LabelNiveau1EoHS" & NomTab
        LabelNiveau1EoHSTab.Size = New System.Drawing.Size(23, 13)
        LabelNiveau1EoHSTab.TabIndex = 108
        LabelNiveau1EoHSTab.Text = "E о"
        LabelNiveau1EoHSTab.Visible = False
        '
        '----- TextBoxNiveau2Coeffa2Tab
        TextBoxNiveau2Coeffa2Tab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2Coeffa2Tab.Location = New System.Drawing.Point(511, 294)
        TextBoxNiveau2Coeffa2Tab.Name = "TextBoxNiveau2Coeffa2" & NomTab
        TextBoxNiveau2Coeffa2Tab.ReadOnly = True
        TextBoxNiveau2Coeffa2Tab.Size = New System.Drawing.Size(54, 20)
        ' The level 2 Witczak boxes take TabIndex 101 to 106 in the order Delta, Alpha, Beta,
        ' Gamma, a1, a2, which runs left to right across the row. The level 1 row uses 85 to 90 in
        ' the same order.
        TextBoxNiveau2Coeffa2Tab.TabIndex = 106
        TextBoxNiveau2Coeffa2Tab.Visible = False
        '
        '----- TextBoxNiveau1Coeffa2Tab
        TextBoxNiveau1Coeffa2Tab.Location = New System.Drawing.Point(513, 71)
        TextBoxNiveau1Coeffa2Tab.Name = "TextBoxNiveau1Coeffa2" & NomTab
        TextBoxNiveau1Coeffa2Tab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa2Tab.TabIndex = 90
        TextBoxNiveau1Coeffa2Tab.Visible = False
        '
        '----- TextBoxNiveau2Coeffa1Tab
        TextBoxNiveau2Coeffa1Tab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2Coeffa1Tab.Location = New System.Drawing.Point(417, 294)
        TextBoxNiveau2Coeffa1Tab.Name = "TextBoxNiveau2Coeffa1" & NomTab
        TextBoxNiveau2Coeffa1Tab.ReadOnly = True
        TextBoxNiveau2Coeffa1Tab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa1Tab.TabIndex = 105
        TextBoxNiveau2Coeffa1Tab.Visible = False
        '
        '----- TextBoxNiveau1Coeffa1Tab
        TextBoxNiveau1Coeffa1Tab.Location = New System.Drawing.Point(419, 71)
        TextBoxNiveau1Coeffa1Tab.Name = "TextBoxNiveau1Coeffa1" & NomTab
        TextBoxNiveau1Coeffa1Tab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa1Tab.TabIndex = 89
        TextBoxNiveau1Coeffa1Tab.Visible = False
        '
        '----- TextBoxNiveau2GammaTab
        TextBoxNiveau2GammaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2GammaTab.Location = New System.Drawing.Point(334, 294)
        TextBoxNiveau2GammaTab.Name = "TextBoxNiveau2Gamma" & NomTab
        TextBoxNiveau2GammaTab.ReadOnly = True
        TextBoxNiveau2GammaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2GammaTab.TabIndex = 104
        TextBoxNiveau2GammaTab.Visible = False
        '
        '----- TextBoxNiveau2BetaTab
        TextBoxNiveau2BetaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2BetaTab.Location = New System.Drawing.Point(246, 294)
        TextBoxNiveau2BetaTab.Name = "TextBoxNiveau2Beta" & NomTab
        TextBoxNiveau2BetaTab.ReadOnly = True
        TextBoxNiveau2BetaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2BetaTab.TabIndex = 103
        TextBoxNiveau2BetaTab.Visible = False
        '
        '----- TextBoxNiveau1GammaTab
        TextBoxNiveau1GammaTab.Location = New System.Drawing.Point(337, 71)
        TextBoxNiveau1GammaTab.Name = "TextBoxNiveau1Gamma" & NomTab
        TextBoxNiveau1GammaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1GammaTab.TabIndex = 88
        TextBoxNiveau1GammaTab.Visible = False
        '
        '----- TextBoxNiveau2AlphaTab
        TextBoxNiveau2AlphaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2AlphaTab.Location = New System.Drawing.Point(158, 294)
        TextBoxNiveau2AlphaTab.Name = "TextBoxNiveau2Alpha" & NomTab
        TextBoxNiveau2AlphaTab.ReadOnly = True
        TextBoxNiveau2AlphaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2AlphaTab.TabIndex = 102
        TextBoxNiveau2AlphaTab.Visible = False
        '
        '----- TextBoxNiveau1BetaTab
        TextBoxNiveau1BetaTab.Location = New System.Drawing.Point(248, 71)
        TextBoxNiveau1BetaTab.Name = "TextBoxNiveau1Beta" & NomTab
        TextBoxNiveau1BetaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1BetaTab.TabIndex = 87
        TextBoxNiveau1BetaTab.Visible = False
        '
        '----- TextBoxNiveau2DeltaTab
        TextBoxNiveau2DeltaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2DeltaTab.Location = New System.Drawing.Point(69, 294)
        TextBoxNiveau2DeltaTab.Name = "TextBoxNiveau2Delta" & NomTab
        TextBoxNiveau2DeltaTab.ReadOnly = True
        TextBoxNiveau2DeltaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2DeltaTab.TabIndex = 101
        TextBoxNiveau2DeltaTab.Visible = False
        '
        '----- TextBoxNiveau1AlphaTab
        TextBoxNiveau1AlphaTab.Location = New System.Drawing.Point(160, 71)
        TextBoxNiveau1AlphaTab.Name = "TextBoxNiveau1Alpha" & NomTab
        TextBoxNiveau1AlphaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1AlphaTab.TabIndex = 86
        TextBoxNiveau1AlphaTab.Visible = False
        '
        '----- LabelNiveau2Chiffre2Tab
        LabelNiveau2Chiffre2Tab.AutoSize = True
        LabelNiveau2Chiffre2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre2Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The level 2 a2 digit sits 11 px right of its "a" at (484, 298) and 6 px below it. The
        ' box it labels starts at x 511.
        LabelNiveau2Chiffre2Tab.Location = New System.Drawing.Point(495, 304)
        LabelNiveau2Chiffre2Tab.Name = "LabelNiveau2Chiffre2" & NomTab
        LabelNiveau2Chiffre2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre2Tab.TabIndex = 100
        LabelNiveau2Chiffre2Tab.Text = "2"
        LabelNiveau2Chiffre2Tab.Visible = False
        '
        '----- TextBoxNiveau1DeltaTab
        TextBoxNiveau1DeltaTab.Location = New System.Drawing.Point(71, 71)
        TextBoxNiveau1DeltaTab.Name = "TextBoxNiveau1Delta" & NomTab
        TextBoxNiveau1DeltaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1DeltaTab.TabIndex = 85
        TextBoxNiveau1DeltaTab.Visible = False
        '
        '----- LabelNiveau2LettreA2Tab
        LabelNiveau2LettreA2Tab.AutoSize = True
        LabelNiveau2LettreA2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreA2Tab.Location = New System.Drawing.Point(484, 298)
        LabelNiveau2LettreA2Tab.Name = "LabelNiveau2LettreA2" & NomTab
        LabelNiveau2LettreA2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA2Tab.TabIndex = 99
        LabelNiveau2LettreA2Tab.Text = "a"
        LabelNiveau2LettreA2Tab.Visible = False
        '
        '----- LabelNiveau1Chiffre2Tab
        LabelNiveau1Chiffre2Tab.AutoSize = True
        LabelNiveau1Chiffre2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre2Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1Chiffre2Tab.Location = New System.Drawing.Point(498, 81)
        LabelNiveau1Chiffre2Tab.Name = "LabelNiveau1Chiffre2" & NomTab
        LabelNiveau1Chiffre2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre2Tab.TabIndex = 84
        LabelNiveau1Chiffre2Tab.Text = "2"
        LabelNiveau1Chiffre2Tab.Visible = False
        '
        '----- LabelNiveau2Chiffre1Tab
        LabelNiveau2Chiffre1Tab.AutoSize = True
        LabelNiveau2Chiffre1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre1Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The digit uses a smaller font (7.5 against 8.25) and sits 7 px lower than its "a" (y 305
        ' against 298), so the pair reads as "a" with a subscript 1. Moving or resizing either
        ' label breaks that look.
        LabelNiveau2Chiffre1Tab.Location = New System.Drawing.Point(402, 305)
        LabelNiveau2Chiffre1Tab.Name = "LabelNiveau2Chiffre1" & NomTab
        LabelNiveau2Chiffre1Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre1Tab.TabIndex = 98
        LabelNiveau2Chiffre1Tab.Text = "1"
        LabelNiveau2Chiffre1Tab.Visible = False
        '
        '----- LabelNiveau1LettreA2Tab
        LabelNiveau1LettreA2Tab.AutoSize = True
        LabelNiveau1LettreA2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreA2Tab.Location = New System.Drawing.Point(485, 75)
        LabelNiveau1LettreA2Tab.Name = "LabelNiveau1LettreA2" & NomTab
        LabelNiveau1LettreA2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA2Tab.TabIndex = 83
        LabelNiveau1LettreA2Tab.Text = "a"
        LabelNiveau1LettreA2Tab.Visible = False
        '
        '----- LabelNiveau2LettreATab
        LabelNiveau2LettreATab.AutoSize = True
        LabelNiveau2LettreATab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreATab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The level 2 a1 caption runs "a" at x 392, the digit at x 402, then the box at x 417. The
        ' level 1 copy runs 394, 405 and 419.
        LabelNiveau2LettreATab.Location = New System.Drawing.Point(392, 298)
        LabelNiveau2LettreATab.Name = "LabelNiveau2LettreA" & NomTab
        LabelNiveau2LettreATab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreATab.TabIndex = 97
        LabelNiveau2LettreATab.Text = "a"
        LabelNiveau2LettreATab.Visible = False
        '
        '----- LabelNiveau1Chiffre1Tab
        LabelNiveau1Chiffre1Tab.AutoSize = True
        LabelNiveau1Chiffre1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre1Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This is the level 1 subscript pair: the digit sits at y 82 against the "a" at y 75, the
        ' same 7 px drop as at level 2.
        LabelNiveau1Chiffre1Tab.Location = New System.Drawing.Point(405, 82)
        LabelNiveau1Chiffre1Tab.Name = "LabelNiveau1Chiffre1" & NomTab
        LabelNiveau1Chiffre1Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre1Tab.TabIndex = 11
        LabelNiveau1Chiffre1Tab.Text = "1"
        LabelNiveau1Chiffre1Tab.Visible = False
        '
        '----- LabelNiveau2GammaTab
        LabelNiveau2GammaTab.AutoSize = True
        ' The Symbol font draws this Latin letter as the matching Greek letter, so the label shows
        ' a Greek symbol followed by a colon. Character set byte 2 is the symbol character set.
        ' Changing the font name would show the plain Latin letter instead.
        LabelNiveau2GammaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        ' Each Greek label ends just before its box. Gamma's label at x 312, with nominal width
        ' 19, ends at 331, and its box starts at 334.
        LabelNiveau2GammaTab.Location = New System.Drawing.Point(312, 295)
        LabelNiveau2GammaTab.Name = "LabelNiveau2Gamma" & NomTab
        LabelNiveau2GammaTab.Size = New System.Drawing.Size(19, 19)
        LabelNiveau2GammaTab.TabIndex = 96
        LabelNiveau2GammaTab.Text = "g:"
        LabelNiveau2GammaTab.Visible = False
        '
        '----- LabelNiveau1LettreATab
        LabelNiveau1LettreATab.AutoSize = True
        LabelNiveau1LettreATab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreATab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreATab.Location = New System.Drawing.Point(394, 75)
        LabelNiveau1LettreATab.Name = "LabelNiveau1LettreA" & NomTab
        LabelNiveau1LettreATab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreATab.TabIndex = 10
        LabelNiveau1LettreATab.Text = "a"
        LabelNiveau1LettreATab.Visible = False
        '
        '----- LabelNiveau2BetaTab
        LabelNiveau2BetaTab.AutoSize = True
        LabelNiveau2BetaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        ' Beta's label is at x 224 on both levels. That is 22 px before its level 2 box at 246 and
        ' 24 px before its level 1 box at 248.
        LabelNiveau2BetaTab.Location = New System.Drawing.Point(224, 295)
        LabelNiveau2BetaTab.Name = "LabelNiveau2Beta" & NomTab
        LabelNiveau2BetaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau2BetaTab.TabIndex = 95
        LabelNiveau2BetaTab.Text = "b:"
        LabelNiveau2BetaTab.Visible = False
        '
        '----- LabelNiveau1GammaTab
        LabelNiveau1GammaTab.AutoSize = True
        LabelNiveau1GammaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1GammaTab.Location = New System.Drawing.Point(313, 72)
        LabelNiveau1GammaTab.Name = "LabelNiveau1Gamma" & NomTab
        LabelNiveau1GammaTab.Size = New System.Drawing.Size(19, 19)
        LabelNiveau1GammaTab.TabIndex = 8
        LabelNiveau1GammaTab.Text = "g:"
        LabelNiveau1GammaTab.Visible = False
        '
        '----- LabelNiveau2AlphaTab
        LabelNiveau2AlphaTab.AutoSize = True
        LabelNiveau2AlphaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau2AlphaTab.Location = New System.Drawing.Point(134, 295)
        LabelNiveau2AlphaTab.Name = "LabelNiveau2Alpha" & NomTab
        LabelNiveau2AlphaTab.Size = New System.Drawing.Size(23, 19)
        LabelNiveau2AlphaTab.TabIndex = 94
        LabelNiveau2AlphaTab.Text = "a:"
        LabelNiveau2AlphaTab.Visible = False
        '
        '----- LabelNiveau1BetaTab
        LabelNiveau1BetaTab.AutoSize = True
        LabelNiveau1BetaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1BetaTab.Location = New System.Drawing.Point(224, 72)
        LabelNiveau1BetaTab.Name = "LabelNiveau1Beta" & NomTab
        LabelNiveau1BetaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau1BetaTab.TabIndex = 7
        LabelNiveau1BetaTab.Text = "b:"
        LabelNiveau1BetaTab.Visible = False
        '
        '----- LabelNiveau2DeltaTab
        LabelNiveau2DeltaTab.AutoSize = True
        LabelNiveau2DeltaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        ' The Delta label at x 45 begins the level 2 Witczak row, and its level 1 copy is at x 49.
        ' This pair differs by 4 px, while the other Witczak labels differ between levels by 0 to
        ' 3 px.
        LabelNiveau2DeltaTab.Location = New System.Drawing.Point(45, 295)
        LabelNiveau2DeltaTab.Name = "LabelNiveau2Delta" & NomTab
        LabelNiveau2DeltaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau2DeltaTab.TabIndex = 93
        LabelNiveau2DeltaTab.Text = "d:"
        LabelNiveau2DeltaTab.Visible = False
        '
        '----- LabelNiveau1AlphaTab
        LabelNiveau1AlphaTab.AutoSize = True
        LabelNiveau1AlphaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1AlphaTab.Location = New System.Drawing.Point(134, 72)
        LabelNiveau1AlphaTab.Name = "LabelNiveau1Alpha" & NomTab
        LabelNiveau1AlphaTab.Size = New System.Drawing.Size(23, 19)
        LabelNiveau1AlphaTab.TabIndex = 6
        LabelNiveau1AlphaTab.Text = "a:"
        LabelNiveau1AlphaTab.Visible = False
        '
        '----- RadioButtonNiveau2HSTab
        RadioButtonNiveau2HSTab.AutoSize = True
        ' The Huet-Sayegh option sits 29 px above its first row of boxes at y 361. At level 1 the
        ' gap is 26 px (106 to 132).
        RadioButtonNiveau2HSTab.Location = New System.Drawing.Point(22, 332)
        RadioButtonNiveau2HSTab.Name = "RadioButtonNiveau2HS" & NomTab
        ' AutoSize replaces the 301 px width with the caption's own width, which differs between
        ' the French and English texts.
        RadioButtonNiveau2HSTab.Size = New System.Drawing.Size(301, 17)
        RadioButtonNiveau2HSTab.TabIndex = 92
        RadioButtonNiveau2HSTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            ' Both levels use identical captions for the same model, so on screen only position
            ' tells a level 1 option from a level 2 option. In code, the Niveau1 or Niveau2 part
            ' of the control names is what tells them apart.
            RadioButtonNiveau2HSTab.Text = "Coefficients du module complexe: Modèle de Huet-Sayegh"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau2HSTab.Text = "Coefficients of the complex module: Huet-Sayegh model"
        End If
        RadioButtonNiveau2HSTab.UseVisualStyleBackColor = True
        ' Checked is never set on the radio buttons here, so each keeps the state it was created
        ' with.
        RadioButtonNiveau2HSTab.Visible = False
        '
        '----- LabelNiveau1DeltaTab
        LabelNiveau1DeltaTab.AutoSize = True
        LabelNiveau1DeltaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1DeltaTab.Location = New System.Drawing.Point(49, 72)
        LabelNiveau1DeltaTab.Name = "LabelNiveau1Delta" & NomTab
        LabelNiveau1DeltaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau1DeltaTab.TabIndex = 5
        LabelNiveau1DeltaTab.Text = "d:"
        LabelNiveau1DeltaTab.Visible = False
        '
        '----- RadioButtonNiveau2WitTab
        RadioButtonNiveau2WitTab.AutoSize = True
        ' The level 2 Witczak option at y 266 is 28 px above its row at y 294. Level 1 uses a 25
        ' px gap (46 to 71).
        RadioButtonNiveau2WitTab.Location = New System.Drawing.Point(22, 266)
        RadioButtonNiveau2WitTab.Name = "RadioButtonNiveau2Wit" & NomTab
        RadioButtonNiveau2WitTab.Size = New System.Drawing.Size(284, 17)
        RadioButtonNiveau2WitTab.TabIndex = 91
        RadioButtonNiveau2WitTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau2WitTab.Text = "Coefficients du module dynamique: Modèle de Witczak"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau2WitTab.Text = "Coefficients of the dynamic module: Witczak model"
        End If
        RadioButtonNiveau2WitTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2WitTab.Visible = False
        '
        '----- RadioButtonNiveau1HSTab
        RadioButtonNiveau1HSTab.AutoSize = True
        RadioButtonNiveau1HSTab.Location = New System.Drawing.Point(20, 106)
        RadioButtonNiveau1HSTab.Name = "RadioButtonNiveau1HS" & NomTab
        RadioButtonNiveau1HSTab.Size = New System.Drawing.Size(301, 17)
        RadioButtonNiveau1HSTab.TabIndex = 4
        RadioButtonNiveau1HSTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau1HSTab.Text = "Coefficients du module complexe: Modèle de Huet-Sayegh"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau1HSTab.Text = "Coefficients of the complex module: Huet-Sayegh model"
        End If
        RadioButtonNiveau1HSTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1HSTab.Visible = False
        '
        '----- RadioButtonNiveau1WitTab
        RadioButtonNiveau1WitTab.AutoSize = True
        RadioButtonNiveau1WitTab.Location = New System.Drawing.Point(23, 46)
        RadioButtonNiveau1WitTab.Name = "RadioButtonNiveau1Wit" & NomTab
        RadioButtonNiveau1WitTab.Size = New System.Drawing.Size(284, 17)
        RadioButtonNiveau1WitTab.TabIndex = 3
        RadioButtonNiveau1WitTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau1WitTab.Text = "Coefficients du module dynamique: Modèle de Witczak"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau1WitTab.Text = "Coefficients of the dynamic module: Witczak model"
        End If
        RadioButtonNiveau1WitTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1WitTab.Visible = False
        '
        '----- CheckBoxNiveau3Tab
        CheckBoxNiveau3Tab.UseVisualStyleBackColor = True
        CheckBoxNiveau3Tab.AutoSize = True
        ' The level check boxes sit at y 20, 199 and 423. Each level's controls occupy the band
        ' below its check box: level 1 runs down to about y 187, level 2 down to about y 416, and
        ' level 3 is at y 454. Moving a check box means moving its whole band.
        CheckBoxNiveau3Tab.Location = New System.Drawing.Point(5, 423)
        CheckBoxNiveau3Tab.Name = "CheckBoxNiveau3" & NomTab
        CheckBoxNiveau3Tab.Size = New System.Drawing.Size(611, 17)
        ' TabIndex 0, 1 and 2 put the level 1, 2 and 3 check boxes first in the group's tab order.
        ' They come ahead of the level 1 Witczak option (3) and Huet-Sayegh option (4), so tabbing
        ' visits all three check boxes before any option.
        CheckBoxNiveau3Tab.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' The trailing underscores draw a rule across the group after the caption. With
            ' AutoSize on, their count sets the check box width, which must fit inside the
            ' 650-wide group box from x 5.
            CheckBoxNiveau3Tab.Text = "Niveau 3: Relation par défault_______________________________________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau3Tab.Text = "Level 3: Default correlation _________________________________________________________________________________"
        End If
        CheckBoxNiveau3Tab.UseVisualStyleBackColor = True
        '
        '----- CheckBoxNiveau2Tab
        CheckBoxNiveau2Tab.AutoSize = True
        ' Level 2 starts at y 199, which leaves 12 px below the last level 1 row. That row ends at
        ' y 187 (167 + 20).
        CheckBoxNiveau2Tab.Location = New System.Drawing.Point(5, 199)
        CheckBoxNiveau2Tab.Name = "CheckBoxNiveau2" & NomTab
        CheckBoxNiveau2Tab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2Tab.TabIndex = 1
        ' The level 2 and level 1 captions follow the same underscore rule as level 3. Their
        ' underscore counts differ between the French and English versions, so the resulting width
        ' has to be checked in each language separately.
        If FHome.ChangeToFrancais.Checked Then
            CheckBoxNiveau2Tab.Text = "Niveau 2: Sélection par défault des propriétés mécaniques ________________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau2Tab.Text = "Level 2: Selection of mechanical properties by default  ____________________________________________________________"
        End If
        ' Checked is set only on the Poisson box in this method. The three level boxes keep
        ' whatever state they were created with.
        CheckBoxNiveau2Tab.UseVisualStyleBackColor = True
        '
        '----- CheckBoxNiveau1Tab
        CheckBoxNiveau1Tab.AutoSize = True
        CheckBoxNiveau1Tab.Location = New System.Drawing.Point(5, 20)
        CheckBoxNiveau1Tab.Name = "CheckBoxNiveau1" & NomTab
        CheckBoxNiveau1Tab.Size = New System.Drawing.Size(609, 17)
        CheckBoxNiveau1Tab.TabIndex = 0
        If FHome.ChangeToFrancais.Checked Then
            CheckBoxNiveau1Tab.Text = "Niveau 1 : Mesure en laboratoire des propriétés mécaniques  ______________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau1Tab.Text = "Level 1: Laboratory measurement of mechanical properties   _______________________________________________________"
        End If
        CheckBoxNiveau1Tab.UseVisualStyleBackColor = True
        '
        '----- GroupBoxCommentaireTab
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        ' x 14 puts this group 2 px right of the other two, which sit at x 12. Height 64 ends it
        ' at y 676, so the tab must be at least that tall to show it whole.
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" & NomTab
        ' The group holds two rows: the selected-material caption and its value at y 16, and the
        ' numeric warning at y 38.
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        GroupBoxCommentaireTab.TabIndex = 6
        GroupBoxCommentaireTab.TabStop = False
        ' The caption is the same word in both languages, so it is not switched.
        GroupBoxCommentaireTab.Text = "Information"
        '
        '----- LabelInfoMateriauFixeTab
        LabelInfoMateriauFixeTab.AutoSize = True
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' x 0 puts the caption against the group's left border with no margin. Every other child
        ' of the three groups starts at x 5 or more.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(0, 16)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" & NomTab
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        LabelInfoMateriauFixeTab.TabIndex = 173
        If FHome.ChangeToFrancais.Checked Then
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelInfoMateriauFixeTab.Text = "Selected material:"
        End If
        ' All three information labels start hidden, so the group shows only its Information
        ' caption until one of them is made visible.
        LabelInfoMateriauFixeTab.Visible = False
        '
        '----- LabelInfoMateriauTab
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The value label starts at x 107, inside the caption's nominal width of 108 from x 0.
        ' Both labels size themselves to their text, so a longer caption in either language pushes
        ' into the value. Where they overlap, the caption, added first, is the one painted in
        ' front.
        LabelInfoMateriauTab.Location = New System.Drawing.Point(107, 16)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" & NomTab
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 172
        If FHome.ChangeToFrancais.Checked Then
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelInfoMateriauTab.Text = "Material information"
        End If
        LabelInfoMateriauTab.Visible = False
        '
        '----- LabelWarningNumericTab
        LabelWarningNumericTab.AutoSize = True
        ' The numeric warning is drawn in dark red (192, 0, 0) and starts hidden.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' x 147 nearly centres the nominal 354 px width in the 650 px group, since (650 − 354) / 2
        ' = 148. AutoSize replaces that width with the actual text width in each language, so the
        ' warning is centred only when its text happens to be about 354 px wide.
        LabelWarningNumericTab.Location = New System.Drawing.Point(147, 38)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" & NomTab
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If FHome.ChangeToFrancais.Checked Then
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
        End If
        LabelWarningNumericTab.Visible = False

        ' The groups are shown only after every child has its position, text and visibility.
        ' Children still set to Visible = False stay hidden even though their group is now shown.
        GroupBoxCommentaireTab.Visible = True
        GroupBoxProprieteMecaniqueEnrobeTab.Visible = True
        GroupBoxPropriétéTab.Visible = True

    End Sub
End Class
