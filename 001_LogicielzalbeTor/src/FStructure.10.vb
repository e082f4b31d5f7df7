' Builds the soil-property page of a FStructure tab from controls the caller has already created,
' placing them in three stacked group boxes on the given TabPage. CreerTabSol adds the group boxes
' to the tab and nests every label, text box, combo box, radio button and check box inside them.
' It then sets each control's position, size, tab order, caption and a name that ends with the
' tab's name. Captions follow whichever of FHome.ChangeToFrancais or FHome.ChangeToAnglais is
' checked when the method runs, with French tested first. The only inner controls it does not hide
' are the soil class selector, its label and the three level check boxes, and these show once the
' three group boxes are made visible at the end.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Configures the caller's own control instances: the parameters are reference types passed
    ''' ByVal, so every property set here changes the objects the caller holds. Each argument must
    ''' be an existing control, because a Nothing argument raises NullReferenceException once its
    ''' properties are assigned. The method returns nothing. Its effect is that the tab gets three
    ''' group boxes holding the soil inputs, laid out on a fixed pixel grid, with names that are
    ''' unique per tab as long as tab names differ.
    ''' </summary>
    Private Sub CreerTabSol(ByVal Tab As TabPage, ByVal GroupBoxCommentaireTab As GroupBox, ByVal GroupBoxProprieteMecaniqueSolTab As GroupBox, ByVal GroupBoxPropriétéSolTab As GroupBox, ByVal ComboBoxSolTab As ComboBox, ByVal LabelTypeSolTab As Label, ByVal LabelNiveau2SolGeorgeTab As Label, ByVal ComboBoxNiveau2SolGeorgeTab As ComboBox, ByVal LabelNiveau1SolTerrainDonneeTab As Label, ByVal ComboBoxNiveau1SolTerrainDonneeTab As ComboBox, ByVal LabelNiveau1SolLabTab As Label, ByVal ComboBoxNiveau1SolLabTab As ComboBox, ByVal ButtonNiveau2SolbSotoTab As Button, ByVal LabelNiveau2SolbSotoTab As Label, ByVal TextBoxNiveau2SolModuleSotoTab As TextBox, ByVal TextBoxNiveau2SolSatSotoTab As TextBox, ByVal LabelNiveau2SolSatSotoTab As Label, ByVal TextBoxNiveau2SolFineSotoTab As TextBox, ByVal LabelNiveau2SolFineSotoTab As Label, ByVal LabelNiveau2SolModuleSotoTab As Label, ByVal RadioButtonNiveau2SotoSolTab As RadioButton, ByVal TextBoxNiveau2SolRhodGeorgeTab As TextBox, ByVal TextBoxNiveau2SolRhodmaxGeorgeTab As TextBox, ByVal TextBoxNiveau2SolCuGeorgeTab As TextBox, ByVal TextBoxNiveau2SolFineGeorgeTab As TextBox, ByVal TextBoxNiveau2SolWGeorgeTab As TextBox, ByVal TextBoxNiveau2SolWoptGeorgeTab As TextBox, ByVal TextBoxNiveau2SolILGeorgeTab As TextBox, ByVal LabelNiveau2SolWGeorgeTab As Label, ByVal LabelNiveau2SolRhodGeorgeTab As Label, ByVal LabelNiveau2SolRhodmaxGeorgeTab As Label, ByVal LabelNiveau2SolWoptGeorgeTab As Label, ByVal LabelNiveau2SolILGeorgeTab As Label, ByVal LabelNiveau2SolFineGeorgeTab As Label, ByVal LabelNiveau2SolCuGeorgeTab As Label, ByVal TextBoxNiveau2SolCBRTab As TextBox, ByVal LabelNiveau2SolCBRTab As Label, ByVal RadioButtonNiveau2CBRSolTab As RadioButton, ByVal RadioButtonNiveau2GeorgeSolTab As RadioButton, ByVal LabelNiveau1SolK22LabTab As Label, ByVal LabelNiveau1SolK11LabTab As Label, ByVal TextBoxNiveau1SolTerrainTab As TextBox, ByVal LabelNiveau1SolTerrainTab As Label, ByVal RadioButtonNiveau1TerrainSolTab As RadioButton, ByVal RadioButtonNiveau1LabSolTab As RadioButton, ByVal TextBoxNiveau1SolK2LabTab As TextBox, ByVal LabelNiveau1SolK2LabTab As Label, ByVal TextBoxNiveau1SolK1LabTab As TextBox, ByVal LabelNiveau1SolK1LabTab As Label, ByVal NumericUpDownNiveau3SolModuleTab As NumericUpDown, ByVal LabelNiveau3SolModuleTab As Label, ByVal CheckBoxNiveau3SolTab As CheckBox, ByVal CheckBoxNiveau2SolTab As CheckBox, ByVal CheckBoxNiveau1SolTab As CheckBox, ByVal LabelInfoMateriauFixeTab As Label, ByVal LabelInfoMateriauTab As Label, ByVal LabelWarningNumericTab As Label, ByVal LabelNiveau2SolParametreBSotoTab As Label, ByVal TextBoNiveau2SolParametreBSotoTab As TextBox, ByVal TextBoxNiveau1SolK3LabTab As TextBox, ByVal LabelNiveau1SolK3LabTab As Label, ByVal LabelNiveau1SolK33LabTab As Label)
        ' The tab's name is read once and added to the end of every control name below. For a tab
        ' named "TabSol2", the class combo becomes "ComboBoxSolTabSol2". Renaming the tab later
        ' does not rename controls already built.
        Dim NameTab = Tab.Name

        ' The three group boxes are added to the tab first and filled afterwards. Each container
        ' is attached before its children are added, so a child is part of the tab as soon as it
        ' enters its group box.
        Tab.Controls.Add(GroupBoxCommentaireTab)
        Tab.Controls.Add(GroupBoxProprieteMecaniqueSolTab)
        ' The group boxes do not overlap, so the order in which they are added does not change
        ' what is drawn on top.
        Tab.Controls.Add(GroupBoxPropriétéSolTab)


        '
        'GroupBoxPropriétéSol
        '
        GroupBoxPropriétéSolTab.Controls.Add(ComboBoxSolTab)
        ' The soil class group holds only the class combo box and its caption label. Neither of
        ' these is hidden below, so both show as soon as the group box becomes visible.
        GroupBoxPropriétéSolTab.Controls.Add(LabelTypeSolTab)
        ' The three group boxes stack vertically in the tab. This one spans y 23 to 90 (23 + 67),
        ' the mechanical group spans 107 to 606, and the comment group spans 612 to 676. Changing
        ' a height here means shifting the groups below it.
        GroupBoxPropriétéSolTab.Location = New System.Drawing.Point(12, 23)
        ' The suffix keeps names distinct when several soil tabs are built with this method. Each
        ' tab passes different control instances, and each tab's name supplies a different suffix.
        GroupBoxPropriétéSolTab.Name = "GroupBoxPropriétéSol" & NameTab
        GroupBoxPropriétéSolTab.Size = New System.Drawing.Size(650, 67)
        GroupBoxPropriétéSolTab.TabIndex = 0
        ' TabStop False keeps the group box itself out of the keyboard tab cycle. Its children
        ' still take part through their own TabIndex values.
        GroupBoxPropriétéSolTab.TabStop = False
        ' The caption is chosen by testing French before English. If both options are checked
        ' French wins, and if neither is checked the Text keeps whatever value the control already
        ' had. The choice is made only here, so later changing the language option does not
        ' relabel this tab's controls.
        If FHome.ChangeToFrancais.Checked Then
            GroupBoxPropriétéSolTab.Text = "Classe du sol"
        ElseIf FHome.ChangeToAnglais.Checked Then
            GroupBoxPropriétéSolTab.Text = "Soil class"
        End If
        ' The group is hidden while it is being filled and is shown again at the end of the
        ' method. If the tab is already on screen, the group therefore never appears with partial
        ' content.
        GroupBoxPropriétéSolTab.Visible = False
        '
        'ComboBoxSol
        '
        ComboBoxSolTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' DropDownList lets the user pick only from existing items; no free text can be typed. No
        ' items are added here, so the list stays empty until other code fills it.
        ComboBoxSolTab.FormattingEnabled = True
        ' The label to its left starts at x 85 and is 105 wide, so it ends at 190. The combo box
        ' starts at 193, leaving a 3-pixel gap.
        ComboBoxSolTab.Location = New System.Drawing.Point(193, 27)
        ComboBoxSolTab.Name = "ComboBoxSol" & NameTab
        ComboBoxSolTab.Size = New System.Drawing.Size(280, 21)
        ' The combo box has TabIndex 5 and the label 4. Labels cannot take focus, so keyboard
        ' focus goes straight to the combo box.
        ComboBoxSolTab.TabIndex = 5
        '
        'LabelTypeSol
        '
        LabelTypeSolTab.AutoSize = True
        ' AutoSize True means the label sizes itself to its text, so the Size set two lines below
        ' is overridden once the caption is applied. The same holds for every AutoSize label in
        ' this method.
        LabelTypeSolTab.Location = New System.Drawing.Point(85, 31)
        LabelTypeSolTab.Name = "LabelTypeSol" & NameTab
        LabelTypeSolTab.Size = New System.Drawing.Size(105, 13)
        LabelTypeSolTab.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            LabelTypeSolTab.Text = "Classification du sol :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelTypeSolTab.Text = "Soil classification :"
        End If
        '
        'GroupBoxProprieteMecaniqueSol
        '
        GroupBoxProprieteMecaniqueSolTab.Visible = False
        ' All fifty-three mechanical-property controls share this one group box as parent. Because
        ' of this, the five radio buttons among them (two for level 1, three for level 2) form a
        ' single mutually exclusive set: checking one automatically unchecks the other four.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau2SolGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolTerrainDonneeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau1SolTerrainDonneeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolLabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau1SolLabTab)
        ' The button for parameter b sits in the Soto-Bilodeau-Doré row. Nothing is attached to
        ' its Click event here.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ButtonNiveau2SolbSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolbSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolModuleSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolSatSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolSatSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolFineSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolFineSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolModuleSotoTab)
        ' Radio button for the Soto-Bilodeau-Doré estimate. It is the second of the three level-2
        ' choices, at y 314.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2SotoSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolRhodGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolRhodmaxGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolCuGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolFineGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolWGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolWoptGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolILGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolWGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolRhodGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolRhodmaxGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolWoptGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolILGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolFineGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolCuGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolCBRTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolCBRTab)
        ' The CBR radio button and the George radio button on the next line are added last among
        ' the level-2 choices, but their on-screen order comes only from their Location values.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2CBRSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2GeorgeSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK22LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK11LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolTerrainTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolTerrainTab)
        ' The field-test and lab-test radio buttons make up the level-1 choices. They belong to
        ' the same exclusive set as the level-2 choices because all five share one container.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau1TerrainSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau1LabSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK2LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK2LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK1LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK1LabTab)
        ' The level-3 input is a NumericUpDown rather than a text box, so its value is always a
        ' number within its Minimum..Maximum range.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(NumericUpDownNiveau3SolModuleTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau3SolModuleTab)
        ' The three level check boxes are the only controls in this group that are never hidden.
        ' They act as section headers at y 22, 172 and 444.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau3SolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau2SolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau1SolTab)
        ' The b-parameter text box is read-only (set further down). Its displayed value can
        ' therefore change only through code, not by typing.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoNiveau2SolParametreBSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolParametreBSotoTab)
        ' The third k parameter has a caption label, a text box and a small digit label, just like
        ' k1 and k2.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK3LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK3LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK33LabTab)

        ' Placed 17 pixels below the soil class group, which ends at y 90.
        GroupBoxProprieteMecaniqueSolTab.Location = New System.Drawing.Point(12, 107)
        GroupBoxProprieteMecaniqueSolTab.Name = "GroupBoxProprieteMecaniqueSol" & NameTab
        ' A height of 499 puts the bottom edge at 606 (107 + 499). The comment group starts at
        ' 612, six pixels lower.
        GroupBoxProprieteMecaniqueSolTab.Size = New System.Drawing.Size(650, 499)
        ' TabIndex 1 places this group after the soil class group (TabIndex 0) in the tab's
        ' keyboard order.
        GroupBoxProprieteMecaniqueSolTab.TabIndex = 1
        GroupBoxProprieteMecaniqueSolTab.TabStop = False
        If FHome.ChangeToFrancais.Checked Then
            ' The group's caption follows the same French-first rule as every other bilingual
            ' caption here.
            GroupBoxProprieteMecaniqueSolTab.Text = "Propriété mécanique du matériau"
        ElseIf FHome.ChangeToAnglais.Checked Then
            GroupBoxProprieteMecaniqueSolTab.Text = "Mechanical property of the material"
        End If
        '
        'LabelNiveau2SolGeorge
        '
        LabelNiveau2SolGeorgeTab.AutoSize = True
        ' A transparent background lets the group box's own background show through this caption.
        LabelNiveau2SolGeorgeTab.BackColor = System.Drawing.Color.Transparent
        ' Explicit font: Microsoft Sans Serif 8.25 pt, regular. The "!" suffix makes 8.25 a Single
        ' literal, which the Font constructor expects. The last argument, 0, is the GDI character
        ' set byte.
        LabelNiveau2SolGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each of the three "new measurements or database" prompts sits just above its matching
        ' combo box. The pairs are at label y 60 / combo y 55 for lab, 128 / 122 for field, and
        ' 213 / 207 for George.
        LabelNiveau2SolGeorgeTab.Location = New System.Drawing.Point(9, 213)
        LabelNiveau2SolGeorgeTab.Name = "LabelNiveau2SolGeorge" & NameTab
        LabelNiveau2SolGeorgeTab.Size = New System.Drawing.Size(312, 13)
        ' Labels cannot receive focus, so their TabIndex values have no effect on keyboard
        ' navigation.
        LabelNiveau2SolGeorgeTab.TabIndex = 228
        If FHome.ChangeToFrancais.Checked Then
            ' The same prompt text is used for the lab, field and George database rows. Only
            ' position and name set the three apart.
            LabelNiveau2SolGeorgeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolGeorgeTab.Text = "Enter new measurements or selection from the database:"
        End If
        '
        'LabelNiveau2SolGeorge
        '
        LabelNiveau2SolGeorgeTab.Visible = False
        '
        'ComboBoxNiveau2SolGeorge
        '
        ComboBoxNiveau2SolGeorgeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau2SolGeorgeTab.FormattingEnabled = True
        ' The label is 312 wide from x 9, so it ends at 321. The combo box starts at 325.
        ComboBoxNiveau2SolGeorgeTab.Location = New System.Drawing.Point(325, 207)
        ComboBoxNiveau2SolGeorgeTab.Name = "ComboBoxNiveau2SolGeorge" & NameTab
        ' At width 314 the combo box reaches x 639, inside the 650-wide group box.
        ComboBoxNiveau2SolGeorgeTab.Size = New System.Drawing.Size(314, 21)
        ' TabIndex values inside the group (171–233) only order focus among this group's children.
        ' They do not clash with TabIndex values in other containers.
        ComboBoxNiveau2SolGeorgeTab.TabIndex = 227
        '
        'ComboBoxNiveau2SolGeorge
        '
        ComboBoxNiveau2SolGeorgeTab.Visible = False
        '
        'LabelNiveau1SolTerrainDonnee
        '
        LabelNiveau1SolTerrainDonneeTab.AutoSize = True
        LabelNiveau1SolTerrainDonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1SolTerrainDonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The field-test prompt starts at x 11, two pixels to the right of the lab and George
        ' prompts, which start at 9.
        LabelNiveau1SolTerrainDonneeTab.Location = New System.Drawing.Point(11, 128)
        LabelNiveau1SolTerrainDonneeTab.Name = "LabelNiveau1SolTerrainDonnee" & NameTab
        LabelNiveau1SolTerrainDonneeTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau1SolTerrainDonneeTab.TabIndex = 226
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau1SolTerrainDonneeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolTerrainDonneeTab.Text = "Enter new measurements or selection from the database:"
        End If
        '
        'LabelNiveau1SolTerrainDonnee
        '
        LabelNiveau1SolTerrainDonneeTab.Visible = False
        '
        'ComboBoxNiveau1SolTerrainDonnee
        '
        ComboBoxNiveau1SolTerrainDonneeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau1SolTerrainDonneeTab.FormattingEnabled = True
        ' The field database combo box starts at x 327, two pixels right of the other two combos,
        ' matching its label's offset.
        ComboBoxNiveau1SolTerrainDonneeTab.Location = New System.Drawing.Point(327, 122)
        ComboBoxNiveau1SolTerrainDonneeTab.Name = "ComboBoxNiveau1SolTerrainDonnee" & NameTab
        ComboBoxNiveau1SolTerrainDonneeTab.Size = New System.Drawing.Size(314, 21)
        ComboBoxNiveau1SolTerrainDonneeTab.TabIndex = 225
        '
        'ComboBoxNiveau1SolTerrainDonnee
        '
        ComboBoxNiveau1SolTerrainDonneeTab.Visible = False
        '
        'LabelNiveau1SolLab
        '
        LabelNiveau1SolLabTab.AutoSize = True
        LabelNiveau1SolLabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1SolLabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The lab prompt sits at y 60, just below the level-1 check box at y 22 and the lab radio
        ' button at y 40.
        LabelNiveau1SolLabTab.Location = New System.Drawing.Point(9, 60)
        LabelNiveau1SolLabTab.Name = "LabelNiveau1SolLab" & NameTab
        LabelNiveau1SolLabTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau1SolLabTab.TabIndex = 224
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau1SolLabTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolLabTab.Text = "Enter new measurements or selection from the database:"
        End If
        '
        'LabelNiveau1SolLab
        '
        LabelNiveau1SolLabTab.Visible = False
        '
        'ComboBoxNiveau1SolLab
        '
        ComboBoxNiveau1SolLabTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau1SolLabTab.FormattingEnabled = True
        ' The lab database combo box shares the right-hand column (x 325, width 314) with the
        ' George combo box.
        ComboBoxNiveau1SolLabTab.Location = New System.Drawing.Point(325, 55)
        ComboBoxNiveau1SolLabTab.Name = "ComboBoxNiveau1SolLab" & NameTab
        ComboBoxNiveau1SolLabTab.Size = New System.Drawing.Size(314, 21)
        ComboBoxNiveau1SolLabTab.TabIndex = 223
        '
        'ComboBoxNiveau1SolLab
        '
        ComboBoxNiveau1SolLabTab.Visible = False
        '
        'ButtonNiveau2SolbSoto
        '
        ButtonNiveau2SolbSotoTab.Location = New System.Drawing.Point(239, 364)
        ' Every control name is the designer name plus the tab suffix. A lookup by name must
        ' therefore include the same suffix.
        ButtonNiveau2SolbSotoTab.Name = "ButtonNiveau2SolbSoto" & NameTab
        ' Height 27 is a little taller than the 20-pixel text boxes in the neighbouring rows.
        ButtonNiveau2SolbSotoTab.Size = New System.Drawing.Size(75, 27)
        ButtonNiveau2SolbSotoTab.TabIndex = 83
        If FHome.ChangeToFrancais.Checked Then
            ButtonNiveau2SolbSotoTab.Text = "Paramètre b"
        ElseIf FHome.ChangeToAnglais.Checked Then
            ButtonNiveau2SolbSotoTab.Text = "Parameter b"
        End If
        ' UseVisualStyleBackColor makes the button draw with the system visual style instead of a
        ' flat BackColor.
        ButtonNiveau2SolbSotoTab.UseVisualStyleBackColor = True
        '
        'ButtonNiveau2SolbSoto
        '
        ButtonNiveau2SolbSotoTab.Visible = False
        '
        'LabelNiveau2SolbSoto
        '
        LabelNiveau2SolbSotoTab.AutoSize = True
        ' SystemColors.Control gives these labels the standard dialog background. The database
        ' prompts above use a transparent background instead.
        LabelNiveau2SolbSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolbSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The b row at y 371 reads left to right: this caption (x 11), the button (x 239), the
        ' "Paramètre b :" label (x 320) and the read-only value box (x 390).
        LabelNiveau2SolbSotoTab.Location = New System.Drawing.Point(11, 371)
        LabelNiveau2SolbSotoTab.Name = "LabelNiveau2SolbSoto" & NameTab
        ' Stated width 224 stays a hint only, because AutoSize recalculates it from the caption.
        LabelNiveau2SolbSotoTab.Size = New System.Drawing.Size(224, 13)
        LabelNiveau2SolbSotoTab.TabIndex = 222
        If FHome.ChangeToFrancais.Checked Then
            ' The caption ends with a colon that leads into the button on the same row.
            LabelNiveau2SolbSotoTab.Text = "Cas des sables: détermination du paramètre b:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolbSotoTab.Text = "Case of sands: determination of parameter b:"
        End If
        'LabelNiveau2SolbSoto
        '
        LabelNiveau2SolbSotoTab.Visible = False
        '
        'TextBoxNiveau2SolModuleSoto
        '
        TextBoxNiveau2SolModuleSotoTab.Location = New System.Drawing.Point(576, 339)
        ' The right-most text box of the Soto row at y 339. Its left edge is at 576.
        TextBoxNiveau2SolModuleSotoTab.Name = "TextBoxNiveau2SolModuleSoto" & NameTab
        TextBoxNiveau2SolModuleSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolModuleSotoTab.TabIndex = 221
        '
        'TextBoxNiveau2SolModuleSoto
        '
        TextBoxNiveau2SolModuleSotoTab.Visible = False
        '
        'TextBoxNiveau2SolSatSoto
        '
        TextBoxNiveau2SolSatSotoTab.Location = New System.Drawing.Point(388, 339)
        TextBoxNiveau2SolSatSotoTab.Name = "TextBoxNiveau2SolSatSoto" & NameTab
        ' All level-2 input boxes are 69 wide and 20 high, so rows of them stay aligned.
        TextBoxNiveau2SolSatSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolSatSotoTab.TabIndex = 220
        '
        'TextBoxNiveau2SolSatSoto
        '
        TextBoxNiveau2SolSatSotoTab.Visible = False
        '
        'LabelNiveau2SolSatSoto
        '
        LabelNiveau2SolSatSotoTab.AutoSize = True
        LabelNiveau2SolSatSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolSatSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The saturation label starts at x 257. Its width of 125 puts its end near the text box at
        ' 388.
        LabelNiveau2SolSatSotoTab.Location = New System.Drawing.Point(257, 342)
        LabelNiveau2SolSatSotoTab.Name = "LabelNiveau2SolSatSoto" & NameTab
        LabelNiveau2SolSatSotoTab.Size = New System.Drawing.Size(125, 13)
        LabelNiveau2SolSatSotoTab.TabIndex = 219
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolSatSotoTab.Text = "Degré de saturation Sat :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolSatSotoTab.Text = "Saturation degree Sat :"
        End If
        '
        'LabelNiveau2SolSatSoto
        '
        LabelNiveau2SolSatSotoTab.Visible = False
        '
        'TextBoxNiveau2SolFineSoto
        '
        TextBoxNiveau2SolFineSotoTab.Location = New System.Drawing.Point(181, 338)
        ' Fines input for the Soto model, at x 181 and y 338. This is one pixel higher than the
        ' other two boxes in its row (339).
        TextBoxNiveau2SolFineSotoTab.Name = "TextBoxNiveau2SolFineSoto" & NameTab
        TextBoxNiveau2SolFineSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolFineSotoTab.TabIndex = 216
        '
        'TextBoxNiveau2SolFineSoto
        '
        TextBoxNiveau2SolFineSotoTab.Visible = False
        '
        'LabelNiveau2SolFineSoto
        '
        LabelNiveau2SolFineSotoTab.AutoSize = True
        LabelNiveau2SolFineSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolFineSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Soto fines label shares x 11 with the other left-column labels.
        LabelNiveau2SolFineSotoTab.Location = New System.Drawing.Point(11, 342)
        LabelNiveau2SolFineSotoTab.Name = "LabelNiveau2SolFineSoto" & NameTab
        ' The same caption also appears on the George fines label, so the two can be told apart
        ' only by name.
        LabelNiveau2SolFineSotoTab.Size = New System.Drawing.Size(166, 13)
        LabelNiveau2SolFineSotoTab.TabIndex = 215
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolFineSotoTab.Text = "Pourcentage de particule fine %F:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolFineSotoTab.Text = "Percentage of fine particles %F:"
        End If
        '
        'LabelNiveau2SolFineSoto
        '
        LabelNiveau2SolFineSotoTab.Visible = False
        '
        'LabelNiveau2SolModuleSoto
        '
        LabelNiveau2SolModuleSotoTab.AutoSize = True
        LabelNiveau2SolModuleSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolModuleSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This label is placed at y 337 so its two-line caption is vertically centred on the text
        ' boxes at y 339.
        LabelNiveau2SolModuleSotoTab.Location = New System.Drawing.Point(458, 337)
        LabelNiveau2SolModuleSotoTab.Name = "LabelNiveau2SolModuleSoto" & NameTab
        ' Height 26 fits two lines of 13 pixels, matching the line break in the caption below.
        LabelNiveau2SolModuleSotoTab.Size = New System.Drawing.Size(122, 26)
        LabelNiveau2SolModuleSotoTab.TabIndex = 213
        If FHome.ChangeToFrancais.Checked Then
            ' vbNewLine splits the caption over two lines so the label stays narrow enough to fit
            ' beside its text box.
            LabelNiveau2SolModuleSotoTab.Text = "Module retrocalculé" & vbNewLine & "essais au moule "
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolModuleSotoTab.Text = "Back-calculated Mr" & vbNewLine & "mould tests "
        End If
        ' MiddleCenter centres both caption lines within the label's bounds.
        LabelNiveau2SolModuleSotoTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNiveau2SolModuleSoto
        '
        LabelNiveau2SolModuleSotoTab.Visible = False
        '
        'RadioButtonNiveau2SotoSol
        '
        RadioButtonNiveau2SotoSolTab.AutoSize = True
        ' Radio buttons sit at x 24, indented from the level check boxes at x 5, which shows they
        ' belong under a level.
        RadioButtonNiveau2SotoSolTab.Location = New System.Drawing.Point(24, 314)
        RadioButtonNiveau2SotoSolTab.Name = "RadioButtonNiveau2SotoSol" & NameTab
        RadioButtonNiveau2SotoSolTab.Size = New System.Drawing.Size(267, 17)
        RadioButtonNiveau2SotoSolTab.TabIndex = 210
        ' TabStop True lets the keyboard reach this radio button. Within the shared group, arrow
        ' keys move between the mutually exclusive choices.
        RadioButtonNiveau2SotoSolTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            ' Two spaces appear before "Soto" in the French caption. They are kept as written.
            RadioButtonNiveau2SotoSolTab.Text = "Estimation à partir du modèle  Soto, Bilodeau, Doré:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau2SotoSolTab.Text = "Estimation from the Soto-Bilodeau-Doré model:"
        End If
        RadioButtonNiveau2SotoSolTab.UseVisualStyleBackColor = True
        '
        'RadioButtonNiveau2SotoSol
        '
        RadioButtonNiveau2SotoSolTab.Visible = False
        '
        'TextBoxNiveau2SolRhodGeorge
        '
        TextBoxNiveau2SolRhodGeorgeTab.Location = New System.Drawing.Point(365, 287)
        ' Dry density input, centre column of the third George row (y 287).
        TextBoxNiveau2SolRhodGeorgeTab.Name = "TextBoxNiveau2SolRhodGeorge" & NameTab
        TextBoxNiveau2SolRhodGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolRhodGeorgeTab.TabIndex = 209
        '
        'TextBoxNiveau2SolRhodGeorge
        '
        TextBoxNiveau2SolRhodGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolRhodmaxGeorge
        '
        TextBoxNiveau2SolRhodmaxGeorgeTab.Location = New System.Drawing.Point(180, 287)
        ' Maximum dry density input, left column of the third George row.
        TextBoxNiveau2SolRhodmaxGeorgeTab.Name = "TextBoxNiveau2SolRhodmaxGeorge" & NameTab
        TextBoxNiveau2SolRhodmaxGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolRhodmaxGeorgeTab.TabIndex = 208
        '
        'TextBoxNiveau2SolRhodmaxGeorge
        '
        TextBoxNiveau2SolRhodmaxGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolCuGeorge
        '
        TextBoxNiveau2SolCuGeorgeTab.Location = New System.Drawing.Point(577, 257)
        ' Uniformity coefficient input, right column of the second George row (y 257). It sits at
        ' x 577, further right than the liquid-limit box at 558.
        TextBoxNiveau2SolCuGeorgeTab.Name = "TextBoxNiveau2SolCuGeorge" & NameTab
        TextBoxNiveau2SolCuGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolCuGeorgeTab.TabIndex = 207
        '
        'TextBoxNiveau2SolCuGeorge
        '
        TextBoxNiveau2SolCuGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolFineGeorge
        '
        TextBoxNiveau2SolFineGeorgeTab.Location = New System.Drawing.Point(181, 230)
        ' Fines input for the George model, alone on the first George row (y 230).
        TextBoxNiveau2SolFineGeorgeTab.Name = "TextBoxNiveau2SolFineGeorge" & NameTab
        TextBoxNiveau2SolFineGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolFineGeorgeTab.TabIndex = 206
        '
        'TextBoxNiveau2SolFineGeorge
        '
        TextBoxNiveau2SolFineGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolWGeorge
        '
        TextBoxNiveau2SolWGeorgeTab.Location = New System.Drawing.Point(363, 257)
        ' Water content input, centre column of the second George row, at x 363.
        TextBoxNiveau2SolWGeorgeTab.Name = "TextBoxNiveau2SolWGeorge" & NameTab
        TextBoxNiveau2SolWGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolWGeorgeTab.TabIndex = 204
        '
        'TextBoxNiveau2SolWGeorge
        '
        TextBoxNiveau2SolWGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolWoptGeorge
        '
        TextBoxNiveau2SolWoptGeorgeTab.Location = New System.Drawing.Point(181, 257)
        ' Optimal water content input, left column of the second George row.
        TextBoxNiveau2SolWoptGeorgeTab.Name = "TextBoxNiveau2SolWoptGeorge" & NameTab
        TextBoxNiveau2SolWoptGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolWoptGeorgeTab.TabIndex = 203
        '
        'TextBoxNiveau2SolWoptGeorge
        '
        TextBoxNiveau2SolWoptGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolILGeorge
        '
        TextBoxNiveau2SolILGeorgeTab.Location = New System.Drawing.Point(558, 287)
        ' Liquid-limit input: the control name uses IL while the caption below says WL.
        TextBoxNiveau2SolILGeorgeTab.Name = "TextBoxNiveau2SolILGeorge" & NameTab
        TextBoxNiveau2SolILGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolILGeorgeTab.TabIndex = 202
        '
        'TextBoxNiveau2SolILGeorge
        '
        TextBoxNiveau2SolILGeorgeTab.Visible = False
        '
        'LabelNiveau2SolWGeorge
        '
        LabelNiveau2SolWGeorgeTab.AutoSize = True
        LabelNiveau2SolWGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolWGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The George layout is a three-column grid. Labels start at x 11, 259 and 443, and text
        ' boxes at about 181, 363–365 and 558–577, on rows y 230/234, 257/261 and 287/291.
        LabelNiveau2SolWGeorgeTab.Location = New System.Drawing.Point(259, 261)
        LabelNiveau2SolWGeorgeTab.Name = "LabelNiveau2SolWGeorge" & NameTab
        LabelNiveau2SolWGeorgeTab.Size = New System.Drawing.Size(97, 13)
        ' Unlike the other George labels, the labels' TabIndex numbers do not follow their screen
        ' order, but labels never take focus, so this has no effect.
        LabelNiveau2SolWGeorgeTab.TabIndex = 201
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolWGeorgeTab.Text = "Teneur en eau W :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolWGeorgeTab.Text = "Water content W :"
        End If
        '
        'LabelNiveau2SolWGeorge
        '
        LabelNiveau2SolWGeorgeTab.Visible = False
        '
        'LabelNiveau2SolRhodGeorge
        '
        LabelNiveau2SolRhodGeorgeTab.AutoSize = True
        LabelNiveau2SolRhodGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolRhodGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolRhodGeorgeTab.Location = New System.Drawing.Point(259, 291)
        LabelNiveau2SolRhodGeorgeTab.Name = "LabelNiveau2SolRhodGeorge" & NameTab
        LabelNiveau2SolRhodGeorgeTab.Size = New System.Drawing.Size(102, 13)
        LabelNiveau2SolRhodGeorgeTab.TabIndex = 199
        If FHome.ChangeToFrancais.Checked Then
            ' The captions use the Greek letter ρ and accented French letters directly in the
            ' string literals. They display as written because .NET strings are Unicode.
            LabelNiveau2SolRhodGeorgeTab.Text = "Densité sèche  ρ d :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolRhodGeorgeTab.Text = "Dry density  ρ d :"
        End If
        ' MiddleRight alignment only matters if the label is larger than its text. With AutoSize
        ' True the label shrinks to fit the text.
        LabelNiveau2SolRhodGeorgeTab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNiveau2SolRhodGeorge
        '
        LabelNiveau2SolRhodGeorgeTab.Visible = False
        '
        'LabelNiveau2SolRhodmaxGeorge
        '
        LabelNiveau2SolRhodmaxGeorgeTab.AutoSize = True
        LabelNiveau2SolRhodmaxGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolRhodmaxGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The maximum-density label shares the left column (x 11) with the Wopt and fines labels
        ' above it.
        LabelNiveau2SolRhodmaxGeorgeTab.Location = New System.Drawing.Point(11, 291)
        LabelNiveau2SolRhodmaxGeorgeTab.Name = "LabelNiveau2SolRhodmaxGeorge" & NameTab
        LabelNiveau2SolRhodmaxGeorgeTab.Size = New System.Drawing.Size(167, 13)
        LabelNiveau2SolRhodmaxGeorgeTab.TabIndex = 200
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolRhodmaxGeorgeTab.Text = "Densité sèche maximale  ρ dmax :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolRhodmaxGeorgeTab.Text = "Maximum dry density  ρ dmax :"
        End If
        '
        'LabelNiveau2SolRhodmaxGeorge
        '
        LabelNiveau2SolRhodmaxGeorgeTab.Visible = False
        '
        'LabelNiveau2SolWoptGeorge
        '
        LabelNiveau2SolWoptGeorgeTab.AutoSize = True
        LabelNiveau2SolWoptGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolWoptGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Wopt label sits at y 261, four pixels below its text box at 257. This centres the
        ' 13-pixel text on the 20-pixel box.
        LabelNiveau2SolWoptGeorgeTab.Location = New System.Drawing.Point(11, 261)
        LabelNiveau2SolWoptGeorgeTab.Name = "LabelNiveau2SolWoptGeorge" & NameTab
        LabelNiveau2SolWoptGeorgeTab.Size = New System.Drawing.Size(154, 13)
        LabelNiveau2SolWoptGeorgeTab.TabIndex = 198
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolWoptGeorgeTab.Text = "Teneur en eau optimale Wopt :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolWoptGeorgeTab.Text = "Optimal water content Wopt :"
        End If
        '
        'LabelNiveau2SolWoptGeorge
        '
        LabelNiveau2SolWoptGeorgeTab.Visible = False
        '
        'LabelNiveau2SolILGeorge
        '
        LabelNiveau2SolILGeorgeTab.AutoSize = True
        LabelNiveau2SolILGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolILGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The liquid-limit label starts at x 443, the same column as the Cu label on the row
        ' above.
        LabelNiveau2SolILGeorgeTab.Location = New System.Drawing.Point(443, 291)
        LabelNiveau2SolILGeorgeTab.Name = "LabelNiveau2SolILGeorge" & NameTab
        LabelNiveau2SolILGeorgeTab.Size = New System.Drawing.Size(107, 13)
        LabelNiveau2SolILGeorgeTab.TabIndex = 197
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolILGeorgeTab.Text = "Limite de liquidité WL :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolILGeorgeTab.Text = "Liquid limit WL :"
        End If
        '
        'LabelNiveau2SolILGeorge
        '
        LabelNiveau2SolILGeorgeTab.Visible = False
        '
        'LabelNiveau2SolFineGeorge
        '
        LabelNiveau2SolFineGeorgeTab.AutoSize = True
        LabelNiveau2SolFineGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolFineGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The George fines label at y 234 lines up with its text box at y 230.
        LabelNiveau2SolFineGeorgeTab.Location = New System.Drawing.Point(11, 234)
        LabelNiveau2SolFineGeorgeTab.Name = "LabelNiveau2SolFineGeorge" & NameTab
        LabelNiveau2SolFineGeorgeTab.Size = New System.Drawing.Size(166, 13)
        LabelNiveau2SolFineGeorgeTab.TabIndex = 195
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolFineGeorgeTab.Text = "Pourcentage de particule fine %F:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolFineGeorgeTab.Text = "Percentage of fine particles %F:"
        End If
        '
        'LabelNiveau2SolFineGeorge
        '
        LabelNiveau2SolFineGeorgeTab.Visible = False
        '
        'LabelNiveau2SolCuGeorge
        '
        LabelNiveau2SolCuGeorgeTab.AutoSize = True
        LabelNiveau2SolCuGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolCuGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The Cu label is 135 wide from x 443 and ends at 578, next to the Cu text box at 577.
        LabelNiveau2SolCuGeorgeTab.Location = New System.Drawing.Point(443, 261)
        LabelNiveau2SolCuGeorgeTab.Name = "LabelNiveau2SolCuGeorge" & NameTab
        LabelNiveau2SolCuGeorgeTab.Size = New System.Drawing.Size(135, 13)
        LabelNiveau2SolCuGeorgeTab.TabIndex = 194
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolCuGeorgeTab.Text = "Coefficient d'uniformité Cu :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolCuGeorgeTab.Text = "Coefficient of uniformity Cu :"
        End If
        '
        'LabelNiveau2SolCuGeorge
        '
        LabelNiveau2SolCuGeorgeTab.Visible = False
        '
        'TextBoxNiveau2SolCBR
        '
        TextBoxNiveau2SolCBRTab.Location = New System.Drawing.Point(168, 413)
        ' The CBR value box is the only input of the CBR option. It sits at y 413 under the CBR
        ' radio button at y 392.
        TextBoxNiveau2SolCBRTab.Name = "TextBoxNiveau2SolCBR" & NameTab
        TextBoxNiveau2SolCBRTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolCBRTab.TabIndex = 193
        '
        'TextBoxNiveau2SolCBR
        '
        TextBoxNiveau2SolCBRTab.Visible = False
        '
        'LabelNiveau2SolCBR
        '
        LabelNiveau2SolCBRTab.AutoSize = True
        LabelNiveau2SolCBRTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolCBRTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolCBRTab.Location = New System.Drawing.Point(16, 418)
        LabelNiveau2SolCBRTab.Name = "LabelNiveau2SolCBR" & NameTab
        LabelNiveau2SolCBRTab.Size = New System.Drawing.Size(140, 13)
        LabelNiveau2SolCBRTab.TabIndex = 192
        ' This caption is set without a language test, so it reads the same in French and English.
        LabelNiveau2SolCBRTab.Text = "California Bearing Ratio (%) :"
        '
        'LabelNiveau2SolCBR
        '
        LabelNiveau2SolCBRTab.Visible = False
        '
        'RadioButtonNiveau2CBRSol
        '
        RadioButtonNiveau2CBRSolTab.AutoSize = True
        ' The CBR option is the last level-2 choice, placed below the Soto b row at y 364–391.
        RadioButtonNiveau2CBRSolTab.Location = New System.Drawing.Point(24, 392)
        RadioButtonNiveau2CBRSolTab.Name = "RadioButtonNiveau2CBRSol" & NameTab
        RadioButtonNiveau2CBRSolTab.Size = New System.Drawing.Size(151, 17)
        RadioButtonNiveau2CBRSolTab.TabIndex = 187
        ' The CBR option, like every radio button here, is a tab stop.
        RadioButtonNiveau2CBRSolTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau2CBRSolTab.Text = "Estimation à partir du CBR:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau2CBRSolTab.Text = "Estimation based on CBR:"
        End If
        RadioButtonNiveau2CBRSolTab.UseVisualStyleBackColor = True
        '
        'RadioButtonNiveau2CBRSol
        '
        RadioButtonNiveau2CBRSolTab.Visible = False
        '
        'RadioButtonNiveau2GeorgeSol
        '
        RadioButtonNiveau2GeorgeSolTab.AutoSize = True
        ' The George option is the first level-2 choice, 20 pixels below the level-2 check box at
        ' y 172.
        RadioButtonNiveau2GeorgeSolTab.Location = New System.Drawing.Point(24, 192)
        RadioButtonNiveau2GeorgeSolTab.Name = "RadioButtonNiveau2GeorgeSol" & NameTab
        RadioButtonNiveau2GeorgeSolTab.Size = New System.Drawing.Size(246, 17)
        RadioButtonNiveau2GeorgeSolTab.TabIndex = 186
        RadioButtonNiveau2GeorgeSolTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            ' This caption names the model shown in the George input rows below it.
            RadioButtonNiveau2GeorgeSolTab.Text = "Estimation à partir du modèle Rahim et George:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau2GeorgeSolTab.Text = "Estimation from the Rahim and George model:"
        End If
        RadioButtonNiveau2GeorgeSolTab.UseVisualStyleBackColor = True
        '
        'RadioButtonNiveau2GeorgeSol
        '
        RadioButtonNiveau2GeorgeSolTab.Visible = False
        '
        'LabelNiveau1SolK22Lab
        '
        LabelNiveau1SolK22LabTab.AutoSize = True
        LabelNiveau1SolK22LabTab.BackColor = System.Drawing.SystemColors.Control
        ' FlatStyle.System lets the operating system draw the label's text. This setting is used
        ' only on the three small digit labels.
        LabelNiveau1SolK22LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        ' A smaller 7.5 pt font makes the digit read as an index on the "Paramètre k" caption it
        ' sits beside.
        LabelNiveau1SolK22LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Example: the k2 caption starts at x 214 and is 64 wide, so it ends at 278. This digit
        ' starts at 277 and touches that caption, making it read "k2". Its y of 89 is four pixels
        ' lower than the caption's 85, so it sits low like a subscript.
        LabelNiveau1SolK22LabTab.Location = New System.Drawing.Point(277, 89)
        LabelNiveau1SolK22LabTab.Name = "LabelNiveau1SolK22Lab" & NameTab
        LabelNiveau1SolK22LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK22LabTab.TabIndex = 185
        ' The digit is a fixed caption, the same in both languages.
        LabelNiveau1SolK22LabTab.Text = "2"
        '
        'LabelNiveau1SolK22Lab
        '
        LabelNiveau1SolK22LabTab.Visible = False
        '
        'LabelNiveau1SolK11Lab
        '
        LabelNiveau1SolK11LabTab.AutoSize = True
        LabelNiveau1SolK11LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK11LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1SolK11LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Same as k2: the k1 caption ends at 43 + 64 = 107, so this digit at x 106 follows it. The
        ' k1 text box starts at 121.
        LabelNiveau1SolK11LabTab.Location = New System.Drawing.Point(106, 89)
        LabelNiveau1SolK11LabTab.Name = "LabelNiveau1SolK11Lab" & NameTab
        LabelNiveau1SolK11LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK11LabTab.TabIndex = 184
        LabelNiveau1SolK11LabTab.Text = "1"
        '
        'LabelNiveau1SolK11Lab
        '
        LabelNiveau1SolK11LabTab.Visible = False
        '
        'TextBoxNiveau1SolTerrain
        '
        TextBoxNiveau1SolTerrainTab.Location = New System.Drawing.Point(303, 149)
        ' The field measurement box is 104 wide, wider than the 69-pixel parameter boxes, and sits
        ' at x 303 to the right of its long caption.
        TextBoxNiveau1SolTerrainTab.Name = "TextBoxNiveau1SolTerrain" & NameTab
        TextBoxNiveau1SolTerrainTab.Size = New System.Drawing.Size(104, 20)
        TextBoxNiveau1SolTerrainTab.TabIndex = 183
        '
        'TextBoxNiveau1SolTerrain
        '
        TextBoxNiveau1SolTerrainTab.Visible = False
        '
        'LabelNiveau1SolTerrain
        '
        LabelNiveau1SolTerrainTab.AutoSize = True
        LabelNiveau1SolTerrainTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolTerrainTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label is indented to x 35 so that it reads as part of the field-test option above
        ' it.
        LabelNiveau1SolTerrainTab.Location = New System.Drawing.Point(35, 152)
        LabelNiveau1SolTerrainTab.Name = "LabelNiveau1SolTerrain" & NameTab
        LabelNiveau1SolTerrainTab.Size = New System.Drawing.Size(254, 13)
        LabelNiveau1SolTerrainTab.TabIndex = 180
        If FHome.ChangeToFrancais.Checked Then
            ' The caption states the unit, MPa, expected in the field text box.
            LabelNiveau1SolTerrainTab.Text = "Mesure au déflectomètre portable (module en MPa) :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolTerrainTab.Text = "Portable deflectometer measurement (module in MPa) :"
        End If
        '
        'LabelNiveau1SolTerrain
        '
        LabelNiveau1SolTerrainTab.Visible = False
        '
        'RadioButtonNiveau1TerrainSol
        '
        RadioButtonNiveau1TerrainSolTab.AutoSize = True
        ' The field-test option at y 106 follows the lab parameter row at y 83–103.
        RadioButtonNiveau1TerrainSolTab.Location = New System.Drawing.Point(24, 106)
        RadioButtonNiveau1TerrainSolTab.Name = "RadioButtonNiveau1TerrainSol" & NameTab
        RadioButtonNiveau1TerrainSolTab.Size = New System.Drawing.Size(170, 17)
        RadioButtonNiveau1TerrainSolTab.TabIndex = 178
        RadioButtonNiveau1TerrainSolTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau1TerrainSolTab.Text = "Essais de module sur le terrain:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau1TerrainSolTab.Text = "Field module tests:"
        End If
        RadioButtonNiveau1TerrainSolTab.UseVisualStyleBackColor = True
        '
        'RadioButtonNiveau1TerrainSol
        '
        RadioButtonNiveau1TerrainSolTab.Visible = False
        '
        'RadioButtonNiveau1LabSol
        '
        RadioButtonNiveau1LabSolTab.AutoSize = True
        ' The lab option at y 40 is the first choice under the level-1 check box at y 22.
        RadioButtonNiveau1LabSolTab.Location = New System.Drawing.Point(24, 40)
        RadioButtonNiveau1LabSolTab.Name = "RadioButtonNiveau1LabSol" & NameTab
        RadioButtonNiveau1LabSolTab.Size = New System.Drawing.Size(132, 17)
        RadioButtonNiveau1LabSolTab.TabIndex = 177
        RadioButtonNiveau1LabSolTab.TabStop = True
        If FHome.ChangeToFrancais.Checked Then
            RadioButtonNiveau1LabSolTab.Text = "Mesures de laboratoire"
        ElseIf FHome.ChangeToAnglais.Checked Then
            RadioButtonNiveau1LabSolTab.Text = "Laboratory measurements"
        End If
        RadioButtonNiveau1LabSolTab.UseVisualStyleBackColor = True
        '
        'RadioButtonNiveau1LabSol
        '
        RadioButtonNiveau1LabSolTab.Visible = False
        '
        'TextBoxNiveau1SolK2Lab
        '
        TextBoxNiveau1SolK2LabTab.Location = New System.Drawing.Point(292, 83)
        ' The k2 text box at x 292 follows its caption and digit, which end near x 290.
        TextBoxNiveau1SolK2LabTab.Name = "TextBoxNiveau1SolK2Lab" & NameTab
        TextBoxNiveau1SolK2LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1SolK2LabTab.TabIndex = 176
        '
        'TextBoxNiveau1SolK2Lab
        '
        TextBoxNiveau1SolK2LabTab.Visible = False
        '
        'LabelNiveau1SolK2Lab
        '
        LabelNiveau1SolK2LabTab.AutoSize = True
        LabelNiveau1SolK2LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK2LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k2 caption starts at x 214, about 24 pixels after the k1 text box ends (121 + 69 =
        ' 190).
        LabelNiveau1SolK2LabTab.Location = New System.Drawing.Point(214, 85)
        LabelNiveau1SolK2LabTab.Name = "LabelNiveau1SolK2Lab" & NameTab
        LabelNiveau1SolK2LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK2LabTab.TabIndex = 175
        If FHome.ChangeToFrancais.Checked Then
            ' All three k captions say just "Paramètre k". The separate digit labels "1", "2" and
            ' "3" supply the index.
            LabelNiveau1SolK2LabTab.Text = "Paramètre k"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolK2LabTab.Text = "Parameter k"
        End If
        '
        'LabelNiveau1SolK2Lab
        '
        LabelNiveau1SolK2LabTab.Visible = False
        '
        'TextBoxNiveau1SolK1Lab
        '
        TextBoxNiveau1SolK1LabTab.Location = New System.Drawing.Point(121, 83)
        ' The k1 text box at x 121 follows the k1 digit label at x 106, which is 13 wide.
        TextBoxNiveau1SolK1LabTab.Name = "TextBoxNiveau1SolK1Lab" & NameTab
        TextBoxNiveau1SolK1LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1SolK1LabTab.TabIndex = 174
        '
        'TextBoxNiveau1SolK1Lab
        '
        TextBoxNiveau1SolK1LabTab.Visible = False
        '
        'LabelNiveau1SolK1Lab
        '
        LabelNiveau1SolK1LabTab.AutoSize = True
        LabelNiveau1SolK1LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK1LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k1 caption starts at x 43, indented under the lab radio button at x 24.
        LabelNiveau1SolK1LabTab.Location = New System.Drawing.Point(43, 85)
        LabelNiveau1SolK1LabTab.Name = "LabelNiveau1SolK1Lab" & NameTab
        LabelNiveau1SolK1LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK1LabTab.TabIndex = 173
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau1SolK1LabTab.Text = "Paramètre k"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolK1LabTab.Text = "Parameter k"
        End If
        '
        'LabelNiveau1SolK1Lab
        '
        LabelNiveau1SolK1LabTab.Visible = False
        '
        'LabelNiveau1SolK33Lab
        '
        LabelNiveau1SolK33LabTab.AutoSize = True
        LabelNiveau1SolK33LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK33LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1SolK33LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k3 caption ends at 387 + 64 = 451, so this digit at x 450 follows it. Its y is 90,
        ' one pixel lower than the k1 and k2 digits at 89.
        LabelNiveau1SolK33LabTab.Location = New System.Drawing.Point(450, 90)
        LabelNiveau1SolK33LabTab.Name = "LabelNiveau1SolK33Lab" & NameTab
        LabelNiveau1SolK33LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK33LabTab.TabIndex = 233
        ' Fixed caption "3", the same in both languages.
        LabelNiveau1SolK33LabTab.Text = "3"
        '
        'LabelNiveau1SolK33Lab
        '
        LabelNiveau1SolK33LabTab.Visible = False

        '
        'TextBoxNiveau1SolK3Lab
        '
        TextBoxNiveau1SolK3LabTab.Location = New System.Drawing.Point(465, 84)
        ' The k3 text box at y 84 is one pixel lower than the k1 and k2 boxes at 83.
        TextBoxNiveau1SolK3LabTab.Name = "TextBoxNiveau1SolK3Lab" & NameTab
        TextBoxNiveau1SolK3LabTab.Size = New System.Drawing.Size(69, 20)
        ' TabIndex 232 is higher than the k1 (174) and k2 (176) boxes, so keyboard focus reaches
        ' k3 after the rest of the row.
        TextBoxNiveau1SolK3LabTab.TabIndex = 232
        '
        'TextBoxNiveau1SolK3LabTab
        '
        TextBoxNiveau1SolK3LabTab.Visible = False
        '
        'LabelNiveau1SolK3Lab
        '
        LabelNiveau1SolK3LabTab.AutoSize = True
        LabelNiveau1SolK3LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK3LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k3 caption at x 387 starts about 26 pixels after the k2 text box ends (292 + 69 =
        ' 361).
        LabelNiveau1SolK3LabTab.Location = New System.Drawing.Point(387, 86)
        LabelNiveau1SolK3LabTab.Name = "LabelNiveau1SolK3Lab" & NameTab
        LabelNiveau1SolK3LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK3LabTab.TabIndex = 231
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau1SolK3LabTab.Text = "Paramètre k"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau1SolK3LabTab.Text = "Parameter k"
        End If
        '
        'LabelNiveau1SolK3LabTab
        '
        LabelNiveau1SolK3LabTab.Visible = False
        '
        'NumericUpDownNiveau3SolModule
        '
        NumericUpDownNiveau3SolModuleTab.Location = New System.Drawing.Point(325, 469)
        ' The Decimal(Integer()) constructor reads its four values as low, middle and high bits
        ' plus flags. {100000, 0, 0, 0} is therefore the whole number 100000. With the default
        ' Minimum of 0 and no decimal places, the control accepts only whole numbers from 0 to
        ' 100000.
        NumericUpDownNiveau3SolModuleTab.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDownNiveau3SolModuleTab.Name = "NumericUpDownNiveau3SolModule" & NameTab
        NumericUpDownNiveau3SolModuleTab.Size = New System.Drawing.Size(120, 20)
        ' Although the NumericUpDown is hidden, it stays in the group's focus order. Hidden
        ' controls are skipped by tab navigation until they are shown.
        NumericUpDownNiveau3SolModuleTab.TabIndex = 172
        '
        'NumericUpDownNiveau3SolModule
        '
        NumericUpDownNiveau3SolModuleTab.Visible = False
        '
        'LabelNiveau3SolModule
        '
        LabelNiveau3SolModuleTab.AutoSize = True
        LabelNiveau3SolModuleTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau3SolModuleTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label spans x 149 to 323 (149 + 174), so it ends two pixels before the NumericUpDown
        ' at 325 on the same row.
        LabelNiveau3SolModuleTab.Location = New System.Drawing.Point(149, 473)
        LabelNiveau3SolModuleTab.Name = "LabelNiveau3SolModule" & NameTab
        LabelNiveau3SolModuleTab.Size = New System.Drawing.Size(174, 13)
        LabelNiveau3SolModuleTab.TabIndex = 171
        If FHome.ChangeToFrancais.Checked Then
            ' The caption gives MPa as the unit for the number in the NumericUpDown.
            LabelNiveau3SolModuleTab.Text = "Valeur du module réversible (MPa) :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau3SolModuleTab.Text = "Resilient modulus value (MPa) :"
        End If
        '
        'LabelNiveau3SolModule
        '
        LabelNiveau3SolModuleTab.Visible = False
        '
        'CheckBoxNiveau3Sol
        '
        CheckBoxNiveau3SolTab.AutoSize = True
        ' The level-3 check box at y 444 sits below the CBR row, which ends near y 433.
        CheckBoxNiveau3SolTab.Location = New System.Drawing.Point(5, 444)
        CheckBoxNiveau3SolTab.Name = "CheckBoxNiveau3Sol" & NameTab
        ' A width of about 608 makes the check box span almost the full 650-pixel group. The
        ' trailing underscores in its caption then draw a divider line across the group.
        CheckBoxNiveau3SolTab.Size = New System.Drawing.Size(608, 17)
        ' TabIndex 5 here does not conflict with the soil class combo box's TabIndex 5, because
        ' the two controls are in different containers.
        CheckBoxNiveau3SolTab.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            ' The run of underscores draws the section rule. The French and English captions use
            ' different underscore counts so that both fill about the same width.
            CheckBoxNiveau3SolTab.Text = "Niveau 3 : Valeur typique du matériau _________________________________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau3SolTab.Text = "Level 3: Typical material value   _____________________________________________________________________________"
        End If
        ' The check box starts unchecked. This method does not tie its state to the visibility of
        ' the controls in its section.
        CheckBoxNiveau3SolTab.UseVisualStyleBackColor = True
        '
        'CheckBoxNiveau2Sol
        '
        CheckBoxNiveau2SolTab.AutoSize = True
        ' The level-2 check box at y 172 begins the second section, below the field text box row
        ' at y 149–169.
        CheckBoxNiveau2SolTab.Location = New System.Drawing.Point(5, 172)
        CheckBoxNiveau2SolTab.Name = "CheckBoxNiveau2Sol" & NameTab
        CheckBoxNiveau2SolTab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2SolTab.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            ' Like the other level captions, this one ends in underscores that act as a divider.
            CheckBoxNiveau2SolTab.Text = "Niveau 2 :  Estimation à partir des propriétés physiques ___________________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau2SolTab.Text = "Level 2: Estimation from physical properties  ____________________________________________________________________"
        End If
        CheckBoxNiveau2SolTab.UseVisualStyleBackColor = True
        '
        'CheckBoxNiveau1Sol
        '
        CheckBoxNiveau1SolTab.AutoSize = True
        ' The level-1 check box at y 22 is the top control inside the mechanical group.
        CheckBoxNiveau1SolTab.Location = New System.Drawing.Point(5, 22)
        CheckBoxNiveau1SolTab.Name = "CheckBoxNiveau1Sol" & NameTab
        CheckBoxNiveau1SolTab.Size = New System.Drawing.Size(609, 17)
        ' TabIndex 3, 4 and 5 give the three level check boxes the first places in the group's
        ' keyboard order, ahead of every input (171 and up).
        CheckBoxNiveau1SolTab.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            ' Each level caption states how the modulus is obtained at that level: laboratory,
            ' physical properties, or typical value.
            CheckBoxNiveau1SolTab.Text = "Niveau 1 : Mesure obtenue en laboratoire _____________________________________________________________________"
        ElseIf FHome.ChangeToAnglais.Checked Then
            CheckBoxNiveau1SolTab.Text = "Level 1: Laboratory measurement  ___________________________________________________________________________"
        End If
        CheckBoxNiveau1SolTab.UseVisualStyleBackColor = True
        '
        'LabelNiveau2SolParametreBSoto
        '
        LabelNiveau2SolParametreBSotoTab.AutoSize = True
        LabelNiveau2SolParametreBSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolParametreBSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "Paramètre b :" label at x 320 sits between the b button (ends at 314) and the value
        ' box at 390.
        LabelNiveau2SolParametreBSotoTab.Location = New System.Drawing.Point(320, 371)
        LabelNiveau2SolParametreBSotoTab.Name = "LabelNiveau2SolParametreBSoto" & NameTab
        LabelNiveau2SolParametreBSotoTab.Size = New System.Drawing.Size(70, 13)
        LabelNiveau2SolParametreBSotoTab.TabIndex = 229
        If FHome.ChangeToFrancais.Checked Then
            LabelNiveau2SolParametreBSotoTab.Text = "Paramètre b :"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelNiveau2SolParametreBSotoTab.Text = "Parameter b :"
        End If
        '
        'LabelNiveau2SolParametreBSoto
        '
        LabelNiveau2SolParametreBSotoTab.Visible = False
        '
        'TextBoNiveau2SolParametreBSoto
        '
        TextBoNiveau2SolParametreBSotoTab.Location = New System.Drawing.Point(390, 368)
        ' The control name begins with "TextBo" rather than "TextBox". Any lookup by name must use
        ' it exactly as written here, plus the tab suffix.
        TextBoNiveau2SolParametreBSotoTab.Name = "TextBoNiveau2SolParametreBSoto" & NameTab
        TextBoNiveau2SolParametreBSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoNiveau2SolParametreBSotoTab.TabIndex = 230
        '
        'TextBoNiveau2SolParametreBSoto
        '
        TextBoNiveau2SolParametreBSotoTab.Visible = False
        ' ReadOnly blocks typing but keeps the text selectable and copyable.
        TextBoNiveau2SolParametreBSotoTab.ReadOnly = True
        ' The box starts out showing "0" and keeps it until code assigns another value.
        TextBoNiveau2SolParametreBSotoTab.Text = "0"
        '
        'GroupBoxCommentaire
        '
        GroupBoxCommentaireTab.Visible = False
        ' The comment group holds three labels: a fixed caption, a material description, and a
        ' numeric warning. All three are hidden below.
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        ' At x 14 the comment group is two pixels right of the other two groups (12). Its top at y
        ' 612 is six pixels below the mechanical group.
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" & NameTab
        ' Height 64 puts the bottom of the comment group at y 676 (612 + 64), the lowest edge on
        ' the tab.
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        GroupBoxCommentaireTab.TabIndex = 8
        GroupBoxCommentaireTab.TabStop = False
        ' The title "Information" is set without a language test because the word is the same in
        ' both languages.
        GroupBoxCommentaireTab.Text = "Information"
        '
        'LabelInfoMateriauFixe
        '
        LabelInfoMateriauFixeTab.AutoSize = True
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The fixed caption spans x 6 to 114 (6 + 108), which is exactly where the material
        ' description label starts.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(6, 18)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" & NameTab
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        ' Label TabIndex values have no effect on focus, so 172 here does not compete with the
        ' NumericUpDown's 172 in the other group.
        LabelInfoMateriauFixeTab.TabIndex = 172
        If FHome.ChangeToFrancais.Checked Then
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelInfoMateriauFixeTab.Text = "Selected material:"
        End If
        '
        'LabelInfoMateriauFixe
        '
        LabelInfoMateriauFixeTab.Visible = False
        '
        'LabelInfoMateriau
        '
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The description label starts where the fixed caption ends, so the two read as one line
        ' at y 18.
        LabelInfoMateriauTab.Location = New System.Drawing.Point(114, 18)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" & NameTab
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 171
        If FHome.ChangeToFrancais.Checked Then
            ' This text is what the description label shows until other code replaces it.
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelInfoMateriauTab.Text = "Material information"
        End If
        '
        'LabelInfoMateriau
        '
        LabelInfoMateriauTab.Visible = False
        '
        'LabelWarningNumeric
        '
        LabelWarningNumericTab.AutoSize = True
        ' FromArgb with red 192, green 0 and blue 0 gives a dark red, which sets the warning apart
        ' from the other black labels. Each component is cast to Byte and back to Integer, so it
        ' must be in the range 0–255.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The warning sits on a second line at y 41, under the material line at y 18.
        LabelWarningNumericTab.Location = New System.Drawing.Point(141, 41)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" & NameTab
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If FHome.ChangeToFrancais.Checked Then
            ' The warning text is ready but stays hidden. Showing it is left to code that checks
            ' the entered coefficients.
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        ElseIf FHome.ChangeToAnglais.Checked Then
            LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
        End If
        '
        'LabelWarningNumeric
        '
        LabelWarningNumericTab.Visible = False


        ' The groups are revealed only after all children are configured. Because almost every
        ' child has its own Visible set to False, what appears is the two soil class controls, the
        ' three level check boxes and the empty-looking comment frame.
        GroupBoxPropriétéSolTab.Visible = True

        ' Showing the mechanical group makes the three level check boxes visible. Its other fifty
        ' controls stay hidden until code sets their own Visible to True.
        GroupBoxProprieteMecaniqueSolTab.Visible = True
        ' The comment group appears as an empty frame titled "Information", because all three of
        ' its labels were hidden above.
        GroupBoxCommentaireTab.Visible = True
    End Sub


End Class
