Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out one granular-layer tab from controls the caller has already created. It only
    ''' places, sizes, names and captions them. Every field starts hidden; only the three group
    ''' frames and the three level check boxes end up visible. Whatever shows the level-specific
    ''' fields must set Visible on them later. Tab.Name is read once and appended to every control
    ''' name, so it must be set before the call and be distinct for each tab built this way.
    ''' Otherwise two tabs produce identical control names.
    ''' </summary>
    Private Sub CreerTabGranulaire(ByVal Tab As TabPage, ByVal GroupBoxPropriétéGranulaireTab As System.Windows.Forms.GroupBox, ByVal GroupBoxProprieteMecaniqueGranulaireTab As System.Windows.Forms.GroupBox, ByVal GroupBoxCommentaireTab As System.Windows.Forms.GroupBox, ByVal ComboBoxGranulaireTab As System.Windows.Forms.ComboBox, ByVal LabelTypeGranulaireTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireDonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK33DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK3DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK22DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK2DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK11DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK1DonneeTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK33LabTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK3LabTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK22LabTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK2LabTab As System.Windows.Forms.Label, ByVal LabelNiveau3GranulaireModuleTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireCBRTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireWTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireDensite4Tab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireDensite1Tab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireWoptTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireSatTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireDensite7Tab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireFineTab As System.Windows.Forms.Label, ByVal LabelNiveau2GranulaireCuTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK11LabTab As System.Windows.Forms.Label, ByVal LabelNiveau1GranulaireK1LabTab As System.Windows.Forms.Label, ByVal ComboBoxNiveau2GranulaireDonneeTab As System.Windows.Forms.ComboBox, ByVal ComboBoxNiveau1GranulaireTab As System.Windows.Forms.ComboBox, ByVal TextBoxNiveau2GranulaireCBRTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireDensiteSecheTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireDensiteTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireCuTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireFineTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireDensiteGrainTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireWTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireWoptTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau2GranulaireSatTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK3DonneeTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK2DonneeTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK1DonneeTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK3LabTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK2LabTab As System.Windows.Forms.TextBox, ByVal TextBoxNiveau1GranulaireK1LabTab As System.Windows.Forms.TextBox, ByVal NumericUpDownNiveau3GranulaireTab As System.Windows.Forms.NumericUpDown, ByVal CheckBoxNiveau1GranulaireTab As System.Windows.Forms.CheckBox, ByVal CheckBoxNiveau2GranulaireTab As System.Windows.Forms.CheckBox, ByVal CheckBoxNiveau3GranulaireTab As System.Windows.Forms.CheckBox, ByVal RadioButtonNiveau2CBRGranulaireTab As System.Windows.Forms.RadioButton, ByVal RadioButtonNiveau2MellizoGranulaireTab As System.Windows.Forms.RadioButton, ByVal RadioButtonNiveau1DonneeGranulaireTab As System.Windows.Forms.RadioButton, ByVal RadioButtonNiveau1LabGranulaireTab As System.Windows.Forms.RadioButton, ByVal LabelInfoMateriauFixeTab As System.Windows.Forms.Label, ByVal LabelInfoMateriauTab As System.Windows.Forms.Label, ByVal LabelWarningNumericTab As System.Windows.Forms.Label, ByVal TextBoxNiveau2GranulaireAbsTab As System.Windows.Forms.TextBox, ByVal LabelNiveau2GranulaireAbsTab As System.Windows.Forms.Label)

        ' The three groups stack vertically on the tab. The class group covers Y 23–90, the
        ' mechanical group Y 107–606 and the information group Y 612–676. Making one taller means
        ' moving the Location of the groups below it.
        Tab.Controls.Add(GroupBoxCommentaireTab)
        Tab.Controls.Add(GroupBoxProprieteMecaniqueGranulaireTab)
        Tab.Controls.Add(GroupBoxPropriétéGranulaireTab)

        ' The tab's name is copied into a local once, so every Name assignment below appends the
        ' same suffix. Renaming the tab after this call leaves the child names as they were built.
        Dim Tabname As String
        Tabname = Tab.Name

        ' The three groups stay hidden while their children are added and configured, and are
        ' shown again only at the very end. Moving those final Visible = True lines earlier would
        ' let the tab display controls before their text, size and position are set.
        GroupBoxCommentaireTab.Visible = False
        GroupBoxProprieteMecaniqueGranulaireTab.Visible = False
        GroupBoxPropriétéGranulaireTab.Visible = False

        ' 
        ' GroupBoxPropriétéGranulaireTab
        ' 
        GroupBoxPropriétéGranulaireTab.Controls.Add(ComboBoxGranulaireTab)
        GroupBoxPropriétéGranulaireTab.Controls.Add(LabelTypeGranulaireTab)
        ' The class group uses X 12, the same left edge as the mechanical group at (12, 107). The
        ' information group further down is placed at X 14.
        GroupBoxPropriétéGranulaireTab.Location = New System.Drawing.Point(12, 23)
        ' Suffixing the control name with the tab's name keeps names distinct when this builder
        ' runs for several tabs on the same form.
        GroupBoxPropriétéGranulaireTab.Name = "GroupBoxPropriétéGranulaire" & Tabname
        ' At 650 by 67 pixels this frame ends at Y 90. Its two children, at Y 28 and Y 32, both
        ' fit within that height.
        GroupBoxPropriétéGranulaireTab.Size = New System.Drawing.Size(650, 67)
        ' Among the three frames on the tab, TabIndex 0 here, 1 on the mechanical group and 7 on
        ' the information group give keyboard order from top to bottom.
        GroupBoxPropriétéGranulaireTab.TabIndex = 0
        ' TabStop False leaves the frame itself out of keyboard navigation, so the Tab key moves
        ' among its children by their own TabIndex values.
        GroupBoxPropriétéGranulaireTab.TabStop = False
        ' Each caption is assigned only when General.French or General.English is true. If neither
        ' flag is set, the control keeps whatever text it had before this call, so one of the two
        ' must be set before the tab is built.
        If General.French Then
            GroupBoxPropriétéGranulaireTab.Text = "Classe du matériau granulaire"
        ElseIf General.English Then
            GroupBoxPropriétéGranulaireTab.Text = "Granular material type"
        End If
        ' 
        ' ComboBoxGranulaireTab
        ' 
        ComboBoxGranulaireTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' With the DropDownList style set just above, only entries from the list can be chosen and
        ' nothing can be typed. The selection stays at SelectedIndex −1 until items are added and
        ' one is picked.
        ComboBoxGranulaireTab.FormattingEnabled = True
        ' The combo at (230, 28) pairs with its caption at (45, 32), which sits 4 pixels lower so
        ' the text lines up with the 21-pixel box. A 178-pixel caption starting at 45 ends at 223,
        ' leaving 7 pixels before the box.
        ComboBoxGranulaireTab.Location = New System.Drawing.Point(230, 28)
        ComboBoxGranulaireTab.Name = "ComboBoxGranulaire" & Tabname
        ComboBoxGranulaireTab.Size = New System.Drawing.Size(250, 21)
        ' The caption has TabIndex 2 and the combo 3. A label never takes focus, so Tab lands on
        ' the combo.
        ComboBoxGranulaireTab.TabIndex = 3
        ' 
        ' LabelTypeGranulaireTab
        ' 
        LabelTypeGranulaireTab.AutoSize = True
        LabelTypeGranulaireTab.Location = New System.Drawing.Point(45, 32)
        LabelTypeGranulaireTab.Name = "LabelTypeGranulaire" & Tabname
        LabelTypeGranulaireTab.Size = New System.Drawing.Size(178, 13)
        LabelTypeGranulaireTab.TabIndex = 2
        If General.French Then
            LabelTypeGranulaireTab.Text = "Classification du matériau granulaire:"
        ElseIf General.English Then
            LabelTypeGranulaireTab.Text = "Classification of granular material:"
        End If

        ' 
        ' GroupBoxProprieteMecaniqueGranulaireTab
        ' 
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDonneeTab)
        ' Every field of the three levels goes into this single frame. This method separates them
        ' only by their Y positions and hides each of them.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(ComboBoxNiveau2GranulaireDonneeTab)
        ' Controls added earlier sit higher in the z-order. Each small digit label ("1", "2", "3")
        ' is added before its "Parameter k" label. Where the two overlap by 3 pixels, the digit
        ' therefore draws over the k label. Keep each digit ahead of its k label if this list is
        ' reordered.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK33DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK3DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK22DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK2DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK11DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK1DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK33LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK3LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK22LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK2LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(NumericUpDownNiveau3GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau3GranulaireModuleTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireCBRTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireCBRTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteSecheTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireCuTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireFineTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteGrainTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireWTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireWoptTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireSatTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireWTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite4Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite1Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireWoptTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireSatTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite7Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireFineTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireCuTab)
        ' The radio buttons added here, and the two added a few lines below, all share this frame
        ' as their container.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau2CBRGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau2MellizoGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK3DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK2DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK1DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(ComboBoxNiveau1GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau1DonneeGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau1LabGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK3LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK2LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK1LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK11LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau3GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau2GranulaireTab)
        ' The level check boxes are added after nearly every field, so they sit lower in the
        ' z-order. Any field that overlapped one of their long captions would draw above it.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau1GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK1LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireAbsTab)
        ' The absorption pair is added last of all. Its position comes from the grid computation
        ' further down, like the other property boxes.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireAbsTab)

        ' The group starts 17 pixels below the class group (23 + 67 = 90, then 107). At 499 pixels
        ' tall it ends at Y 606, just above the information group at 612.
        GroupBoxProprieteMecaniqueGranulaireTab.Location = New System.Drawing.Point(12, 107)
        ' The group name takes the same tab suffix as its children. This lets code that searches a
        ' form's controls by name tell the frames of different tabs apart.
        GroupBoxProprieteMecaniqueGranulaireTab.Name = "GroupBoxProprieteMecaniqueGranulaire" & Tabname
        GroupBoxProprieteMecaniqueGranulaireTab.Size = New System.Drawing.Size(650, 499)
        ' TabIndex 1 places this frame between the class frame (0) and the information frame (7)
        ' when moving through the tab by keyboard.
        GroupBoxProprieteMecaniqueGranulaireTab.TabIndex = 1
        GroupBoxProprieteMecaniqueGranulaireTab.TabStop = False
        If General.French Then
            GroupBoxProprieteMecaniqueGranulaireTab.Text = "Propriété mécanique du matériau"
        ElseIf General.English Then
            GroupBoxProprieteMecaniqueGranulaireTab.Text = "Mechanical property of the material"
        End If

        ' 
        ' LabelNiveau2GranulaireDonneeTab
        ' 
        LabelNiveau2GranulaireDonneeTab.AutoSize = True
        ' Transparent lets the frame's background show through the label. The digit labels rely on
        ' this where they overlap the k captions. The property-grid captions further down paint
        ' the solid control colour instead.
        LabelNiveau2GranulaireDonneeTab.BackColor = System.Drawing.Color.Transparent
        ' The last Font argument is the GDI character set, 0 here, repeated on every label font in
        ' this method.
        LabelNiveau2GranulaireDonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label and combo box follow the same 4-pixel offset as the property grid: label Y 240,
        ' box Y 236.
        LabelNiveau2GranulaireDonneeTab.Location = New System.Drawing.Point(4, 240)
        LabelNiveau2GranulaireDonneeTab.Name = "LabelNiveau2GranulaireDonnee" & Tabname
        ' A 312-pixel caption starting at X 4 ends at 316, 4 pixels before the combo at X 320.
        LabelNiveau2GranulaireDonneeTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau2GranulaireDonneeTab.TabIndex = 187
        If General.French Then
            LabelNiveau2GranulaireDonneeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        ElseIf General.English Then
            LabelNiveau2GranulaireDonneeTab.Text = "Enter new measurements or selection from the database:"
        End If
        LabelNiveau2GranulaireDonneeTab.Visible = False
        ' 
        ' ComboBoxNiveau2GranulaireDonneeTab
        ' 
        ComboBoxNiveau2GranulaireDonneeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' Same DropDownList rule: only listed entries, no typed text.
        ComboBoxNiveau2GranulaireDonneeTab.FormattingEnabled = True
        ' With a 21-pixel height, the combo's bottom edge is at Y 257. That is above the first
        ' property row, with its caption at Y 280 and box at Y 276.
        ComboBoxNiveau2GranulaireDonneeTab.Location = New System.Drawing.Point(320, 236)
        ComboBoxNiveau2GranulaireDonneeTab.Name = "ComboBoxNiveau2GranulaireDonnee" & Tabname
        ComboBoxNiveau2GranulaireDonneeTab.Size = New System.Drawing.Size(200, 21)
        ' Among the controls in this frame that can take focus, 186 is the highest TabIndex. Tab
        ' therefore reaches this combo after the property boxes in the 163–171 range.
        ComboBoxNiveau2GranulaireDonneeTab.TabIndex = 186
        ComboBoxNiveau2GranulaireDonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK33DonneeTab
        ' 
        LabelNiveau1GranulaireK33DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK33DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK33DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK33DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "Parameter k" label and this smaller 7.5-point digit label together read as a
        ' subscripted parameter name. The digit sits 5 pixels lower (175 against 170) with zero
        ' margin, at X = 441, where the 64-pixel k label starting at 380 ends (380 + 64 = 444).
        ' The k1 and k2 pairs follow the same rule: 40 + 64 = 104 with the digit at 101, and 208 +
        ' 64 = 272 with the digit at 269. Moving one label of a pair without the other breaks the
        ' effect.
        LabelNiveau1GranulaireK33DonneeTab.Location = New System.Drawing.Point(441, 175)
        ' Margin is honoured only by layout engines such as FlowLayoutPanel. Inside this group
        ' box, children are placed by Location, so the digit's position comes from Location alone.
        LabelNiveau1GranulaireK33DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK33DonneeTab.Name = "LabelNiveau1GranulaireK33Donnee" & Tabname
        ' RightToLeft.No keeps the digit in left-to-right rendering, whatever RightToLeft setting
        ' the parent frame carries.
        LabelNiveau1GranulaireK33DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        ' With AutoSize on, this 13-by-13 size is recomputed from the 7.5-point "3". The digit's
        ' real width therefore follows the font metrics rather than this value.
        LabelNiveau1GranulaireK33DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK33DonneeTab.TabIndex = 184
        ' The digit captions are fixed strings assigned outside the language test. They are set
        ' even when neither language flag is true.
        LabelNiveau1GranulaireK33DonneeTab.Text = "3"
        ' MiddleCenter centres the digit inside its own bounds. With AutoSize those bounds hug the
        ' text, so this alignment only becomes visible if AutoSize is turned off.
        LabelNiveau1GranulaireK33DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK33DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK3DonneeTab
        ' 
        LabelNiveau1GranulaireK3DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK3DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK3DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k3 caption starts at X 380 on the same Y 170 as its read-only box at X 461. Caption
        ' and digit span 380 to 454, leaving 7 pixels before the box. For k2 the gap is 8 (282 to
        ' 290), and for k1 it is 5 (114 to 119).
        LabelNiveau1GranulaireK3DonneeTab.Location = New System.Drawing.Point(380, 170)
        LabelNiveau1GranulaireK3DonneeTab.Name = "LabelNiveau1GranulaireK3Donnee" & Tabname
        ' The digit offsets are worked out from this 64-pixel caption width. AutoSize remeasures
        ' the caption after its text is set, so a translation of a different length moves where
        ' the caption really ends, while the digit stays at X 441.
        LabelNiveau1GranulaireK3DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK3DonneeTab.TabIndex = 185
        If General.French Then
            LabelNiveau1GranulaireK3DonneeTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK3DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK3DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK22DonneeTab
        ' 
        LabelNiveau1GranulaireK22DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK22DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK22DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK22DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK22DonneeTab.Location = New System.Drawing.Point(269, 175)
        LabelNiveau1GranulaireK22DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK22DonneeTab.Name = "LabelNiveau1GranulaireK22Donnee" & Tabname
        LabelNiveau1GranulaireK22DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK22DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK22DonneeTab.TabIndex = 182
        LabelNiveau1GranulaireK22DonneeTab.Text = "2"
        LabelNiveau1GranulaireK22DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK22DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK2DonneeTab
        ' 
        LabelNiveau1GranulaireK2DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK2DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK2DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k2 caption at X 208 starts 20 pixels after the k1 box ends (119 + 69 = 188). The
        ' caption-digit-box triplets repeat roughly every 170 pixels: 40, 208 and 380.
        LabelNiveau1GranulaireK2DonneeTab.Location = New System.Drawing.Point(208, 170)
        LabelNiveau1GranulaireK2DonneeTab.Name = "LabelNiveau1GranulaireK2Donnee" & Tabname
        LabelNiveau1GranulaireK2DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK2DonneeTab.TabIndex = 183
        If General.French Then
            LabelNiveau1GranulaireK2DonneeTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK2DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK2DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK11DonneeTab
        ' 
        LabelNiveau1GranulaireK11DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK11DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK11DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK11DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK11DonneeTab.Location = New System.Drawing.Point(101, 175)
        LabelNiveau1GranulaireK11DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK11DonneeTab.Name = "LabelNiveau1GranulaireK11Donnee" & Tabname
        LabelNiveau1GranulaireK11DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK11DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK11DonneeTab.TabIndex = 177
        LabelNiveau1GranulaireK11DonneeTab.Text = "1"
        LabelNiveau1GranulaireK11DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK11DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK1DonneeTab
        ' 
        LabelNiveau1GranulaireK1DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK1DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK1DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK1DonneeTab.Location = New System.Drawing.Point(40, 170)
        LabelNiveau1GranulaireK1DonneeTab.Name = "LabelNiveau1GranulaireK1Donnee" & Tabname
        LabelNiveau1GranulaireK1DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK1DonneeTab.TabIndex = 178
        If General.French Then
            LabelNiveau1GranulaireK1DonneeTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK1DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK1DonneeTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK33LabTab
        ' 
        LabelNiveau1GranulaireK33LabTab.AllowDrop = True
        LabelNiveau1GranulaireK33LabTab.AutoSize = True
        LabelNiveau1GranulaireK33LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK33LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The editable row at Y = 60/65 and the read-only row at Y = 170/175 use the same X
        ' positions (40, 101, 119 / 208, 269, 290 / 380, 441, 461), 110 pixels apart. A horizontal
        ' change to one row should be repeated on the other so they stay aligned.
        LabelNiveau1GranulaireK33LabTab.Location = New System.Drawing.Point(441, 65)
        LabelNiveau1GranulaireK33LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK33LabTab.Name = "LabelNiveau1GranulaireK33Lab" & Tabname
        LabelNiveau1GranulaireK33LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK33LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK33LabTab.TabIndex = 173
        LabelNiveau1GranulaireK33LabTab.Text = "3"
        LabelNiveau1GranulaireK33LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK33LabTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK3LabTab
        ' 
        LabelNiveau1GranulaireK3LabTab.AutoSize = True
        LabelNiveau1GranulaireK3LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK3LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The editable k3 caption at (380, 60) uses the same X as its read-only twin at (380,
        ' 170). Its box follows at (461, 60).
        LabelNiveau1GranulaireK3LabTab.Location = New System.Drawing.Point(380, 60)
        LabelNiveau1GranulaireK3LabTab.Name = "LabelNiveau1GranulaireK3Lab" & Tabname
        LabelNiveau1GranulaireK3LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK3LabTab.TabIndex = 174
        If General.French Then
            LabelNiveau1GranulaireK3LabTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK3LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK3LabTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK22LabTab
        ' 
        LabelNiveau1GranulaireK22LabTab.AllowDrop = True
        LabelNiveau1GranulaireK22LabTab.AutoSize = True
        LabelNiveau1GranulaireK22LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK22LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK22LabTab.Location = New System.Drawing.Point(269, 65)
        LabelNiveau1GranulaireK22LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK22LabTab.Name = "LabelNiveau1GranulaireK22Lab" & Tabname
        LabelNiveau1GranulaireK22LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK22LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK22LabTab.TabIndex = 171
        LabelNiveau1GranulaireK22LabTab.Text = "2"
        LabelNiveau1GranulaireK22LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK22LabTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK2LabTab
        ' 
        LabelNiveau1GranulaireK2LabTab.AutoSize = True
        LabelNiveau1GranulaireK2LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK2LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK2LabTab.Location = New System.Drawing.Point(208, 60)
        LabelNiveau1GranulaireK2LabTab.Name = "LabelNiveau1GranulaireK2Lab" & Tabname
        LabelNiveau1GranulaireK2LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK2LabTab.TabIndex = 172
        If General.French Then
            LabelNiveau1GranulaireK2LabTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK2LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK2LabTab.Visible = False
        ' 
        ' NumericUpDownNiveau3GranulaireTab
        ' 
        NumericUpDownNiveau3GranulaireTab.Location = New System.Drawing.Point(325, 464)
        ' New Decimal({100000, 0, 0, 0}) gives the low, middle and high 32-bit words plus a zero
        ' sign-and-scale word, i.e. exactly 100000. With the default Minimum of 0, the modulus
        ' entry is limited to 0–100000 (MPa per its label).
        NumericUpDownNiveau3GranulaireTab.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        ' The Maximum set above replaces the control's default ceiling of 100. Minimum, Increment
        ' and DecimalPlaces keep their defaults of 0, 1 and 0, so the value starts at 0 and is
        ' shown without decimals. A typed value outside 0–100000 is clamped to the nearest bound
        ' when the text is parsed.
        NumericUpDownNiveau3GranulaireTab.Name = "NumericUpDownNiveau3Granulaire" & Tabname
        ' The 120-pixel box at X 325 ends at X 445. Its bottom at Y 484 leaves 15 pixels to the
        ' 499-pixel bottom of the frame.
        NumericUpDownNiveau3GranulaireTab.Size = New System.Drawing.Size(120, 20)
        NumericUpDownNiveau3GranulaireTab.TabIndex = 170
        NumericUpDownNiveau3GranulaireTab.Visible = False
        ' 
        ' LabelNiveau3GranulaireModuleTab
        ' 
        LabelNiveau3GranulaireModuleTab.AutoSize = True
        ' This level-3 caption paints the solid control colour rather than Transparent, like the
        ' level-2 captions that follow. It draws an opaque background over whatever lies behind
        ' it.
        LabelNiveau3GranulaireModuleTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau3GranulaireModuleTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption runs from X 149 to 323 (149 + 174), ending 2 pixels before the modulus box
        ' at X 325. It sits 4 pixels below the box, the same offset used elsewhere.
        LabelNiveau3GranulaireModuleTab.Location = New System.Drawing.Point(149, 468)
        LabelNiveau3GranulaireModuleTab.Name = "LabelNiveau3GranulaireModule" & Tabname
        LabelNiveau3GranulaireModuleTab.Size = New System.Drawing.Size(174, 13)
        LabelNiveau3GranulaireModuleTab.TabIndex = 169
        If General.French Then
            LabelNiveau3GranulaireModuleTab.Text = "Valeur du module réversible (MPa) :"
        ElseIf General.English Then
            LabelNiveau3GranulaireModuleTab.Text = "Resilient modulus value (MPa) :"
        End If
        LabelNiveau3GranulaireModuleTab.Visible = False
        ' 
        ' TextBoxNiveau2GranulaireCBRTab
        ' 
        TextBoxNiveau2GranulaireCBRTab.Location = New System.Drawing.Point(320, 398)
        ' The CBR box at (320, 398) sits under the CBR radio at Y 373. It is 2 pixels above its
        ' caption at Y 400, a smaller offset than the 4 pixels used in the property grid.
        TextBoxNiveau2GranulaireCBRTab.Name = "TextBoxNiveau2GranulaireCBR" & Tabname
        ' The 69-pixel width matches the k boxes. It is wider than the 50-pixel ComL used for the
        ' property grid.
        TextBoxNiveau2GranulaireCBRTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2GranulaireCBRTab.TabIndex = 168
        TextBoxNiveau2GranulaireCBRTab.Visible = False
        ' 
        ' LabelNiveau2GranulaireCBRTab
        ' 
        LabelNiveau2GranulaireCBRTab.AutoSize = True
        LabelNiveau2GranulaireCBRTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireCBRTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption runs from X 180 to exactly X 320 (180 + 140), where the CBR box begins.
        LabelNiveau2GranulaireCBRTab.Location = New System.Drawing.Point(180, 400)
        LabelNiveau2GranulaireCBRTab.Name = "LabelNiveau2GranulaireCBR" & Tabname
        LabelNiveau2GranulaireCBRTab.Size = New System.Drawing.Size(140, 13)
        LabelNiveau2GranulaireCBRTab.TabIndex = 167
        ' The same caption serves both languages, so it is assigned outside the French/English
        ' test and is set even when neither flag is true.
        LabelNiveau2GranulaireCBRTab.Text = "California Bearing Ratio (%) :"
        LabelNiveau2GranulaireCBRTab.Visible = False
        ' 
        ' Positionnement des textbox de propriétés granulaire
        '
        Dim X0 As Integer = 5 'position de départ en X
        ' Y0 = 280 starts the grid below the database combo, which ends at 236 + 21 = 257. With
        ' three rows 30 pixels apart, the last box ends at 336 + 20 = 356, above the CBR radio at
        ' Y 373.
        Dim Y0 As Integer = 280 'position de départ en Y
        Dim X As Integer
        Dim Y As Integer

        ' SpaceXbox serves two roles. It is the distance from a caption's X to its box's X in
        ' column 1, and it also counts once per column when stepping to the next column. So
        ' caption-to-box distances are 140, 150 and 160 in columns 1, 2 and 3.
        Dim SpaceXbox As Integer = 140 'espacement entre l'étiquette et la textbox
        ' SpaceXlabel is the step from one column's box X to the next column's caption X. The
        ' column-1 box at 145 plus 65 gives the column-2 caption at 210, and the column-2 box at
        ' 360 plus 65 gives the column-3 caption at 425.
        Dim SpaceXlabel As Integer = 65 'espacement entre deux étiquettes
        ' With rows 30 pixels apart, the captions of each column land at Y 280, 310 and 340.
        Dim SpaceYlabel As Integer = 30 'espacement entre deux étiquettes

        ' ComL sets only the width; every grid box keeps a height of 20. The column-3 boxes start
        ' at X 585 and end at 635, inside the 650-pixel frame.
        Dim ComL As Integer = 50 ' taille en longueur des textbox

        ' Tab order for the nine property boxes starts at 163 and rises by IncOrder in the order
        ' the blocks below are written: Fine 163, Cu 164, Abs 165, Wopt 166, Sat 167, W 168, ρdmax
        ' 169, ρs 170, ρd 171. The keyboard therefore goes down column 1, then column 2, then
        ' column 3. Reordering the blocks or changing the start value changes that sequence. Other
        ' controls in this group keep the fixed TabIndex values written on them.
        Dim TabOrderGranu As Integer = 163 'compteur du tab order
        ' IncOrder is a constant, so the step cannot change partway through. With a value of 1 the
        ' nine boxes take consecutive TabIndex values with no gaps.
        Const IncOrder As Integer = 1 'incrémentation du tab order

        ' Fine, F (%):
        X = X0
        Y = Y0
        LabelNiveau2GranulaireFineTab.AutoSize = True
        LabelNiveau2GranulaireFineTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireFineTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The fines caption is the top of column 1, at (5, 280).
        LabelNiveau2GranulaireFineTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireFineTab.Name = "LabelNiveau2GranulaireFine" & Tabname
        LabelNiveau2GranulaireFineTab.Size = New System.Drawing.Size(166, 13)
        If General.French Then
            LabelNiveau2GranulaireFineTab.Text = "Pourcentage de fines, F (%):"
        ElseIf General.English Then
            LabelNiveau2GranulaireFineTab.Text = "Percentage of fines, F (%) :"
        End If
        LabelNiveau2GranulaireFineTab.Visible = False

        ' The column-1 box X is 5 + 140 = 145.
        X = X0 + SpaceXbox
        ' Every text box is placed 4 pixels above its label's Y. That centres the 20-pixel box
        ' roughly on the 13-pixel label: (20 − 13) / 2 ≈ 4. Row 1 gives label Y 280 and box Y 276.
        ' Row 3 gives 340 and 336.
        Y = Y0 - 4
        TextBoxNiveau2GranulaireFineTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireFineTab.Name = "TextBoxNiveau2GranulaireFine" & Tabname
        TextBoxNiveau2GranulaireFineTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireFineTab.TabIndex = TabOrderGranu
        ' Each box takes the current counter value, and the counter is bumped after the
        ' assignment. Bumping first would skip 163 and shift every later box by one.
        TabOrderGranu = TabOrderGranu + IncOrder
        TextBoxNiveau2GranulaireFineTab.Visible = False

        ' Coefficient d'uniformité, Cu
        X = X0
        ' The second row of column 1 is at Y 280 + 30 = 310.
        Y = Y0 + SpaceYlabel
        LabelNiveau2GranulaireCuTab.AutoSize = True
        LabelNiveau2GranulaireCuTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireCuTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireCuTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireCuTab.Name = "LabelNiveau2GranulaireCu" & Tabname
        LabelNiveau2GranulaireCuTab.Size = New System.Drawing.Size(135, 13)
        If General.French Then
            LabelNiveau2GranulaireCuTab.Text = "Coefficient d'uniformité, Cu:"
        ElseIf General.English Then
            LabelNiveau2GranulaireCuTab.Text = "Uniformity coefficient, Cu  :"
        End If
        LabelNiveau2GranulaireCuTab.Visible = False

        X = X0 + SpaceXbox
        ' The uniformity box lands at (145, 306), 4 pixels above its caption at Y 310.
        Y = Y0 + SpaceYlabel - 4
        TextBoxNiveau2GranulaireCuTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireCuTab.Name = "TextBoxNiveau2GranulaireCu" & Tabname
        TextBoxNiveau2GranulaireCuTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireCuTab.TabIndex = TabOrderGranu
        ' This block sets Visible before bumping the counter, while other blocks bump first. Both
        ' orders have the same effect, because only TabIndex reads the counter.
        TextBoxNiveau2GranulaireCuTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Absorption, Abs(%):
        X = X0
        ' Absorption is the third row of column 1, with its caption at Y 280 + 2 × 30 = 340.
        Y = Y0 + 2 * SpaceYlabel
        LabelNiveau2GranulaireAbsTab.AutoSize = True
        LabelNiveau2GranulaireAbsTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireAbsTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireAbsTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireAbsTab.Name = "LabelNiveau2GranulaireAbs" & Tabname
        LabelNiveau2GranulaireAbsTab.Size = New System.Drawing.Size(84, 13)
        ' Both language branches assign identical absorption text.
        If General.French Then
            LabelNiveau2GranulaireAbsTab.Text = "Absorption, Abs (%):"
        ElseIf General.English Then
            LabelNiveau2GranulaireAbsTab.Text = "Absorption, Abs (%):"
        End If
        LabelNiveau2GranulaireAbsTab.Visible = False

        X = X0 + SpaceXbox
        ' The absorption box lands at (145, 336).
        Y = Y0 + 2 * SpaceYlabel - 4
        TextBoxNiveau2GranulaireAbsTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireAbsTab.Name = "TextBoxNiveau2GranulaireAbs" & Tabname
        TextBoxNiveau2GranulaireAbsTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireAbsTab.TabIndex = TabOrderGranu
        TabOrderGranu = TabOrderGranu + IncOrder
        TextBoxNiveau2GranulaireAbsTab.Visible = False

        ' Extra gap applied only right of column 1. Column 2 boxes get it once, column 3 labels
        ' once and column 3 boxes three times.
        Dim SpaceXlabelIntra As Integer = 10

        ' Column-2 captions start at X 5 + 140 + 65 = 210. Y returns to the first row at 280.
        X = X0 + SpaceXbox + SpaceXlabel
        Y = Y0

        ' Teneur en eau opt.Wopt(%):
        LabelNiveau2GranulaireWoptTab.AutoSize = True
        LabelNiveau2GranulaireWoptTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireWoptTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireWoptTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireWoptTab.Name = "LabelNiveau2GranulaireWopt" & Tabname
        LabelNiveau2GranulaireWoptTab.Size = New System.Drawing.Size(154, 13)
        If General.French Then
            LabelNiveau2GranulaireWoptTab.Text = "Teneur en eau opt., Wopt (%):"
        ElseIf General.English Then
            LabelNiveau2GranulaireWoptTab.Text = "Optimal water cont., Wopt(%):"
        End If
        LabelNiveau2GranulaireWoptTab.Visible = False

        ' Column-2 boxes sit at X 5 + 280 + 65 + 10 = 360. Each column-2 caption thus gets 150
        ' pixels before its box, instead of the 140 used in column 1.
        X = X0 + 2 * SpaceXbox + SpaceXlabel + SpaceXlabelIntra
        Y = Y0 - 4
        TextBoxNiveau2GranulaireWoptTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireWoptTab.Name = "TextBoxNiveau2GranulaireWopt" & Tabname
        TextBoxNiveau2GranulaireWoptTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireWoptTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireWoptTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Degré de saturation, Sat(%):
        X = X0 + SpaceXbox + SpaceXlabel
        ' Saturation takes row 2 of column 2, at Y 310.
        Y = Y0 + SpaceYlabel
        LabelNiveau2GranulaireSatTab.AutoSize = True
        LabelNiveau2GranulaireSatTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireSatTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireSatTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireSatTab.Name = "LabelNiveau2GranulaireSat" & Tabname
        LabelNiveau2GranulaireSatTab.Size = New System.Drawing.Size(125, 13)
        If General.French Then
            LabelNiveau2GranulaireSatTab.Text = "Degré de saturation, Sat(%):"
        ElseIf General.English Then
            LabelNiveau2GranulaireSatTab.Text = "Saturation degree, Sat (%) :"
        End If
        LabelNiveau2GranulaireSatTab.Visible = False

        X = X0 + 2 * SpaceXbox + SpaceXlabel + SpaceXlabelIntra
        ' The saturation box lands at (360, 306).
        Y = Y0 + SpaceYlabel - 4
        TextBoxNiveau2GranulaireSatTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireSatTab.Name = "TextBoxNiveau2GranulaireSat" & Tabname
        TextBoxNiveau2GranulaireSatTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireSatTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireSatTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Teneur en eau, W (%) :
        X = X0 + SpaceXbox + SpaceXlabel
        ' Water content takes row 3 of column 2, at Y 340.
        Y = Y0 + SpaceYlabel * 2
        LabelNiveau2GranulaireWTab.AutoSize = True
        LabelNiveau2GranulaireWTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireWTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireWTab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireWTab.Name = "LabelNiveau2GranulaireW" & Tabname
        LabelNiveau2GranulaireWTab.Size = New System.Drawing.Size(97, 13)
        If General.French Then
            LabelNiveau2GranulaireWTab.Text = "Teneur en eau, W (%) :"
        ElseIf General.English Then
            LabelNiveau2GranulaireWTab.Text = "Water content, W (%) :"
        End If
        LabelNiveau2GranulaireWTab.Visible = False

        X = X0 + 2 * SpaceXbox + SpaceXlabel + SpaceXlabelIntra
        ' The water-content box lands at (360, 336).
        Y = Y0 + SpaceYlabel * 2 - 4
        TextBoxNiveau2GranulaireWTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireWTab.Name = "TextBoxNiveau2GranulaireW" & Tabname
        TextBoxNiveau2GranulaireWTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireWTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireWTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Densité sèche maximale, pdmax
        X = X0 + 2 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra
        Y = Y0
        LabelNiveau2GranulaireDensite1Tab.AutoSize = True
        LabelNiveau2GranulaireDensite1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite1Tab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireDensite1Tab.Name = "LabelNiveau2GranulaireDensite1" & Tabname
        LabelNiveau2GranulaireDensite1Tab.Size = New System.Drawing.Size(167, 13)
        If General.French Then
            LabelNiveau2GranulaireDensite1Tab.Text = "DSM, ρ dmax (kg/m3) :"
        ElseIf General.English Then
            ' The leading spaces push the English caption right within an auto-sized label whose X
            ' is fixed at 425. The shorter English wording therefore ends nearer its box at X =
            ' 585. The French caption has no padding.
            LabelNiveau2GranulaireDensite1Tab.Text = "          MDD, ρ dmax (kg/m3):"
        End If
        LabelNiveau2GranulaireDensite1Tab.Visible = False

        ' Column-3 boxes sit at X 5 + 420 + 130 + 30 = 585, 160 pixels right of their captions.
        ' That is the widest caption-to-box gap of the three columns.
        X = X0 + 3 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra * 3
        Y = Y0 - 4
        TextBoxNiveau2GranulaireDensiteTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireDensiteTab.Name = "TextBoxNiveau2GranulaireDensite" & Tabname
        TextBoxNiveau2GranulaireDensiteTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireDensiteTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireDensiteTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Densité grain
        X = X0 + 2 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra
        ' Grain density takes row 2 of column 3, with its caption at (425, 310) and its box at
        ' (585, 306).
        Y = Y0 + SpaceYlabel
        LabelNiveau2GranulaireDensite7Tab.AutoSize = True
        LabelNiveau2GranulaireDensite7Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite7Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite7Tab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireDensite7Tab.Name = "LabelNiveau2GranulaireDensite7" & Tabname
        LabelNiveau2GranulaireDensite7Tab.Size = New System.Drawing.Size(120, 13)
        If General.French Then
            LabelNiveau2GranulaireDensite7Tab.Text = "Densité des grains, ρ s (kg/m3):"
        ElseIf General.English Then
            ' This English caption carries the same ten leading spaces as the ρdmax caption above
            ' and the ρd caption below. The three English captions in column 3 therefore start
            ' equally far right.
            LabelNiveau2GranulaireDensite7Tab.Text = "          Soil density,  ρ s (kg/m3) :"
        End If
        LabelNiveau2GranulaireDensite7Tab.Visible = False

        X = X0 + 3 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra * 3
        Y = Y0 + SpaceYlabel - 4
        TextBoxNiveau2GranulaireDensiteGrainTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireDensiteGrainTab.Name = "TextBoxNiveau2GranulaireDensiteGrain" & Tabname
        TextBoxNiveau2GranulaireDensiteGrainTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireDensiteGrainTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireDensiteGrainTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' Densité sèche, pd 
        X = X0 + 2 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra
        ' Dry density takes row 3 of column 3, with its caption at (425, 340) and its box at (585,
        ' 336).
        Y = Y0 + 2 * SpaceYlabel
        LabelNiveau2GranulaireDensite4Tab.AutoSize = True
        LabelNiveau2GranulaireDensite4Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite4Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite4Tab.Location = New System.Drawing.Point(X, Y)
        LabelNiveau2GranulaireDensite4Tab.Name = "LabelNiveau2GranulaireDensite4" & Tabname
        LabelNiveau2GranulaireDensite4Tab.Size = New System.Drawing.Size(102, 13)
        If General.French Then
            LabelNiveau2GranulaireDensite4Tab.Text = "Densité sèche, ρ d (kg/m3):"
        ElseIf General.English Then
            LabelNiveau2GranulaireDensite4Tab.Text = "          Dry density, ρ d (kg/m3):"
        End If
        ' The right alignment applies inside the label's own bounds. Because AutoSize fits those
        ' bounds to the text, the label's left edge stays at its Location.
        LabelNiveau2GranulaireDensite4Tab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelNiveau2GranulaireDensite4Tab.Visible = False

        X = X0 + 3 * SpaceXbox + 2 * SpaceXlabel + SpaceXlabelIntra * 3
        Y = Y0 + 2 * SpaceYlabel - 4
        TextBoxNiveau2GranulaireDensiteSecheTab.Location = New System.Drawing.Point(X, Y)
        TextBoxNiveau2GranulaireDensiteSecheTab.Name = "TextBoxNiveau2GranulaireDensiteSeche" & Tabname
        TextBoxNiveau2GranulaireDensiteSecheTab.Size = New System.Drawing.Size(ComL, 20)
        TextBoxNiveau2GranulaireDensiteSecheTab.TabIndex = TabOrderGranu
        TextBoxNiveau2GranulaireDensiteSecheTab.Visible = False
        TabOrderGranu = TabOrderGranu + IncOrder

        ' 
        ' RadioButtonNiveau2CBRGranulaireTab
        ' 
        RadioButtonNiveau2CBRGranulaireTab.AutoSize = True
        ' The three radio buttons on this tab share this group box as their container. Windows
        ' Forms therefore treats them as one exclusive set. Choosing the database option at Y =
        ' 130 clears the CBR option at Y = 373 and the model option at Y = 210, and the reverse.
        RadioButtonNiveau2CBRGranulaireTab.Location = New System.Drawing.Point(18, 373)
        RadioButtonNiveau2CBRGranulaireTab.Name = "RadioButtonNiveau2CBRGranulaire" & Tabname
        RadioButtonNiveau2CBRGranulaireTab.Size = New System.Drawing.Size(151, 17)
        ' Radio TabIndex values run 133 (laboratory), 134 (database), 145 (model) and 146 (CBR).
        ' Tab therefore visits the options from top to bottom on screen.
        RadioButtonNiveau2CBRGranulaireTab.TabIndex = 146
        RadioButtonNiveau2CBRGranulaireTab.TabStop = True
        If General.French Then
            RadioButtonNiveau2CBRGranulaireTab.Text = "Estimation à partir du CBR:"
        ElseIf General.English Then
            RadioButtonNiveau2CBRGranulaireTab.Text = "Estimation based on CBR:"
        End If
        ' UseVisualStyleBackColor True paints the button background from the current visual style
        ' instead of from BackColor.
        RadioButtonNiveau2CBRGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2CBRGranulaireTab.Visible = False
        ' 
        ' RadioButtonNiveau2MellizoGranulaireTab
        ' 
        RadioButtonNiveau2MellizoGranulaireTab.AutoSize = True
        ' The model option at (18, 210) sits between the read-only k row at Y 170 and the database
        ' combo at Y 236.
        RadioButtonNiveau2MellizoGranulaireTab.Location = New System.Drawing.Point(18, 210)
        RadioButtonNiveau2MellizoGranulaireTab.Name = "RadioButtonNiveau2MellizoGranulaire" & Tabname
        RadioButtonNiveau2MellizoGranulaireTab.Size = New System.Drawing.Size(274, 17)
        RadioButtonNiveau2MellizoGranulaireTab.TabIndex = 145
        RadioButtonNiveau2MellizoGranulaireTab.TabStop = True
        If General.French Then
            RadioButtonNiveau2MellizoGranulaireTab.Text = "Estimation à partir du modèle Mellizo, Bilodeau, Doré:"
        ElseIf General.English Then
            RadioButtonNiveau2MellizoGranulaireTab.Text = "Estimation from the Mellizo-Bilodeau-Doré model:"
        End If
        RadioButtonNiveau2MellizoGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2MellizoGranulaireTab.Visible = False

        ' 
        ' TextBoxNiveau1GranulaireK3DonneeTab
        ' 
        TextBoxNiveau1GranulaireK3DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau1GranulaireK3DonneeTab.Location = New System.Drawing.Point(461, 170)
        TextBoxNiveau1GranulaireK3DonneeTab.Name = "TextBoxNiveau1GranulaireK3Donnee" & Tabname
        ' This row is read-only, so it only shows values written by code. A ReadOnly text box
        ' normally paints with the control colour. Setting BackColor explicitly keeps the light
        ' background of an editable box.
        TextBoxNiveau1GranulaireK3DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK3DonneeTab.Size = New System.Drawing.Size(69, 20)
        ' A ReadOnly text box still takes focus, so Tab reaches these boxes at 138, 143 and 144.
        ' The user can select and copy a value there without being able to edit it.
        TextBoxNiveau1GranulaireK3DonneeTab.TabIndex = 144
        TextBoxNiveau1GranulaireK3DonneeTab.Visible = False
        ' 
        ' TextBoxNiveau1GranulaireK2DonneeTab
        ' 
        TextBoxNiveau1GranulaireK2DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau1GranulaireK2DonneeTab.Location = New System.Drawing.Point(290, 170)
        TextBoxNiveau1GranulaireK2DonneeTab.Name = "TextBoxNiveau1GranulaireK2Donnee" & Tabname
        TextBoxNiveau1GranulaireK2DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK2DonneeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK2DonneeTab.TabIndex = 143
        TextBoxNiveau1GranulaireK2DonneeTab.Visible = False
        ' 
        ' TextBoxNiveau1GranulaireK1DonneeTab
        ' 
        TextBoxNiveau1GranulaireK1DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The k1 read-only box starts at X 119, 5 pixels past the end of its digit at 101 + 13 =
        ' 114.
        TextBoxNiveau1GranulaireK1DonneeTab.Location = New System.Drawing.Point(119, 170)
        TextBoxNiveau1GranulaireK1DonneeTab.Name = "TextBoxNiveau1GranulaireK1Donnee" & Tabname
        TextBoxNiveau1GranulaireK1DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK1DonneeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK1DonneeTab.TabIndex = 138
        TextBoxNiveau1GranulaireK1DonneeTab.Visible = False
        ' 
        ' ComboBoxNiveau1GranulaireTab
        ' 
        ComboBoxNiveau1GranulaireTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' Same DropDownList rule: only listed entries, no typed text.
        ComboBoxNiveau1GranulaireTab.FormattingEnabled = True
        ' The combo shares Y 130 with the database radio at X 18. That radio's 199-pixel width
        ' ends at 217, 13 pixels before the combo.
        ComboBoxNiveau1GranulaireTab.Location = New System.Drawing.Point(230, 130)
        ComboBoxNiveau1GranulaireTab.Name = "ComboBoxNiveau1Granulaire" & Tabname
        ComboBoxNiveau1GranulaireTab.Size = New System.Drawing.Size(200, 21)
        ' TabIndex 135 follows the database radio's 134, so Tab moves from that option straight to
        ' its list.
        ComboBoxNiveau1GranulaireTab.TabIndex = 135
        ComboBoxNiveau1GranulaireTab.Visible = False
        ' 
        ' RadioButtonNiveau1DonneeGranulaireTab
        ' 
        RadioButtonNiveau1DonneeGranulaireTab.AutoSize = True
        RadioButtonNiveau1DonneeGranulaireTab.Location = New System.Drawing.Point(18, 130)
        RadioButtonNiveau1DonneeGranulaireTab.Name = "RadioButtonNiveau1DonneeGranulaire" & Tabname
        RadioButtonNiveau1DonneeGranulaireTab.Size = New System.Drawing.Size(199, 17)
        RadioButtonNiveau1DonneeGranulaireTab.TabIndex = 134
        RadioButtonNiveau1DonneeGranulaireTab.TabStop = True
        If General.French Then
            RadioButtonNiveau1DonneeGranulaireTab.Text = "Sélection parmi la base de données :"
        ElseIf General.English Then
            RadioButtonNiveau1DonneeGranulaireTab.Text = "Selection from the database :"
        End If
        RadioButtonNiveau1DonneeGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1DonneeGranulaireTab.Visible = False
        ' 
        ' RadioButtonNiveau1LabGranulaireTab
        ' 
        RadioButtonNiveau1LabGranulaireTab.AutoSize = True
        ' This option's container is also this frame, so it belongs to the same exclusive set as
        ' the database, model and CBR options. Checking any one of the four clears the others.
        RadioButtonNiveau1LabGranulaireTab.Location = New System.Drawing.Point(18, 40)
        RadioButtonNiveau1LabGranulaireTab.Name = "RadioButtonNiveau1LabGranulaire" & Tabname
        RadioButtonNiveau1LabGranulaireTab.Size = New System.Drawing.Size(132, 17)
        RadioButtonNiveau1LabGranulaireTab.TabIndex = 133
        RadioButtonNiveau1LabGranulaireTab.TabStop = True
        If General.French Then
            RadioButtonNiveau1LabGranulaireTab.Text = "Mesures de laboratoire"
        ElseIf General.English Then
            RadioButtonNiveau1LabGranulaireTab.Text = "Laboratory measurements"
        End If
        RadioButtonNiveau1LabGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1LabGranulaireTab.Visible = False
        ' 
        ' TextBoxNiveau1GranulaireK3LabTab
        ' 
        TextBoxNiveau1GranulaireK3LabTab.Location = New System.Drawing.Point(461, 60)
        ' Unlike the read-only row at Y 170, the boxes at Y 60 keep the default editable state and
        ' default background.
        TextBoxNiveau1GranulaireK3LabTab.Name = "TextBoxNiveau1GranulaireK3Lab" & Tabname
        TextBoxNiveau1GranulaireK3LabTab.Size = New System.Drawing.Size(69, 20)
        ' The editable boxes use TabIndex 126, 131 and 132. Tab therefore visits k1, k2 and k3
        ' from left to right before reaching the radio buttons at 133 and 134.
        TextBoxNiveau1GranulaireK3LabTab.TabIndex = 132
        TextBoxNiveau1GranulaireK3LabTab.Visible = False
        ' 
        ' TextBoxNiveau1GranulaireK2LabTab
        ' 
        TextBoxNiveau1GranulaireK2LabTab.Location = New System.Drawing.Point(290, 60)
        TextBoxNiveau1GranulaireK2LabTab.Name = "TextBoxNiveau1GranulaireK2Lab" & Tabname
        TextBoxNiveau1GranulaireK2LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK2LabTab.TabIndex = 131
        TextBoxNiveau1GranulaireK2LabTab.Visible = False
        ' 
        ' TextBoxNiveau1GranulaireK1LabTab
        ' 
        TextBoxNiveau1GranulaireK1LabTab.Location = New System.Drawing.Point(119, 60)
        TextBoxNiveau1GranulaireK1LabTab.Name = "TextBoxNiveau1GranulaireK1Lab" & Tabname
        TextBoxNiveau1GranulaireK1LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK1LabTab.TabIndex = 126
        TextBoxNiveau1GranulaireK1LabTab.Visible = False
        ' 
        ' LabelNiveau1GranulaireK11LabTab
        ' 
        LabelNiveau1GranulaireK11LabTab.AllowDrop = True
        LabelNiveau1GranulaireK11LabTab.AutoSize = True
        LabelNiveau1GranulaireK11LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK11LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK11LabTab.Location = New System.Drawing.Point(101, 65)
        LabelNiveau1GranulaireK11LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK11LabTab.Name = "LabelNiveau1GranulaireK11Lab" & Tabname
        LabelNiveau1GranulaireK11LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK11LabTab.Size = New System.Drawing.Size(13, 13)
        ' Labels never receive focus, so a TabIndex of 1 here does not change the order the Tab
        ' key follows through the editable boxes.
        LabelNiveau1GranulaireK11LabTab.TabIndex = 1
        LabelNiveau1GranulaireK11LabTab.Text = "1"
        LabelNiveau1GranulaireK11LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK11LabTab.Visible = False
        ' 
        ' CheckBoxNiveau3GranulaireTab
        ' 
        CheckBoxNiveau3GranulaireTab.AutoSize = True
        ' The level-3 heading sits at (5, 430). Its band holds only the modulus caption and box,
        ' at Y 464–468.
        CheckBoxNiveau3GranulaireTab.Location = New System.Drawing.Point(5, 430)
        CheckBoxNiveau3GranulaireTab.Name = "CheckBoxNiveau3Granulaire" & Tabname
        CheckBoxNiveau3GranulaireTab.Size = New System.Drawing.Size(608, 17)
        ' The three headings take TabIndex 0, 1 and 2 from top to bottom. In keyboard order they
        ' come before every field in the frame.
        CheckBoxNiveau3GranulaireTab.TabIndex = 2
        If General.French Then
            CheckBoxNiveau3GranulaireTab.Text = "Niveau 3 : Valeur typique du matériau _________________________________________________________________________"
        ElseIf General.English Then
            CheckBoxNiveau3GranulaireTab.Text = "Level 3: Typical material value   _____________________________________________________________________________"
        End If
        ' This method never assigns Checked, so each heading keeps whatever state it had. A newly
        ' created CheckBox starts unchecked.
        CheckBoxNiveau3GranulaireTab.UseVisualStyleBackColor = True
        ' 
        ' CheckBoxNiveau2GranulaireTab
        ' 
        CheckBoxNiveau2GranulaireTab.AutoSize = True
        ' The three level check boxes at Y 22, 100 and 430 head the bands of this group. Every
        ' field below is placed in a band by its Y, so a field's Y decides which heading it
        ' appears under. Unlike every other control in the group, these three are never hidden
        ' here.
        CheckBoxNiveau2GranulaireTab.Location = New System.Drawing.Point(5, 100)
        CheckBoxNiveau2GranulaireTab.Name = "CheckBoxNiveau2Granulaire" & Tabname
        ' The level-2 heading at Y 100 starts 8 pixels below the bottom of the editable k row,
        ' which ends at 60 + 20 = 80 after a gap. It also sits above the database radio at Y 130.
        CheckBoxNiveau2GranulaireTab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2GranulaireTab.TabIndex = 1
        If General.French Then
            CheckBoxNiveau2GranulaireTab.Text = "Niveau 2 :  Estimation à partir des propriétés physiques ___________________________________________________________"
        ElseIf General.English Then
            CheckBoxNiveau2GranulaireTab.Text = "Level 2: Estimation from physical properties   ___________________________________________________________________"
        End If
        CheckBoxNiveau2GranulaireTab.UseVisualStyleBackColor = True
        ' 
        ' CheckBoxNiveau1GranulaireTab
        ' 
        CheckBoxNiveau1GranulaireTab.AutoSize = True
        ' The level-1 heading at Y 22 is 17 pixels tall and ends at Y 39, one pixel above the
        ' laboratory radio at Y 40.
        CheckBoxNiveau1GranulaireTab.Location = New System.Drawing.Point(5, 22)
        CheckBoxNiveau1GranulaireTab.Name = "CheckBoxNiveau1Granulaire" & Tabname
        CheckBoxNiveau1GranulaireTab.Size = New System.Drawing.Size(609, 17)
        CheckBoxNiveau1GranulaireTab.TabIndex = 0
        If General.French Then
            ' The trailing underscores draw a rule to the right of the heading. With AutoSize the
            ' box comes out about 610 pixels wide, so lengthening the caption pushes it past the
            ' 650-pixel group edge.
            CheckBoxNiveau1GranulaireTab.Text = "Niveau 1 : Mesure obtenue en laboratoire _____________________________________________________________________"
        ElseIf General.English Then
            ' The English heading pads with spaces before its underscores, so the rule starts
            ' further from the shorter wording. Its length is still bounded by the same 650-pixel
            ' frame.
            CheckBoxNiveau1GranulaireTab.Text = "Level 1: Laboratory measurement    __________________________________________________________________________"
        End If
        CheckBoxNiveau1GranulaireTab.UseVisualStyleBackColor = True
        ' 
        ' LabelNiveau1GranulaireK1LabTab
        ' 
        LabelNiveau1GranulaireK1LabTab.AutoSize = True
        LabelNiveau1GranulaireK1LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK1LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The editable k1 caption at (40, 60) is indented 22 pixels from the radio buttons at X
        ' 18. It shares that X with the read-only k1 caption at Y 170.
        LabelNiveau1GranulaireK1LabTab.Location = New System.Drawing.Point(40, 60)
        LabelNiveau1GranulaireK1LabTab.Name = "LabelNiveau1GranulaireK1Lab" & Tabname
        LabelNiveau1GranulaireK1LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK1LabTab.TabIndex = 120
        If General.French Then
            LabelNiveau1GranulaireK1LabTab.Text = "Paramètre k"
        ElseIf General.English Then
            LabelNiveau1GranulaireK1LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK1LabTab.Visible = False

        ' 
        ' GroupBoxCommentaireTab
        ' 
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        ' All three labels in the information frame start hidden. When the frame turns visible at
        ' the end, it shows only its border and caption unless they are made visible.
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        ' The frame at (14, 612) is 650 pixels wide and ends at X 664. It is offset 2 pixels right
        ' of the two frames above it.
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" & Tabname
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        ' TabIndex 7 puts this frame last among the three on the tab. Its children are labels
        ' only, so Tab never stops inside it.
        GroupBoxCommentaireTab.TabIndex = 7
        GroupBoxCommentaireTab.TabStop = False
        ' Same caption in both languages, assigned without the language test.
        GroupBoxCommentaireTab.Text = "Information"
        ' 
        ' LabelInfoMateriauFixeTab
        ' 
        LabelInfoMateriauFixeTab.AutoSize = True
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The fixed caption at (6, 17) comes first on the line. The label that shows the material
        ' follows it at X 113.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(6, 17)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" & Tabname
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        LabelInfoMateriauFixeTab.TabIndex = 171
        If General.French Then
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        ElseIf General.English Then
            LabelInfoMateriauFixeTab.Text = "Selected material:"
        End If
        LabelInfoMateriauFixeTab.Visible = False
        ' 
        ' LabelInfoMateriauTab
        ' 
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The material label sits at Y 18, one pixel below the fixed caption at Y 17, on the same
        ' visual line.
        LabelInfoMateriauTab.Location = New System.Drawing.Point(113, 18)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" & Tabname
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 170
        If General.French Then
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        ElseIf General.English Then
            LabelInfoMateriauTab.Text = "Information on the material"
        End If
        LabelInfoMateriauTab.Visible = False
        ' 
        ' LabelWarningNumericTab
        ' 
        LabelWarningNumericTab.AutoSize = True
        ' Dark red warning text with components 192, 0, 0. Each value goes through Byte, so it
        ' must stay within 0–255.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The warning takes a second line at (143, 40). Its bottom at 40 + 13 = 53 stays inside
        ' the frame's 64-pixel height.
        LabelWarningNumericTab.Location = New System.Drawing.Point(143, 40)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" & Tabname
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If General.French Then
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        ElseIf General.English Then
            LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
        End If
        LabelWarningNumericTab.Visible = False
        ' These three lines undo the hiding at the start, so they must stay after every child has
        ' been configured.
        GroupBoxCommentaireTab.Visible = True
        ' The mechanical frame becomes visible together with the other two. Inside it, only the
        ' three level headings appear until other fields are set visible.
        GroupBoxProprieteMecaniqueGranulaireTab.Visible = True
        GroupBoxPropriétéGranulaireTab.Visible = True

    End Sub

End Class
