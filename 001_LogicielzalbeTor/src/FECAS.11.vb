' Builds the eighth page of TabControl1 as a vehicle sheet that the user only views. The page
' holds a vehicle-name box, five axle-group blocks and a box for the vehicle's ÉCAS/ESAL
' coefficient; each axle-group block has an underlined header, a group-configuration box and a
' total-loading box in kilograms. CreerTab8 creates all twenty-nine controls, attaches them to
' TabPage8, and then sets each control's position, size, tab order and caption. Captions are
' French or English according to FHome.ChangeToFrancais.Checked at the moment the method runs. All
' twelve text boxes are disabled, so their contents can only come from code that writes through
' the fields assigned here.
Partial Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: TabControl1, TabPage8 and FHome.ChangeToFrancais must already refer to live
    ''' objects, because this method uses them without creating them. Each call creates a fresh set
    ''' of child controls and points the fields at them, so run it once per page. After a second
    ''' call, the earlier controls stay on the page but no field reaches them.
    ''' </summary>
    Private Sub CreerTab8()
        ' The page is appended after any pages already in TabControl1, so its place in the tab
        ' strip depends on how many pages were added before this call.
        Me.TabControl1.Controls.Add(Me.TabPage8)
        ' Using the system Control colour makes the page background follow the Windows theme, like
        ' the rest of the form's standard controls.
        Me.TabPage8.BackColor = System.Drawing.SystemColors.Control
        ' The disabled coefficient box shows the vehicle's ÉCAS/ESAL value next to its two-line
        ' caption on the right of the page.
        Me.TextBoxEcasTab8 = New System.Windows.Forms.TextBox()
        ' The next twenty controls form five blocks of four, listed from group 5 down to group 1.
        ' Each block has a total-loading caption, a configuration caption, a loading box and a
        ' configuration box, and the digit in each name is the group number of the row it
        ' occupies.
        Me.LabelPoids5Tab8 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab8 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab8 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab8 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab8 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab8 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab8 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab8 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab8 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab8 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab8 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab8 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab8 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab8 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab8 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab8 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab8 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab8 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab8 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab8 = New System.Windows.Forms.TextBox()
        ' These five headers are the only thing that tells one axle-group block from another,
        ' because the captions inside every block are identical.
        Me.LabelEssieu5Tab8 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab8 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab8 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab8 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab8 = New System.Windows.Forms.Label()
        ' The last three controls are the coefficient caption, the vehicle-name box and the name
        ' caption at the top of the page.
        Me.LabelEcasTab8 = New System.Windows.Forms.Label()
        Me.TextBoxNomTab8 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab8 = New System.Windows.Forms.Label()
        ' Add order sets only the stacking order, where the first control added is drawn on top.
        ' Keyboard order comes from the TabIndex values assigned below, not from this sequence.
        Me.TabPage8.Controls.Add(Me.TextBoxEcasTab8)
        Me.TabPage8.Controls.Add(Me.LabelPoids5Tab8)
        Me.TabPage8.Controls.Add(Me.Labeltype5Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxPoids5Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxconfig5Tab8)
        Me.TabPage8.Controls.Add(Me.LabelPoids4Tab8)
        Me.TabPage8.Controls.Add(Me.Labeltype4Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxPoids4Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxconfig4Tab8)
        Me.TabPage8.Controls.Add(Me.LabelPoids3Tab8)
        Me.TabPage8.Controls.Add(Me.Labeltype3Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxPoids3Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxconfig3Tab8)
        Me.TabPage8.Controls.Add(Me.LabelPoids2Tab8)
        Me.TabPage8.Controls.Add(Me.Labeltype2Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxPoids2Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxconfig2Tab8)
        Me.TabPage8.Controls.Add(Me.LabelPoids1Tab8)
        Me.TabPage8.Controls.Add(Me.Labeltype1Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxPoids1Tab8)
        Me.TabPage8.Controls.Add(Me.TextBoxconfig1Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEssieu5Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEssieu4Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEssieu3Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEssieu2Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEssieu1Tab8)
        Me.TabPage8.Controls.Add(Me.LabelEcasTab8)
        Me.TabPage8.Controls.Add(Me.TextBoxNomTab8)
        Me.TabPage8.Controls.Add(Me.LabelNomTab8)
        ' TabControl recomputes the bounds of its pages from its own display area. So (4, 22) and
        ' 461×440 describe the client area this layout was drawn for rather than forcing it. The
        ' group-5 boxes end at y 399 + 20 = 419, which leaves 21 px below them inside the 440 px
        ' height.
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(461, 440)
        ' This index orders the page among its siblings inside TabControl1, not among its own
        ' children.
        Me.TabPage8.TabIndex = 0
        ' The tab caption "8-" is the same in both languages, unlike every other caption on this
        ' page.
        Me.TabPage8.Text = "8-"
        '
        'TextBoxEcasTab8
        '
        Me.TextBoxEcasTab8.Enabled = False
        ' The coefficient box moves with the language: French puts it at (320, 235) and English at
        ' (335, 238), that is 15 px right and 3 px down. Its right edge is then 408 or 423, both
        ' inside the 461 px page. The gap below the caption, which ends at y 204 + 26 = 230, is 5
        ' px in French and 8 px in English.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab8.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab8.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab8.Name = "TextBoxEcasTab8"
        Me.TextBoxEcasTab8.Size = New System.Drawing.Size(88, 20)
        ' Index 28 is the highest on the page, so this box would come last in the Tab sequence.
        ' Because it is disabled, Tab skips it anyway.
        Me.TextBoxEcasTab8.TabIndex = 28
        '
        'LabelPoids5Tab8
        '
        Me.LabelPoids5Tab8.AutoSize = True
        ' Every block uses the same vertical rhythm: captions sit about 20 px below the header,
        ' and boxes sit 18 px below the captions. For group 5 that gives 360, 381 and 399, and the
        ' 13 px caption ends at 394, 5 px above its box.
        Me.LabelPoids5Tab8.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab8.Name = "LabelPoids5Tab8"
        ' With AutoSize on, the label resizes itself to its text, so this 79×13 is replaced once
        ' the caption is assigned. The French caption and the English one therefore end up with
        ' different widths.
        Me.LabelPoids5Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab8.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            ' The unit, kilograms, appears only in this caption. The box below is expected to hold
            ' the bare number.
            Me.LabelPoids5Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab8
        '
        Me.Labeltype5Tab8.AutoSize = True
        ' The configuration caption shares x = 10 with the group header, while its box starts 5 px
        ' further right at x = 15.
        Me.Labeltype5Tab8.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab8.Name = "Labeltype5Tab8"
        Me.Labeltype5Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab8.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab8
        '
        Me.TextBoxPoids5Tab8.Enabled = False
        ' The loading box spans x 162 to 262. It starts 33 px after the configuration box ends at
        ' 15 + 114 = 129, so the two columns never touch.
        Me.TextBoxPoids5Tab8.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab8.Name = "TextBoxPoids5Tab8"
        Me.TextBoxPoids5Tab8.Size = New System.Drawing.Size(100, 20)
        ' Inside each block the indexes run configuration box, loading box, configuration caption,
        ' loading caption. For group 5 that is 24, 25, 26, 27. Labels never take focus, so only
        ' the boxes matter for keyboard order.
        Me.TextBoxPoids5Tab8.TabIndex = 25
        '
        'TextBoxconfig5Tab8
        '
        Me.TextBoxconfig5Tab8.Enabled = False
        Me.TextBoxconfig5Tab8.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab8.Name = "TextBoxconfig5Tab8"
        Me.TextBoxconfig5Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab8.TabIndex = 24
        '
        'LabelPoids4Tab8
        '
        Me.LabelPoids4Tab8.AutoSize = True
        ' Group 4 sits 2 px further left than the other blocks: captions at 163 and 8, boxes at
        ' 160 and 13, against 165, 10, 162 and 15 elsewhere. Its header still sits at x = 10.
        Me.LabelPoids4Tab8.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab8.Name = "LabelPoids4Tab8"
        Me.LabelPoids4Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab8.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab8
        '
        Me.Labeltype4Tab8.AutoSize = True
        Me.Labeltype4Tab8.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab8.Name = "Labeltype4Tab8"
        Me.Labeltype4Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab8.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab8
        '
        Me.TextBoxPoids4Tab8.Enabled = False
        ' Same 100 × 20 loading box as in every other block, placed on the group-4 row at y = 324.
        Me.TextBoxPoids4Tab8.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab8.Name = "TextBoxPoids4Tab8"
        Me.TextBoxPoids4Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab8.TabIndex = 21
        '
        'TextBoxconfig4Tab8
        '
        Me.TextBoxconfig4Tab8.Enabled = False
        ' The configuration box is 114 px wide in every block, 14 px wider than the loading box
        ' beside it.
        Me.TextBoxconfig4Tab8.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab8.Name = "TextBoxconfig4Tab8"
        Me.TextBoxconfig4Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab8.TabIndex = 20
        '
        'LabelPoids3Tab8
        '
        Me.LabelPoids3Tab8.AutoSize = True
        ' Group 3 occupies rows 213, 233 and 251. That follows the same 20 px and 18 px offsets
        ' under its header.
        Me.LabelPoids3Tab8.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab8.Name = "LabelPoids3Tab8"
        Me.LabelPoids3Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab8.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab8
        '
        Me.Labeltype3Tab8.AutoSize = True
        Me.Labeltype3Tab8.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab8.Name = "Labeltype3Tab8"
        Me.Labeltype3Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab8.TabIndex = 18
        Me.Labeltype3Tab8.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab8
        '
        Me.TextBoxPoids3Tab8.Enabled = False
        ' Disabled text boxes are drawn greyed and cannot receive focus or typing. Values shown
        ' here must therefore be set through TextBoxPoids3Tab8.Text by code.
        Me.TextBoxPoids3Tab8.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab8.Name = "TextBoxPoids3Tab8"
        Me.TextBoxPoids3Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab8.TabIndex = 17
        '
        'TextBoxconfig3Tab8
        '
        Me.TextBoxconfig3Tab8.Enabled = False
        Me.TextBoxconfig3Tab8.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab8.Name = "TextBoxconfig3Tab8"
        Me.TextBoxconfig3Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab8.TabIndex = 16
        '
        'LabelPoids2Tab8
        '
        Me.LabelPoids2Tab8.AutoSize = True
        ' Group 2 occupies rows 144, 164 and 182.
        Me.LabelPoids2Tab8.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab8.Name = "LabelPoids2Tab8"
        Me.LabelPoids2Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab8.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab8
        '
        Me.Labeltype2Tab8.AutoSize = True
        ' Like its siblings, this caption auto-sizes. The 124 px width matters only until the text
        ' is assigned.
        Me.Labeltype2Tab8.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab8.Name = "Labeltype2Tab8"
        Me.Labeltype2Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab8.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab8
        '
        Me.TextBoxPoids2Tab8.Enabled = False
        Me.TextBoxPoids2Tab8.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab8.Name = "TextBoxPoids2Tab8"
        Me.TextBoxPoids2Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab8.TabIndex = 13
        '
        'TextBoxconfig2Tab8
        '
        Me.TextBoxconfig2Tab8.Enabled = False
        Me.TextBoxconfig2Tab8.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab8.Name = "TextBoxconfig2Tab8"
        Me.TextBoxconfig2Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab8.TabIndex = 12
        '
        'LabelPoids1Tab8
        '
        Me.LabelPoids1Tab8.AutoSize = True
        ' Group 1 occupies rows 73, 93 and 111. The header starts of groups 1 to 5 are 73, 144,
        ' 213, 286 and 360, which gives gaps of 71, 69, 73 and 74 px between consecutive blocks.
        Me.LabelPoids1Tab8.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab8.Name = "LabelPoids1Tab8"
        Me.LabelPoids1Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab8.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab8
        '
        Me.Labeltype1Tab8.AutoSize = True
        Me.Labeltype1Tab8.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab8.Name = "Labeltype1Tab8"
        Me.Labeltype1Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab8.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab8
        '
        Me.TextBoxPoids1Tab8.Enabled = False
        ' Loading box 1 is the top of the loading column. Its TabIndex 9 is the lowest among the
        ' loading boxes, so group 1 is reached first when tabbing.
        Me.TextBoxPoids1Tab8.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab8.Name = "TextBoxPoids1Tab8"
        Me.TextBoxPoids1Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab8.TabIndex = 9
        '
        'TextBoxconfig1Tab8
        '
        Me.TextBoxconfig1Tab8.Enabled = False
        Me.TextBoxconfig1Tab8.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab8.Name = "TextBoxconfig1Tab8"
        Me.TextBoxconfig1Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab8.TabIndex = 8
        '
        'LabelEssieu5Tab8
        '
        Me.LabelEssieu5Tab8.AutoSize = True
        ' Each header gets its own Font instance: Microsoft Sans Serif, 8.25 pt, underlined, with
        ' character set 0. The underline is what visually marks the start of each block.
        Me.LabelEssieu5Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab8.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab8.Name = "LabelEssieu5Tab8"
        Me.LabelEssieu5Tab8.Size = New System.Drawing.Size(92, 13)
        ' Header indexes run 3 to 7 in group order 1 to 5, placed between the coefficient caption
        ' (2) and the first block (8).
        Me.LabelEssieu5Tab8.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab8.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab8.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab8
        '
        Me.LabelEssieu4Tab8.AutoSize = True
        Me.LabelEssieu4Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab8.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab8.Name = "LabelEssieu4Tab8"
        Me.LabelEssieu4Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab8.TabIndex = 6
        Me.LabelEssieu4Tab8.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab8.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab8.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab8
        '
        Me.LabelEssieu3Tab8.AutoSize = True
        Me.LabelEssieu3Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab8.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab8.Name = "LabelEssieu3Tab8"
        Me.LabelEssieu3Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab8.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab8.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab8.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab8
        '
        Me.LabelEssieu2Tab8.AutoSize = True
        Me.LabelEssieu2Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab8.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab8.Name = "LabelEssieu2Tab8"
        Me.LabelEssieu2Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab8.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab8.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab8.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab8
        '
        Me.LabelEssieu1Tab8.AutoSize = True
        Me.LabelEssieu1Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab8.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab8.Name = "LabelEssieu1Tab8"
        ' The 95 px width differs from the other headers' 92 px. AutoSize recomputes both from the
        ' caption text.
        Me.LabelEssieu1Tab8.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab8.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab8.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab8.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab8
        '
        Me.LabelEcasTab8.AutoSize = True
        Me.LabelEcasTab8.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab8.Name = "LabelEcasTab8"
        Me.LabelEcasTab8.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab8.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' ChrW(13) & ChrW(10) is a carriage return plus line feed. It splits the caption into
            ' two lines, which is why the label is 26 px tall, two 13 px lines. The second line
            ' begins with a space in both languages.
            Me.LabelEcasTab8.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab8.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres each line within the label's box. Because AutoSize fits the box to
        ' the longer line, only the shorter line shows an indent.
        Me.LabelEcasTab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab8
        '
        Me.TextBoxNomTab8.Location = New System.Drawing.Point(162, 28)
        ' The name box spans x 162 to 434, which leaves 27 px to the page's right edge at 461.
        Me.TextBoxNomTab8.Name = "TextBoxNomTab8"
        Me.TextBoxNomTab8.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab8.TabIndex = 1
        ' Unlike the other boxes, the name box is disabled after its other properties are set. The
        ' order has no effect, because all of it runs before the page is shown.
        Me.TextBoxNomTab8.Enabled = False
        '
        'LabelNomTab8
        '
        Me.LabelNomTab8.AutoSize = True
        ' The caption sits at y = 31 while the box sits at y = 28. That places the 13 px label
        ' about halfway down the 20 px box: 28 + (20 − 13) / 2 = 31.5, rounded down to 31.
        Me.LabelNomTab8.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab8.Name = "LabelNomTab8"
        Me.LabelNomTab8.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab8.TabIndex = 0
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab8.Text = "Nom descriptif du véhicule:"
        Else
            ' The language is read only while this method runs. Toggling ChangeToFrancais
            ' afterwards leaves these captions as they are until the page is built again.
            Me.LabelNomTab8.Text = "Descriptive name of the vehicle:"
        End If
        '
        'TextBoxEcasTab8
        '
        Me.TextBoxEcasTab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids5Tab8
        '
        Me.TextBoxPoids5Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig5Tab8
        '
        Me.TextBoxconfig5Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids4Tab8
        '
        Me.TextBoxPoids4Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig4Tab8
        '
        Me.TextBoxconfig4Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids3Tab8
        '
        Me.TextBoxPoids3Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig3Tab8
        '
        Me.TextBoxconfig3Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids2Tab8
        '
        Me.TextBoxPoids2Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig2Tab8
        '
        Me.TextBoxconfig2Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids1Tab8
        '
        Me.TextBoxPoids1Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig1Tab8
        '
        Me.TextBoxconfig1Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxEcasTab8
        '
        Me.TextBoxEcasTab8.Enabled = False
        ' From here on, the same properties are assigned again with the same values, and the
        ' language flag is read a second time. Because the later assignment is the one that stays,
        ' a layout or caption change only shows if it is made here as well as above. The right
        ' alignment set just above covers the eleven numeric and configuration boxes; the name box
        ' keeps the default left alignment.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab8.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab8.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab8.Name = "TextBoxEcasTab8"
        Me.TextBoxEcasTab8.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab8.TabIndex = 28

        '
        'LabelPoids5Tab8
        '
        Me.LabelPoids5Tab8.AutoSize = True
        ' Same total-loading caption position for group 5: 165 px from the left, level with its
        ' configuration caption.
        Me.LabelPoids5Tab8.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab8.Name = "LabelPoids5Tab8"
        Me.LabelPoids5Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab8.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids5Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab8
        '
        Me.Labeltype5Tab8.AutoSize = True
        Me.Labeltype5Tab8.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab8.Name = "Labeltype5Tab8"
        Me.Labeltype5Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab8.TabIndex = 26

        ' Both language branches produce a caption followed by a colon. The English branch uses
        ' the shorter text, which AutoSize turns into a narrower label.
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab8
        '
        Me.TextBoxPoids5Tab8.Enabled = False
        ' x = 162 keeps the loading column aligned across groups 1, 2, 3 and 5. Group 4 uses 160.
        Me.TextBoxPoids5Tab8.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab8.Name = "TextBoxPoids5Tab8"
        Me.TextBoxPoids5Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab8.TabIndex = 25
        '
        'TextBoxconfig5Tab8
        '
        Me.TextBoxconfig5Tab8.Enabled = False
        Me.TextBoxconfig5Tab8.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab8.Name = "TextBoxconfig5Tab8"
        Me.TextBoxconfig5Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab8.TabIndex = 24
        '
        'LabelPoids4Tab8
        '
        Me.LabelPoids4Tab8.AutoSize = True
        ' Group 4 captions are placed 2 px left of the column used by the other groups.
        Me.LabelPoids4Tab8.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab8.Name = "LabelPoids4Tab8"
        Me.LabelPoids4Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab8.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab8
        '
        Me.Labeltype4Tab8.AutoSize = True
        Me.Labeltype4Tab8.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab8.Name = "Labeltype4Tab8"
        Me.Labeltype4Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab8.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab8
        '
        Me.TextBoxPoids4Tab8.Enabled = False
        ' The group-4 loading box starts at 160, so its right edge is 260 rather than 262.
        Me.TextBoxPoids4Tab8.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab8.Name = "TextBoxPoids4Tab8"
        Me.TextBoxPoids4Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab8.TabIndex = 21
        '
        'TextBoxconfig4Tab8
        '
        Me.TextBoxconfig4Tab8.Enabled = False
        Me.TextBoxconfig4Tab8.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab8.Name = "TextBoxconfig4Tab8"
        Me.TextBoxconfig4Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab8.TabIndex = 20
        '
        'LabelPoids3Tab8
        '
        Me.LabelPoids3Tab8.AutoSize = True
        ' Captions for group 3 share the y = 233 row, 20 px below its header at 213.
        Me.LabelPoids3Tab8.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab8.Name = "LabelPoids3Tab8"
        Me.LabelPoids3Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab8.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab8
        '
        Me.Labeltype3Tab8.AutoSize = True
        Me.Labeltype3Tab8.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab8.Name = "Labeltype3Tab8"
        Me.Labeltype3Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab8.TabIndex = 18
        Me.Labeltype3Tab8.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab8
        '
        Me.TextBoxPoids3Tab8.Enabled = False
        ' 251 + 20 = 271, which leaves 15 px before the group-4 header at 286.
        Me.TextBoxPoids3Tab8.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab8.Name = "TextBoxPoids3Tab8"
        Me.TextBoxPoids3Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab8.TabIndex = 17
        '
        'TextBoxconfig3Tab8
        '
        Me.TextBoxconfig3Tab8.Enabled = False
        Me.TextBoxconfig3Tab8.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab8.Name = "TextBoxconfig3Tab8"
        Me.TextBoxconfig3Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab8.TabIndex = 16
        '
        'LabelPoids2Tab8
        '
        Me.LabelPoids2Tab8.AutoSize = True
        ' Group-2 captions use row 164, which is 20 px under the header at 144.
        Me.LabelPoids2Tab8.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab8.Name = "LabelPoids2Tab8"
        Me.LabelPoids2Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab8.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab8
        '
        Me.Labeltype2Tab8.AutoSize = True
        Me.Labeltype2Tab8.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab8.Name = "Labeltype2Tab8"
        Me.Labeltype2Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab8.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab8
        '
        Me.TextBoxPoids2Tab8.Enabled = False
        ' The loading box for group 2 ends at y 202, 11 px above the group-3 header at 213.
        Me.TextBoxPoids2Tab8.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab8.Name = "TextBoxPoids2Tab8"
        Me.TextBoxPoids2Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab8.TabIndex = 13
        '
        'TextBoxconfig2Tab8
        '
        Me.TextBoxconfig2Tab8.Enabled = False
        Me.TextBoxconfig2Tab8.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab8.Name = "TextBoxconfig2Tab8"
        Me.TextBoxconfig2Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab8.TabIndex = 12
        '
        'LabelPoids1Tab8
        '
        Me.LabelPoids1Tab8.AutoSize = True
        ' Group-1 captions sit on row 93, 20 px below the header at 73 and 45 px below the name
        ' box, which ends at 48.
        Me.LabelPoids1Tab8.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab8.Name = "LabelPoids1Tab8"
        Me.LabelPoids1Tab8.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab8.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab8.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab8.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab8
        '
        Me.Labeltype1Tab8.AutoSize = True
        Me.Labeltype1Tab8.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab8.Name = "Labeltype1Tab8"
        Me.Labeltype1Tab8.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab8.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab8.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab8.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab8
        '
        Me.TextBoxPoids1Tab8.Enabled = False
        ' Both text boxes in each block are 20 px tall, the standard single-line height for this
        ' font.
        Me.TextBoxPoids1Tab8.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab8.Name = "TextBoxPoids1Tab8"
        Me.TextBoxPoids1Tab8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab8.TabIndex = 9
        '
        'TextBoxconfig1Tab8
        '
        Me.TextBoxconfig1Tab8.Enabled = False
        Me.TextBoxconfig1Tab8.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab8.Name = "TextBoxconfig1Tab8"
        Me.TextBoxconfig1Tab8.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab8.TabIndex = 8
        '
        'LabelEssieu5Tab8
        '
        Me.LabelEssieu5Tab8.AutoSize = True
        ' As in the first pass, another new Font object is created for each header. Each header
        ' ends up holding the second instance.
        Me.LabelEssieu5Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab8.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab8.Name = "LabelEssieu5Tab8"
        Me.LabelEssieu5Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab8.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab8.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab8.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab8
        '
        Me.LabelEssieu4Tab8.AutoSize = True
        ' The header for group 4 keeps x = 10, so its underline starts at the same column as every
        ' other header despite the block's 2 px shift.
        Me.LabelEssieu4Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab8.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab8.Name = "LabelEssieu4Tab8"
        Me.LabelEssieu4Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab8.TabIndex = 6
        Me.LabelEssieu4Tab8.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab8.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab8.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab8
        '
        Me.LabelEssieu3Tab8.AutoSize = True
        ' Header 3 sits at y = 213, 11 px under the group-2 boxes that end at 202.
        Me.LabelEssieu3Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab8.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab8.Name = "LabelEssieu3Tab8"
        Me.LabelEssieu3Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab8.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab8.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab8.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab8
        '
        Me.LabelEssieu2Tab8.AutoSize = True
        ' The header for group 2 sits 71 px below the header for group 1.
        Me.LabelEssieu2Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab8.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab8.Name = "LabelEssieu2Tab8"
        Me.LabelEssieu2Tab8.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab8.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab8.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab8.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab8
        '
        Me.LabelEssieu1Tab8.AutoSize = True
        ' The first header starts at y = 73, which is 25 px under the name row.
        Me.LabelEssieu1Tab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab8.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab8.Name = "LabelEssieu1Tab8"
        Me.LabelEssieu1Tab8.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab8.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab8.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab8.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab8
        '
        Me.LabelEcasTab8.AutoSize = True
        ' Caption position (310, 204) does not depend on the language. Only the box beneath it
        ' moves between the two languages.
        Me.LabelEcasTab8.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab8.Name = "LabelEcasTab8"
        Me.LabelEcasTab8.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab8.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' French uses the accented abbreviation ÉCAS, and English uses ESAL. Both end with a
            ' colon that introduces the value in the box below.
            Me.LabelEcasTab8.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab8.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' Centred alignment must stay set for the two caption lines to sit symmetrically over the
        ' coefficient box.
        Me.LabelEcasTab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab8
        '
        Me.TextBoxNomTab8.Location = New System.Drawing.Point(162, 28)
        ' The Name property of each control matches its field name, so a lookup by key in
        ' TabPage8.Controls finds the control under that same string.
        Me.TextBoxNomTab8.Name = "TextBoxNomTab8"
        Me.TextBoxNomTab8.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab8.TabIndex = 1
        Me.TextBoxNomTab8.Enabled = False
        '
        'LabelNomTab8
        '
        Me.LabelNomTab8.AutoSize = True
        ' The name caption at x = 21 starts to the right of the column used by the group headers,
        ' which start at x = 10.
        Me.LabelNomTab8.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab8.Name = "LabelNomTab8"
        Me.LabelNomTab8.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab8.TabIndex = 0
        ' Both captions for the name end in a colon, matching the other captions on the page.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab8.Text = "Nom descriptif du véhicule:"
        Else
            ' After this last caption, the remaining right-alignment assignments finish the second
            ' pass. They leave every numeric and configuration box right-aligned and the name box
            ' left-aligned.
            Me.LabelNomTab8.Text = "Descriptive name of the vehicle:"
        End If
        '
        'TextBoxEcasTab8
        '
        Me.TextBoxEcasTab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids5Tab8
        '
        Me.TextBoxPoids5Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig5Tab8
        '
        Me.TextBoxconfig5Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids4Tab8
        '
        Me.TextBoxPoids4Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig4Tab8
        '
        Me.TextBoxconfig4Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids3Tab8
        '
        Me.TextBoxPoids3Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig3Tab8
        '
        Me.TextBoxconfig3Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids2Tab8
        '
        Me.TextBoxPoids2Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig2Tab8
        '
        Me.TextBoxconfig2Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxPoids1Tab8
        '
        Me.TextBoxPoids1Tab8.TextAlign = HorizontalAlignment.Right
        '
        'TextBoxconfig1Tab8
        '
        Me.TextBoxconfig1Tab8.TextAlign = HorizontalAlignment.Right
    End Sub

End Class
