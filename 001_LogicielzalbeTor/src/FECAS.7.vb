Partial Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills TabPage4 with a read-only summary of one vehicle: its descriptive name, five
    ''' axle-group rows each holding a configuration and a total load in kilograms, and its
    ''' aggressiveness coefficient. Captions and one position are chosen from FHome.ChangeToFrancais
    ''' at the moment this runs. Nothing here updates them if that setting changes afterward.
    ''' </summary>
    Private Sub CreerTab4()

        ' TabPage4 is not created in this method, so it must already exist before the call. It is
        ' attached to TabControl1 first and filled afterward.
        TabControl1.Controls.Add(TabPage4)
        ' SystemColors.Control follows the Windows color scheme for control surfaces, so the page
        ' takes the same gray as a default form rather than a fixed color. The page was just
        ' appended to TabControl1.Controls, so its tab appears after every page already in that
        ' collection.
        TabPage4.BackColor = System.Drawing.SystemColors.Control
        ' Each call creates a new set of controls and adds them to TabPage4. Nothing here removes
        ' the ones added by an earlier call, so a second call leaves two overlapping sets on the
        ' page.
        Me.TextBoxEcasTab4 = New System.Windows.Forms.TextBox()
        ' Twenty-nine controls are made in all: the coefficient box above, four per axle group for
        ' five groups (two captions and two boxes), five underlined group headers, the coefficient
        ' caption, and the name label and box. That is 1 + 20 + 5 + 1 + 2 = 29, one for each
        ' TabIndex value assigned below.
        Me.LabelPoids5Tab4 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab4 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab4 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab4 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab4 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab4 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab4 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab4 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab4 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab4 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab4 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab4 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab4 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab4 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab4 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab4 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab4 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab4 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab4 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab4 = New System.Windows.Forms.TextBox()
        ' The five headers are created together after all the rows. Within each row the creation
        ' order is load caption, configuration caption, load box, configuration box, and the Add
        ' calls further on follow this same sequence.
        Me.LabelEssieu5Tab4 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab4 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab4 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab4 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab4 = New System.Windows.Forms.Label()
        ' The coefficient caption and the name pair have no group number in their names, so each
        ' exists once on the page rather than once per group.
        Me.LabelEcasTab4 = New System.Windows.Forms.Label()
        Me.TextBoxNomTab4 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab4 = New System.Windows.Forms.Label()
        'Ajout des composants créé dans l'All
        TabPage4.Controls.Add(Me.TextBoxEcasTab4)
        ' Controls go in from the coefficient box down to the name label. In Windows Forms a
        ' control added earlier sits higher in the z-order and is drawn on top where controls
        ' overlap. None of the positions below overlap, so the order only matters if a layout
        ' change makes two of them touch.
        TabPage4.Controls.Add(Me.LabelPoids5Tab4)
        ' Controls.Add makes TabPage4 the parent of each control. A control has only one parent,
        ' so adding one of these to another container later would take it off this page.
        TabPage4.Controls.Add(Me.Labeltype5Tab4)
        TabPage4.Controls.Add(Me.TextBoxPoids5Tab4)
        TabPage4.Controls.Add(Me.TextBoxconfig5Tab4)
        TabPage4.Controls.Add(Me.LabelPoids4Tab4)
        TabPage4.Controls.Add(Me.Labeltype4Tab4)
        TabPage4.Controls.Add(Me.TextBoxPoids4Tab4)
        TabPage4.Controls.Add(Me.TextBoxconfig4Tab4)
        TabPage4.Controls.Add(Me.LabelPoids3Tab4)
        TabPage4.Controls.Add(Me.Labeltype3Tab4)
        TabPage4.Controls.Add(Me.TextBoxPoids3Tab4)
        TabPage4.Controls.Add(Me.TextBoxconfig3Tab4)
        TabPage4.Controls.Add(Me.LabelPoids2Tab4)
        TabPage4.Controls.Add(Me.Labeltype2Tab4)
        TabPage4.Controls.Add(Me.TextBoxPoids2Tab4)
        TabPage4.Controls.Add(Me.TextBoxconfig2Tab4)
        TabPage4.Controls.Add(Me.LabelPoids1Tab4)
        TabPage4.Controls.Add(Me.Labeltype1Tab4)
        TabPage4.Controls.Add(Me.TextBoxPoids1Tab4)
        TabPage4.Controls.Add(Me.TextBoxconfig1Tab4)
        ' Headers are added from group 5 down to group 1, the reverse of where they appear on the
        ' page, just as the rows were.
        TabPage4.Controls.Add(Me.LabelEssieu5Tab4)
        TabPage4.Controls.Add(Me.LabelEssieu4Tab4)
        TabPage4.Controls.Add(Me.LabelEssieu3Tab4)
        TabPage4.Controls.Add(Me.LabelEssieu2Tab4)
        TabPage4.Controls.Add(Me.LabelEssieu1Tab4)
        TabPage4.Controls.Add(Me.LabelEcasTab4)
        ' The name box and its label go in last, so they are at the bottom of the z-order. They
        ' sit alone at the top of the page, between y 28 and 48, so nothing else covers them.
        TabPage4.Controls.Add(Me.TextBoxNomTab4)
        TabPage4.Controls.Add(Me.LabelNomTab4)
        ' Coordinates below are relative to this page, which is 461 by 440 pixels. The lowest
        ' boxes sit at y 399 and are 20 high, ending at 419. The name box ends at x 162 + 272 =
        ' 434. So everything fits inside the page.
        TabPage4.Location = New System.Drawing.Point(4, 22)
        ' This Name is the key used when a page is looked up by string in TabControl1.TabPages or
        ' TabControl1.Controls.
        TabPage4.Name = "TabPage4"
        ' Padding only affects docked or automatically arranged children. Every control below has
        ' an explicit Location and no Dock, so these 3 pixels move none of them.
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        ' A TabControl sets each page's bounds to its own display area. This Location and Size
        ' therefore describe the expected page, and the space actually available follows
        ' TabControl1's size.
        TabPage4.Size = New System.Drawing.Size(461, 440)
        ' For a page inside a TabControl, the order of the tabs comes from the page's position in
        ' TabPages and not from this TabIndex.
        TabPage4.TabIndex = 0
        ' This is the caption on the tab itself, and it stays the same in both languages.
        TabPage4.Text = "4-"
        '
        'TextBoxEcasTab4
        '
        Me.TextBoxEcasTab4.Enabled = False
        ' The coefficient box moves with the language: (320, 235) in French, (335, 238) in
        ' English. It sits below LabelEcasTab4 at (310, 204), whose two 13-pixel lines end at y
        ' 230. Move the label and both box positions together.
        If FHome.ChangeToFrancais.Checked = True Then
            ' French position: x 320 to 408 (88 wide) and y 235 to 255. That starts 5 pixels under
            ' the caption's bottom at 230 and stays within the caption's span of x 310 to 428.
            Me.TextBoxEcasTab4.Location = New System.Drawing.Point(320, 235)
        Else
            ' English position: x 335 to 423 and y 238 to 258. That is 8 pixels under the caption
            ' and 15 pixels further right than the French box.
            Me.TextBoxEcasTab4.Location = New System.Drawing.Point(335, 238)
        End If
        ' Each Name matches its field name, so a lookup by key in TabPage4.Controls finds the same
        ' control the field refers to.
        Me.TextBoxEcasTab4.Name = "TextBoxEcasTab4"
        ' At 88 pixels this box is narrower than the 100-pixel load boxes. With right alignment
        ' its number ends at x 408 in French or x 423 in English.
        Me.TextBoxEcasTab4.Size = New System.Drawing.Size(88, 20)
        ' TabIndex values run from 28 down to 0 in the order the controls are set up. Labels never
        ' take focus and every text box here is disabled, so this order only comes into play once
        ' a box is enabled.
        Me.TextBoxEcasTab4.TabIndex = 28
        '
        'LabelPoids5Tab4
        '
        Me.LabelPoids5Tab4.AutoSize = True
        ' Rows run top to bottom from group 1 to group 5. Group headers are at y 73, 144, 213, 286
        ' and 360, roughly 70 to 74 pixels apart. Each row's captions sit about 20 pixels below
        ' its header, and the boxes 18 below the captions. For group 5 that gives 360, 381, 399.
        Me.LabelPoids5Tab4.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab4.Name = "LabelPoids5Tab4"
        ' With AutoSize on, the label measures its own text and font, so this 79 by 13 size is
        ' replaced by the measured size once the caption is set. It does not limit how long a
        ' caption can be.
        Me.LabelPoids5Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab4.TabIndex = 27
        ' French is used only when ChangeToFrancais is checked; any other state gives the English
        ' caption.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids5Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab4
        '
        Me.Labeltype5Tab4.AutoSize = True
        ' Each group row has two columns: the configuration at about x 10 to 15 and the total load
        ' at about x 160 to 165. The caption stands 18 pixels above its box (381 against 399).
        Me.Labeltype5Tab4.Location = New System.Drawing.Point(10, 381)
        ' Configuration captions stand at x 10, 5 pixels left of their box at 15. Load captions at
        ' x 165 stand 3 pixels right of their box at 162.
        Me.Labeltype5Tab4.Name = "Labeltype5Tab4"
        Me.Labeltype5Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab4.TabIndex = 26
        ' Each label repeats the same language test. A new caption needs both a French and an
        ' English string here, and the same pair again further down where every property is set a
        ' second time.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype5Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab4
        '
        Me.TextBoxPoids5Tab4.Enabled = False
        ' The load box starts at x 162 and is 100 wide. The configuration box runs from x 15 to
        ' 129. That leaves a 33-pixel gap between the two columns.
        Me.TextBoxPoids5Tab4.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab4.Name = "TextBoxPoids5Tab4"
        Me.TextBoxPoids5Tab4.Size = New System.Drawing.Size(100, 20)
        ' Within each group the load box gets the TabIndex one above its configuration box (25
        ' after 24 here). Focus would therefore pass from configuration to load inside a group.
        Me.TextBoxPoids5Tab4.TabIndex = 25
        '
        'TextBoxconfig5Tab4
        '
        Me.TextBoxconfig5Tab4.Enabled = False
        Me.TextBoxconfig5Tab4.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab4.Name = "TextBoxconfig5Tab4"
        ' Starting at x 15 and 114 wide, the configuration box has its right edge at x 129, which
        ' is where right-aligned configuration text ends.
        Me.TextBoxconfig5Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab4.TabIndex = 24
        '
        'LabelPoids4Tab4
        '
        Me.LabelPoids4Tab4.AutoSize = True
        ' Group 4's controls stand 2 pixels left of the other groups: load caption at 163 instead
        ' of 165, configuration caption at 8 instead of 10, and boxes at 160 and 13 instead of 162
        ' and 15.
        Me.LabelPoids4Tab4.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab4.Name = "LabelPoids4Tab4"
        Me.LabelPoids4Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab4.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab4
        '
        Me.Labeltype4Tab4.AutoSize = True
        Me.Labeltype4Tab4.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab4.Name = "Labeltype4Tab4"
        Me.Labeltype4Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab4.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab4
        '
        Me.TextBoxPoids4Tab4.Enabled = False
        ' The drop from header to boxes is 38 pixels in groups 1 to 4 (73 to 111, 144 to 182, 213
        ' to 251, 286 to 324). In group 5 it is 39 (360 to 399).
        Me.TextBoxPoids4Tab4.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab4.Name = "TextBoxPoids4Tab4"
        Me.TextBoxPoids4Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab4.TabIndex = 21
        '
        'TextBoxconfig4Tab4
        '
        Me.TextBoxconfig4Tab4.Enabled = False
        ' The configuration box ends at 13 + 114 = 127 and the load box starts at 160, which keeps
        ' the same 33-pixel gap the other groups have.
        Me.TextBoxconfig4Tab4.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab4.Name = "TextBoxconfig4Tab4"
        Me.TextBoxconfig4Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab4.TabIndex = 20
        '
        'LabelPoids3Tab4
        '
        Me.LabelPoids3Tab4.AutoSize = True
        ' Group 3's caption row at y 233 lies just below the coefficient caption's bottom at 230
        ' and level with the French coefficient box at 235. The coefficient block therefore sits
        ' to the right of group 3, from x 310 onward.
        Me.LabelPoids3Tab4.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab4.Name = "LabelPoids3Tab4"
        Me.LabelPoids3Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab4.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab4
        '
        Me.Labeltype3Tab4.AutoSize = True
        Me.Labeltype3Tab4.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab4.Name = "Labeltype3Tab4"
        Me.Labeltype3Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab4.TabIndex = 18
        Me.Labeltype3Tab4.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab4
        '
        Me.TextBoxPoids3Tab4.Enabled = False
        ' The load box spans x 162 to 262 and y 251 to 271. It shares rows with the coefficient
        ' box (y 235 to 255 in French) and leaves 58 pixels before it in French (320 − 262) or 73
        ' in English (335 − 262).
        Me.TextBoxPoids3Tab4.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab4.Name = "TextBoxPoids3Tab4"
        Me.TextBoxPoids3Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab4.TabIndex = 17
        '
        'TextBoxconfig3Tab4
        '
        Me.TextBoxconfig3Tab4.Enabled = False
        Me.TextBoxconfig3Tab4.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab4.Name = "TextBoxconfig3Tab4"
        Me.TextBoxconfig3Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab4.TabIndex = 16
        '
        'LabelPoids2Tab4
        '
        Me.LabelPoids2Tab4.AutoSize = True
        Me.LabelPoids2Tab4.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab4.Name = "LabelPoids2Tab4"
        Me.LabelPoids2Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab4.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab4
        '
        Me.Labeltype2Tab4.AutoSize = True
        Me.Labeltype2Tab4.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab4.Name = "Labeltype2Tab4"
        Me.Labeltype2Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab4.TabIndex = 14
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab4
        '
        Me.TextBoxPoids2Tab4.Enabled = False
        Me.TextBoxPoids2Tab4.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab4.Name = "TextBoxPoids2Tab4"
        Me.TextBoxPoids2Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab4.TabIndex = 13
        '
        'TextBoxconfig2Tab4
        '
        Me.TextBoxconfig2Tab4.Enabled = False
        Me.TextBoxconfig2Tab4.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab4.Name = "TextBoxconfig2Tab4"
        Me.TextBoxconfig2Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab4.TabIndex = 12
        '
        'LabelPoids1Tab4
        '
        Me.LabelPoids1Tab4.AutoSize = True
        ' Group 1's captions at y 93 come 62 pixels below the name label at 31. The band between
        ' the name box's bottom at 48 and the first header at 73 holds no controls.
        Me.LabelPoids1Tab4.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab4.Name = "LabelPoids1Tab4"
        Me.LabelPoids1Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab4.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab4
        '
        Me.Labeltype1Tab4.AutoSize = True
        Me.Labeltype1Tab4.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab4.Name = "Labeltype1Tab4"
        Me.Labeltype1Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab4.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab4
        '
        Me.TextBoxPoids1Tab4.Enabled = False
        ' The load column's x of 162 is the same as the name box's, so the load boxes line up
        ' under the vehicle name.
        Me.TextBoxPoids1Tab4.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab4.Name = "TextBoxPoids1Tab4"
        Me.TextBoxPoids1Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab4.TabIndex = 9
        '
        'TextBoxconfig1Tab4
        '
        Me.TextBoxconfig1Tab4.Enabled = False
        Me.TextBoxconfig1Tab4.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab4.Name = "TextBoxconfig1Tab4"
        Me.TextBoxconfig1Tab4.Size = New System.Drawing.Size(114, 20)
        ' Group 1's configuration box has the lowest TabIndex among the group boxes, 8. Across
        ' groups the configuration boxes then run 8, 12, 16, 20, 24 and the load boxes 9, 13, 17,
        ' 21, 25, so focus order follows the groups from top to bottom.
        Me.TextBoxconfig1Tab4.TabIndex = 8
        '
        'LabelEssieu5Tab4
        '
        Me.LabelEssieu5Tab4.AutoSize = True
        ' Underlined 8.25-point Microsoft Sans Serif sets the group headers apart from the plain
        ' captions. The last argument, 0, is the GDI character set value for ANSI. Each header
        ' receives its own Font instance.
        Me.LabelEssieu5Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Each header's y is where its group begins. Moving a header without moving its two
        ' captions and two boxes by the same amount changes the fixed 20- and 38-pixel offsets
        ' inside that group.
        Me.LabelEssieu5Tab4.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab4.Name = "LabelEssieu5Tab4"
        ' Font is set before Text, and AutoSize measures again after each change, so the final
        ' size reflects both the underlined font and the chosen caption.
        Me.LabelEssieu5Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab4.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            ' The French caption uses "N°" and the English one "No."; in both languages the group
            ' number at the end is the only part that changes from header to header.
            Me.LabelEssieu5Tab4.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab4.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab4
        '
        Me.LabelEssieu4Tab4.AutoSize = True
        Me.LabelEssieu4Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab4.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab4.Name = "LabelEssieu4Tab4"
        Me.LabelEssieu4Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab4.TabIndex = 6
        Me.LabelEssieu4Tab4.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab4.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab4.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab4
        '
        Me.LabelEssieu3Tab4.AutoSize = True
        Me.LabelEssieu3Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab4.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab4.Name = "LabelEssieu3Tab4"
        Me.LabelEssieu3Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab4.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab4.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab4.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab4
        '
        Me.LabelEssieu2Tab4.AutoSize = True
        Me.LabelEssieu2Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab4.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab4.Name = "LabelEssieu2Tab4"
        Me.LabelEssieu2Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab4.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab4.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab4.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab4
        '
        Me.LabelEssieu1Tab4.AutoSize = True
        Me.LabelEssieu1Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab4.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab4.Name = "LabelEssieu1Tab4"
        Me.LabelEssieu1Tab4.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab4.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab4.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab4.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab4
        '
        Me.LabelEcasTab4.AutoSize = True
        ' AutoSize is on for this caption as well, so its drawn size comes from the two lines of
        ' text rather than the 118 by 26 given here. The left edge at x 310 stays fixed, and any
        ' growth in width goes to the right.
        Me.LabelEcasTab4.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab4.Name = "LabelEcasTab4"
        Me.LabelEcasTab4.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab4.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            ' ControlChars.NewLine breaks the caption onto two lines, which is why the label is 26
            ' pixels high: two 13-pixel lines. The second line begins with a space in both
            ' languages.
            Me.LabelEcasTab4.Text = "Coefficient d'agressivité" + ControlChars.NewLine + " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab4.Text = "Coefficient of aggressiveness" + ControlChars.NewLine + " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centers each line within the label's width. With AutoSize that width is set
        ' by the longer first line, so the shorter second line is the one that shifts toward the
        ' middle.
        Me.LabelEcasTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab4
        '
        Me.TextBoxNomTab4.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab4.Name = "TextBoxNomTab4"
        Me.TextBoxNomTab4.Size = New System.Drawing.Size(272, 20)
        ' TabIndex 1 puts this box ahead of every other text box in the focus order: the group
        ' boxes start at 8 and the coefficient box is 28.
        Me.TextBoxNomTab4.TabIndex = 1
        ' Disabled like the other boxes, so the vehicle name shown here cannot be edited on this
        ' page.
        Me.TextBoxNomTab4.Enabled = False
        '
        'LabelNomTab4
        '
        Me.LabelNomTab4.AutoSize = True
        ' The label sits 3 pixels lower than its box (31 against 28). That centers its single
        ' 13-pixel line against the 20-pixel box: (20 − 13) / 2 ≈ 3.
        Me.LabelNomTab4.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab4.Name = "LabelNomTab4"
        ' The label starts at x 21 and the box at 162, so a caption up to 141 pixels wide stays
        ' clear of the box. AutoSize widens the label to fit whichever language is chosen.
        Me.LabelNomTab4.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab4.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelNomTab4.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab4.Text = "Descriptive name of the vehicle:"
        End If
        '
        Me.TextBoxEcasTab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Together with the coefficient box on the line above, right alignment makes numbers line
        ' up on their last digit. It also applies to the configuration boxes, so their text hugs
        ' the right edge as well.
        Me.TextBoxPoids5Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' TextAlign does not depend on Location or Size, so these alignment lines can come
        ' anywhere after the boxes are created.
        Me.TextBoxconfig5Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids4Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Configuration text ends at x 129 (15 + 114) in groups 1, 2, 3 and 5 and at x 127 (13 +
        ' 114) in group 4. Load values end at x 262, or at x 260 for group 4.
        Me.TextBoxconfig4Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids3Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig3Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids2Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig2Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids1Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Eleven text boxes get right alignment: the ten row boxes plus the coefficient box. The
        ' name box is the only one left at the default left alignment.
        Me.TextBoxconfig1Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxEcasTab4
        '
        Me.TextBoxEcasTab4.Enabled = False
        ' From here to the end every property is assigned a second time, with the same value it
        ' got above. These later assignments are the ones left in effect, so a position, size or
        ' caption changed only in the earlier block is replaced here. Keep both blocks in
        ' agreement.
        If FHome.ChangeToFrancais.Checked = True Then
            ' Every If here reads FHome.ChangeToFrancais again. The method makes no call that
            ' yields to the user between these reads, so both passes pick the same language within
            ' one call.
            Me.TextBoxEcasTab4.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab4.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab4.Name = "TextBoxEcasTab4"
        Me.TextBoxEcasTab4.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab4.TabIndex = 28
        '
        'LabelPoids5Tab4
        '
        Me.LabelPoids5Tab4.AutoSize = True
        Me.LabelPoids5Tab4.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab4.Name = "LabelPoids5Tab4"
        Me.LabelPoids5Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab4.TabIndex = 27
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids5Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab4
        '
        Me.Labeltype5Tab4.AutoSize = True
        ' Group 5's captions at y 381 are 21 below its header at 360, one pixel more than the 20
        ' used by groups 1 to 4. That is why its boxes land at 399 and not 398.
        Me.Labeltype5Tab4.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab4.Name = "Labeltype5Tab4"
        Me.Labeltype5Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab4.TabIndex = 26
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype5Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab4
        '
        Me.TextBoxPoids5Tab4.Enabled = False
        ' The group 5 boxes reach y 419, the lowest point of any control, which leaves 21 pixels
        ' to a 440-pixel page bottom.
        Me.TextBoxPoids5Tab4.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab4.Name = "TextBoxPoids5Tab4"
        Me.TextBoxPoids5Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab4.TabIndex = 25
        '
        'TextBoxconfig5Tab4
        '
        Me.TextBoxconfig5Tab4.Enabled = False
        Me.TextBoxconfig5Tab4.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab4.Name = "TextBoxconfig5Tab4"
        Me.TextBoxconfig5Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab4.TabIndex = 24
        '
        'LabelPoids4Tab4
        '
        Me.LabelPoids4Tab4.AutoSize = True
        ' The load caption at x 163 sits 3 pixels right of its box at 160, the same offset the
        ' other groups use with 165 and 162.
        Me.LabelPoids4Tab4.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab4.Name = "LabelPoids4Tab4"
        Me.LabelPoids4Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab4.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab4
        '
        Me.Labeltype4Tab4.AutoSize = True
        ' The configuration caption at x 8 and its box at x 13 keep the same 5-pixel indent the
        ' other groups have with 10 and 15.
        Me.Labeltype4Tab4.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab4.Name = "Labeltype4Tab4"
        Me.Labeltype4Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab4.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab4
        '
        Me.TextBoxPoids4Tab4.Enabled = False
        Me.TextBoxPoids4Tab4.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab4.Name = "TextBoxPoids4Tab4"
        Me.TextBoxPoids4Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab4.TabIndex = 21
        '
        'TextBoxconfig4Tab4
        '
        Me.TextBoxconfig4Tab4.Enabled = False
        Me.TextBoxconfig4Tab4.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab4.Name = "TextBoxconfig4Tab4"
        Me.TextBoxconfig4Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab4.TabIndex = 20
        '
        'LabelPoids3Tab4
        '
        Me.LabelPoids3Tab4.AutoSize = True
        Me.LabelPoids3Tab4.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab4.Name = "LabelPoids3Tab4"
        Me.LabelPoids3Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab4.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab4
        '
        Me.Labeltype3Tab4.AutoSize = True
        Me.Labeltype3Tab4.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab4.Name = "Labeltype3Tab4"
        Me.Labeltype3Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab4.TabIndex = 18
        Me.Labeltype3Tab4.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab4
        '
        Me.TextBoxPoids3Tab4.Enabled = False
        Me.TextBoxPoids3Tab4.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab4.Name = "TextBoxPoids3Tab4"
        Me.TextBoxPoids3Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab4.TabIndex = 17
        '
        'TextBoxconfig3Tab4
        '
        Me.TextBoxconfig3Tab4.Enabled = False
        Me.TextBoxconfig3Tab4.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab4.Name = "TextBoxconfig3Tab4"
        Me.TextBoxconfig3Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab4.TabIndex = 16
        '
        'LabelPoids2Tab4
        '
        Me.LabelPoids2Tab4.AutoSize = True
        ' Caption rows step down from group to group by 71 (93 to 164), then 69 (to 233), 73 (to
        ' 306) and 75 (to 381).
        Me.LabelPoids2Tab4.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab4.Name = "LabelPoids2Tab4"
        Me.LabelPoids2Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab4.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab4
        '
        Me.Labeltype2Tab4.AutoSize = True
        Me.Labeltype2Tab4.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab4.Name = "Labeltype2Tab4"
        Me.Labeltype2Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab4.TabIndex = 14
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab4
        '
        Me.TextBoxPoids2Tab4.Enabled = False
        ' Group 2's boxes span y 182 to 202, and group 3's header at 213 begins 11 pixels lower.
        ' The gaps from the other groups' boxes to the next header are 13, 15 and 16.
        Me.TextBoxPoids2Tab4.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab4.Name = "TextBoxPoids2Tab4"
        Me.TextBoxPoids2Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab4.TabIndex = 13
        '
        'TextBoxconfig2Tab4
        '
        Me.TextBoxconfig2Tab4.Enabled = False
        Me.TextBoxconfig2Tab4.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab4.Name = "TextBoxconfig2Tab4"
        Me.TextBoxconfig2Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab4.TabIndex = 12
        '
        'LabelPoids1Tab4
        '
        Me.LabelPoids1Tab4.AutoSize = True
        Me.LabelPoids1Tab4.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab4.Name = "LabelPoids1Tab4"
        Me.LabelPoids1Tab4.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab4.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab4.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab4.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab4
        '
        Me.Labeltype1Tab4.AutoSize = True
        Me.Labeltype1Tab4.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab4.Name = "Labeltype1Tab4"
        Me.Labeltype1Tab4.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab4.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab4.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab4.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab4
        '
        Me.TextBoxPoids1Tab4.Enabled = False
        Me.TextBoxPoids1Tab4.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab4.Name = "TextBoxPoids1Tab4"
        Me.TextBoxPoids1Tab4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab4.TabIndex = 9
        '
        'TextBoxconfig1Tab4
        '
        Me.TextBoxconfig1Tab4.Enabled = False
        Me.TextBoxconfig1Tab4.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab4.Name = "TextBoxconfig1Tab4"
        Me.TextBoxconfig1Tab4.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab4.TabIndex = 8
        '
        'LabelEssieu5Tab4
        '
        Me.LabelEssieu5Tab4.AutoSize = True
        ' This line creates a second Font object and assigns it to the label. The header therefore
        ' ends up drawn with the font made here.
        Me.LabelEssieu5Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab4.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab4.Name = "LabelEssieu5Tab4"
        Me.LabelEssieu5Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab4.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu5Tab4.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab4.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab4
        '
        Me.LabelEssieu4Tab4.AutoSize = True
        Me.LabelEssieu4Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab4.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab4.Name = "LabelEssieu4Tab4"
        Me.LabelEssieu4Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab4.TabIndex = 6
        Me.LabelEssieu4Tab4.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab4.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab4.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab4
        '
        Me.LabelEssieu3Tab4.AutoSize = True
        Me.LabelEssieu3Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab4.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab4.Name = "LabelEssieu3Tab4"
        Me.LabelEssieu3Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab4.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab4.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab4.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab4
        '
        Me.LabelEssieu2Tab4.AutoSize = True
        Me.LabelEssieu2Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab4.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab4.Name = "LabelEssieu2Tab4"
        Me.LabelEssieu2Tab4.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab4.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab4.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab4.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab4
        '
        Me.LabelEssieu1Tab4.AutoSize = True
        Me.LabelEssieu1Tab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab4.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab4.Name = "LabelEssieu1Tab4"
        Me.LabelEssieu1Tab4.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab4.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab4.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab4.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab4
        '
        Me.LabelEcasTab4.AutoSize = True
        ' The label starts at x 310, and the 88-pixel box starts at 320 or 335. In French the box
        ' is indented 10 pixels from the label's left edge, and in English 25.
        Me.LabelEcasTab4.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab4.Name = "LabelEcasTab4"
        Me.LabelEcasTab4.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab4.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEcasTab4.Text = "Coefficient d'agressivité" + ControlChars.NewLine + " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab4.Text = "Coefficient of aggressiveness" + ControlChars.NewLine + " of the vehicle (ESAL):"
        End If
        ' With AutoSize on, the label is resized to its text whatever the alignment, so setting
        ' TextAlign after Text gives the same result as setting it before.
        Me.LabelEcasTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab4
        '
        Me.TextBoxNomTab4.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab4.Name = "TextBoxNomTab4"
        Me.TextBoxNomTab4.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab4.TabIndex = 1
        ' A disabled text box cannot take focus, and its text cannot be selected with the mouse,
        ' so the name shown here cannot be copied from this box.
        Me.TextBoxNomTab4.Enabled = False
        '
        'LabelNomTab4
        '
        Me.LabelNomTab4.AutoSize = True
        Me.LabelNomTab4.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab4.Name = "LabelNomTab4"
        Me.LabelNomTab4.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab4.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelNomTab4.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab4.Text = "Descriptive name of the vehicle:"
        End If
        '
        Me.TextBoxEcasTab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids5Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig5Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids4Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig4Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids3Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig3Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids2Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig2Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids1Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Setting TextAlign again to the value it already has leaves every box as it was, so this
        ' run only restates the alignment set earlier in the method.
        Me.TextBoxconfig1Tab4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

    End Sub

End Class
