Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out one asphalt-layer tab from controls the caller has already created. It puts three
    ''' group boxes on the tab, then positions, names and labels every control, and shows the groups
    ''' only after all of that is done. Each control name gets the tab's own Name appended, so names
    ''' differ between layer tabs only if the tab pages have different names. Captions follow
    ''' General.French first, then General.English. When neither flag is set, those captions keep
    ''' whatever text the caller's controls already had.
    ''' </summary>
    Private Sub CreerTabEnrobe(ByVal Tab As TabPage,
    ByVal GroupBoxPropriétéTab As GroupBox,
    ByVal LabelTypeEnrobéTab As Label,
    ByVal ComboBoxEnrobéTab As ComboBox,
    ByVal LabelTypeBitumeTab As Label,
    ByVal ComboBoxBitumeTab As ComboBox,
    ByVal GroupBoxProprieteMecaniqueEnrobeTab As GroupBox,
    ByVal LabelNiveau2NomEnrobeTab As Label,
    ByVal ComboBoxNiveau2NomEnrobeTab As ComboBox,
    ByVal Label2Niveau3Tab As Label,
    ByVal Label1Niveau3Tab As Label,
    ByVal TextBoxNiveau2EoHSTab As TextBox,
    ByVal TextBoxNiveau2EinfHSTab As TextBox,
    ByVal TextBoxNiveau2DeltaHSTab As TextBox,
    ByVal TextBoxNiveau2kHSTab As TextBox,
    ByVal LabelNiveau2InifiniHSTab As Label,
    ByVal TextBoxNiveau2hHSTab As TextBox,
    ByVal LabelNiveau2EHSTab As Label,
    ByVal TextBoxNiveau2TauHSTab As TextBox,
    ByVal TextBoxNiveau2Coeffa2HSTab As TextBox,
    ByVal TextBoxNiveau2Coeffa1HSTab As TextBox,
    ByVal LabelNiveau2Chiffre2HSTab As Label,
    ByVal LabelNiveau2LettreA2HSTab As Label,
    ByVal LabelNiveau2Chiffre1HSTab As Label,
    ByVal LabelNiveau2LettreA1HSTab As Label,
    ByVal LabelNiveau2oHSTab As Label,
    ByVal LabelNiveau2TauHSTab As Label,
    ByVal LabelNiveau2hHSTab As Label,
    ByVal LabelNiveau2kHSTab As Label,
    ByVal LabelNiveau2DeltaHSTab As Label,
    ByVal LabelNiveau2EoHSTab As Label,
    ByVal TextBoxNiveau1EoHSTab As TextBox,
    ByVal TextBoxNiveau1EinfHSTab As TextBox,
    ByVal TextBoxNiveau1DeltaHSTab As TextBox,
    ByVal TextBoxNiveau1kHSTab As TextBox,
    ByVal LabelNiveau1InifiniHSTab As Label,
    ByVal TextBoxNiveau1hHSTab As TextBox,
    ByVal LabelNiveau1EHSTab As Label,
    ByVal TextBoxNiveau1TauHSTab As TextBox,
    ByVal TextBoxNiveau1Coeffa2HSTab As TextBox,
    ByVal TextBoxNiveau1Coeffa1HSTab As TextBox,
    ByVal LabelNiveau1Chiffre2HSTab As Label,
    ByVal LabelNiveau1LettreA2HSTab As Label,
    ByVal LabelNiveau1Chiffre1HSTab As Label,
    ByVal LabelNiveau1LettreA1HSTab As Label,
    ByVal LabelNiveau1oHSTab As Label,
    ByVal LabelNiveau1TauHSTab As Label,
    ByVal LabelNiveau1hHSTab As Label,
    ByVal LabelNiveau1kHSTab As Label,
    ByVal LabelNiveau1DeltaHSTab As Label,
    ByVal LabelNiveau1EoHSTab As Label,
    ByVal TextBoxNiveau2Coeffa2Tab As TextBox,
    ByVal TextBoxNiveau1Coeffa2Tab As TextBox,
    ByVal TextBoxNiveau2Coeffa1Tab As TextBox,
    ByVal TextBoxNiveau1Coeffa1Tab As TextBox,
    ByVal TextBoxNiveau2GammaTab As TextBox,
    ByVal TextBoxNiveau2BetaTab As TextBox,
    ByVal TextBoxNiveau1GammaTab As TextBox,
    ByVal TextBoxNiveau2AlphaTab As TextBox,
    ByVal TextBoxNiveau1BetaTab As TextBox,
    ByVal TextBoxNiveau2DeltaTab As TextBox,
    ByVal TextBoxNiveau1AlphaTab As TextBox,
    ByVal LabelNiveau2Chiffre2Tab As Label,
    ByVal TextBoxNiveau1DeltaTab As TextBox,
    ByVal LabelNiveau2LettreA2Tab As Label,
    ByVal LabelNiveau1Chiffre2Tab As Label,
    ByVal LabelNiveau2Chiffre1Tab As Label,
    ByVal LabelNiveau1LettreA2Tab As Label,
    ByVal LabelNiveau2LettreATab As Label,
    ByVal LabelNiveau1Chiffre1Tab As Label,
    ByVal LabelNiveau2GammaTab As Label,
    ByVal LabelNiveau1LettreATab As Label,
    ByVal LabelNiveau2BetaTab As Label,
    ByVal LabelNiveau1GammaTab As Label,
    ByVal LabelNiveau2AlphaTab As Label,
    ByVal LabelNiveau1BetaTab As Label,
    ByVal LabelNiveau2DeltaTab As Label,
    ByVal LabelNiveau1AlphaTab As Label,
    ByVal RadioButtonNiveau2HSTab As RadioButton,
    ByVal LabelNiveau1DeltaTab As Label,
    ByVal RadioButtonNiveau2WitTab As RadioButton,
    ByVal RadioButtonNiveau1HSTab As RadioButton,
    ByVal RadioButtonNiveau1WitTab As RadioButton,
    ByVal CheckBoxNiveau3Tab As CheckBox,
    ByVal CheckBoxNiveau2Tab As CheckBox,
    ByVal CheckBoxNiveau1Tab As CheckBox,
    ByVal CheckBoxPoissonTab As CheckBox,
    ByVal GroupBoxCommentaireTab As GroupBox,
    ByVal LabelInfoMateriauFixeTab As Label,
    ByVal LabelInfoMateriauTab As Label,
    ByVal LabelWarningNumericTab As Label,
    ByVal Base_donnee As BD_renriLioDataSet
    )
        ' Layout of this group box is held off while its five children are added. It is released
        ' by the ResumeLayout/PerformLayout pair further down. That pair must stay with this call,
        ' or the box's layout stays suspended.
        GroupBoxPropriétéTab.SuspendLayout()

        ''Ajout  du groupeBocommentaire et Contrôle des propriétés à l'onglet
        Tab.Controls.Add(GroupBoxCommentaireTab)
        ' The three boxes stack vertically without overlapping (top plus height): properties
        ' 23–90, mechanical properties 107–607, information 612–676. So the order in which they
        ' are added does not change what is drawn.
        Tab.Controls.Add(GroupBoxProprieteMecaniqueEnrobeTab)
        ' Adding a control to this tab's collection makes the tab its parent. A WinForms control
        ' has only one parent, so a group box that already sat on another tab is moved here rather
        ' than shared. The caller therefore needs a fresh set of controls for every layer tab it
        ' builds with this method.
        Tab.Controls.Add(GroupBoxPropriétéTab)
        ' This is the suffix for every control name below. For a tab named "TabPage2", the first
        ' group box becomes "GroupBoxPropriétéTabPage2". Two tabs with the same Name would give
        ' their controls identical names.
        Dim Nom As String = Tab.Name 'nom de l'onglet pointé

        'GroupCotnrole Paramètre
        GroupBoxCommentaireTab.Visible = False
        ' All three groups stay hidden while they are filled and are shown again only as the very
        ' last steps. If anything in between throws, the tab is left with none of them visible.
        GroupBoxProprieteMecaniqueEnrobeTab.Visible = False
        GroupBoxPropriétéTab.Visible = False

        ''Contrôle propriétés du materiau
        ''
        ''GroupBoxPropriété
        ''
        GroupBoxPropriétéTab.Controls.Add(ComboBoxBitumeTab)
        ' Each Location given to these five children below is measured from the group box's own
        ' top-left corner, not from the tab. Moving the group from (12, 23) carries all five with
        ' it, and their coordinates need no change.
        GroupBoxPropriétéTab.Controls.Add(LabelTypeBitumeTab)
        GroupBoxPropriétéTab.Controls.Add(LabelTypeEnrobéTab)
        GroupBoxPropriétéTab.Controls.Add(ComboBoxEnrobéTab)
        GroupBoxPropriétéTab.Controls.Add(CheckBoxPoissonTab)
        ' 23 + 67 puts the bottom of this box at y 90, leaving a 17-pixel gap above the
        ' mechanical-properties box at y 107.
        GroupBoxPropriétéTab.Location = New System.Drawing.Point(12, 23)
        ' The accented é in this prefix is part of the name, so any code that looks the group up
        ' by name must use the same accented spelling followed by the tab name.
        GroupBoxPropriétéTab.Name = "GroupBoxPropriété" & Nom
        ' The 650-pixel width holds the whole row. The mix list ends at 100 + 127 = 227, the
        ' bitumen list ends at 357 + 127 = 484, and the Poisson check box starts at 502. That
        ' leaves room for the check box caption before the group's right edge.
        GroupBoxPropriétéTab.Size = New System.Drawing.Size(650, 67)
        ' TabIndex 4, 5 and 6 for the properties, mechanical and information groups follow their
        ' vertical order on the tab. The Tab key therefore moves through the page group by group,
        ' from top to bottom.
        GroupBoxPropriétéTab.TabIndex = 4
        ' TabStop False keeps the frame itself out of the focus cycle. Keyboard focus passes
        ' straight to the controls inside it.
        GroupBoxPropriétéTab.TabStop = False
        ' Only one branch runs. If both flags are true French wins, and if both are false the
        ' caption is not set here. Every caption below follows the same rule.
        If General.French Then
            ' A group box caption does not resize the box, so the longer French heading and the
            ' shorter English one both fit in the same fixed 650-pixel frame.
            GroupBoxPropriétéTab.Text = "Selectionner les propriétés du matériau"
        ElseIf General.English
            GroupBoxPropriétéTab.Text = "Select material properties"
        End If
        ' Layout resumes here, before the five children get their positions below, so the
        ' suspension covers only the Controls.Add calls above.
        GroupBoxPropriétéTab.ResumeLayout(False)
        ' PerformLayout runs the deferred layout pass at once, so this group is laid out before
        ' the code moves on to positioning the individual children.
        GroupBoxPropriétéTab.PerformLayout()
        '
        'LabelTypeEnrobéTab
        '
        LabelTypeEnrobéTab.AutoSize = True
        ' The label's y 30 against the list's y 27 centres a 13-pixel line of text on a 21-pixel
        ' list: 30 + 6.5 = 36.5 against 27 + 10.5 = 37.5. The bitumen label at y 30 and its list
        ' at y 27 repeat the same 3-pixel step.
        LabelTypeEnrobéTab.Location = New System.Drawing.Point(15, 30)
        LabelTypeEnrobéTab.Name = "LabelTypeEnrobé" & Nom
        ' With AutoSize on, this Size is replaced by the size that fits the text, so a longer
        ' translation widens the label instead of clipping it. The same holds for every AutoSize
        ' label, check box and radio button below.
        LabelTypeEnrobéTab.Size = New System.Drawing.Size(75, 13)
        ' A label never receives keyboard focus, so this 1 only fixes the label's place in the
        ' group's ordering. The focus stops in this row are the two lists and the Poisson check
        ' box.
        LabelTypeEnrobéTab.TabIndex = 1
        If General.French Then
            ' The colon is written into the caption in both languages, so no separate punctuation
            ' label is needed before the list at x 100.
            LabelTypeEnrobéTab.Text = "Type d'enrobé:"
        ElseIf General.English
            LabelTypeEnrobéTab.Text = "Asphalt mixture:"
        End If
        '
        'ComboBoxEnrobéTab
        '
        ComboBoxEnrobéTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' With the DropDownList style set just above, the mix type can only be one of the listed
        ' items. The user cannot type a free value, and nothing can be chosen until items are
        ' added.
        ComboBoxEnrobéTab.FormattingEnabled = True
        ' The list spans x 100 to 227. A 30-pixel gap then separates it from the bitumen label at
        ' x 257, which starts the second pair of the row.
        ComboBoxEnrobéTab.Location = New System.Drawing.Point(100, 27)
        ComboBoxEnrobéTab.Name = "ComboBoxEnrobé" & Nom
        ComboBoxEnrobéTab.Size = New System.Drawing.Size(127, 21)
        ' With TabIndex 0, the mix list is the first focus stop in the properties group and is
        ' reached before the Poisson check box at 2 and the bitumen list at 3.
        ComboBoxEnrobéTab.TabIndex = 0
        '
        'LabelTypeBitumeTab
        '
        LabelTypeBitumeTab.AutoSize = True
        ' The bitumen label starts 30 pixels after the mix list ends, so the two label-and-list
        ' pairs keep the same spacing pattern across the row.
        LabelTypeBitumeTab.Location = New System.Drawing.Point(257, 30)
        LabelTypeBitumeTab.Name = "LabelTypeBitume" & Nom
        LabelTypeBitumeTab.Size = New System.Drawing.Size(90, 13)
        ' The Poisson check box below gets the same TabIndex 2. When siblings share an index,
        ' WinForms falls back to their order in the Controls collection. This label can never take
        ' focus, so only the check box counts as a stop.
        LabelTypeBitumeTab.TabIndex = 2
        If General.French Then
            LabelTypeBitumeTab.Text = "Grade de Bitume:"
        ElseIf General.English
            ' The two leading spaces are part of the English text, while the French text has none.
            ' With AutoSize they widen the label and push the words to the right of x 257.
            LabelTypeBitumeTab.Text = "  Bitumen Grade:"
        End If
        '
        'ComboBoxBitumeTab
        '
        ComboBoxBitumeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' Same DropDownList rule as the mix-type list: only a listed bitumen grade can be picked.
        ComboBoxBitumeTab.FormattingEnabled = True
        ' The bitumen list starts at x 357, 10 pixels after the given right edge of its label (257
        ' + 90 = 347). Because the label is AutoSize, the real gap depends on the caption width in
        ' the chosen language.
        ComboBoxBitumeTab.Location = New System.Drawing.Point(357, 27)
        ComboBoxBitumeTab.Name = "ComboBoxBitume" & Nom
        ComboBoxBitumeTab.Size = New System.Drawing.Size(127, 21)
        ' With TabIndex 3, the bitumen list comes after the Poisson check box at 2 in focus order,
        ' even though the check box sits to its right. Tabbing therefore goes mix list, Poisson
        ' check box, then bitumen list.
        ComboBoxBitumeTab.TabIndex = 3

        ''
        ''CheckBoxPoisson
        ''
        CheckBoxPoissonTab.AutoSize = True
        ' At x 502 the check box starts 18 pixels after the bitumen list's right edge at 484. At y
        ' 30 it lines up with both labels of the row rather than with the lists at y 27.
        CheckBoxPoissonTab.Location = New System.Drawing.Point(502, 30)
        CheckBoxPoissonTab.Name = "CheckBoxPoisson" & Nom
        CheckBoxPoissonTab.Size = New System.Drawing.Size(80, 17)
        CheckBoxPoissonTab.TabIndex = 2
        ' Starts unchecked every time the tab is built, whatever state the passed check box had.
        CheckBoxPoissonTab.Checked = False
        If General.French Then
            CheckBoxPoissonTab.Text = "Ratio de Poisson calculé"
        ElseIf General.English
            CheckBoxPoissonTab.Text = "Poisson ratio calculated"
        End If

        ''Groupe des propriétés mécaniques du materiau
        ''
        ''GroupBoxProprieteMecaniqueEnrobe
        ''
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau2NomEnrobeTab)
        ' Adding these controls to this group makes their locations relative to the group at (12,
        ' 107). A child placed at y 20 inside the group therefore appears at y 127 on the tab.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(ComboBoxNiveau2NomEnrobeTab)
        ' The Level 3 formula halves join the same group as the Level 1 and Level 2 controls.
        ' Within this method they are told apart only by their positions and names, not by
        ' separate containers.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(Label2Niveau3Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(Label1Niveau3Tab)
        ' From here the Level 2 Huet-Sayegh value boxes and their captions are added. They are
        ' made read-only further down, while the Level 1 boxes added after them get no ReadOnly
        ' setting.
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
        ' Each subscript is added as a digit label followed by its letter label. WinForms draws a
        ' control with a lower collection index on top, so where a digit and its letter overlap,
        ' the digit is painted in front.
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
        ' The Level 1 Huet-Sayegh boxes start here. Their rows mirror the Level 2 set 229 pixels
        ' higher: y 132 against 361, and y 167 against 396.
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
        ' The Witczak boxes of the two levels are added alternately, Level 2 then Level 1. Their
        ' rows at y 71 and y 294 never overlap, so this order changes only z-order, not what is
        ' drawn.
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
        ' All four radio buttons (two for Level 1, two for Level 2) share this group box as their
        ' parent. With the default AutoCheck, WinForms treats radio buttons with the same parent
        ' as one group. So these four are mutually exclusive across levels, and checking any one
        ' clears the other three.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau2HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(LabelNiveau1DeltaTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau2WitTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau1HSTab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(RadioButtonNiveau1WitTab)
        ' The three level selectors are CheckBox controls, not radio buttons. Nothing in this
        ' method makes them exclusive, so any combination of the three can be checked at the same
        ' time.
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau3Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau2Tab)
        GroupBoxProprieteMecaniqueEnrobeTab.Controls.Add(CheckBoxNiveau1Tab)
        ' At x 12 this frame shares its left edge with the properties group above it. The
        ' information group below is placed at x 14 instead.
        GroupBoxProprieteMecaniqueEnrobeTab.Location = New System.Drawing.Point(12, 107)
        GroupBoxProprieteMecaniqueEnrobeTab.Name = "GroupBoxProprieteMecaniqueEnrobe" & Nom
        ' Height 500 from y 107 ends at 607. Inside, Level 1 starts at y 20, Level 2 at y 199 and
        ' Level 3 at y 423. The Level 3 formula labels at y 454, 15 pixels tall, are the lowest
        ' content, ending at 469.
        GroupBoxProprieteMecaniqueEnrobeTab.Size = New System.Drawing.Size(650, 500)
        GroupBoxProprieteMecaniqueEnrobeTab.TabIndex = 5
        GroupBoxProprieteMecaniqueEnrobeTab.TabStop = False
        If General.French Then
            GroupBoxProprieteMecaniqueEnrobeTab.Text = "Propriétés mécaniques du matériau"
        ElseIf General.English
            GroupBoxProprieteMecaniqueEnrobeTab.Text = "Mechanical properties of the material"
        End If
        '
        'LabelNiveau2NomEnrobeTab
        '
        LabelNiveau2NomEnrobeTab.AutoSize = True
        ' This label and the material list beside it start hidden. Both sit in the Level 2 band,
        ' between its check box at y 199 and the Witczak option at y 266.
        LabelNiveau2NomEnrobeTab.Location = New System.Drawing.Point(14, 237)
        LabelNiveau2NomEnrobeTab.Name = "LabelNiveau2NomEnrobe" & Nom
        ' With AutoSize on, this 347-pixel width is replaced by the caption's width. Taken at face
        ' value it would end at 14 + 347 = 361, 12 pixels before the material list at x 373.
        LabelNiveau2NomEnrobeTab.Size = New System.Drawing.Size(347, 13)
        ' TabIndex 155 is the highest index in this group. As a label it is never a focus stop, so
        ' the value does not affect where the Tab key goes.
        LabelNiveau2NomEnrobeTab.TabIndex = 155
        If General.French Then
            LabelNiveau2NomEnrobeTab.Text = "Liste des materiaux correspond au type d'enrobé et au grade de bitume :"
        ElseIf General.English
            LabelNiveau2NomEnrobeTab.Text = "List of materials corresponds to the type of asphalt and grade of bitumen :"
        End If
        ' While this label is hidden, the space between the Level 2 check box at y 199 and the
        ' Witczak option at y 266 stays empty. This method never makes the label visible.
        LabelNiveau2NomEnrobeTab.Visible = False
        '
        'ComboBoxNiveau2NomEnrobeTab
        '
        ComboBoxNiveau2NomEnrobeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' DropDownList again: the Level 2 material can only be one of the listed names.
        ComboBoxNiveau2NomEnrobeTab.FormattingEnabled = True
        ' The list's y 233 is 4 pixels above the label's y 237, close to the 3-pixel step used in
        ' the properties row. The list spans x 373 to 598 inside the 650-pixel group.
        ComboBoxNiveau2NomEnrobeTab.Location = New System.Drawing.Point(373, 233)
        ComboBoxNiveau2NomEnrobeTab.Name = "ComboBoxNiveau2NomEnrobe" & Nom
        ComboBoxNiveau2NomEnrobeTab.Size = New System.Drawing.Size(225, 21)
        ' TabIndex 152 places this list after all the Level 2 Huet-Sayegh boxes (140 to 147) in
        ' focus order, even though it sits above them on screen.
        ComboBoxNiveau2NomEnrobeTab.TabIndex = 152
        ComboBoxNiveau2NomEnrobeTab.Visible = False

        '
        'Label2Niveau3Tab
        '
        Label2Niveau3Tab.AutoSize = True
        ' This label holds the second half of the Level 3 expression. Its x 353 starts 4 pixels
        ' before the right edge of Label1Niveau3 (218 + 139 = 357), and both use y 454, so the two
        ' read as one line.
        Label2Niveau3Tab.Location = New System.Drawing.Point(353, 454)
        Label2Niveau3Tab.Name = "Label2Niveau3" & Nom
        Label2Niveau3Tab.Size = New System.Drawing.Size(53, 13)
        Label2Niveau3Tab.TabIndex = 149
        ' This is fixed text with decimal commas. Unlike the other captions, it is not switched by
        ' language.
        Label2Niveau3Tab.Text = "-0,0594 T"
        ' Both halves of the Level 3 formula start hidden. They must be shown together, or only
        ' half of the expression would be displayed.
        Label2Niveau3Tab.Visible = False
        '
        'Label1Niveau3Tab
        '
        Label1Niveau3Tab.AutoSize = True
        ' Only this first half gets an explicit 9-point font. The second half sets no font, so it
        ' takes whatever font the group box has.
        Label1Niveau3Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1Niveau3Tab.Location = New System.Drawing.Point(218, 454)
        Label1Niveau3Tab.Name = "Label1Niveau3" & Nom
        Label1Niveau3Tab.Size = New System.Drawing.Size(139, 15)
        Label1Niveau3Tab.TabIndex = 148
        Label1Niveau3Tab.Text = "Module (GPa)=11,437 e"
        Label1Niveau3Tab.Visible = False
        '
        'TextBoxNiveau2EoHSTab
        '
        TextBoxNiveau2EoHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The Level 2 Huet-Sayegh values take two rows. Eo, Einf, Delta, k and h sit at y 361,
        ' with Tau, a1 and a2 below at y 396. Like every Level 2 value box, they are read-only and
        ' painted ControlLightLight, so they show values the user cannot edit.
        TextBoxNiveau2EoHSTab.Location = New System.Drawing.Point(103, 361)
        TextBoxNiveau2EoHSTab.Name = "TextBoxNiveau2EoHS" & Nom
        ' ReadOnly blocks typing but does not remove the box from the focus order. A user can
        ' still tab into it and select or copy the value it shows.
        TextBoxNiveau2EoHSTab.ReadOnly = True
        TextBoxNiveau2EoHSTab.Size = New System.Drawing.Size(54, 20)
        ' The Level 2 Huet-Sayegh indices count down from Eo at 147 to a1 at 140. Tab therefore
        ' visits them backwards: a1 (140), a2 (141), Tau (142), then h, k, Delta, Einf and finally
        ' Eo (147).
        TextBoxNiveau2EoHSTab.TabIndex = 147
        ' Like every value box in this group, it starts hidden. A freshly built tab shows no
        ' Huet-Sayegh field until its Visible is set to True.
        TextBoxNiveau2EoHSTab.Visible = False
        '
        'TextBoxNiveau2EinfHSTab
        '
        TextBoxNiveau2EinfHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' Einf at x 200 is captioned by two labels, E at 163 and ∞ at 178, rather than one. The
        ' split lets the infinity sign use a 13-point font while the E keeps the default size.
        TextBoxNiveau2EinfHSTab.Location = New System.Drawing.Point(200, 361)
        TextBoxNiveau2EinfHSTab.Name = "TextBoxNiveau2EinfHS" & Nom
        TextBoxNiveau2EinfHSTab.ReadOnly = True
        TextBoxNiveau2EinfHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2EinfHSTab.TabIndex = 146
        TextBoxNiveau2EinfHSTab.Visible = False
        '
        'TextBoxNiveau2DeltaHSTab
        '
        TextBoxNiveau2DeltaHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' Each 54-pixel box is preceded by its own caption. For example, the delta caption at 260
        ' is 17 wide and so ends at 277, and this box starts at 282.
        TextBoxNiveau2DeltaHSTab.Location = New System.Drawing.Point(282, 361)
        TextBoxNiveau2DeltaHSTab.Name = "TextBoxNiveau2DeltaHS" & Nom
        TextBoxNiveau2DeltaHSTab.ReadOnly = True
        TextBoxNiveau2DeltaHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2DeltaHSTab.TabIndex = 145
        TextBoxNiveau2DeltaHSTab.Visible = False
        '
        'TextBoxNiveau2kHSTab
        '
        TextBoxNiveau2kHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' k at x 366 sits directly above a2 in the second row, also at 366. Delta at 282 likewise
        ' sits above a1 at 282, so the two rows share their right-hand column edges.
        TextBoxNiveau2kHSTab.Location = New System.Drawing.Point(366, 361)
        TextBoxNiveau2kHSTab.Name = "TextBoxNiveau2kHS" & Nom
        TextBoxNiveau2kHSTab.ReadOnly = True
        TextBoxNiveau2kHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2kHSTab.TabIndex = 144
        TextBoxNiveau2kHSTab.Visible = False
        '
        'LabelNiveau2InifiniHSTab
        '
        LabelNiveau2InifiniHSTab.AutoSize = True
        ' The E label at x 163, followed by this 13-point ∞ at x 178, together caption the EinfHS
        ' box at x 200.
        LabelNiveau2InifiniHSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2InifiniHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The 13-point ∞ starts at y 363, 2 pixels below the box top at 361. Its 22-pixel height
        ' is taller than the 20-pixel box beside it.
        LabelNiveau2InifiniHSTab.Location = New System.Drawing.Point(178, 363)
        LabelNiveau2InifiniHSTab.Name = "LabelNiveau2InifiniHS" & Nom
        LabelNiveau2InifiniHSTab.Size = New System.Drawing.Size(21, 22)
        LabelNiveau2InifiniHSTab.TabIndex = 128
        LabelNiveau2InifiniHSTab.Text = "∞"
        LabelNiveau2InifiniHSTab.Visible = False
        '
        'TextBoxNiveau2hHSTab
        '
        TextBoxNiveau2hHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' h closes the first row, spanning x 453 to 507. The right part of the 650-pixel group
        ' beyond that stays empty on this row.
        TextBoxNiveau2hHSTab.Location = New System.Drawing.Point(453, 361)
        TextBoxNiveau2hHSTab.Name = "TextBoxNiveau2hHS" & Nom
        TextBoxNiveau2hHSTab.ReadOnly = True
        TextBoxNiveau2hHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2hHSTab.TabIndex = 143
        TextBoxNiveau2hHSTab.Visible = False
        '
        'LabelNiveau2EHSTab
        '
        LabelNiveau2EHSTab.AutoSize = True
        ' E at y 364 sits 3 pixels below the box top at 361. The k and h captions on the same row
        ' use the same y 364.
        LabelNiveau2EHSTab.Location = New System.Drawing.Point(163, 364)
        LabelNiveau2EHSTab.Name = "LabelNiveau2EHS" & Nom
        LabelNiveau2EHSTab.Size = New System.Drawing.Size(14, 13)
        LabelNiveau2EHSTab.TabIndex = 130
        LabelNiveau2EHSTab.Text = "E"
        LabelNiveau2EHSTab.Visible = False
        '
        'TextBoxNiveau2TauHSTab
        '
        TextBoxNiveau2TauHSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' Tau at x 199 is one pixel left of Einf at 200 in the row above. In Level 1, both of
        ' these boxes use x 199.
        TextBoxNiveau2TauHSTab.Location = New System.Drawing.Point(199, 396)
        TextBoxNiveau2TauHSTab.Name = "TextBoxNiveau2TauHS" & Nom
        TextBoxNiveau2TauHSTab.ReadOnly = True
        TextBoxNiveau2TauHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2TauHSTab.TabIndex = 142
        TextBoxNiveau2TauHSTab.Visible = False
        '
        'TextBoxNiveau2Coeffa2HSTab
        '
        TextBoxNiveau2Coeffa2HSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' a2 shares x 366 with k above it. Its caption is split between the letter at x 340 and
        ' the digit at x 350.
        TextBoxNiveau2Coeffa2HSTab.Location = New System.Drawing.Point(366, 396)
        TextBoxNiveau2Coeffa2HSTab.Name = "TextBoxNiveau2Coeffa2HS" & Nom
        TextBoxNiveau2Coeffa2HSTab.ReadOnly = True
        TextBoxNiveau2Coeffa2HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa2HSTab.TabIndex = 141
        TextBoxNiveau2Coeffa2HSTab.Visible = False
        '
        'TextBoxNiveau2Coeffa1HSTab
        '
        TextBoxNiveau2Coeffa1HSTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' a1 shares x 282 with Delta above it. Its caption letter is at x 255 and its digit at x
        ' 267.
        TextBoxNiveau2Coeffa1HSTab.Location = New System.Drawing.Point(282, 396)
        TextBoxNiveau2Coeffa1HSTab.Name = "TextBoxNiveau2Coeffa1HS" & Nom
        TextBoxNiveau2Coeffa1HSTab.ReadOnly = True
        TextBoxNiveau2Coeffa1HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa1HSTab.TabIndex = 140
        TextBoxNiveau2Coeffa1HSTab.Visible = False
        '
        'LabelNiveau2Chiffre2HSTab
        '
        LabelNiveau2Chiffre2HSTab.AutoSize = True
        ' Each digit label uses 7.5 point and sits 6 to 7 pixels lower than the 8.25-point "a"
        ' beside it, so the pair reads as a subscripted name. Here "a" is at y 398 and "2" at y
        ' 404. Moving one of the pair without the other breaks the effect.
        LabelNiveau2Chiffre2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre2HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "2" starts at x 350, while its "a" spans 340 to 353, so the two overlap by 3 pixels.
        ' Both labels are painted with the same Control colour, so the overlap shows no visible
        ' patch.
        LabelNiveau2Chiffre2HSTab.Location = New System.Drawing.Point(350, 404)
        LabelNiveau2Chiffre2HSTab.Name = "LabelNiveau2Chiffre2HS" & Nom
        LabelNiveau2Chiffre2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre2HSTab.TabIndex = 139
        LabelNiveau2Chiffre2HSTab.Text = "2"
        LabelNiveau2Chiffre2HSTab.Visible = False
        '
        'LabelNiveau2LettreA2HSTab
        '
        LabelNiveau2LettreA2HSTab.AutoSize = True
        LabelNiveau2LettreA2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreA2HSTab.Location = New System.Drawing.Point(340, 398)
        LabelNiveau2LettreA2HSTab.Name = "LabelNiveau2LettreA2HS" & Nom
        LabelNiveau2LettreA2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA2HSTab.TabIndex = 138
        LabelNiveau2LettreA2HSTab.Text = "a"
        LabelNiveau2LettreA2HSTab.Visible = False
        '
        'LabelNiveau2Chiffre1HSTab
        '
        LabelNiveau2Chiffre1HSTab.AutoSize = True
        LabelNiveau2Chiffre1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre1HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "1" sits 7 pixels below its "a" (396 to 403). It starts at 267, one pixel before the
        ' "a" ends at 255 + 13 = 268.
        LabelNiveau2Chiffre1HSTab.Location = New System.Drawing.Point(267, 403)
        LabelNiveau2Chiffre1HSTab.Name = "LabelNiveau2Chiffre1HS" & Nom
        LabelNiveau2Chiffre1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre1HSTab.TabIndex = 137
        LabelNiveau2Chiffre1HSTab.Text = "1"
        LabelNiveau2Chiffre1HSTab.Visible = False
        '
        'LabelNiveau2LettreA1HSTab
        '
        LabelNiveau2LettreA1HSTab.AutoSize = True
        LabelNiveau2LettreA1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreA1HSTab.Location = New System.Drawing.Point(255, 396)
        LabelNiveau2LettreA1HSTab.Name = "LabelNiveau2LettreA1HS" & Nom
        LabelNiveau2LettreA1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA1HSTab.TabIndex = 136
        LabelNiveau2LettreA1HSTab.Text = "a"
        LabelNiveau2LettreA1HSTab.Visible = False
        '
        'LabelNiveau2oHSTab
        '
        LabelNiveau2oHSTab.AutoSize = True
        ' At y 399, 6 pixels below the τ label at y 393 and just to its right, this character
        ' reads as a subscript of τ.
        LabelNiveau2oHSTab.Location = New System.Drawing.Point(178, 399)
        LabelNiveau2oHSTab.Name = "LabelNiveau2oHS" & Nom
        LabelNiveau2oHSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2oHSTab.TabIndex = 135
        ' Keeping this character in its own default-font label lets it sit lower than τ, which
        ' uses an 11-point font in a separate label.
        LabelNiveau2oHSTab.Text = "о"
        LabelNiveau2oHSTab.Visible = False
        '
        'LabelNiveau2TauHSTab
        '
        LabelNiveau2TauHSTab.AutoSize = True
        ' τ uses 11 point, larger than the 8.25-point letters elsewhere. Its given height is 18
        ' pixels, against 13 for the plain captions.
        LabelNiveau2TauHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 2 τ sits at x 166, three pixels left of its Level 1 twin at 169. Both
        ' subscripts are at x 178.
        LabelNiveau2TauHSTab.Location = New System.Drawing.Point(166, 393)
        LabelNiveau2TauHSTab.Name = "LabelNiveau2TauHS" & Nom
        LabelNiveau2TauHSTab.Size = New System.Drawing.Size(15, 18)
        LabelNiveau2TauHSTab.TabIndex = 134
        LabelNiveau2TauHSTab.Text = "τ"
        LabelNiveau2TauHSTab.Visible = False
        '
        'LabelNiveau2hHSTab
        '
        LabelNiveau2hHSTab.AutoSize = True
        ' h and k use 9 point, larger than the 8.25-point letters and smaller than the 11-point
        ' Greek captions.
        LabelNiveau2hHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2hHSTab.Location = New System.Drawing.Point(435, 364)
        LabelNiveau2hHSTab.Name = "LabelNiveau2hHS" & Nom
        LabelNiveau2hHSTab.Size = New System.Drawing.Size(14, 15)
        LabelNiveau2hHSTab.TabIndex = 133
        LabelNiveau2hHSTab.Text = "h"
        LabelNiveau2hHSTab.Visible = False
        '
        'LabelNiveau2kHSTab
        '
        LabelNiveau2kHSTab.AutoSize = True
        LabelNiveau2kHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2kHSTab.Location = New System.Drawing.Point(348, 364)
        LabelNiveau2kHSTab.Name = "LabelNiveau2kHS" & Nom
        LabelNiveau2kHSTab.Size = New System.Drawing.Size(13, 15)
        LabelNiveau2kHSTab.TabIndex = 132
        LabelNiveau2kHSTab.Text = "k"
        LabelNiveau2kHSTab.Visible = False
        '
        'LabelNiveau2DeltaHSTab
        '
        LabelNiveau2DeltaHSTab.AutoSize = True
        ' In the Symbol font the Latin letter d is drawn as the Greek delta, so changing the font
        ' shows a plain d. The same mapping draws the a, b and g captions below as alpha, beta and
        ' gamma.
        LabelNiveau2DeltaHSTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The delta caption at y 362 is one pixel below the box top at 361. That is higher than
        ' the y 364 used by E, k and h, and its glyph box is 19 pixels tall.
        LabelNiveau2DeltaHSTab.Location = New System.Drawing.Point(260, 362)
        LabelNiveau2DeltaHSTab.Name = "LabelNiveau2DeltaHS" & Nom
        LabelNiveau2DeltaHSTab.Size = New System.Drawing.Size(17, 19)
        ' This delta is built with GdiCharSet 0, while the Witczak Greek captions further down use
        ' 2. All of them use the Symbol font.
        LabelNiveau2DeltaHSTab.TabIndex = 131
        LabelNiveau2DeltaHSTab.Text = "d"
        LabelNiveau2DeltaHSTab.Visible = False
        '
        'LabelNiveau2EoHSTab
        '
        LabelNiveau2EoHSTab.AutoSize = True
        ' Eo is a single label with a space between E and the following character. τ, by contrast,
        ' gets its subscript from a separate, lower label. This caption sits at y 365, four pixels
        ' below the box top.
        LabelNiveau2EoHSTab.Location = New System.Drawing.Point(73, 365)
        LabelNiveau2EoHSTab.Name = "LabelNiveau2EoHS" & Nom
        LabelNiveau2EoHSTab.Size = New System.Drawing.Size(23, 13)
        LabelNiveau2EoHSTab.TabIndex = 129
        LabelNiveau2EoHSTab.Text = "E о"
        LabelNiveau2EoHSTab.Visible = False
        '
        'TextBoxNiveau1EoHSTab
        '
        TextBoxNiveau1EoHSTab.Location = New System.Drawing.Point(103, 132)
        ' Level 1 value boxes set no ReadOnly or BackColor here, so they keep the state the caller
        ' created them with. These are the boxes where lab-measured coefficients are entered.
        TextBoxNiveau1EoHSTab.Name = "TextBoxNiveau1EoHS" & Nom
        TextBoxNiveau1EoHSTab.Size = New System.Drawing.Size(54, 20)
        ' The Level 1 Huet-Sayegh indices also count down, from Eo at 127 to a1 at 120, so Tab
        ' reaches a1, a2, Tau, h, k, Delta, Einf, Eo in that order. At 120 and above, they come
        ' after the Level 2 Witczak row (101 to 106) in the group's focus order.
        TextBoxNiveau1EoHSTab.TabIndex = 127
        TextBoxNiveau1EoHSTab.Visible = False
        '
        'TextBoxNiveau1EinfHSTab
        '
        TextBoxNiveau1EinfHSTab.Location = New System.Drawing.Point(199, 132)
        TextBoxNiveau1EinfHSTab.Name = "TextBoxNiveau1EinfHS" & Nom
        TextBoxNiveau1EinfHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1EinfHSTab.TabIndex = 126
        TextBoxNiveau1EinfHSTab.Visible = False
        '
        'TextBoxNiveau1DeltaHSTab
        '
        TextBoxNiveau1DeltaHSTab.Location = New System.Drawing.Point(282, 132)
        TextBoxNiveau1DeltaHSTab.Name = "TextBoxNiveau1DeltaHS" & Nom
        TextBoxNiveau1DeltaHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1DeltaHSTab.TabIndex = 125
        TextBoxNiveau1DeltaHSTab.Visible = False
        '
        'TextBoxNiveau1kHSTab
        '
        TextBoxNiveau1kHSTab.Location = New System.Drawing.Point(366, 132)
        TextBoxNiveau1kHSTab.Name = "TextBoxNiveau1kHS" & Nom
        TextBoxNiveau1kHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1kHSTab.TabIndex = 124
        TextBoxNiveau1kHSTab.Visible = False
        '
        'LabelNiveau1InifiniHSTab
        '
        LabelNiveau1InifiniHSTab.AutoSize = True
        LabelNiveau1InifiniHSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1InifiniHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 1 ∞ at x 177 is one pixel left of the Level 2 one at 178, matching the
        ' one-pixel shift of the Einf box it captions.
        LabelNiveau1InifiniHSTab.Location = New System.Drawing.Point(177, 134)
        LabelNiveau1InifiniHSTab.Name = "LabelNiveau1InifiniHS" & Nom
        LabelNiveau1InifiniHSTab.Size = New System.Drawing.Size(21, 22)
        LabelNiveau1InifiniHSTab.TabIndex = 107
        LabelNiveau1InifiniHSTab.Text = "∞"
        LabelNiveau1InifiniHSTab.Visible = False
        '
        'TextBoxNiveau1hHSTab
        '
        TextBoxNiveau1hHSTab.Location = New System.Drawing.Point(453, 132)
        TextBoxNiveau1hHSTab.Name = "TextBoxNiveau1hHS" & Nom
        TextBoxNiveau1hHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1hHSTab.TabIndex = 123
        TextBoxNiveau1hHSTab.Visible = False
        '
        'LabelNiveau1EHSTab
        '
        LabelNiveau1EHSTab.AutoSize = True
        LabelNiveau1EHSTab.Location = New System.Drawing.Point(163, 135)
        LabelNiveau1EHSTab.Name = "LabelNiveau1EHS" & Nom
        LabelNiveau1EHSTab.Size = New System.Drawing.Size(14, 13)
        LabelNiveau1EHSTab.TabIndex = 110
        LabelNiveau1EHSTab.Text = "E"
        LabelNiveau1EHSTab.Visible = False
        '
        'TextBoxNiveau1TauHSTab
        '
        TextBoxNiveau1TauHSTab.Location = New System.Drawing.Point(199, 167)
        TextBoxNiveau1TauHSTab.Name = "TextBoxNiveau1TauHS" & Nom
        TextBoxNiveau1TauHSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1TauHSTab.TabIndex = 122
        TextBoxNiveau1TauHSTab.Visible = False
        ' These are the Level 1 Huet-Sayegh a2 and a1 boxes. They share y 167 with TauHS,
        ' mirroring the Level 2 second row at y 396.
        TextBoxNiveau1Coeffa2HSTab.Location = New System.Drawing.Point(366, 167)
        TextBoxNiveau1Coeffa2HSTab.Name = "TextBoxNiveau1Coeffa2HS" & Nom
        TextBoxNiveau1Coeffa2HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa2HSTab.TabIndex = 121
        TextBoxNiveau1Coeffa2HSTab.Visible = False
        ' a1 at 282 and a2 at 366 repeat the Level 2 second-row columns exactly. Only the y
        ' differs, by the same 229 pixels as the other rows.
        TextBoxNiveau1Coeffa1HSTab.Location = New System.Drawing.Point(282, 167)
        TextBoxNiveau1Coeffa1HSTab.Name = "TextBoxNiveau1Coeffa1HS" & Nom
        TextBoxNiveau1Coeffa1HSTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa1HSTab.TabIndex = 120
        TextBoxNiveau1Coeffa1HSTab.Visible = False
        '
        'LabelNiveau1Chiffre2HSTab
        '
        LabelNiveau1Chiffre2HSTab.AutoSize = True
        LabelNiveau1Chiffre2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre2HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 1 "2" is at x 351, one pixel right of its Level 2 twin. It is 6 pixels below
        ' its "a" at y 169.
        LabelNiveau1Chiffre2HSTab.Location = New System.Drawing.Point(351, 175)
        LabelNiveau1Chiffre2HSTab.Name = "LabelNiveau1Chiffre2HS" & Nom
        LabelNiveau1Chiffre2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre2HSTab.TabIndex = 119
        LabelNiveau1Chiffre2HSTab.Text = "2"
        LabelNiveau1Chiffre2HSTab.Visible = False
        '
        'LabelNiveau1LettreA2HSTab
        '
        LabelNiveau1LettreA2HSTab.AutoSize = True
        LabelNiveau1LettreA2HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA2HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreA2HSTab.Location = New System.Drawing.Point(340, 169)
        LabelNiveau1LettreA2HSTab.Name = "LabelNiveau1LettreA2HS" & Nom
        LabelNiveau1LettreA2HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA2HSTab.TabIndex = 118
        LabelNiveau1LettreA2HSTab.Text = "a"
        LabelNiveau1LettreA2HSTab.Visible = False
        '
        'LabelNiveau1Chiffre1HSTab
        '
        LabelNiveau1Chiffre1HSTab.AutoSize = True
        LabelNiveau1Chiffre1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre1HSTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "1" sits at (266, 174), 7 pixels below and 9 to the right of its "a" at (257, 167).
        LabelNiveau1Chiffre1HSTab.Location = New System.Drawing.Point(266, 174)
        LabelNiveau1Chiffre1HSTab.Name = "LabelNiveau1Chiffre1HS" & Nom
        LabelNiveau1Chiffre1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre1HSTab.TabIndex = 117
        LabelNiveau1Chiffre1HSTab.Text = "1"
        LabelNiveau1Chiffre1HSTab.Visible = False
        '
        'LabelNiveau1LettreA1HSTab
        '
        LabelNiveau1LettreA1HSTab.AutoSize = True
        LabelNiveau1LettreA1HSTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA1HSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This "a" is at x 257, while its Level 2 twin is at 255. The letter-to-digit spacing is
        ' therefore not the same in the two levels.
        LabelNiveau1LettreA1HSTab.Location = New System.Drawing.Point(257, 167)
        LabelNiveau1LettreA1HSTab.Name = "LabelNiveau1LettreA1HS" & Nom
        LabelNiveau1LettreA1HSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA1HSTab.TabIndex = 116
        LabelNiveau1LettreA1HSTab.Text = "a"
        LabelNiveau1LettreA1HSTab.Visible = False
        '
        'LabelNiveau1oHSTab
        '
        LabelNiveau1oHSTab.AutoSize = True
        ' The subscript sits 6 pixels below τ at y 164, as in Level 2. In this level, though, τ
        ' itself sits 3 pixels further right.
        LabelNiveau1oHSTab.Location = New System.Drawing.Point(178, 170)
        LabelNiveau1oHSTab.Name = "LabelNiveau1oHS" & Nom
        LabelNiveau1oHSTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1oHSTab.TabIndex = 115
        LabelNiveau1oHSTab.Text = "о"
        LabelNiveau1oHSTab.Visible = False
        '
        'LabelNiveau1TauHSTab
        '
        LabelNiveau1TauHSTab.AutoSize = True
        LabelNiveau1TauHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1TauHSTab.Location = New System.Drawing.Point(169, 164)
        LabelNiveau1TauHSTab.Name = "LabelNiveau1TauHS" & Nom
        LabelNiveau1TauHSTab.Size = New System.Drawing.Size(15, 18)
        LabelNiveau1TauHSTab.TabIndex = 114
        LabelNiveau1TauHSTab.Text = "τ"
        LabelNiveau1TauHSTab.Visible = False
        '
        'LabelNiveau1hHSTab
        '
        LabelNiveau1hHSTab.AutoSize = True
        LabelNiveau1hHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 1 h caption at x 434 is one pixel left of the Level 2 one at 435. Both sit 3
        ' pixels below their row's box top.
        LabelNiveau1hHSTab.Location = New System.Drawing.Point(434, 135)
        LabelNiveau1hHSTab.Name = "LabelNiveau1hHS" & Nom
        LabelNiveau1hHSTab.Size = New System.Drawing.Size(14, 15)
        LabelNiveau1hHSTab.TabIndex = 113
        LabelNiveau1hHSTab.Text = "h"
        LabelNiveau1hHSTab.Visible = False
        '
        'LabelNiveau1kHSTab
        '
        LabelNiveau1kHSTab.AutoSize = True
        LabelNiveau1kHSTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1kHSTab.Location = New System.Drawing.Point(348, 135)
        LabelNiveau1kHSTab.Name = "LabelNiveau1kHS" & Nom
        LabelNiveau1kHSTab.Size = New System.Drawing.Size(13, 15)
        LabelNiveau1kHSTab.TabIndex = 112
        LabelNiveau1kHSTab.Text = "k"
        LabelNiveau1kHSTab.Visible = False
        '
        'LabelNiveau1DeltaHSTab
        '
        LabelNiveau1DeltaHSTab.AutoSize = True
        LabelNiveau1DeltaHSTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1DeltaHSTab.Location = New System.Drawing.Point(260, 133)
        LabelNiveau1DeltaHSTab.Name = "LabelNiveau1DeltaHS" & Nom
        LabelNiveau1DeltaHSTab.Size = New System.Drawing.Size(17, 19)
        LabelNiveau1DeltaHSTab.TabIndex = 111
        LabelNiveau1DeltaHSTab.Text = "d"
        LabelNiveau1DeltaHSTab.Visible = False
        '
        'LabelNiveau1EoHSTab
        '
        LabelNiveau1EoHSTab.AutoSize = True
        ' The Level 1 Eo caption is at x 72, against 73 in Level 2. Its y 136 is four pixels below
        ' the box top at 132, the same offset as in Level 2.
        LabelNiveau1EoHSTab.Location = New System.Drawing.Point(72, 136)
        LabelNiveau1EoHSTab.Name = "LabelNiveau1EoHS" & Nom
        LabelNiveau1EoHSTab.Size = New System.Drawing.Size(23, 13)
        LabelNiveau1EoHSTab.TabIndex = 108
        LabelNiveau1EoHSTab.Text = "E о"
        LabelNiveau1EoHSTab.Visible = False
        '
        'TextBoxNiveau2Coeffa2Tab
        '
        TextBoxNiveau2Coeffa2Tab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The Level 2 Witczak row at y 294 holds Delta, Alpha, Beta, Gamma, a1 and a2 at x 69,
        ' 158, 246, 334, 417 and 511. Each box sits 2 pixels left of its Level 1 twin in the y 71
        ' row.
        TextBoxNiveau2Coeffa2Tab.Location = New System.Drawing.Point(511, 294)
        TextBoxNiveau2Coeffa2Tab.Name = "TextBoxNiveau2Coeffa2" & Nom
        ' Every Level 2 Witczak box sets ReadOnly here, the same as the Level 2 Huet-Sayegh boxes.
        TextBoxNiveau2Coeffa2Tab.ReadOnly = True
        TextBoxNiveau2Coeffa2Tab.Size = New System.Drawing.Size(54, 20)
        ' The Level 2 Witczak indices run from Delta at 101 up to a2 at 106, matching their
        ' left-to-right order. The Huet-Sayegh sets, by contrast, run in reverse.
        TextBoxNiveau2Coeffa2Tab.TabIndex = 106
        TextBoxNiveau2Coeffa2Tab.Visible = False
        '
        'TextBoxNiveau1Coeffa2Tab
        '
        TextBoxNiveau1Coeffa2Tab.Location = New System.Drawing.Point(513, 71)
        ' Level 1 Witczak row at y 71: Delta 71, Alpha 160, Beta 248, Gamma 337, a1 419, a2 513.
        ' These boxes stay editable.
        TextBoxNiveau1Coeffa2Tab.Name = "TextBoxNiveau1Coeffa2" & Nom
        TextBoxNiveau1Coeffa2Tab.Size = New System.Drawing.Size(54, 20)
        ' The Level 1 Witczak indices run from Delta at 85 to a2 at 90, also left to right. They
        ' are the first value boxes focus reaches in this group, right after the Level 1 radio
        ' buttons at 3 and 4.
        TextBoxNiveau1Coeffa2Tab.TabIndex = 90
        TextBoxNiveau1Coeffa2Tab.Visible = False
        '
        'TextBoxNiveau2Coeffa1Tab
        '
        TextBoxNiveau2Coeffa1Tab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2Coeffa1Tab.Location = New System.Drawing.Point(417, 294)
        TextBoxNiveau2Coeffa1Tab.Name = "TextBoxNiveau2Coeffa1" & Nom
        TextBoxNiveau2Coeffa1Tab.ReadOnly = True
        TextBoxNiveau2Coeffa1Tab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2Coeffa1Tab.TabIndex = 105
        TextBoxNiveau2Coeffa1Tab.Visible = False
        '
        'TextBoxNiveau1Coeffa1Tab
        '
        TextBoxNiveau1Coeffa1Tab.Location = New System.Drawing.Point(419, 71)
        TextBoxNiveau1Coeffa1Tab.Name = "TextBoxNiveau1Coeffa1" & Nom
        TextBoxNiveau1Coeffa1Tab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1Coeffa1Tab.TabIndex = 89
        TextBoxNiveau1Coeffa1Tab.Visible = False
        '
        'TextBoxNiveau2GammaTab
        '
        TextBoxNiveau2GammaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' Gamma at x 334 leaves room for its Symbol-font caption at 312, which is 19 pixels wide
        ' and ends at 331.
        TextBoxNiveau2GammaTab.Location = New System.Drawing.Point(334, 294)
        TextBoxNiveau2GammaTab.Name = "TextBoxNiveau2Gamma" & Nom
        TextBoxNiveau2GammaTab.ReadOnly = True
        TextBoxNiveau2GammaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2GammaTab.TabIndex = 104
        TextBoxNiveau2GammaTab.Visible = False
        '
        'TextBoxNiveau2BetaTab
        '
        TextBoxNiveau2BetaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau2BetaTab.Location = New System.Drawing.Point(246, 294)
        TextBoxNiveau2BetaTab.Name = "TextBoxNiveau2Beta" & Nom
        TextBoxNiveau2BetaTab.ReadOnly = True
        TextBoxNiveau2BetaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2BetaTab.TabIndex = 103
        TextBoxNiveau2BetaTab.Visible = False
        '
        'TextBoxNiveau1GammaTab
        '
        TextBoxNiveau1GammaTab.Location = New System.Drawing.Point(337, 71)
        TextBoxNiveau1GammaTab.Name = "TextBoxNiveau1Gamma" & Nom
        TextBoxNiveau1GammaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1GammaTab.TabIndex = 88
        TextBoxNiveau1GammaTab.Visible = False
        '
        'TextBoxNiveau2AlphaTab
        '
        TextBoxNiveau2AlphaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The alpha caption at 134 is 23 pixels wide and ends at 157, one pixel before this box at
        ' 158.
        TextBoxNiveau2AlphaTab.Location = New System.Drawing.Point(158, 294)
        TextBoxNiveau2AlphaTab.Name = "TextBoxNiveau2Alpha" & Nom
        TextBoxNiveau2AlphaTab.ReadOnly = True
        TextBoxNiveau2AlphaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2AlphaTab.TabIndex = 102
        TextBoxNiveau2AlphaTab.Visible = False
        '
        'TextBoxNiveau1BetaTab
        '
        TextBoxNiveau1BetaTab.Location = New System.Drawing.Point(248, 71)
        TextBoxNiveau1BetaTab.Name = "TextBoxNiveau1Beta" & Nom
        TextBoxNiveau1BetaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1BetaTab.TabIndex = 87
        TextBoxNiveau1BetaTab.Visible = False
        '
        'TextBoxNiveau2DeltaTab
        '
        TextBoxNiveau2DeltaTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The delta caption at 45 ends at 45 + 21 = 66, three pixels before this box at 69.
        TextBoxNiveau2DeltaTab.Location = New System.Drawing.Point(69, 294)
        TextBoxNiveau2DeltaTab.Name = "TextBoxNiveau2Delta" & Nom
        TextBoxNiveau2DeltaTab.ReadOnly = True
        TextBoxNiveau2DeltaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau2DeltaTab.TabIndex = 101
        TextBoxNiveau2DeltaTab.Visible = False
        '
        'TextBoxNiveau1AlphaTab
        '
        TextBoxNiveau1AlphaTab.Location = New System.Drawing.Point(160, 71)
        TextBoxNiveau1AlphaTab.Name = "TextBoxNiveau1Alpha" & Nom
        TextBoxNiveau1AlphaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1AlphaTab.TabIndex = 86
        TextBoxNiveau1AlphaTab.Visible = False
        '
        'LabelNiveau2Chiffre2Tab
        '
        LabelNiveau2Chiffre2Tab.AutoSize = True
        LabelNiveau2Chiffre2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre2Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Like the Huet-Sayegh subscripts, this "2" sits 6 pixels below its "a" (y 298 vs 304) in
        ' a smaller font.
        LabelNiveau2Chiffre2Tab.Location = New System.Drawing.Point(495, 304)
        LabelNiveau2Chiffre2Tab.Name = "LabelNiveau2Chiffre2" & Nom
        LabelNiveau2Chiffre2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre2Tab.TabIndex = 100
        LabelNiveau2Chiffre2Tab.Text = "2"
        LabelNiveau2Chiffre2Tab.Visible = False
        '
        'TextBoxNiveau1DeltaTab
        '
        TextBoxNiveau1DeltaTab.Location = New System.Drawing.Point(71, 71)
        TextBoxNiveau1DeltaTab.Name = "TextBoxNiveau1Delta" & Nom
        TextBoxNiveau1DeltaTab.Size = New System.Drawing.Size(54, 20)
        TextBoxNiveau1DeltaTab.TabIndex = 85
        TextBoxNiveau1DeltaTab.Visible = False
        '
        'LabelNiveau2LettreA2Tab
        '
        LabelNiveau2LettreA2Tab.AutoSize = True
        LabelNiveau2LettreA2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreA2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "a" spans 484 to 497 and its "2" starts at 495, so they overlap by 2 pixels. The a2
        ' box follows at 511.
        LabelNiveau2LettreA2Tab.Location = New System.Drawing.Point(484, 298)
        LabelNiveau2LettreA2Tab.Name = "LabelNiveau2LettreA2" & Nom
        LabelNiveau2LettreA2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreA2Tab.TabIndex = 99
        LabelNiveau2LettreA2Tab.Text = "a"
        LabelNiveau2LettreA2Tab.Visible = False
        '
        'LabelNiveau1Chiffre2Tab
        '
        LabelNiveau1Chiffre2Tab.AutoSize = True
        LabelNiveau1Chiffre2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre2Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 1 "2" at (498, 81) is 13 pixels right of its "a" at 485 and 6 pixels below its
        ' y 75. In Level 2 the horizontal step is 11 (484 to 495).
        LabelNiveau1Chiffre2Tab.Location = New System.Drawing.Point(498, 81)
        LabelNiveau1Chiffre2Tab.Name = "LabelNiveau1Chiffre2" & Nom
        LabelNiveau1Chiffre2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1Chiffre2Tab.TabIndex = 84
        LabelNiveau1Chiffre2Tab.Text = "2"
        LabelNiveau1Chiffre2Tab.Visible = False
        '
        'LabelNiveau2Chiffre1Tab
        '
        LabelNiveau2Chiffre1Tab.AutoSize = True
        LabelNiveau2Chiffre1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2Chiffre1Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau2Chiffre1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 2 "1" at (402, 305) is 10 pixels right of and 7 pixels below its "a" at (392,
        ' 298). The a1 box follows at 417.
        LabelNiveau2Chiffre1Tab.Location = New System.Drawing.Point(402, 305)
        LabelNiveau2Chiffre1Tab.Name = "LabelNiveau2Chiffre1" & Nom
        LabelNiveau2Chiffre1Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2Chiffre1Tab.TabIndex = 98
        LabelNiveau2Chiffre1Tab.Text = "1"
        LabelNiveau2Chiffre1Tab.Visible = False
        '
        'LabelNiveau1LettreA2Tab
        '
        LabelNiveau1LettreA2Tab.AutoSize = True
        LabelNiveau1LettreA2Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreA2Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreA2Tab.Location = New System.Drawing.Point(485, 75)
        LabelNiveau1LettreA2Tab.Name = "LabelNiveau1LettreA2" & Nom
        LabelNiveau1LettreA2Tab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreA2Tab.TabIndex = 83
        LabelNiveau1LettreA2Tab.Text = "a"
        LabelNiveau1LettreA2Tab.Visible = False
        '
        'LabelNiveau2LettreATab
        '
        LabelNiveau2LettreATab.AutoSize = True
        LabelNiveau2LettreATab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2LettreATab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2LettreATab.Location = New System.Drawing.Point(392, 298)
        LabelNiveau2LettreATab.Name = "LabelNiveau2LettreA" & Nom
        LabelNiveau2LettreATab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau2LettreATab.TabIndex = 97
        LabelNiveau2LettreATab.Text = "a"
        LabelNiveau2LettreATab.Visible = False
        '
        'LabelNiveau1Chiffre1Tab
        '
        LabelNiveau1Chiffre1Tab.AutoSize = True
        LabelNiveau1Chiffre1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1Chiffre1Tab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1Chiffre1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Level 1 "1" at (405, 82) is 11 pixels right of and 7 pixels below its "a" at (394,
        ' 75). The a1 box follows at 419.
        LabelNiveau1Chiffre1Tab.Location = New System.Drawing.Point(405, 82)
        LabelNiveau1Chiffre1Tab.Name = "LabelNiveau1Chiffre1" & Nom
        LabelNiveau1Chiffre1Tab.Size = New System.Drawing.Size(13, 13)
        ' The Level 1 Witczak captions use low indices, 5 to 11. In the group's ordering they fall
        ' between the radio buttons (3 and 4) and the value boxes (85 and up), but as labels they
        ' are never focus stops.
        LabelNiveau1Chiffre1Tab.TabIndex = 11
        LabelNiveau1Chiffre1Tab.Text = "1"
        LabelNiveau1Chiffre1Tab.Visible = False
        '
        'LabelNiveau2GammaTab
        '
        LabelNiveau2GammaTab.AutoSize = True
        ' GdiCharSet 2 is the symbol character set. With the Symbol font it draws "g:" as gamma
        ' followed by a colon. The Greek captions for the Witczak coefficients all use this
        ' pairing.
        LabelNiveau2GammaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        ' The gamma caption at 312 ends at 331 with its 19-pixel width, 3 pixels before the Gamma
        ' box at 334.
        LabelNiveau2GammaTab.Location = New System.Drawing.Point(312, 295)
        LabelNiveau2GammaTab.Name = "LabelNiveau2Gamma" & Nom
        LabelNiveau2GammaTab.Size = New System.Drawing.Size(19, 19)
        LabelNiveau2GammaTab.TabIndex = 96
        LabelNiveau2GammaTab.Text = "g:"
        LabelNiveau2GammaTab.Visible = False
        '
        'LabelNiveau1LettreATab
        '
        LabelNiveau1LettreATab.AutoSize = True
        LabelNiveau1LettreATab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1LettreATab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1LettreATab.Location = New System.Drawing.Point(394, 75)
        LabelNiveau1LettreATab.Name = "LabelNiveau1LettreA" & Nom
        LabelNiveau1LettreATab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1LettreATab.TabIndex = 10
        LabelNiveau1LettreATab.Text = "a"
        LabelNiveau1LettreATab.Visible = False
        '
        'LabelNiveau2BetaTab
        '
        LabelNiveau2BetaTab.AutoSize = True
        ' The beta caption at 224 ends at 245, one pixel before the Beta box at 246. Level 1 uses
        ' the same x 224 for its caption, although its box sits at 248.
        LabelNiveau2BetaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau2BetaTab.Location = New System.Drawing.Point(224, 295)
        LabelNiveau2BetaTab.Name = "LabelNiveau2Beta" & Nom
        LabelNiveau2BetaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau2BetaTab.TabIndex = 95
        LabelNiveau2BetaTab.Text = "b:"
        LabelNiveau2BetaTab.Visible = False
        '
        'LabelNiveau1GammaTab
        '
        LabelNiveau1GammaTab.AutoSize = True
        LabelNiveau1GammaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        ' The Level 1 gamma caption at 313 ends at 332, leaving 5 pixels before its box at 337.
        LabelNiveau1GammaTab.Location = New System.Drawing.Point(313, 72)
        LabelNiveau1GammaTab.Name = "LabelNiveau1Gamma" & Nom
        LabelNiveau1GammaTab.Size = New System.Drawing.Size(19, 19)
        LabelNiveau1GammaTab.TabIndex = 8
        LabelNiveau1GammaTab.Text = "g:"
        LabelNiveau1GammaTab.Visible = False
        '
        'LabelNiveau2AlphaTab
        '
        LabelNiveau2AlphaTab.AutoSize = True
        LabelNiveau2AlphaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau2AlphaTab.Location = New System.Drawing.Point(134, 295)
        LabelNiveau2AlphaTab.Name = "LabelNiveau2Alpha" & Nom
        LabelNiveau2AlphaTab.Size = New System.Drawing.Size(23, 19)
        LabelNiveau2AlphaTab.TabIndex = 94
        LabelNiveau2AlphaTab.Text = "a:"
        LabelNiveau2AlphaTab.Visible = False
        '
        'LabelNiveau1BetaTab
        '
        LabelNiveau1BetaTab.AutoSize = True
        LabelNiveau1BetaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1BetaTab.Location = New System.Drawing.Point(224, 72)
        LabelNiveau1BetaTab.Name = "LabelNiveau1Beta" & Nom
        LabelNiveau1BetaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau1BetaTab.TabIndex = 7
        LabelNiveau1BetaTab.Text = "b:"
        LabelNiveau1BetaTab.Visible = False
        '
        'LabelNiveau2DeltaTab
        '
        LabelNiveau2DeltaTab.AutoSize = True
        LabelNiveau2DeltaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau2DeltaTab.Location = New System.Drawing.Point(45, 295)
        LabelNiveau2DeltaTab.Name = "LabelNiveau2Delta" & Nom
        LabelNiveau2DeltaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau2DeltaTab.TabIndex = 93
        LabelNiveau2DeltaTab.Text = "d:"
        LabelNiveau2DeltaTab.Visible = False
        '
        'LabelNiveau1AlphaTab
        '
        LabelNiveau1AlphaTab.AutoSize = True
        LabelNiveau1AlphaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1AlphaTab.Location = New System.Drawing.Point(134, 72)
        LabelNiveau1AlphaTab.Name = "LabelNiveau1Alpha" & Nom
        LabelNiveau1AlphaTab.Size = New System.Drawing.Size(23, 19)
        LabelNiveau1AlphaTab.TabIndex = 6
        LabelNiveau1AlphaTab.Text = "a:"
        LabelNiveau1AlphaTab.Visible = False
        '
        'RadioButtonNiveau2HSTab
        '
        RadioButtonNiveau2HSTab.AutoSize = True
        ' The Level 2 Huet-Sayegh option sits at y 332, above its two value rows at 361 and 396.
        ' The Witczak option at y 266 sits above its row at 294.
        RadioButtonNiveau2HSTab.Location = New System.Drawing.Point(22, 332)
        RadioButtonNiveau2HSTab.Name = "RadioButtonNiveau2HS" & Nom
        RadioButtonNiveau2HSTab.Size = New System.Drawing.Size(301, 17)
        RadioButtonNiveau2HSTab.TabIndex = 92
        ' None of the four options sets Checked here, so each keeps whatever checked state the
        ' caller gave it.
        RadioButtonNiveau2HSTab.TabStop = True
        If General.French Then
            ' The Level 1 and Level 2 options have identical captions in each language, so only
            ' their position in the group tells them apart on screen.
            RadioButtonNiveau2HSTab.Text = "Coefficients du module complexe: Modèle de Huet-Sayegh"
        ElseIf General.English
            RadioButtonNiveau2HSTab.Text = "Coefficients of the complex module: Huet-Sayegh model"
        End If
        ' UseVisualStyleBackColor lets the current visual style paint the background when visual
        ' styles are enabled.
        RadioButtonNiveau2HSTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2HSTab.Visible = False
        '
        'LabelNiveau1DeltaTab
        '
        LabelNiveau1DeltaTab.AutoSize = True
        LabelNiveau1DeltaTab.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        LabelNiveau1DeltaTab.Location = New System.Drawing.Point(49, 72)
        LabelNiveau1DeltaTab.Name = "LabelNiveau1Delta" & Nom
        LabelNiveau1DeltaTab.Size = New System.Drawing.Size(21, 19)
        LabelNiveau1DeltaTab.TabIndex = 5
        LabelNiveau1DeltaTab.Text = "d:"
        LabelNiveau1DeltaTab.Visible = False
        '
        'RadioButtonNiveau2WitTab
        '
        RadioButtonNiveau2WitTab.AutoSize = True
        ' The Level 2 Witczak option is at x 22, one pixel left of its Level 1 twin at 23. The
        ' Huet-Sayegh options use 22 for Level 2 and 20 for Level 1.
        RadioButtonNiveau2WitTab.Location = New System.Drawing.Point(22, 266)
        RadioButtonNiveau2WitTab.Name = "RadioButtonNiveau2Wit" & Nom
        RadioButtonNiveau2WitTab.Size = New System.Drawing.Size(284, 17)
        RadioButtonNiveau2WitTab.TabIndex = 91
        RadioButtonNiveau2WitTab.TabStop = True
        If General.French Then
            RadioButtonNiveau2WitTab.Text = "Coefficients du module dynamique: Modèle de Witczak"
        ElseIf General.English
            RadioButtonNiveau2WitTab.Text = "Coefficients of the dynamic module: Witczak model"
        End If
        RadioButtonNiveau2WitTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2WitTab.Visible = False
        '
        'RadioButtonNiveau1HSTab
        '
        RadioButtonNiveau1HSTab.AutoSize = True
        ' The Level 1 Huet-Sayegh option at y 106 heads the rows at 132 and 167. The Level 1
        ' Witczak option at y 46 heads the row at 71.
        RadioButtonNiveau1HSTab.Location = New System.Drawing.Point(20, 106)
        RadioButtonNiveau1HSTab.Name = "RadioButtonNiveau1HS" & Nom
        RadioButtonNiveau1HSTab.Size = New System.Drawing.Size(301, 17)
        ' Indices 3 and 4 for the Level 1 options, against 91 and 92 for Level 2, put the Level 1
        ' choices right after the three level check boxes in focus order.
        RadioButtonNiveau1HSTab.TabIndex = 4
        RadioButtonNiveau1HSTab.TabStop = True
        If General.French Then
            RadioButtonNiveau1HSTab.Text = "Coefficients du module complexe: Modèle de Huet-Sayegh"
        ElseIf General.English
            RadioButtonNiveau1HSTab.Text = "Coefficients of the complex module: Huet-Sayegh model"
        End If
        RadioButtonNiveau1HSTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1HSTab.Visible = False
        '
        'RadioButtonNiveau1WitTab
        '
        RadioButtonNiveau1WitTab.AutoSize = True
        ' At y 46 the Witczak option sits 26 pixels below the Level 1 check box at y 20, which
        ' makes it the first control of the Level 1 band.
        RadioButtonNiveau1WitTab.Location = New System.Drawing.Point(23, 46)
        RadioButtonNiveau1WitTab.Name = "RadioButtonNiveau1Wit" & Nom
        RadioButtonNiveau1WitTab.Size = New System.Drawing.Size(284, 17)
        RadioButtonNiveau1WitTab.TabIndex = 3
        RadioButtonNiveau1WitTab.TabStop = True
        If General.French Then
            RadioButtonNiveau1WitTab.Text = "Coefficients du module dynamique: Modèle de Witczak"
        ElseIf General.English
            RadioButtonNiveau1WitTab.Text = "Coefficients of the dynamic module: Witczak model"
        End If
        RadioButtonNiveau1WitTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1WitTab.Visible = False
        '
        'CheckBoxNiveau3Tab
        '
        CheckBoxNiveau3Tab.UseVisualStyleBackColor = True
        CheckBoxNiveau3Tab.AutoSize = True
        ' The Level 3 check box at y 423 opens the last band. Only the formula labels at y 454
        ' belong to it.
        CheckBoxNiveau3Tab.Location = New System.Drawing.Point(5, 423)
        CheckBoxNiveau3Tab.Name = "CheckBoxNiveau3" & Nom
        CheckBoxNiveau3Tab.Size = New System.Drawing.Size(611, 17)
        CheckBoxNiveau3Tab.TabIndex = 2
        If General.French Then
            ' The trailing underscores draw a rule to the right of the caption. With AutoSize the
            ' check box width follows the string, so the French and English strings are padded to
            ' end near the same width, about 610 pixels inside the 650-pixel group.
            CheckBoxNiveau3Tab.Text = "Niveau 3: Relation par défault_______________________________________________________________________________"
        ElseIf General.English
            CheckBoxNiveau3Tab.Text = "Level 3: Default correlation _________________________________________________________________________________"
        End If
        CheckBoxNiveau3Tab.UseVisualStyleBackColor = True
        '
        'CheckBoxNiveau2Tab
        '
        CheckBoxNiveau2Tab.AutoSize = True
        ' At y 199, this check box divides the Level 1 band (y 20–187) from the Level 2 band.
        CheckBoxNiveau2Tab.Location = New System.Drawing.Point(5, 199)
        CheckBoxNiveau2Tab.Name = "CheckBoxNiveau2" & Nom
        CheckBoxNiveau2Tab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2Tab.TabIndex = 1
        If General.French Then
            CheckBoxNiveau2Tab.Text = "Niveau 2: Sélection par défault des propriétés mécaniques ________________________________________________________"
        ElseIf General.English
            CheckBoxNiveau2Tab.Text = "Level 2: Selection of mechanical properties by default  ____________________________________________________________"
        End If
        CheckBoxNiveau2Tab.UseVisualStyleBackColor = True
        '
        'CheckBoxNiveau1Tab
        '
        CheckBoxNiveau1Tab.AutoSize = True
        ' At x 5, the three level check boxes start further left than any other control in this
        ' group, so their captions begin left of everything in the bands below them.
        CheckBoxNiveau1Tab.Location = New System.Drawing.Point(5, 20)
        CheckBoxNiveau1Tab.Name = "CheckBoxNiveau1" & Nom
        CheckBoxNiveau1Tab.Size = New System.Drawing.Size(609, 17)
        ' The level check boxes take TabIndex 0, 1 and 2, the lowest in the group. So keyboard
        ' focus visits the three of them before any option or value box.
        CheckBoxNiveau1Tab.TabIndex = 0
        If General.French Then
            CheckBoxNiveau1Tab.Text = "Niveau 1 : Mesure en laboratoire des propriétés mécaniques  ______________________________________________________"
        ElseIf General.English
            CheckBoxNiveau1Tab.Text = "Level 1: Laboratory measurement of mechanical properties   _______________________________________________________"
        End If
        CheckBoxNiveau1Tab.UseVisualStyleBackColor = True
        '
        'GroupBoxCommentaireTab
        '
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        ' At y 612, this box starts 5 pixels below the mechanical-properties box, which ends at
        ' 107 + 500 = 607.
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" & Nom
        ' At 64 pixels tall, the group ends at 612 + 64 = 676. That is room for the material line
        ' at y 16 and the warning at y 38 inside it.
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        GroupBoxCommentaireTab.TabIndex = 6
        GroupBoxCommentaireTab.TabStop = False
        ' The word is the same in French and English, so this caption is not branched on the
        ' language flags.
        GroupBoxCommentaireTab.Text = "Information"
        '
        'LabelInfoMateriauFixeTab
        '
        LabelInfoMateriauFixeTab.AutoSize = True
        ' Both information labels set BackColor to the same Control colour used by the subscript
        ' labels above.
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This label spans x 0–108, and the material label starts at x 107, so the fixed caption
        ' and the material text read as one line. Both start hidden.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(0, 16)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" & Nom
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        LabelInfoMateriauFixeTab.TabIndex = 173
        If General.French Then
            ' This label holds only the fixed lead-in. The label beside it at x 107 starts with a
            ' general phrase, and this method writes no material name into it.
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        ElseIf General.English
            LabelInfoMateriauFixeTab.Text = "Selected material:"
        End If
        LabelInfoMateriauFixeTab.Visible = False
        '
        'LabelInfoMateriauTab
        '
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelInfoMateriauTab.Location = New System.Drawing.Point(107, 16)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" & Nom
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 172
        If General.French Then
            ' Like the lead-in, the starting text is a general heading in either language. Nothing
            ' in this method replaces it with details of an actual material.
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        ElseIf General.English
            LabelInfoMateriauTab.Text = "Material information"
        End If
        LabelInfoMateriauTab.Visible = False
        '
        'LabelWarningNumericTab
        '
        LabelWarningNumericTab.AutoSize = True
        ' The colour is 192, 0, 0, a dark red that sets the numeric-input warning apart from the
        ' other captions.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' At y 38 the warning sits below the material line at y 16, which is 13 pixels tall and so
        ' ends at 29, leaving a 9-pixel gap.
        LabelWarningNumericTab.Location = New System.Drawing.Point(147, 38)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" & Nom
        ' x 147 plus the given 354 would end at 501. With AutoSize the real end follows the
        ' caption, and the French text is longer than the English one.
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If General.French Then
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        ElseIf General.English Then
            LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
        End If
        ' The warning starts hidden, so a freshly built tab shows no error until something makes
        ' it visible.
        LabelWarningNumericTab.Visible = False
        ' The groups hidden at the start are shown only now, after every child has its position,
        ' name and caption.
        GroupBoxCommentaireTab.Visible = True
        ' Showing a group shows only those children whose own Visible is True. After this line the
        ' mechanical group displays none of the controls hidden above, only the three level check
        ' boxes if the caller left them visible.
        GroupBoxProprieteMecaniqueEnrobeTab.Visible = True
        ' The properties group is shown last, although its children received their names and
        ' captions well before the rest of the tab.
        GroupBoxPropriétéTab.Visible = True
    End Sub

End Class
