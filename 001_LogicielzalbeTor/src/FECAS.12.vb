' Builds the ninth tab page of the FECAS form in code. It puts TabPage9 into TabControl1, then
' creates a vehicle-name box, five axle-group rows and a box for the aggressiveness coefficient,
' and places them all on the page. Each axle-group row pairs a configuration box with a total-load
' box. Every caption is chosen in French or English from FHome.ChangeToFrancais.Checked at the
' moment the method runs. All the text boxes are disabled, so the page only shows values that
' other code writes into the form fields assigned here. The property blocks run twice with
' identical values, and the second pass is the one that stands.
Partial Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs TabControl1 and TabPage9 to hold instances already, since it creates only the controls
    ''' that go inside the page. The language of every caption is fixed when this runs, and nothing
    ''' in this method updates it afterwards.
    ''' </summary>
    Private Sub CreerTab9()
        ' 
        'CreerTab9
        ' 
        Me.TabControl1.Controls.Add(Me.TabPage9)
        ' SystemColors.Control gives the page the current theme's dialog surface colour instead of
        ' the tab page's own default background.
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        ' Each New replaces whatever control the form field held before. These fields are the only
        ' references to the new controls, so every one must be assigned before the Controls.Add
        ' calls below; otherwise those calls would receive Nothing or an earlier instance.
        Me.TextBoxEcasTab9 = New System.Windows.Forms.TextBox()
        Me.LabelPoids5Tab9 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab9 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab9 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab9 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab9 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab9 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab9 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab9 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab9 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab9 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab9 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab9 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab9 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab9 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab9 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab9 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab9 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab9 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab9 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab9 = New System.Windows.Forms.TextBox()
        ' Five underlined heading labels, one per axle group, numbered from 1 at the top to 5 at
        ' the bottom of the page.
        Me.LabelEssieu5Tab9 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab9 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab9 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab9 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab9 = New System.Windows.Forms.Label()
        ' The coefficient label and its box form a separate column at the right of the page, level
        ' with the third axle group.
        Me.LabelEcasTab9 = New System.Windows.Forms.Label()
        ' The name label and its box make up the top row, above all the axle groups.
        Me.TextBoxNomTab9 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab9 = New System.Windows.Forms.Label()
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TextBoxEcasTab9)
        ' WinForms puts the first child added at the front of the z-order, so TextBoxEcasTab9
        ' would draw above any sibling it overlapped. With the positions and sizes given below,
        ' none of the rectangles overlap. The order of these Add calls does not set the tab order;
        ' TabIndex does.
        Me.TabPage9.Controls.Add(Me.LabelPoids5Tab9)
        Me.TabPage9.Controls.Add(Me.Labeltype5Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxPoids5Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxconfig5Tab9)
        Me.TabPage9.Controls.Add(Me.LabelPoids4Tab9)
        Me.TabPage9.Controls.Add(Me.Labeltype4Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxPoids4Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxconfig4Tab9)
        Me.TabPage9.Controls.Add(Me.LabelPoids3Tab9)
        Me.TabPage9.Controls.Add(Me.Labeltype3Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxPoids3Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxconfig3Tab9)
        Me.TabPage9.Controls.Add(Me.LabelPoids2Tab9)
        Me.TabPage9.Controls.Add(Me.Labeltype2Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxPoids2Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxconfig2Tab9)
        Me.TabPage9.Controls.Add(Me.LabelPoids1Tab9)
        Me.TabPage9.Controls.Add(Me.Labeltype1Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxPoids1Tab9)
        Me.TabPage9.Controls.Add(Me.TextBoxconfig1Tab9)
        ' The headings come after all the row controls in the collection, so they lie behind those
        ' controls in z-order.
        Me.TabPage9.Controls.Add(Me.LabelEssieu5Tab9)
        Me.TabPage9.Controls.Add(Me.LabelEssieu4Tab9)
        Me.TabPage9.Controls.Add(Me.LabelEssieu3Tab9)
        Me.TabPage9.Controls.Add(Me.LabelEssieu2Tab9)
        Me.TabPage9.Controls.Add(Me.LabelEssieu1Tab9)
        Me.TabPage9.Controls.Add(Me.LabelEcasTab9)
        ' The name row is added last, which puts it at the back of the z-order. It overlaps
        ' nothing, so the drawing is unaffected.
        Me.TabPage9.Controls.Add(Me.TextBoxNomTab9)
        Me.TabPage9.Controls.Add(Me.LabelNomTab9)
        ' The page is 461 by 440. The widest content, the name box, ends at x 162 + 272 = 434,
        ' leaving 27 px. The lowest content, the group 5 boxes, ends at y 399 + 20 = 419, leaving
        ' 21 px.
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        ' The Name string equals the field name, so a lookup of the TabControl's Controls by key
        ' "TabPage9" finds this page.
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(461, 440)
        Me.TabPage9.TabIndex = 0
        ' "9-" is the caption shown on the page's tab in both languages; it is not switched on the
        ' language flag.
        Me.TabPage9.Text = "9-"
        '
        'TextBoxEcasTab9
        '
        Me.TextBoxEcasTab9.Enabled = False
        If FHome.ChangeToFrancais.Checked Then
            ' In French the coefficient box starts at (320, 235) and spans x 320 to 408. The label
            ' above ends at y 204 + 26 = 230 at its given size, so the gap is 5 px.
            Me.TextBoxEcasTab9.Location = New System.Drawing.Point(320, 235)
        Else
            ' In English the box moves 15 px right and 3 px down, to (335, 238). It then spans x
            ' 335 to 423, still inside the 461 px page, with an 8 px gap below the label.
            Me.TextBoxEcasTab9.Location = New System.Drawing.Point(335, 238)
        End If
        ' 28 is the highest TabIndex on the page. Because the box is disabled it cannot take
        ' focus, so the value only matters if some code enables it.
        Me.TextBoxEcasTab9.Name = "TextBoxEcasTab9"
        Me.TextBoxEcasTab9.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab9.TabIndex = 28
        '
        'LabelPoids5Tab9
        '
        Me.LabelPoids5Tab9.AutoSize = true
        ' Within each group, a caption row sits 18 px above its boxes: here captions at y 381 and
        ' boxes at y 399. That leaves 5 px below a 13 px caption.
        Me.LabelPoids5Tab9.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab9.Name = "LabelPoids5Tab9"
        ' With AutoSize on, this Size is only a starting value. The label resizes to fit its
        ' caption once Text is assigned, so its real width depends on the language chosen below.
        Me.LabelPoids5Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab9.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            ' Both captions state the load in kilograms, so values written into the matching box
            ' are labelled as kg.
            Me.LabelPoids5Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab9
        '
        Me.Labeltype5Tab9.AutoSize = true
        ' Captions start 5 px left of their boxes: this label at x 10 and the configuration box at
        ' x 15. The load caption at x 165 sits 3 px right of its box at x 162.
        Me.Labeltype5Tab9.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab9.Name = "Labeltype5Tab9"
        Me.Labeltype5Tab9.Size = New System.Drawing.Size(124, 13)
        ' Each group's four row controls take consecutive TabIndex values from 8 + 4 × (group −
        ' 1): configuration box, load box, configuration label, load label. Group 3, for example,
        ' gives 16, 17, 18 and 19, and group 5 gives 24 to 27.
        Me.Labeltype5Tab9.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab9
        '
        Me.TextBoxPoids5Tab9.Enabled = False
        ' A disabled TextBox is greyed out and rejects typing and focus. The value shown here can
        ' only come from code setting Text.
        Me.TextBoxPoids5Tab9.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab9.Name = "TextBoxPoids5Tab9"
        Me.TextBoxPoids5Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab9.TabIndex = 25
        '
        'TextBoxconfig5Tab9
        '
        Me.TextBoxconfig5Tab9.Enabled = False
        ' The configuration box spans x 15 to 129 and the load box starts at x 162, leaving a 33
        ' px gap between the two columns.
        Me.TextBoxconfig5Tab9.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab9.Name = "TextBoxconfig5Tab9"
        Me.TextBoxconfig5Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab9.TabIndex = 24
        '
        'LabelPoids4Tab9
        '
        Me.LabelPoids4Tab9.AutoSize = true
        ' Every control of group 4 sits 2 px left of the same control in the other groups: 163, 8,
        ' 160 and 13 against 165, 10, 162 and 15.
        Me.LabelPoids4Tab9.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab9.Name = "LabelPoids4Tab9"
        Me.LabelPoids4Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab9.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab9
        '
        Me.Labeltype4Tab9.AutoSize = true
        Me.Labeltype4Tab9.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab9.Name = "Labeltype4Tab9"
        Me.Labeltype4Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab9.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab9
        '
        Me.TextBoxPoids4Tab9.Enabled = False
        Me.TextBoxPoids4Tab9.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab9.Name = "TextBoxPoids4Tab9"
        Me.TextBoxPoids4Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab9.TabIndex = 21
        '
        'TextBoxconfig4Tab9
        '
        Me.TextBoxconfig4Tab9.Enabled = False
        Me.TextBoxconfig4Tab9.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab9.Name = "TextBoxconfig4Tab9"
        Me.TextBoxconfig4Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab9.TabIndex = 20
        '
        'LabelPoids3Tab9
        '
        Me.LabelPoids3Tab9.AutoSize = true
        ' Group 3's captions at y 233 share a band with the coefficient box at y 235 or 238. At
        ' their given width they end near x 244, well left of the coefficient column at x 310.
        Me.LabelPoids3Tab9.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab9.Name = "LabelPoids3Tab9"
        Me.LabelPoids3Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab9.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab9
        '
        Me.Labeltype3Tab9.AutoSize = true
        Me.Labeltype3Tab9.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab9.Name = "Labeltype3Tab9"
        Me.Labeltype3Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab9.TabIndex = 18
        ' This unconditional assignment is always overwritten by the If that follows, so the
        ' caption on screen comes only from that If.
        Me.Labeltype3Tab9.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab9
        '
        Me.TextBoxPoids3Tab9.Enabled = False
        Me.TextBoxPoids3Tab9.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab9.Name = "TextBoxPoids3Tab9"
        Me.TextBoxPoids3Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab9.TabIndex = 17
        '
        'TextBoxconfig3Tab9
        '
        Me.TextBoxconfig3Tab9.Enabled = False
        Me.TextBoxconfig3Tab9.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab9.Name = "TextBoxconfig3Tab9"
        Me.TextBoxconfig3Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab9.TabIndex = 16
        '
        'LabelPoids2Tab9
        '
        Me.LabelPoids2Tab9.AutoSize = true
        ' Group headings fall at y 73, 144, 213, 286 and 360. The gaps between them are 71, 69, 73
        ' and 74 px, so the groups are not on an exact grid.
        Me.LabelPoids2Tab9.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab9.Name = "LabelPoids2Tab9"
        Me.LabelPoids2Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab9.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab9
        '
        Me.Labeltype2Tab9.AutoSize = true
        Me.Labeltype2Tab9.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab9.Name = "Labeltype2Tab9"
        Me.Labeltype2Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab9.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab9
        '
        Me.TextBoxPoids2Tab9.Enabled = False
        Me.TextBoxPoids2Tab9.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab9.Name = "TextBoxPoids2Tab9"
        Me.TextBoxPoids2Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab9.TabIndex = 13
        '
        'TextBoxconfig2Tab9
        '
        Me.TextBoxconfig2Tab9.Enabled = False
        Me.TextBoxconfig2Tab9.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab9.Name = "TextBoxconfig2Tab9"
        Me.TextBoxconfig2Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab9.TabIndex = 12
        '
        'LabelPoids1Tab9
        '
        Me.LabelPoids1Tab9.AutoSize = true
        ' The first group's captions at y 93 start 62 px below the name label at y 31.
        Me.LabelPoids1Tab9.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab9.Name = "LabelPoids1Tab9"
        Me.LabelPoids1Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab9.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab9
        '
        Me.Labeltype1Tab9.AutoSize = true
        Me.Labeltype1Tab9.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab9.Name = "Labeltype1Tab9"
        Me.Labeltype1Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab9.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab9
        '
        Me.TextBoxPoids1Tab9.Enabled = False
        Me.TextBoxPoids1Tab9.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab9.Name = "TextBoxPoids1Tab9"
        Me.TextBoxPoids1Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab9.TabIndex = 9
        '
        'TextBoxconfig1Tab9
        '
        Me.TextBoxconfig1Tab9.Enabled = False
        Me.TextBoxconfig1Tab9.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab9.Name = "TextBoxconfig1Tab9"
        Me.TextBoxconfig1Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab9.TabIndex = 8
        '
        'LabelEssieu5Tab9
        '
        Me.LabelEssieu5Tab9.AutoSize = true
        ' Each heading gets its own 8.25-point Microsoft Sans Serif Font with Underline style.
        ' 8.25! is a Single literal, GraphicsUnit.Point makes the size a point size, and the final
        ' argument is the character set 0 as a Byte.
        Me.LabelEssieu5Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab9.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab9.Name = "LabelEssieu5Tab9"
        Me.LabelEssieu5Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab9.TabIndex = 7
        ' The French heading writes the number as "N°" and the English one as "No.", followed by
        ' the group number.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab9.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab9.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab9
        '
        Me.LabelEssieu4Tab9.AutoSize = true
        Me.LabelEssieu4Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab9.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab9.Name = "LabelEssieu4Tab9"
        Me.LabelEssieu4Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab9.TabIndex = 6
        Me.LabelEssieu4Tab9.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab9.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab9.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab9
        '
        Me.LabelEssieu3Tab9.AutoSize = true
        Me.LabelEssieu3Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab9.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab9.Name = "LabelEssieu3Tab9"
        Me.LabelEssieu3Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab9.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab9.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab9.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab9
        '
        Me.LabelEssieu2Tab9.AutoSize = true
        Me.LabelEssieu2Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab9.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab9.Name = "LabelEssieu2Tab9"
        Me.LabelEssieu2Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab9.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab9.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab9.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab9
        '
        Me.LabelEssieu1Tab9.AutoSize = true
        Me.LabelEssieu1Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Within each group the heading sits 20 px above its captions, which sit 18 px above the
        ' boxes: here 73, 93 and 111, and for group 3 213, 233 and 251.
        Me.LabelEssieu1Tab9.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab9.Name = "LabelEssieu1Tab9"
        ' The first heading's starting width is 95 against 92 for the others. With AutoSize, both
        ' are replaced by the width of the caption actually assigned.
        Me.LabelEssieu1Tab9.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab9.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab9.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab9.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab9
        '
        Me.LabelEcasTab9.AutoSize = true
        Me.LabelEcasTab9.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab9.Name = "LabelEcasTab9"
        Me.LabelEcasTab9.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab9.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' ChrW(13) & ChrW(10) inserts a carriage return and line feed, so the caption draws on
            ' two lines. That is why the starting height is 26, two 13 px lines.
            Me.LabelEcasTab9.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab9.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres both lines of the two-line caption against each other within the
        ' label's bounds.
        Me.LabelEcasTab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab9
        '
        Me.TextBoxNomTab9.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab9.Name = "TextBoxNomTab9"
        Me.TextBoxNomTab9.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab9.TabIndex = 1
        ' Even the vehicle name is disabled, so every text box on this page is display-only.
        Me.TextBoxNomTab9.Enabled = False
        '
        'LabelNomTab9
        '
        Me.LabelNomTab9.AutoSize = true
        ' At its starting width of 135, the label spans x 21 to 156, 6 px before the name box at x
        ' 162.
        Me.LabelNomTab9.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab9.Name = "LabelNomTab9"
        Me.LabelNomTab9.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab9.TabIndex = 0
        ' Like every caption here, the text is picked by reading FHome.ChangeToFrancais.Checked
        ' afresh rather than from a value stored once at the top of the method.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab9.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab9.Text = "Descriptive name of the vehicle:"
        End If
        '
        'TextBoxEcasTab9
        '
        Me.TextBoxEcasTab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids5Tab9
        '
        Me.TextBoxPoids5Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig5Tab9
        '
        Me.TextBoxconfig5Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids4Tab9
        '
        Me.TextBoxPoids4Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig4Tab9
        '
        Me.TextBoxconfig4Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids3Tab9
        '
        Me.TextBoxPoids3Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig3Tab9
        '
        Me.TextBoxconfig3Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids2Tab9
        '
        Me.TextBoxPoids2Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig2Tab9
        '
        Me.TextBoxconfig2Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids1Tab9
        '
        Me.TextBoxPoids1Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig1Tab9
        '
        Me.TextBoxconfig1Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxEcasTab9
        '
        Me.TextBoxEcasTab9.Enabled = False
        ' From here, every property block is written a second time with the same values. The later
        ' assignment wins, so a change to any position, size, index or caption must be made in
        ' both passes, or this pass restores the old value.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab9.Location = New System.Drawing.Point(320, 235)
        Else
            ' This English position must match the first pass's (335, 238); if the two ever
            ' differ, this value is the one the user sees.
            Me.TextBoxEcasTab9.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab9.Name = "TextBoxEcasTab9"
        Me.TextBoxEcasTab9.Size = New System.Drawing.Size(88, 20)
        ' Writing the same TabIndex again leaves the order unchanged. TabIndex values need not be
        ' unique in WinForms; ties fall back to z-order.
        Me.TextBoxEcasTab9.TabIndex = 28
        '
        'LabelPoids5Tab9
        '
        Me.LabelPoids5Tab9.AutoSize = true
        ' A label's Location is its top-left corner. With AutoSize it grows to the right and
        ' downward from here, so a longer caption in one language extends toward the control on
        ' its right.
        Me.LabelPoids5Tab9.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab9.Name = "LabelPoids5Tab9"
        Me.LabelPoids5Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab9.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids5Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab9
        '
        Me.Labeltype5Tab9.AutoSize = true
        Me.Labeltype5Tab9.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab9.Name = "Labeltype5Tab9"
        Me.Labeltype5Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab9.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab9
        '
        Me.TextBoxPoids5Tab9.Enabled = False
        ' None of these property assignments depends on another, so their order within a block,
        ' Enabled before Location for instance, has no effect on the result.
        Me.TextBoxPoids5Tab9.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab9.Name = "TextBoxPoids5Tab9"
        Me.TextBoxPoids5Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab9.TabIndex = 25
        '
        'TextBoxconfig5Tab9
        '
        Me.TextBoxconfig5Tab9.Enabled = False
        Me.TextBoxconfig5Tab9.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab9.Name = "TextBoxconfig5Tab9"
        Me.TextBoxconfig5Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab9.TabIndex = 24
        '
        'LabelPoids4Tab9
        '
        Me.LabelPoids4Tab9.AutoSize = true
        ' Group 4 repeats its 2 px leftward offset in this pass, so aligning it with the other
        ' groups means editing the coordinates in both passes.
        Me.LabelPoids4Tab9.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab9.Name = "LabelPoids4Tab9"
        Me.LabelPoids4Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab9.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab9
        '
        Me.Labeltype4Tab9.AutoSize = true
        ' Group 4's configuration label starts at x 8, and its box at x 13 keeps the same 5 px
        ' indent used by the other groups.
        Me.Labeltype4Tab9.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab9.Name = "Labeltype4Tab9"
        Me.Labeltype4Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab9.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab9
        '
        Me.TextBoxPoids4Tab9.Enabled = False
        Me.TextBoxPoids4Tab9.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab9.Name = "TextBoxPoids4Tab9"
        Me.TextBoxPoids4Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab9.TabIndex = 21
        '
        'TextBoxconfig4Tab9
        '
        Me.TextBoxconfig4Tab9.Enabled = False
        Me.TextBoxconfig4Tab9.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab9.Name = "TextBoxconfig4Tab9"
        Me.TextBoxconfig4Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab9.TabIndex = 20
        '
        'LabelPoids3Tab9
        '
        Me.LabelPoids3Tab9.AutoSize = true
        Me.LabelPoids3Tab9.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab9.Name = "LabelPoids3Tab9"
        Me.LabelPoids3Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab9.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab9
        '
        Me.Labeltype3Tab9.AutoSize = true
        Me.Labeltype3Tab9.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab9.Name = "Labeltype3Tab9"
        Me.Labeltype3Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab9.TabIndex = 18
        ' As in the first pass, this fixed French caption is always replaced by the If right after
        ' it.
        Me.Labeltype3Tab9.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab9
        '
        Me.TextBoxPoids3Tab9.Enabled = False
        Me.TextBoxPoids3Tab9.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab9.Name = "TextBoxPoids3Tab9"
        Me.TextBoxPoids3Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab9.TabIndex = 17
        '
        'TextBoxconfig3Tab9
        '
        Me.TextBoxconfig3Tab9.Enabled = False
        Me.TextBoxconfig3Tab9.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab9.Name = "TextBoxconfig3Tab9"
        Me.TextBoxconfig3Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab9.TabIndex = 16
        '
        'LabelPoids2Tab9
        '
        Me.LabelPoids2Tab9.AutoSize = true
        ' Group 2's load caption at (165, 164) sits 18 px above its box at y 182, the same spacing
        ' as every other group.
        Me.LabelPoids2Tab9.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab9.Name = "LabelPoids2Tab9"
        Me.LabelPoids2Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab9.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab9
        '
        Me.Labeltype2Tab9.AutoSize = true
        Me.Labeltype2Tab9.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab9.Name = "Labeltype2Tab9"
        Me.Labeltype2Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab9.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab9
        '
        Me.TextBoxPoids2Tab9.Enabled = False
        Me.TextBoxPoids2Tab9.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab9.Name = "TextBoxPoids2Tab9"
        Me.TextBoxPoids2Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab9.TabIndex = 13
        '
        'TextBoxconfig2Tab9
        '
        Me.TextBoxconfig2Tab9.Enabled = False
        Me.TextBoxconfig2Tab9.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab9.Name = "TextBoxconfig2Tab9"
        Me.TextBoxconfig2Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab9.TabIndex = 12
        '
        'LabelPoids1Tab9
        '
        Me.LabelPoids1Tab9.AutoSize = true
        ' A caption at y 93 with height 13 ends at y 106, leaving 5 px above the boxes at y 111.
        Me.LabelPoids1Tab9.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab9.Name = "LabelPoids1Tab9"
        Me.LabelPoids1Tab9.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab9.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab9.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab9.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab9
        '
        Me.Labeltype1Tab9.AutoSize = true
        Me.Labeltype1Tab9.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab9.Name = "Labeltype1Tab9"
        Me.Labeltype1Tab9.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab9.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab9.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab9.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab9
        '
        Me.TextBoxPoids1Tab9.Enabled = False
        ' The load box spans x 162 to 262 and y 111 to 131. The next group heading at y 144 leaves
        ' 13 px of clear space below it.
        Me.TextBoxPoids1Tab9.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab9.Name = "TextBoxPoids1Tab9"
        Me.TextBoxPoids1Tab9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab9.TabIndex = 9
        '
        'TextBoxconfig1Tab9
        '
        Me.TextBoxconfig1Tab9.Enabled = False
        Me.TextBoxconfig1Tab9.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab9.Name = "TextBoxconfig1Tab9"
        Me.TextBoxconfig1Tab9.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab9.TabIndex = 8
        '
        'LabelEssieu5Tab9
        '
        Me.LabelEssieu5Tab9.AutoSize = true
        ' A new Font object is built for each heading, so each label holds its own instance.
        ' Changing one heading's font leaves the others as they are.
        Me.LabelEssieu5Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab9.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab9.Name = "LabelEssieu5Tab9"
        Me.LabelEssieu5Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab9.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab9.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab9.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab9
        '
        Me.LabelEssieu4Tab9.AutoSize = true
        Me.LabelEssieu4Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab9.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab9.Name = "LabelEssieu4Tab9"
        Me.LabelEssieu4Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab9.TabIndex = 6
        ' The fixed French heading for group 4 is again overwritten at once by the language If
        ' below.
        Me.LabelEssieu4Tab9.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab9.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab9.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab9
        '
        Me.LabelEssieu3Tab9.AutoSize = true
        Me.LabelEssieu3Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab9.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab9.Name = "LabelEssieu3Tab9"
        Me.LabelEssieu3Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab9.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab9.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab9.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab9
        '
        Me.LabelEssieu2Tab9.AutoSize = true
        Me.LabelEssieu2Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab9.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab9.Name = "LabelEssieu2Tab9"
        Me.LabelEssieu2Tab9.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab9.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab9.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab9.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab9
        '
        Me.LabelEssieu1Tab9.AutoSize = true
        ' Heading 1 at (10, 73) is the topmost control of the axle-group area, 42 px below the
        ' name label at y 31.
        Me.LabelEssieu1Tab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab9.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab9.Name = "LabelEssieu1Tab9"
        Me.LabelEssieu1Tab9.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab9.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab9.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab9.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab9
        '
        Me.LabelEcasTab9.AutoSize = true
        ' The coefficient label sits at x 310, 45 px right of where the group load boxes end at x
        ' 262 + 3 for row 3's caption.
        Me.LabelEcasTab9.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab9.Name = "LabelEcasTab9"
        Me.LabelEcasTab9.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab9.TabIndex = 2
        ' The ChrW(13) & ChrW(10) pair is the same two-character sequence as vbCrLf, so either
        ' form splits the caption identically.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEcasTab9.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab9.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        Me.LabelEcasTab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab9
        '
        Me.TextBoxNomTab9.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab9.Name = "TextBoxNomTab9"
        Me.TextBoxNomTab9.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab9.TabIndex = 1
        ' Enabled is set after TabIndex here. The name box keeps TabIndex 1 but, being disabled,
        ' never receives focus.
        Me.TextBoxNomTab9.Enabled = False
        '
        'LabelNomTab9
        '
        Me.LabelNomTab9.AutoSize = true
        ' The name label stays at (21, 31), the leftmost control on the page.
        Me.LabelNomTab9.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab9.Name = "LabelNomTab9"
        Me.LabelNomTab9.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab9.TabIndex = 0
        ' This is the last caption chosen by language. After it, the method only right-aligns the
        ' text boxes, and every one of them except the name box is right-aligned.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab9.Text = "Nom descriptif du véhicule:"
        Else
            ' The English caption has 32 characters against 27 in French, so with AutoSize it
            ' draws wider. From the label's x 21, it has 141 px of room before the name box at x
            ' 162.
            Me.LabelNomTab9.Text = "Descriptive name of the vehicle:"
        End If
        '
        'TextBoxEcasTab9
        '
        Me.TextBoxEcasTab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids5Tab9
        '
        Me.TextBoxPoids5Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig5Tab9
        '
        Me.TextBoxconfig5Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids4Tab9
        '
        Me.TextBoxPoids4Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig4Tab9
        '
        Me.TextBoxconfig4Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids3Tab9
        '
        Me.TextBoxPoids3Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig3Tab9
        '
        Me.TextBoxconfig3Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids2Tab9
        '
        Me.TextBoxPoids2Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig2Tab9
        '
        Me.TextBoxconfig2Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids1Tab9
        '
        Me.TextBoxPoids1Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxconfig1Tab9
        '
        Me.TextBoxconfig1Tab9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub
End Class
