Imports System.Data.OleDb
Imports System.Math
Imports CalculLineaireClassLib
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the third vehicle tab. It holds a name box, five axle-group rows (each with a
    ''' configuration box and a total-load box in kg) and the aggressiveness coefficient box. Every
    ''' box is disabled, so the page only shows values that other code writes into these fields. All
    ''' captions follow FHome.ChangeToFrancais as it stands at the moment of the call. Switching the
    ''' language later does not relabel this page unless it is built again.
    ''' </summary>
    Private Sub CreerTab3()

        ' The page joins TabControl1 before its children exist. Each child added below appears on
        ' it as soon as it is added, and properties set afterwards take effect on the live
        ' controls.
        TabControl1.Controls.Add(TabPage3)
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        ' Each call creates fresh instances and rebinds these fields. A second call would add a
        ' second full set of controls to TabPage3, and the fields would then refer only to the
        ' newest set.
        Me.TextBoxEcasTab3 = New System.Windows.Forms.TextBox()
        ' Creation runs from the bottom of the page upward. The group 5 row comes first, then rows
        ' 4 to 1, then the five headings, and last the coefficient caption and the name pair.
        Me.LabelPoids5Tab3 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab3 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab3 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab3 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab3 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab3 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab3 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab3 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab3 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab3 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab3 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab3 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab3 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab3 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab3 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab3 = New System.Windows.Forms.TextBox()
        ' Each of the five rows uses the same four field names, and only the group digit from 1 to
        ' 5 changes between them.
        Me.LabelPoids1Tab3 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab3 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab3 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab3 = New System.Windows.Forms.TextBox()
        Me.LabelEssieu5Tab3 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab3 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab3 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab3 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab3 = New System.Windows.Forms.Label()
        Me.LabelEcasTab3 = New System.Windows.Forms.Label()
        ' The name pair is created last. In the numbering set further down it therefore gets the
        ' lowest TabIndex values, 0 for the caption and 1 for the box.
        Me.TextBoxNomTab3 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab3 = New System.Windows.Forms.Label()
        ' The order of Controls.Add sets the z-order: the first control added is drawn on top.
        ' This only matters where two controls' bounds overlap.
        Me.TabPage3.Controls.Add(Me.TextBoxEcasTab3)
        ' Here the coefficient box is added first, so it is the topmost control. The name caption
        ' is added last, so it is the lowest wherever bounds meet.
        Me.TabPage3.Controls.Add(Me.LabelPoids5Tab3)
        Me.TabPage3.Controls.Add(Me.Labeltype5Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxPoids5Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxconfig5Tab3)
        Me.TabPage3.Controls.Add(Me.LabelPoids4Tab3)
        Me.TabPage3.Controls.Add(Me.Labeltype4Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxPoids4Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxconfig4Tab3)
        Me.TabPage3.Controls.Add(Me.LabelPoids3Tab3)
        Me.TabPage3.Controls.Add(Me.Labeltype3Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxPoids3Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxconfig3Tab3)
        Me.TabPage3.Controls.Add(Me.LabelPoids2Tab3)
        Me.TabPage3.Controls.Add(Me.Labeltype2Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxPoids2Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxconfig2Tab3)
        Me.TabPage3.Controls.Add(Me.LabelPoids1Tab3)
        Me.TabPage3.Controls.Add(Me.Labeltype1Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxPoids1Tab3)
        Me.TabPage3.Controls.Add(Me.TextBoxconfig1Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEssieu5Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEssieu4Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEssieu3Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEssieu2Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEssieu1Tab3)
        Me.TabPage3.Controls.Add(Me.LabelEcasTab3)
        Me.TabPage3.Controls.Add(Me.TextBoxNomTab3)
        Me.TabPage3.Controls.Add(Me.LabelNomTab3)
        ' The offset (4, 22) leaves room for the tab headers inside TabControl1. The height of 440
        ' must hold the lowest row: the group 5 boxes start at y 399 and are 20 tall, so they end
        ' at 419.
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        ' The Name string matches the field name, so a lookup by key in TabControl1.Controls finds
        ' the page under "TabPage3".
        Me.TabPage3.Name = "TabPage3"
        ' Padding changes the page's display rectangle and the room given to docked children.
        ' Every child here has a fixed Location, so these 3 px move none of them.
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        ' The width of 461 holds the widest rows. The name box runs from x 162 to 162 + 272 = 434,
        ' and the English coefficient box runs from 335 to 423.
        Me.TabPage3.Size = New System.Drawing.Size(461, 440)
        ' TabIndex 0 places the page first among TabControl1's children for keyboard navigation.
        ' It does not choose which tab is selected.
        Me.TabPage3.TabIndex = 0
        ' This is the tab header caption, and it is the same in both languages.
        Me.TabPage3.Text = "3-"
        'TextBoxEcasTab3
        Me.TextBoxEcasTab3.Enabled = False
        ' The coefficient box is the only box whose position depends on the language. It sits 15
        ' px further right and 3 px lower in English. It goes under the two-line caption that
        ' starts at (310, 204) and ends at y 230, whose width changes with the language.
        If FHome.ChangeToFrancais.Checked = True Then
            ' In French the box spans x 320 to 408 and y 235 to 255. That puts its top 5 px below
            ' the caption's bottom edge at 230.
            Me.TextBoxEcasTab3.Location = New System.Drawing.Point(320, 235)
        Else
            ' In English it spans x 335 to 423 and y 238 to 258, which is 8 px below the caption.
            Me.TextBoxEcasTab3.Location = New System.Drawing.Point(335, 238)
        End If
        ' As with every control here, Name repeats the field name. ControlCollection uses that
        ' string as the key for lookups by name.
        Me.TextBoxEcasTab3.Name = "TextBoxEcasTab3"
        ' A width of 88 keeps the box inside the span of its caption, which runs from 310 to 428
        ' at its starting size. The box ends at 320 + 88 = 408 in French and 335 + 88 = 423 in
        ' English.
        Me.TextBoxEcasTab3.Size = New System.Drawing.Size(88, 20)
        ' TabIndex runs from 0 on the name caption up to 28 here, the reverse of creation order.
        ' Each row follows a pattern: for group k the configuration box is 4 + 4k, the load box is
        ' one more, the configuration caption two more and the load caption three more. For
        ' example, group 3 gets 16, 17, 18 and 19.
        Me.TextBoxEcasTab3.TabIndex = 28
        'LabelPoids5Tab3
        Me.LabelPoids5Tab3.AutoSize = True
        ' The load column starts near x 165 and the configuration column near x 10. Each caption
        ' sits 18 px above its box, here 381 above 399.
        Me.LabelPoids5Tab3.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab3.Name = "LabelPoids5Tab3"
        ' With AutoSize on, the label resizes itself to fit its Text. The 79 by 13 set here is
        ' only a starting size, and the final width follows the chosen language.
        Me.LabelPoids5Tab3.Size = New System.Drawing.Size(79, 13)
        ' A label never takes focus itself, so Tab moves past these caption indices to the next
        ' box in the numbering.
        Me.LabelPoids5Tab3.TabIndex = 27
        ' Anything other than a checked ChangeToFrancais gives the English text. Only these two
        ' languages exist in this method.
        If FHome.ChangeToFrancais.Checked = True Then
            ' The same two strings are written for each of the five load captions. A change of
            ' wording has to be made in every copy.
            Me.LabelPoids5Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype5Tab3
        Me.Labeltype5Tab3.AutoSize = True
        ' Configuration captions start at x 10, 5 px left of their boxes at 15. Load captions
        ' start at 165, 3 px right of their boxes at 162.
        Me.Labeltype5Tab3.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab3.Name = "Labeltype5Tab3"
        Me.Labeltype5Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab3.TabIndex = 26
        If FHome.ChangeToFrancais.Checked = True Then
            ' Like the load captions, this pair of strings appears once per row, five times in
            ' all.
            Me.Labeltype5Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids5Tab3
        Me.TextBoxPoids5Tab3.Enabled = False
        ' The group 5 load box spans x 162 to 262, the same horizontal span as the load boxes of
        ' rows 1, 2 and 3.
        Me.TextBoxPoids5Tab3.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab3.Name = "TextBoxPoids5Tab3"
        Me.TextBoxPoids5Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab3.TabIndex = 25
        'TextBoxconfig5Tab3
        Me.TextBoxconfig5Tab3.Enabled = False
        ' A configuration box of width 114 starting at x 15 ends at 129. That leaves a gap before
        ' the load box at x 162.
        Me.TextBoxconfig5Tab3.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab3.Name = "TextBoxconfig5Tab3"
        Me.TextBoxconfig5Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab3.TabIndex = 24
        'LabelPoids4Tab3
        Me.LabelPoids4Tab3.AutoSize = True
        ' Row 4 sits 2 px left of the other rows. Its load caption is at 163 instead of 165.
        ' Below, its configuration caption is at 8 instead of 10, its load box at 160 instead of
        ' 162, and its configuration box at 13 instead of 15.
        Me.LabelPoids4Tab3.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab3.Name = "LabelPoids4Tab3"
        Me.LabelPoids4Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab3.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype4Tab3
        Me.Labeltype4Tab3.AutoSize = True
        ' Because of the row 4 shift, this caption is at x 8, against 10 in rows 1, 2, 3 and 5.
        Me.Labeltype4Tab3.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab3.Name = "Labeltype4Tab3"
        Me.Labeltype4Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab3.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids4Tab3
        Me.TextBoxPoids4Tab3.Enabled = False
        ' This box spans x 160 to 260, 2 px left of the 162 to 262 span of the other load boxes.
        Me.TextBoxPoids4Tab3.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab3.Name = "TextBoxPoids4Tab3"
        Me.TextBoxPoids4Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab3.TabIndex = 21
        'TextBoxconfig4Tab3
        Me.TextBoxconfig4Tab3.Enabled = False
        Me.TextBoxconfig4Tab3.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab3.Name = "TextBoxconfig4Tab3"
        Me.TextBoxconfig4Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab3.TabIndex = 20
        'LabelPoids3Tab3
        Me.LabelPoids3Tab3.AutoSize = True
        ' Row 3 captions at y 233 are at nearly the same height as the coefficient box at 235 or
        ' 238. That box lies in its own column, starting at x 320 or 335.
        Me.LabelPoids3Tab3.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab3.Name = "LabelPoids3Tab3"
        Me.LabelPoids3Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab3.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype3Tab3
        Me.Labeltype3Tab3.AutoSize = True
        Me.Labeltype3Tab3.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab3.Name = "Labeltype3Tab3"
        Me.Labeltype3Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab3.TabIndex = 18
        ' The If just below assigns Text in both branches, so this value is always replaced before
        ' the method returns.
        Me.Labeltype3Tab3.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids3Tab3
        Me.TextBoxPoids3Tab3.Enabled = False
        ' Row 3's boxes sit 18 px under its captions at 233, so they span y 251 to 271.
        Me.TextBoxPoids3Tab3.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab3.Name = "TextBoxPoids3Tab3"
        Me.TextBoxPoids3Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab3.TabIndex = 17
        'TextBoxconfig3Tab3
        Me.TextBoxconfig3Tab3.Enabled = False
        Me.TextBoxconfig3Tab3.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab3.Name = "TextBoxconfig3Tab3"
        Me.TextBoxconfig3Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab3.TabIndex = 16
        'LabelPoids2Tab3
        Me.LabelPoids2Tab3.AutoSize = True
        ' Row 2 captions sit 20 px under the heading at 144. Its boxes, starting at 182, end at
        ' 202, which leaves 11 px before the group 3 heading at 213.
        Me.LabelPoids2Tab3.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab3.Name = "LabelPoids2Tab3"
        Me.LabelPoids2Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab3.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype2Tab3
        Me.Labeltype2Tab3.AutoSize = True
        Me.Labeltype2Tab3.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab3.Name = "Labeltype2Tab3"
        Me.Labeltype2Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab3.TabIndex = 14
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids2Tab3
        Me.TextBoxPoids2Tab3.Enabled = False
        Me.TextBoxPoids2Tab3.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab3.Name = "TextBoxPoids2Tab3"
        Me.TextBoxPoids2Tab3.Size = New System.Drawing.Size(100, 20)
        ' Group 2 follows the TabIndex pattern. Its configuration box is 12 and its load box 13,
        ' and its captions are 14 and 15.
        Me.TextBoxPoids2Tab3.TabIndex = 13
        'TextBoxconfig2Tab3
        Me.TextBoxconfig2Tab3.Enabled = False
        Me.TextBoxconfig2Tab3.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab3.Name = "TextBoxconfig2Tab3"
        Me.TextBoxconfig2Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab3.TabIndex = 12
        'LabelPoids1Tab3
        Me.LabelPoids1Tab3.AutoSize = True
        Me.LabelPoids1Tab3.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab3.Name = "LabelPoids1Tab3"
        Me.LabelPoids1Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab3.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype1Tab3
        Me.Labeltype1Tab3.AutoSize = True
        Me.Labeltype1Tab3.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab3.Name = "Labeltype1Tab3"
        Me.Labeltype1Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab3.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab3.Text = "Configuration du groupe:"

        Else
            Me.Labeltype1Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids1Tab3
        Me.TextBoxPoids1Tab3.Enabled = False
        Me.TextBoxPoids1Tab3.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab3.Name = "TextBoxPoids1Tab3"
        Me.TextBoxPoids1Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab3.TabIndex = 9
        'TextBoxconfig1Tab3
        Me.TextBoxconfig1Tab3.Enabled = False
        Me.TextBoxconfig1Tab3.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab3.Name = "TextBoxconfig1Tab3"
        Me.TextBoxconfig1Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab3.TabIndex = 8
        'LabelEssieu5Tab3
        Me.LabelEssieu5Tab3.AutoSize = True
        ' Underlined 8.25 pt Microsoft Sans Serif sets the group headings apart from the plain
        ' field captions. The last argument is GDI character set 0.
        Me.LabelEssieu5Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group 5 caption row at 381 is 21 px below this heading, one more than the 20 px used
        ' in rows 1 to 4.
        Me.LabelEssieu5Tab3.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab3.Name = "LabelEssieu5Tab3"
        Me.LabelEssieu5Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab3.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu5Tab3.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab3.Text = "Axle group No. 5"
        End If
        'LabelEssieu4Tab3
        Me.LabelEssieu4Tab3.AutoSize = True
        ' Each heading gets its own Font object built from identical arguments, so no Font
        ' instance is shared between labels.
        Me.LabelEssieu4Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab3.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab3.Name = "LabelEssieu4Tab3"
        Me.LabelEssieu4Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab3.TabIndex = 6
        ' As with the group 3 configuration caption, the If below replaces this Text in both
        ' branches.
        Me.LabelEssieu4Tab3.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab3.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab3.Text = "Axle group No. 4"
        End If
        'LabelEssieu3Tab3
        Me.LabelEssieu3Tab3.AutoSize = True
        Me.LabelEssieu3Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At y 213 this heading shares its height with the coefficient caption, which spans y 204
        ' to 230. The heading is at x 10 and that caption at x 310.
        Me.LabelEssieu3Tab3.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab3.Name = "LabelEssieu3Tab3"
        Me.LabelEssieu3Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab3.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab3.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab3.Text = "Axle group No. 3"
        End If
        'LabelEssieu2Tab3
        Me.LabelEssieu2Tab3.AutoSize = True
        Me.LabelEssieu2Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab3.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab3.Name = "LabelEssieu2Tab3"
        Me.LabelEssieu2Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab3.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab3.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab3.Text = "Axle group No. 2"
        End If
        'LabelEssieu1Tab3
        Me.LabelEssieu1Tab3.AutoSize = True
        Me.LabelEssieu1Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Group headings run down the page at y 73, 144, 213, 286 and 360. Each row's captions sit
        ' about 20 px below its heading, and its boxes 18 px below those. For group 1 that runs
        ' from 73 to 131, which clears the next heading at 144.
        Me.LabelEssieu1Tab3.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab3.Name = "LabelEssieu1Tab3"
        ' This width of 95 differs from the 92 given to the other headings, but AutoSize
        ' recomputes both from the text.
        Me.LabelEssieu1Tab3.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab3.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab3.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab3.Text = "Axle group No. 1"
        End If
        'LabelEcasTab3
        Me.LabelEcasTab3.AutoSize = True
        ' At its starting width of 118, the caption runs from x 310 to 428, still inside the 461
        ' px page.
        Me.LabelEcasTab3.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab3.Name = "LabelEcasTab3"
        Me.LabelEcasTab3.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab3.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            ' ChrW(13) & ChrW(10) splits the caption into two lines of 13 px each, which accounts
            ' for the height of 26. The second line starts with a space in both languages.
            Me.LabelEcasTab3.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab3.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres the two caption lines against each other inside the label.
        Me.LabelEcasTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TextBoxNomTab3
        Me.TextBoxNomTab3.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab3.Name = "TextBoxNomTab3"
        ' At 272 px, the name box is the widest box on the page. Its left edge at 162 lines up
        ' with the load boxes of rows 1, 2, 3 and 5.
        Me.TextBoxNomTab3.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab3.TabIndex = 1
        ' Like every other box on this tab, the vehicle name is disabled and can't be edited from
        ' here.
        Me.TextBoxNomTab3.Enabled = False
        'LabelNomTab3
        Me.LabelNomTab3.AutoSize = True
        ' The caption sits 3 px below the box top so that their centres nearly meet. The box
        ' centre is 28 + 10 = 38, and the caption centre is 31 + 6.5 = 37.5.
        Me.LabelNomTab3.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab3.Name = "LabelNomTab3"
        ' At its starting width of 135, the caption ends at x 156, 6 px before the box at 162.
        ' AutoSize then resizes it to fit the text in either language.
        Me.LabelNomTab3.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab3.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelNomTab3.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab3.Text = "Descriptive name of the vehicle:"
        End If

        ' Right alignment lines up the digits of the coefficient and the loads at each box's right
        ' edge. The configuration boxes are aligned the same way, while the name box keeps the
        ' default left alignment.
        Me.TextBoxEcasTab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids5Tab3.TextAlign = HorizontalAlignment.Right

        ' Configuration boxes get the same right alignment as the load boxes in their row.
        Me.TextBoxconfig5Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids4Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig4Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids3Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig3Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids2Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig2Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids1Tab3.TextAlign = HorizontalAlignment.Right

        ' Eleven boxes are right-aligned in all: the coefficient box and the two boxes of each of
        ' the five rows.
        Me.TextBoxconfig1Tab3.TextAlign = HorizontalAlignment.Right

        ' From here to the end, every property set above is assigned again with the same value.
        ' The later assignment is the one that stays. A layout or wording change made only in the
        ' earlier block is therefore overwritten here, and both blocks must be changed together.
        Me.TextBoxEcasTab3.Enabled = False
        ' The language test is read again for this placement. Both copies of the French point
        ' (320, 235) and the English point (335, 238) must match for the box to land where the
        ' first block puts it.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.TextBoxEcasTab3.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab3.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab3.Name = "TextBoxEcasTab3"
        Me.TextBoxEcasTab3.Size = New System.Drawing.Size(88, 20)
        ' The same TabIndex of 28 is assigned again, so the tab order does not change.
        Me.TextBoxEcasTab3.TabIndex = 28
        'LabelPoids5Tab3
        Me.LabelPoids5Tab3.AutoSize = True
        Me.LabelPoids5Tab3.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab3.Name = "LabelPoids5Tab3"
        Me.LabelPoids5Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab3.TabIndex = 27
        ' In this block too, the load caption is one of five copies of the same two-language pair
        ' of strings.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids5Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype5Tab3
        Me.Labeltype5Tab3.AutoSize = True
        Me.Labeltype5Tab3.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab3.Name = "Labeltype5Tab3"
        Me.Labeltype5Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab3.TabIndex = 26
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype5Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids5Tab3
        Me.TextBoxPoids5Tab3.Enabled = False
        ' The bounds are the same as before, x 162 to 262 and y 399 to 419, so the 440 px page
        ' height still clears the lowest edge by 21 px.
        Me.TextBoxPoids5Tab3.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab3.Name = "TextBoxPoids5Tab3"
        Me.TextBoxPoids5Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab3.TabIndex = 25
        'TextBoxconfig5Tab3
        Me.TextBoxconfig5Tab3.Enabled = False
        ' Configuration boxes in rows 1, 2, 3 and 5 span x 15 to 129. Row 4's box spans 13 to 127.
        Me.TextBoxconfig5Tab3.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab3.Name = "TextBoxconfig5Tab3"
        Me.TextBoxconfig5Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab3.TabIndex = 24
        'LabelPoids4Tab3
        Me.LabelPoids4Tab3.AutoSize = True
        ' The 2 px left shift of row 4 is repeated in this block, at 163, 8, 160 and 13.
        Me.LabelPoids4Tab3.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab3.Name = "LabelPoids4Tab3"
        Me.LabelPoids4Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab3.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype4Tab3
        Me.Labeltype4Tab3.AutoSize = True
        Me.Labeltype4Tab3.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab3.Name = "Labeltype4Tab3"
        Me.Labeltype4Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab3.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids4Tab3
        Me.TextBoxPoids4Tab3.Enabled = False
        Me.TextBoxPoids4Tab3.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab3.Name = "TextBoxPoids4Tab3"
        Me.TextBoxPoids4Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab3.TabIndex = 21
        'TextBoxconfig4Tab3
        Me.TextBoxconfig4Tab3.Enabled = False
        Me.TextBoxconfig4Tab3.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab3.Name = "TextBoxconfig4Tab3"
        Me.TextBoxconfig4Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab3.TabIndex = 20
        'LabelPoids3Tab3
        Me.LabelPoids3Tab3.AutoSize = True
        ' Row 3 positions repeat: captions at y 233 and boxes at 251, which is 18 px lower.
        Me.LabelPoids3Tab3.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab3.Name = "LabelPoids3Tab3"
        Me.LabelPoids3Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab3.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype3Tab3
        Me.Labeltype3Tab3.AutoSize = True
        Me.Labeltype3Tab3.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab3.Name = "Labeltype3Tab3"
        Me.Labeltype3Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab3.TabIndex = 18
        ' As in the first block, the If below replaces this Text in either branch.
        Me.Labeltype3Tab3.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids3Tab3
        Me.TextBoxPoids3Tab3.Enabled = False
        Me.TextBoxPoids3Tab3.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab3.Name = "TextBoxPoids3Tab3"
        Me.TextBoxPoids3Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab3.TabIndex = 17
        'TextBoxconfig3Tab3
        Me.TextBoxconfig3Tab3.Enabled = False
        Me.TextBoxconfig3Tab3.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab3.Name = "TextBoxconfig3Tab3"
        Me.TextBoxconfig3Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab3.TabIndex = 16
        'LabelPoids2Tab3
        Me.LabelPoids2Tab3.AutoSize = True
        ' Row 2 repeats its layout: heading at 144, captions at 164 and boxes at 182. The gap to
        ' the next heading is 213 - 202 = 11 px.
        Me.LabelPoids2Tab3.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab3.Name = "LabelPoids2Tab3"
        Me.LabelPoids2Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab3.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype2Tab3
        Me.Labeltype2Tab3.AutoSize = True
        Me.Labeltype2Tab3.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab3.Name = "Labeltype2Tab3"
        Me.Labeltype2Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab3.TabIndex = 14
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab3.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids2Tab3
        Me.TextBoxPoids2Tab3.Enabled = False
        Me.TextBoxPoids2Tab3.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab3.Name = "TextBoxPoids2Tab3"
        Me.TextBoxPoids2Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab3.TabIndex = 13
        'TextBoxconfig2Tab3
        Me.TextBoxconfig2Tab3.Enabled = False
        Me.TextBoxconfig2Tab3.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab3.Name = "TextBoxconfig2Tab3"
        Me.TextBoxconfig2Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab3.TabIndex = 12
        'LabelPoids1Tab3
        Me.LabelPoids1Tab3.AutoSize = True
        ' Row 1 captions are at 93 and its boxes at 111. The step from row 1's boxes to row 2's is
        ' 182 - 111 = 71 px, and the later steps are 69, 73 and 75.
        Me.LabelPoids1Tab3.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab3.Name = "LabelPoids1Tab3"
        Me.LabelPoids1Tab3.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab3.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab3.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab3.Text = "Total loading (kg) :"
        End If
        'Labeltype1Tab3
        Me.Labeltype1Tab3.AutoSize = True
        Me.Labeltype1Tab3.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab3.Name = "Labeltype1Tab3"
        Me.Labeltype1Tab3.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab3.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab3.Text = "Configuration du groupe:"

        Else
            Me.Labeltype1Tab3.Text = "Group configuration:"
        End If
        'TextBoxPoids1Tab3
        Me.TextBoxPoids1Tab3.Enabled = False
        Me.TextBoxPoids1Tab3.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab3.Name = "TextBoxPoids1Tab3"
        Me.TextBoxPoids1Tab3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab3.TabIndex = 9
        'TextBoxconfig1Tab3
        Me.TextBoxconfig1Tab3.Enabled = False
        Me.TextBoxconfig1Tab3.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab3.Name = "TextBoxconfig1Tab3"
        Me.TextBoxconfig1Tab3.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab3.TabIndex = 8
        'LabelEssieu5Tab3
        Me.LabelEssieu5Tab3.AutoSize = True
        ' A new Font is created for this heading again, and it replaces on the label the one set
        ' in the first block.
        Me.LabelEssieu5Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The heading spacing, read from the bottom, is 360 - 286 = 74, then 286 - 213 = 73, then
        ' 213 - 144 = 69, then 144 - 73 = 71.
        Me.LabelEssieu5Tab3.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab3.Name = "LabelEssieu5Tab3"
        Me.LabelEssieu5Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab3.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu5Tab3.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab3.Text = "Axle group No. 5"
        End If
        'LabelEssieu4Tab3
        Me.LabelEssieu4Tab3.AutoSize = True
        Me.LabelEssieu4Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab3.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab3.Name = "LabelEssieu4Tab3"
        Me.LabelEssieu4Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab3.TabIndex = 6
        ' This Text is also overwritten by the If just below.
        Me.LabelEssieu4Tab3.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab3.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab3.Text = "Axle group No. 4"
        End If
        'LabelEssieu3Tab3
        Me.LabelEssieu3Tab3.AutoSize = True
        Me.LabelEssieu3Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab3.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab3.Name = "LabelEssieu3Tab3"
        Me.LabelEssieu3Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab3.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab3.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab3.Text = "Axle group No. 3"
        End If
        'LabelEssieu2Tab3
        Me.LabelEssieu2Tab3.AutoSize = True
        Me.LabelEssieu2Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab3.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab3.Name = "LabelEssieu2Tab3"
        Me.LabelEssieu2Tab3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab3.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab3.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab3.Text = "Axle group No. 2"
        End If
        'LabelEssieu1Tab3
        Me.LabelEssieu1Tab3.AutoSize = True
        Me.LabelEssieu1Tab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab3.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab3.Name = "LabelEssieu1Tab3"
        Me.LabelEssieu1Tab3.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab3.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab3.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab3.Text = "Axle group No. 1"
        End If
        'LabelEcasTab3
        Me.LabelEcasTab3.AutoSize = True
        ' By its starting size the caption spans x 310 to 428. The coefficient box below it starts
        ' at 320 in French or 335 in English.
        Me.LabelEcasTab3.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab3.Name = "LabelEcasTab3"
        Me.LabelEcasTab3.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab3.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEcasTab3.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab3.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        Me.LabelEcasTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TextBoxNomTab3
        Me.TextBoxNomTab3.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab3.Name = "TextBoxNomTab3"
        Me.TextBoxNomTab3.Size = New System.Drawing.Size(272, 20)
        ' TabIndex 1 follows the caption's 0. The box is disabled, so Tab never stops on it.
        Me.TextBoxNomTab3.TabIndex = 1
        Me.TextBoxNomTab3.Enabled = False
        'LabelNomTab3
        Me.LabelNomTab3.AutoSize = True
        Me.LabelNomTab3.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab3.Name = "LabelNomTab3"
        Me.LabelNomTab3.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab3.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            ' The French and English name captions are each a single line, unlike the coefficient
            ' caption, so one 13 px line height fits them.
            Me.LabelNomTab3.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab3.Text = "Descriptive name of the vehicle:"
        End If

        ' The alignment settings are repeated as well, for the same eleven boxes. TextAlign on the
        ' name box is still never set.
        Me.TextBoxEcasTab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids5Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig5Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids4Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig4Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids3Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig3Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids2Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig2Tab3.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids1Tab3.TextAlign = HorizontalAlignment.Right

        ' After this final assignment, every child of TabPage3 is either a label or a disabled
        ' box. No child of the page can therefore receive focus from the keyboard.
        Me.TextBoxconfig1Tab3.TextAlign = HorizontalAlignment.Right

    End Sub

End Class
