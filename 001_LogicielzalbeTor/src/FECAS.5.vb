' Builds the second tab page of the form at run time: a read-only summary showing a vehicle's
' descriptive name, a coefficient result box, and five axle-group rows. Each axle-group row has a
' configuration box and a total-load box in kilograms. CreerTab2 creates every label and text box,
' adds them to TabPage2 (which it adds to TabControl1), and then sets position, size, tab order
' and caption for each. Every label caption is chosen in French or English from the checked state
' of ChangeToFrancais on FHome at the moment the method runs. All twelve text boxes end up
' disabled, so their contents can only be filled in by code, and the property block runs twice in
' the same order, so the later pass decides the final state.
Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: TabControl1 and TabPage2 must already hold instances, since both are used here
    ''' without being created; the twenty-nine child controls, by contrast, are all created by this
    ''' method. Nothing is removed first, so a second call would add a fresh set of controls to
    ''' TabPage2 while the previous set stays in its Controls collection.
    ''' </summary>
    Private Sub CreerTab2()

        '
        'TabPage2
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        ' SystemColors.Control ties the page background to the system dialog color rather than a
        ' fixed RGB value, so it follows the user's Windows color scheme.
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        ' All controls are instantiated first and only then added and configured, so none of the
        ' Controls.Add calls below receives a field still holding Nothing; the creation order
        ' itself has no effect on layout.
        Me.TextBoxEcasTab2 = New System.Windows.Forms.TextBox
        Me.LabelPoids5Tab2 = New System.Windows.Forms.Label
        Me.Labeltype5Tab2 = New System.Windows.Forms.Label
        Me.TextBoxPoids5Tab2 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig5Tab2 = New System.Windows.Forms.TextBox
        Me.LabelPoids4Tab2 = New System.Windows.Forms.Label
        Me.Labeltype4Tab2 = New System.Windows.Forms.Label
        Me.TextBoxPoids4Tab2 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig4Tab2 = New System.Windows.Forms.TextBox
        Me.LabelPoids3Tab2 = New System.Windows.Forms.Label
        Me.Labeltype3Tab2 = New System.Windows.Forms.Label
        Me.TextBoxPoids3Tab2 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig3Tab2 = New System.Windows.Forms.TextBox
        Me.LabelPoids2Tab2 = New System.Windows.Forms.Label
        Me.Labeltype2Tab2 = New System.Windows.Forms.Label
        Me.TextBoxPoids2Tab2 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig2Tab2 = New System.Windows.Forms.TextBox
        Me.LabelPoids1Tab2 = New System.Windows.Forms.Label
        Me.Labeltype1Tab2 = New System.Windows.Forms.Label
        Me.TextBoxPoids1Tab2 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig1Tab2 = New System.Windows.Forms.TextBox
        ' Five underlined headings, one per axle group, sit above each group's pair of captions;
        ' their numbers 1 to 5 match the numeric suffix of the text boxes and captions that belong
        ' to the same group.
        Me.LabelEssieu5Tab2 = New System.Windows.Forms.Label
        Me.LabelEssieu4Tab2 = New System.Windows.Forms.Label
        Me.LabelEssieu3Tab2 = New System.Windows.Forms.Label
        Me.LabelEssieu2Tab2 = New System.Windows.Forms.Label
        Me.LabelEssieu1Tab2 = New System.Windows.Forms.Label
        ' LabelEcasTab2 and TextBoxEcasTab2 form a separate block on the right side of the page,
        ' beside the axle groups rather than inside one of them.
        Me.LabelEcasTab2 = New System.Windows.Forms.Label
        ' The descriptive-name row is the only row at the top of the page and spans most of its
        ' width.
        Me.TextBoxNomTab2 = New System.Windows.Forms.TextBox
        Me.LabelNomTab2 = New System.Windows.Forms.Label
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBoxEcasTab2)
        ' Adding a control to TabPage2.Controls makes the page its parent, so every Location below
        ' is measured from the page's top-left corner, not from the form or the tab strip.
        Me.TabPage2.Controls.Add(Me.LabelPoids5Tab2)
        Me.TabPage2.Controls.Add(Me.Labeltype5Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxPoids5Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxconfig5Tab2)
        Me.TabPage2.Controls.Add(Me.LabelPoids4Tab2)
        Me.TabPage2.Controls.Add(Me.Labeltype4Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxPoids4Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxconfig4Tab2)
        Me.TabPage2.Controls.Add(Me.LabelPoids3Tab2)
        Me.TabPage2.Controls.Add(Me.Labeltype3Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxPoids3Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxconfig3Tab2)
        Me.TabPage2.Controls.Add(Me.LabelPoids2Tab2)
        Me.TabPage2.Controls.Add(Me.Labeltype2Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxPoids2Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxconfig2Tab2)
        Me.TabPage2.Controls.Add(Me.LabelPoids1Tab2)
        Me.TabPage2.Controls.Add(Me.Labeltype1Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxPoids1Tab2)
        Me.TabPage2.Controls.Add(Me.TextBoxconfig1Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEssieu5Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEssieu4Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEssieu3Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEssieu2Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEssieu1Tab2)
        Me.TabPage2.Controls.Add(Me.LabelEcasTab2)
        Me.TabPage2.Controls.Add(Me.TextBoxNomTab2)
        Me.TabPage2.Controls.Add(Me.LabelNomTab2)
        ' Size 461 by 440 leaves room for the lowest row: the group 5 text boxes start at y 399
        ' and are 20 high, ending at 419, which is 21 pixels above the page's bottom edge.
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(461, 440)
        Me.TabPage2.TabIndex = 0
        ' The tab caption is the same in both languages, unlike every label caption in this
        ' method, which is picked from FHome.ChangeToFrancais.
        Me.TabPage2.Text = "2-"
        '
        'TextBoxEcasTab2
        '
        Me.TextBoxEcasTab2.Enabled = False
        ' FHome.ChangeToFrancais is read from the other form for each language decision, so that
        ' check box must exist when this runs. The result box moves 15 pixels right and 3 pixels
        ' down in English, from (320, 235) to (335, 238). It is the only position in this method
        ' that depends on the language.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.TextBoxEcasTab2.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab2.Location = New System.Drawing.Point(335, 238)
        End If

        Me.TextBoxEcasTab2.Name = "TextBoxEcasTab2"
        ' At width 88 the result box spans x 320 to 408 in French or 335 to 423 in English, both
        ' within the coefficient label's span starting at x 310 and inside the 461-wide page.
        Me.TextBoxEcasTab2.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab2.TabIndex = 28
        '
        'LabelPoids5Tab2
        '
        Me.LabelPoids5Tab2.AutoSize = True
        ' Each axle group uses the same three-row pattern: heading, then captions 20 or 21 pixels
        ' lower, then text boxes 18 pixels below the captions. For group 5 that gives y 360, 381
        ' and 399.
        Me.LabelPoids5Tab2.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab2.Name = "LabelPoids5Tab2"
        Me.LabelPoids5Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab2.TabIndex = 27
        If FHome.ChangeToFrancais.Checked = True Then
            ' The caption states the unit as kilograms in both languages; nothing in this method
            ' converts or checks what the load box below it will contain.
            Me.LabelPoids5Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype5Tab2
        '
        Me.Labeltype5Tab2.AutoSize = True
        ' Configuration captions sit at x 10 and the boxes under them at x 15, a 5-pixel indent
        ' that repeats for groups 1, 2, 3 and 5; group 4 is shifted 2 pixels left throughout.
        Me.Labeltype5Tab2.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab2.Name = "Labeltype5Tab2"
        Me.Labeltype5Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab2.TabIndex = 26
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype5Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids5Tab2
        '
        Me.TextBoxPoids5Tab2.Enabled = False
        ' The load box starts at x 162, 3 pixels left of its caption at x 165, and is 100 wide, so
        ' it reaches x 262.
        Me.TextBoxPoids5Tab2.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab2.Name = "TextBoxPoids5Tab2"
        Me.TextBoxPoids5Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab2.TabIndex = 25
        '
        'TextBoxconfig5Tab2
        '
        Me.TextBoxconfig5Tab2.Enabled = False
        ' The configuration box is 114 wide, so it ends at x 129, leaving a 33-pixel gap before
        ' the load box at x 162.
        Me.TextBoxconfig5Tab2.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab2.Name = "TextBoxconfig5Tab2"
        Me.TextBoxconfig5Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab2.TabIndex = 24
        '
        'LabelPoids4Tab2
        '
        Me.LabelPoids4Tab2.AutoSize = True
        ' Group 4 is the only group whose columns sit at x 8 and 13 on the left and 163 and 160 on
        ' the right, two pixels left of the other groups; its rows are y 306 for captions and y
        ' 324 for boxes.
        Me.LabelPoids4Tab2.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab2.Name = "LabelPoids4Tab2"
        Me.LabelPoids4Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab2.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype4Tab2
        '
        Me.Labeltype4Tab2.AutoSize = True
        Me.Labeltype4Tab2.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab2.Name = "Labeltype4Tab2"
        Me.Labeltype4Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab2.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids4Tab2
        '
        Me.TextBoxPoids4Tab2.Enabled = False
        Me.TextBoxPoids4Tab2.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab2.Name = "TextBoxPoids4Tab2"
        Me.TextBoxPoids4Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab2.TabIndex = 21
        '
        'TextBoxconfig4Tab2
        '
        Me.TextBoxconfig4Tab2.Enabled = False
        Me.TextBoxconfig4Tab2.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab2.Name = "TextBoxconfig4Tab2"
        Me.TextBoxconfig4Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab2.TabIndex = 20
        '
        'LabelPoids3Tab2
        '
        Me.LabelPoids3Tab2.AutoSize = True
        ' Group 3 rows are heading 213, captions 233 and boxes 251. TextBoxEcasTab2 at y 235 or
        ' 238 is at the same height, but it starts at x 320 or more, clear of this group's load
        ' box, which ends at x 262.
        Me.LabelPoids3Tab2.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab2.Name = "LabelPoids3Tab2"
        Me.LabelPoids3Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab2.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype3Tab2
        '
        Me.Labeltype3Tab2.AutoSize = True
        Me.Labeltype3Tab2.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab2.Name = "Labeltype3Tab2"
        Me.Labeltype3Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab2.TabIndex = 18
        Me.Labeltype3Tab2.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids3Tab2
        '
        Me.TextBoxPoids3Tab2.Enabled = False
        Me.TextBoxPoids3Tab2.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab2.Name = "TextBoxPoids3Tab2"
        Me.TextBoxPoids3Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab2.TabIndex = 17
        '
        'TextBoxconfig3Tab2
        '
        Me.TextBoxconfig3Tab2.Enabled = False
        Me.TextBoxconfig3Tab2.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab2.Name = "TextBoxconfig3Tab2"
        Me.TextBoxconfig3Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab2.TabIndex = 16
        '
        'LabelPoids2Tab2
        '
        Me.LabelPoids2Tab2.AutoSize = True
        ' Group 2 rows are heading 144, captions 164 and boxes 182. Heading spacing from one group
        ' to the next varies between 69 and 74 pixels: 73 to 144 is 71, 144 to 213 is 69, 213 to
        ' 286 is 73, and 286 to 360 is 74.
        Me.LabelPoids2Tab2.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab2.Name = "LabelPoids2Tab2"
        Me.LabelPoids2Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab2.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype2Tab2
        '
        Me.Labeltype2Tab2.AutoSize = True
        Me.Labeltype2Tab2.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab2.Name = "Labeltype2Tab2"
        Me.Labeltype2Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab2.TabIndex = 14
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids2Tab2
        '
        Me.TextBoxPoids2Tab2.Enabled = False
        Me.TextBoxPoids2Tab2.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab2.Name = "TextBoxPoids2Tab2"
        Me.TextBoxPoids2Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab2.TabIndex = 13
        '
        'TextBoxconfig2Tab2
        '
        Me.TextBoxconfig2Tab2.Enabled = False
        Me.TextBoxconfig2Tab2.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab2.Name = "TextBoxconfig2Tab2"
        Me.TextBoxconfig2Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab2.TabIndex = 12
        '
        'LabelPoids1Tab2
        '
        Me.LabelPoids1Tab2.AutoSize = True
        ' Group 1 rows are heading 73, captions 93 and boxes 111, the first block below the name
        ' row at y 28.
        Me.LabelPoids1Tab2.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab2.Name = "LabelPoids1Tab2"
        Me.LabelPoids1Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab2.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype1Tab2
        '
        Me.Labeltype1Tab2.AutoSize = True
        Me.Labeltype1Tab2.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab2.Name = "Labeltype1Tab2"
        Me.Labeltype1Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab2.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids1Tab2
        '
        Me.TextBoxPoids1Tab2.Enabled = False
        Me.TextBoxPoids1Tab2.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab2.Name = "TextBoxPoids1Tab2"
        Me.TextBoxPoids1Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab2.TabIndex = 9
        '
        'TextBoxconfig1Tab2
        '
        Me.TextBoxconfig1Tab2.Enabled = False
        Me.TextBoxconfig1Tab2.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab2.Name = "TextBoxconfig1Tab2"
        Me.TextBoxconfig1Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab2.TabIndex = 8
        '
        'LabelEssieu5Tab2
        '
        Me.LabelEssieu5Tab2.AutoSize = True
        ' Each heading gets its own Font object, 8.25 points with only the Underline style,
        ' measured in points with character set 0. The underline is what visually separates a
        ' group heading from the plain captions beneath it.
        Me.LabelEssieu5Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab2.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab2.Name = "LabelEssieu5Tab2"
        Me.LabelEssieu5Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab2.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu5Tab2.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab2.Text = "Axle group No. 5"
        End If

        '
        'LabelEssieu4Tab2
        '
        Me.LabelEssieu4Tab2.AutoSize = True
        Me.LabelEssieu4Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab2.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab2.Name = "LabelEssieu4Tab2"
        Me.LabelEssieu4Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab2.TabIndex = 6
        Me.LabelEssieu4Tab2.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab2.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab2.Text = "Axle group No. 4"
        End If

        '
        'LabelEssieu3Tab2
        '
        Me.LabelEssieu3Tab2.AutoSize = True
        Me.LabelEssieu3Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab2.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab2.Name = "LabelEssieu3Tab2"
        Me.LabelEssieu3Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab2.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab2.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab2.Text = "Axle group No. 3"
        End If

        '
        'LabelEssieu2Tab2
        '
        Me.LabelEssieu2Tab2.AutoSize = True
        Me.LabelEssieu2Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab2.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab2.Name = "LabelEssieu2Tab2"
        Me.LabelEssieu2Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab2.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab2.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab2.Text = "Axle group No. 2"
        End If

        '
        'LabelEssieu1Tab2
        '
        Me.LabelEssieu1Tab2.AutoSize = True
        Me.LabelEssieu1Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab2.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab2.Name = "LabelEssieu1Tab2"
        ' With AutoSize set to True, the label recomputes its size from its text, so the 95 by 13
        ' given here is replaced once the caption is assigned. The French and English captions
        ' therefore get different widths automatically.
        Me.LabelEssieu1Tab2.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab2.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab2.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab2.Text = "Axle group No. 1"
        End If

        '
        'LabelEcasTab2
        '
        Me.LabelEcasTab2.AutoSize = True
        ' The coefficient caption is placed at (310, 204) so that its two lines end around y 230,
        ' just above the result box at y 235 or 238.
        Me.LabelEcasTab2.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab2.Name = "LabelEcasTab2"
        Me.LabelEcasTab2.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab2.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            ' ControlChars.NewLine splits the caption into two lines; the 26-pixel height given
            ' above matches two of the 13-pixel lines used by every single-line label here.
            Me.LabelEcasTab2.Text = "Coefficient d'agressivité" & ControlChars.NewLine & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab2.Text = "Coefficient of aggressiveness" & ControlChars.NewLine & " of the vehicle (ESAL):"
        End If

        ' MiddleCenter centers each of the two lines within the label's bounds, so the shorter
        ' line sits under the middle of the longer one instead of at its left edge.
        Me.LabelEcasTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab2
        '
        Me.TextBoxNomTab2.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab2.Name = "TextBoxNomTab2"
        ' The name box at x 162 is 272 wide, ending at x 434 within the 461-wide page, and its
        ' left edge lines up with the load boxes of groups 1, 2, 3 and 5.
        Me.TextBoxNomTab2.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab2.TabIndex = 1
        ' The name box is disabled like every other text box on this page, so the user cannot type
        ' a vehicle name here and any name shown must be assigned by code.
        Me.TextBoxNomTab2.Enabled = FALSE
        '
        'LabelNomTab2
        '
        Me.LabelNomTab2.AutoSize = True
        ' The caption sits 3 pixels lower than the name box, at y 31 against 28. At its initial
        ' width of 135 it ends at x 156, just left of the box at x 162.
        Me.LabelNomTab2.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab2.Name = "LabelNomTab2"
        Me.LabelNomTab2.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab2.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelNomTab2.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab2.Text = "Descriptive name of the vehicle:"
        End If

        ' Right alignment applies to the result box and the ten group boxes, so their values line
        ' up on the right edge. The name box is not in this list and keeps the default left
        ' alignment.
        Me.TextBoxEcasTab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids5Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig5Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids4Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig4Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids3Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig3Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids2Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig2Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids1Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig1Tab2.TextAlign = HorizontalAlignment.Right

        ' From here the creation-free part of the method runs again: each location, size, name,
        ' tab index, caption and alignment set above is assigned once more, with the same value
        ' and in the same order. Property setters overwrite, so the controls keep the values from
        ' this later pass, and a change made only in the earlier block would be undone here.
        Me.TextBoxEcasTab2.Enabled = FALSE 'Always disable


        ' Reading FHome.ChangeToFrancais again here decides the final position of the result box,
        ' since this assignment overwrites the one made in the first pass.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.TextBoxEcasTab2.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab2.Location = New System.Drawing.Point(335, 238)
        End If

        Me.TextBoxEcasTab2.Name = "TextBoxEcasTab2"
        Me.TextBoxEcasTab2.Size = New System.Drawing.Size(88, 20)
        ' Tab indexes run from 0 to 28 over the 29 controls: name caption 0, name box 1,
        ' coefficient caption 2, headings 3 to 7, the axle-group controls 8 to 27, and the result
        ' box last at 28.
        Me.TextBoxEcasTab2.TabIndex = 28
        '
        'LabelPoids5Tab2
        '
        Me.LabelPoids5Tab2.AutoSize = True
        Me.LabelPoids5Tab2.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab2.Name = "LabelPoids5Tab2"
        Me.LabelPoids5Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab2.TabIndex = 27
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids5Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype5Tab2
        '
        Me.Labeltype5Tab2.AutoSize = True
        Me.Labeltype5Tab2.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab2.Name = "Labeltype5Tab2"
        Me.Labeltype5Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab2.TabIndex = 26
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype5Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids5Tab2
        '
        Me.TextBoxPoids5Tab2.Enabled = False
        Me.TextBoxPoids5Tab2.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab2.Name = "TextBoxPoids5Tab2"
        Me.TextBoxPoids5Tab2.Size = New System.Drawing.Size(100, 20)
        ' Within group n, the configuration box gets tab index 4n + 4, the load box 4n + 5, the
        ' configuration caption 4n + 6 and the load caption 4n + 7. For group 5 that gives 24, 25,
        ' 26 and 27.
        Me.TextBoxPoids5Tab2.TabIndex = 25
        '
        'TextBoxconfig5Tab2
        '
        Me.TextBoxconfig5Tab2.Enabled = False
        Me.TextBoxconfig5Tab2.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab2.Name = "TextBoxconfig5Tab2"
        Me.TextBoxconfig5Tab2.Size = New System.Drawing.Size(114, 20)
        ' Disabled text boxes are skipped by Tab navigation and labels never take focus, so none
        ' of the 29 controls on this page receives focus from the Tab key. The indexes only fix
        ' the order that would apply if a box were enabled.
        Me.TextBoxconfig5Tab2.TabIndex = 24
        '
        'LabelPoids4Tab2
        '
        Me.LabelPoids4Tab2.AutoSize = True
        Me.LabelPoids4Tab2.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab2.Name = "LabelPoids4Tab2"
        Me.LabelPoids4Tab2.Size = New System.Drawing.Size(79, 13)
        ' Tab index 23 is 4n + 7 for n = 4, the load caption slot of group 4 in the pattern above.
        Me.LabelPoids4Tab2.TabIndex = 23
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids4Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype4Tab2
        '
        Me.Labeltype4Tab2.AutoSize = True
        ' This caption at x 8 is the only configuration caption not at x 10, which keeps group 4's
        ' left column 2 pixels left of the others.
        Me.Labeltype4Tab2.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab2.Name = "Labeltype4Tab2"
        Me.Labeltype4Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab2.TabIndex = 22
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype4Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids4Tab2
        '
        Me.TextBoxPoids4Tab2.Enabled = False
        Me.TextBoxPoids4Tab2.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab2.Name = "TextBoxPoids4Tab2"
        Me.TextBoxPoids4Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab2.TabIndex = 21
        '
        'TextBoxconfig4Tab2
        '
        Me.TextBoxconfig4Tab2.Enabled = False
        Me.TextBoxconfig4Tab2.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab2.Name = "TextBoxconfig4Tab2"
        Me.TextBoxconfig4Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab2.TabIndex = 20
        '
        'LabelPoids3Tab2
        '
        Me.LabelPoids3Tab2.AutoSize = True
        Me.LabelPoids3Tab2.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab2.Name = "LabelPoids3Tab2"
        Me.LabelPoids3Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab2.TabIndex = 19
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids3Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype3Tab2
        '
        Me.Labeltype3Tab2.AutoSize = True
        Me.Labeltype3Tab2.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab2.Name = "Labeltype3Tab2"
        Me.Labeltype3Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab2.TabIndex = 18
        Me.Labeltype3Tab2.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype3Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids3Tab2
        '
        Me.TextBoxPoids3Tab2.Enabled = False
        ' This load box spans x 162 to 262, sharing the right column with groups 1, 2 and 5; only
        ' group 4's load box starts at x 160.
        Me.TextBoxPoids3Tab2.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab2.Name = "TextBoxPoids3Tab2"
        Me.TextBoxPoids3Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab2.TabIndex = 17
        '
        'TextBoxconfig3Tab2
        '
        Me.TextBoxconfig3Tab2.Enabled = False
        Me.TextBoxconfig3Tab2.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab2.Name = "TextBoxconfig3Tab2"
        Me.TextBoxconfig3Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab2.TabIndex = 16
        '
        'LabelPoids2Tab2
        '
        Me.LabelPoids2Tab2.AutoSize = True
        Me.LabelPoids2Tab2.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab2.Name = "LabelPoids2Tab2"
        Me.LabelPoids2Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab2.TabIndex = 15
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids2Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype2Tab2
        '
        Me.Labeltype2Tab2.AutoSize = True
        Me.Labeltype2Tab2.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab2.Name = "Labeltype2Tab2"
        Me.Labeltype2Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab2.TabIndex = 14
        ' The configuration caption is identical for all five groups in either language; only the
        ' heading above it carries the group number.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype2Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids2Tab2
        '
        Me.TextBoxPoids2Tab2.Enabled = False
        Me.TextBoxPoids2Tab2.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab2.Name = "TextBoxPoids2Tab2"
        Me.TextBoxPoids2Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab2.TabIndex = 13
        '
        'TextBoxconfig2Tab2
        '
        Me.TextBoxconfig2Tab2.Enabled = False
        Me.TextBoxconfig2Tab2.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab2.Name = "TextBoxconfig2Tab2"
        Me.TextBoxconfig2Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab2.TabIndex = 12
        '
        'LabelPoids1Tab2
        '
        Me.LabelPoids1Tab2.AutoSize = True
        Me.LabelPoids1Tab2.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab2.Name = "LabelPoids1Tab2"
        Me.LabelPoids1Tab2.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab2.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelPoids1Tab2.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab2.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype1Tab2
        '
        Me.Labeltype1Tab2.AutoSize = True
        Me.Labeltype1Tab2.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab2.Name = "Labeltype1Tab2"
        Me.Labeltype1Tab2.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab2.TabIndex = 10
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Labeltype1Tab2.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab2.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids1Tab2
        '
        Me.TextBoxPoids1Tab2.Enabled = False
        Me.TextBoxPoids1Tab2.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab2.Name = "TextBoxPoids1Tab2"
        Me.TextBoxPoids1Tab2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab2.TabIndex = 9
        '
        'TextBoxconfig1Tab2
        '
        Me.TextBoxconfig1Tab2.Enabled = False
        ' Tab index 8 is the lowest among the group controls, so group 1 comes first in tab order
        ' and group 5 last.
        Me.TextBoxconfig1Tab2.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab2.Name = "TextBoxconfig1Tab2"
        Me.TextBoxconfig1Tab2.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab2.TabIndex = 8
        '
        'LabelEssieu5Tab2
        '
        Me.LabelEssieu5Tab2.AutoSize = True
        ' The underline font is created again in this pass, so each heading ends up with the Font
        ' instance assigned here rather than the one from the first pass.
        Me.LabelEssieu5Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab2.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab2.Name = "LabelEssieu5Tab2"
        Me.LabelEssieu5Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab2.TabIndex = 7
        ' Heading captions differ only in the group number: the French form uses N° and the
        ' English form uses No., for example Groupe d'essieux N°3 against Axle group No. 3.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu5Tab2.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab2.Text = "Axle group No. 5"
        End If

        '
        'LabelEssieu4Tab2
        '
        Me.LabelEssieu4Tab2.AutoSize = True
        Me.LabelEssieu4Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab2.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab2.Name = "LabelEssieu4Tab2"
        Me.LabelEssieu4Tab2.Size = New System.Drawing.Size(92, 13)
        ' A heading's tab index follows n + 2 for group n, so group 4 gets 6. Headings are labels
        ' and never take focus, so this index affects nothing the user can reach with Tab.
        Me.LabelEssieu4Tab2.TabIndex = 6
        Me.LabelEssieu4Tab2.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu4Tab2.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab2.Text = "Axle group No. 4"
        End If

        '
        'LabelEssieu3Tab2
        '
        Me.LabelEssieu3Tab2.AutoSize = True
        Me.LabelEssieu3Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab2.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab2.Name = "LabelEssieu3Tab2"
        Me.LabelEssieu3Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab2.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu3Tab2.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab2.Text = "Axle group No. 3"
        End If

        '
        'LabelEssieu2Tab2
        '
        Me.LabelEssieu2Tab2.AutoSize = True
        Me.LabelEssieu2Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab2.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab2.Name = "LabelEssieu2Tab2"
        Me.LabelEssieu2Tab2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab2.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu2Tab2.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab2.Text = "Axle group No. 2"
        End If

        '
        'LabelEssieu1Tab2
        '
        Me.LabelEssieu1Tab2.AutoSize = True
        Me.LabelEssieu1Tab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab2.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab2.Name = "LabelEssieu1Tab2"
        Me.LabelEssieu1Tab2.Size = New System.Drawing.Size(95, 13)
        ' Tab index 3 makes this the first heading in order, directly after the coefficient
        ' caption at 2.
        Me.LabelEssieu1Tab2.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEssieu1Tab2.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab2.Text = "Axle group No. 1"
        End If

        '
        'LabelEcasTab2
        '
        Me.LabelEcasTab2.AutoSize = True
        ' At its initial size, the coefficient label covers x 310 to 428 and y 204 to 230. That
        ' places it right of the group 3 load box, which ends at x 262, and above the result box.
        Me.LabelEcasTab2.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab2.Name = "LabelEcasTab2"
        Me.LabelEcasTab2.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab2.TabIndex = 2
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelEcasTab2.Text = "Coefficient d'agressivité" & ControlChars.NewLine & " du véhicule (ÉCAS):"
        Else
            ' The English caption names the value ESAL and the French one ÉCAS. Only the caption
            ' changes with the language; the text box below it is the same control in both cases.
            Me.LabelEcasTab2.Text = "Coefficient of aggressiveness" & ControlChars.NewLine & " of the vehicle (ESAL):"
        End If

        Me.LabelEcasTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab2
        '
        Me.TextBoxNomTab2.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab2.Name = "TextBoxNomTab2"
        Me.TextBoxNomTab2.Size = New System.Drawing.Size(272, 20)
        ' Tab index 1 places the name box right after its caption at 0, putting the name row first
        ' in the page's order.
        Me.TextBoxNomTab2.TabIndex = 1
        Me.TextBoxNomTab2.Enabled = FALSE
        '
        'LabelNomTab2
        '
        Me.LabelNomTab2.AutoSize = True
        Me.LabelNomTab2.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab2.Name = "LabelNomTab2"
        Me.LabelNomTab2.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab2.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelNomTab2.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab2.Text = "Descriptive name of the vehicle:"
        End If

        ' The same eleven boxes are right-aligned again, and TextBoxNomTab2 is left out in both
        ' passes, so it stays left-aligned.
        Me.TextBoxEcasTab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids5Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig5Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids4Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig4Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids3Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig3Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids2Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig2Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids1Tab2.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig1Tab2.TextAlign = HorizontalAlignment.Right
    End Sub

End Class
