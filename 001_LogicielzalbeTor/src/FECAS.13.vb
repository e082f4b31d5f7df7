' Builds, in code, a display-only tab for a vehicle of type 10-: a descriptive name, five axle
' groups that each have a configuration box and a total-load box in kilograms, and the vehicle's
' aggressiveness coefficient. CreerTab10 attaches the existing TabPage10 to TabControl1, creates
' every label and text box anew, adds them to the page, and then positions, sizes, orders and
' captions them. Each caption, and the position of the coefficient box, depends on
' FHome.ChangeToFrancais.Checked as it stands during the call, so the language stays fixed until
' the method runs again. Every text box is created disabled, so users cannot type into it. The
' whole property block runs twice in a row with the same values, and the second pass sets the
' final state.
Partial Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TabPage10 and TabControl1 are used but never created here, so both must already exist. If
    ''' either is Nothing, the first statement throws. Each call assigns new control instances to
    ''' the fields and adds them to the page, so a second call adds a second set while the earlier
    ''' controls stay in TabPage10.Controls.
    ''' </summary>
    Private Sub CreerTab10()
        '
        'Génération de l'onglet Ecas décrivant la configuration d'un véhicule de type 10-
        '
        Me.TabControl1.Controls.Add(Me.TabPage10)

        ' SystemColors.Control follows the user's system colour scheme rather than a fixed value,
        ' and it is also the default background of a form.
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        ' All 29 controls are instantiated before any Add call, because the Add calls below pass
        ' these fields and need live instances in them.
        Me.TextBoxEcasTab10 = New System.Windows.Forms.TextBox
        ' Each axle group uses four controls carrying its number: a Labeltype caption above a
        ' TextBoxconfig box, and a LabelPoids caption above a TextBoxPoids box.
        Me.LabelPoids5Tab10 = New System.Windows.Forms.Label
        Me.Labeltype5Tab10 = New System.Windows.Forms.Label
        Me.TextBoxPoids5Tab10 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig5Tab10 = New System.Windows.Forms.TextBox
        Me.LabelPoids4Tab10 = New System.Windows.Forms.Label
        Me.Labeltype4Tab10 = New System.Windows.Forms.Label
        Me.TextBoxPoids4Tab10 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig4Tab10 = New System.Windows.Forms.TextBox
        Me.LabelPoids3Tab10 = New System.Windows.Forms.Label
        Me.Labeltype3Tab10 = New System.Windows.Forms.Label
        Me.TextBoxPoids3Tab10 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig3Tab10 = New System.Windows.Forms.TextBox
        Me.LabelPoids2Tab10 = New System.Windows.Forms.Label
        Me.Labeltype2Tab10 = New System.Windows.Forms.Label
        Me.TextBoxPoids2Tab10 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig2Tab10 = New System.Windows.Forms.TextBox
        Me.LabelPoids1Tab10 = New System.Windows.Forms.Label
        Me.Labeltype1Tab10 = New System.Windows.Forms.Label
        Me.TextBoxPoids1Tab10 = New System.Windows.Forms.TextBox
        Me.TextBoxconfig1Tab10 = New System.Windows.Forms.TextBox
        ' The five LabelEssieu headings title groups 1 to 5. Like every other control, they get
        ' their positions in the property blocks further down.
        Me.LabelEssieu5Tab10 = New System.Windows.Forms.Label
        Me.LabelEssieu4Tab10 = New System.Windows.Forms.Label
        Me.LabelEssieu3Tab10 = New System.Windows.Forms.Label
        Me.LabelEssieu2Tab10 = New System.Windows.Forms.Label
        Me.LabelEssieu1Tab10 = New System.Windows.Forms.Label
        ' These last three controls are the coefficient caption and the name caption with its box,
        ' which sits at the top of the page.
        Me.LabelEcasTab10 = New System.Windows.Forms.Label
        Me.TextBoxNomTab10 = New System.Windows.Forms.TextBox
        Me.LabelNomTab10 = New System.Windows.Forms.Label

        ' Add order sets the z-order. Earlier entries in Controls are drawn above later ones,
        ' which would matter only if positions were changed so that controls overlap.
        Me.TabPage10.Controls.Add(Me.TextBoxEcasTab10)
        Me.TabPage10.Controls.Add(Me.LabelPoids5Tab10)
        Me.TabPage10.Controls.Add(Me.Labeltype5Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxPoids5Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxconfig5Tab10)
        Me.TabPage10.Controls.Add(Me.LabelPoids4Tab10)
        Me.TabPage10.Controls.Add(Me.Labeltype4Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxPoids4Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxconfig4Tab10)
        Me.TabPage10.Controls.Add(Me.LabelPoids3Tab10)
        Me.TabPage10.Controls.Add(Me.Labeltype3Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxPoids3Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxconfig3Tab10)
        Me.TabPage10.Controls.Add(Me.LabelPoids2Tab10)
        Me.TabPage10.Controls.Add(Me.Labeltype2Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxPoids2Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxconfig2Tab10)
        Me.TabPage10.Controls.Add(Me.LabelPoids1Tab10)
        Me.TabPage10.Controls.Add(Me.Labeltype1Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxPoids1Tab10)
        Me.TabPage10.Controls.Add(Me.TextBoxconfig1Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEssieu5Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEssieu4Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEssieu3Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEssieu2Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEssieu1Tab10)
        Me.TabPage10.Controls.Add(Me.LabelEcasTab10)
        Me.TabPage10.Controls.Add(Me.TextBoxNomTab10)
        Me.TabPage10.Controls.Add(Me.LabelNomTab10)
        ' A TabControl sizes its pages to fit its own display area, so the page's visible bounds
        ' depend on TabControl1 more than on these values.
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        ' The children fit inside 461x440. The widest control, the name box, ends at x = 162 + 272
        ' = 434, and the lowest boxes end at y = 399 + 20 = 419.
        Me.TabPage10.Size = New System.Drawing.Size(461, 440)
        Me.TabPage10.TabIndex = 0
        ' The tab caption is outside any language branch, so it reads the same in French and in
        ' English.
        Me.TabPage10.Text = "10-"
        '
        'TextBoxEcasTab10
        '
        Me.TextBoxEcasTab10.Enabled = False
        ' The coefficient box is the only control whose position depends on the language:
        ' (320,235) in French and (335,238) in English. Every other control keeps one position for
        ' both languages.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.TextBoxEcasTab10.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab10.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab10.Name = "TextBoxEcasTab10"
        ' At 88 pixels wide, the coefficient box is narrower than the weight boxes (100) and the
        ' configuration boxes (114).
        Me.TextBoxEcasTab10.Size = New System.Drawing.Size(88, 20)
        ' TabIndex 28 is the highest on the page and comes after group 5's indexes 24 to 27.
        ' Because the box is disabled, tabbing skips it anyway.
        Me.TextBoxEcasTab10.TabIndex = 28
        '
        'LabelPoids5Tab10
        '
        Me.LabelPoids5Tab10.AutoSize = True
        ' Group 5's captions sit at y = 381, which is 21 pixels below its heading at 360. Its
        ' boxes sit at y = 399, which is 18 pixels below the captions.
        Me.LabelPoids5Tab10.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab10.Name = "LabelPoids5Tab10"
        ' With AutoSize on, the label computes its size from its text and font, so this 79x13 is
        ' replaced. The French and English captions therefore end up with different widths.
        Me.LabelPoids5Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab10.TabIndex = 27
        ' Both branches end in "(kg) :", so in either language the box below reads as a mass in
        ' kilograms.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids5Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab10
        '
        Me.Labeltype5Tab10.AutoSize = True
        ' The caption starts at x = 10, level with the group heading, while the configuration box
        ' below starts 5 pixels further right at x = 15.
        Me.Labeltype5Tab10.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab10.Name = "Labeltype5Tab10"
        Me.Labeltype5Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab10.TabIndex = 26
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype5Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab10
        '
        Me.TextBoxPoids5Tab10.Enabled = False
        ' The weight box spans x 162 to 262 and the configuration box spans x 15 to 129, which
        ' leaves a 33-pixel gap between the two columns.
        Me.TextBoxPoids5Tab10.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab10.Name = "TextBoxPoids5Tab10"
        Me.TextBoxPoids5Tab10.Size = New System.Drawing.Size(100, 20)
        ' Within each group, the boxes take the two lower tab indexes and the captions the two
        ' higher ones. Here the boxes have 24 and 25 and the captions have 26 and 27.
        Me.TextBoxPoids5Tab10.TabIndex = 25
        '
        'TextBoxconfig5Tab10
        '
        Me.TextBoxconfig5Tab10.Enabled = False
        Me.TextBoxconfig5Tab10.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab10.Name = "TextBoxconfig5Tab10"
        Me.TextBoxconfig5Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab10.TabIndex = 24
        '
        'LabelPoids4Tab10
        '
        Me.LabelPoids4Tab10.AutoSize = True
        ' Group 4 is placed two pixels left of the other groups: 163, 8, 160 and 13 instead of
        ' 165, 10, 162 and 15.
        Me.LabelPoids4Tab10.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab10.Name = "LabelPoids4Tab10"
        Me.LabelPoids4Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab10.TabIndex = 23
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids4Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab10
        '
        Me.Labeltype4Tab10.AutoSize = True
        ' Group 4's captions sit at y = 306, which is 20 pixels below its heading at 286.
        Me.Labeltype4Tab10.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab10.Name = "Labeltype4Tab10"
        Me.Labeltype4Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab10.TabIndex = 22
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype4Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab10
        '
        Me.TextBoxPoids4Tab10.Enabled = False
        ' The boxes at y = 324 are 18 pixels below the captions, the same step that groups 1 to 3
        ' use.
        Me.TextBoxPoids4Tab10.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab10.Name = "TextBoxPoids4Tab10"
        Me.TextBoxPoids4Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab10.TabIndex = 21
        '
        'TextBoxconfig4Tab10
        '
        Me.TextBoxconfig4Tab10.Enabled = False
        Me.TextBoxconfig4Tab10.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab10.Name = "TextBoxconfig4Tab10"
        Me.TextBoxconfig4Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab10.TabIndex = 20
        '
        'LabelPoids3Tab10
        '
        Me.LabelPoids3Tab10.AutoSize = True
        ' Group 3's captions are at y = 233, 20 pixels below its heading at 213.
        Me.LabelPoids3Tab10.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab10.Name = "LabelPoids3Tab10"
        Me.LabelPoids3Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab10.TabIndex = 19
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids3Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab10
        '
        Me.Labeltype3Tab10.AutoSize = True
        Me.Labeltype3Tab10.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab10.Name = "Labeltype3Tab10"
        Me.Labeltype3Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab10.TabIndex = 18
        ' The If block just below assigns Text in both branches, so whatever is assigned here
        ' never reaches the screen.
        Me.Labeltype3Tab10.Text = "Configuration du groupe:"
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype3Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab10
        '
        Me.TextBoxPoids3Tab10.Enabled = False
        ' Group 3's boxes, at y = 251, lie in the same horizontal band as the coefficient box on
        ' the right, which starts at y = 235 or 238.
        Me.TextBoxPoids3Tab10.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab10.Name = "TextBoxPoids3Tab10"
        Me.TextBoxPoids3Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab10.TabIndex = 17
        '
        'TextBoxconfig3Tab10
        '
        Me.TextBoxconfig3Tab10.Enabled = False
        Me.TextBoxconfig3Tab10.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab10.Name = "TextBoxconfig3Tab10"
        Me.TextBoxconfig3Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab10.TabIndex = 16
        '
        'LabelPoids2Tab10
        '
        Me.LabelPoids2Tab10.AutoSize = True
        ' Group 2 follows the standard pattern: heading at 144, captions at 164 and boxes at 182.
        Me.LabelPoids2Tab10.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab10.Name = "LabelPoids2Tab10"
        Me.LabelPoids2Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab10.TabIndex = 15
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids2Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab10
        '
        Me.Labeltype2Tab10.AutoSize = True
        Me.Labeltype2Tab10.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab10.Name = "Labeltype2Tab10"
        Me.Labeltype2Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab10.TabIndex = 14
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype2Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab10
        '
        Me.TextBoxPoids2Tab10.Enabled = False
        ' Group 2's weight box has TabIndex 13 and its configuration box 12, continuing the
        ' four-per-group numbering that starts at 8 for group 1.
        Me.TextBoxPoids2Tab10.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab10.Name = "TextBoxPoids2Tab10"
        Me.TextBoxPoids2Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab10.TabIndex = 13
        '
        'TextBoxconfig2Tab10
        '
        Me.TextBoxconfig2Tab10.Enabled = False
        Me.TextBoxconfig2Tab10.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab10.Name = "TextBoxconfig2Tab10"
        Me.TextBoxconfig2Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab10.TabIndex = 12
        '
        'LabelPoids1Tab10
        '
        Me.LabelPoids1Tab10.AutoSize = True
        ' Group 1 is the top group: heading at 73, captions at 93 and boxes at 111. It sits about
        ' 42 pixels below the name row at y = 31.
        Me.LabelPoids1Tab10.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab10.Name = "LabelPoids1Tab10"
        Me.LabelPoids1Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab10.TabIndex = 11
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids1Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab10
        '
        Me.Labeltype1Tab10.AutoSize = True
        Me.Labeltype1Tab10.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab10.Name = "Labeltype1Tab10"
        Me.Labeltype1Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab10.TabIndex = 10
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype1Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab10
        '
        Me.TextBoxPoids1Tab10.Enabled = False
        ' The group headings are at 73, 144, 213, 286 and 360, which gives gaps of 71, 69, 73 and
        ' 74 pixels between groups.
        Me.TextBoxPoids1Tab10.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab10.Name = "TextBoxPoids1Tab10"
        Me.TextBoxPoids1Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab10.TabIndex = 9
        '
        'TextBoxconfig1Tab10
        '
        Me.TextBoxconfig1Tab10.Enabled = False
        Me.TextBoxconfig1Tab10.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab10.Name = "TextBoxconfig1Tab10"
        Me.TextBoxconfig1Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab10.TabIndex = 8
        '
        'LabelEssieu5Tab10
        '
        Me.LabelEssieu5Tab10.AutoSize = True
        ' Headings use an underlined 8.25-point font. The captions set no Font, so they take the
        ' font of their parent and look plainer than the headings.
        Me.LabelEssieu5Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab10.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab10.Name = "LabelEssieu5Tab10"
        Me.LabelEssieu5Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab10.TabIndex = 7
        ' The heading number appears in the text itself ("N°5" or "No. 5"), so each heading's text
        ' is fixed and is not derived from a loop or index.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu5Tab10.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab10.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab10
        '
        Me.LabelEssieu4Tab10.AutoSize = True
        Me.LabelEssieu4Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab10.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab10.Name = "LabelEssieu4Tab10"
        Me.LabelEssieu4Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab10.TabIndex = 6
        Me.LabelEssieu4Tab10.Text = "Groupe d'essieux N°4"
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu4Tab10.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab10.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab10
        '
        Me.LabelEssieu3Tab10.AutoSize = True
        Me.LabelEssieu3Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab10.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab10.Name = "LabelEssieu3Tab10"
        Me.LabelEssieu3Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab10.TabIndex = 5
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu3Tab10.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab10.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab10
        '
        Me.LabelEssieu2Tab10.AutoSize = True
        Me.LabelEssieu2Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab10.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab10.Name = "LabelEssieu2Tab10"
        Me.LabelEssieu2Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab10.TabIndex = 4
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu2Tab10.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab10.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab10
        '
        Me.LabelEssieu1Tab10.AutoSize = True
        Me.LabelEssieu1Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab10.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab10.Name = "LabelEssieu1Tab10"
        ' This heading is given width 95 while the other headings get 92. With AutoSize on, both
        ' values are recomputed from the text.
        Me.LabelEssieu1Tab10.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab10.TabIndex = 3
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu1Tab10.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab10.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab10
        '
        Me.LabelEcasTab10.AutoSize = True
        ' The caption's 26-pixel height fits two 13-pixel lines, which matches the line break
        ' placed in its text.
        Me.LabelEcasTab10.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab10.Name = "LabelEcasTab10"
        Me.LabelEcasTab10.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab10.TabIndex = 2
        If (FHome.ChangeToFrancais.Checked) Then
            ' ChrW(13) & ChrW(10) is a carriage return followed by a line feed, so the caption
            ' wraps onto a second line. The space after the break remains part of the second line.
            Me.LabelEcasTab10.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab10.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres each line within the label's bounds. Because the label auto-sizes
        ' to its longest line, the centring shows on the shorter line.
        Me.LabelEcasTab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab10
        '
        Me.TextBoxNomTab10.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab10.Name = "TextBoxNomTab10"
        ' The 272-pixel name box is much wider than the other boxes, because a descriptive name is
        ' longer than a number.
        Me.TextBoxNomTab10.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab10.TabIndex = 1
        ' TabIndex 1 has no effect on focus because the box is disabled. Text can reach it only
        ' through code.
        Me.TextBoxNomTab10.Enabled = False
        '
        'LabelNomTab10
        '
        Me.LabelNomTab10.AutoSize = True
        ' The name caption is 3 pixels lower than its box (31 against 28), the same caption-to-box
        ' offset used on this page for single-row pairs.
        Me.LabelNomTab10.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab10.Name = "LabelNomTab10"
        Me.LabelNomTab10.Size = New System.Drawing.Size(135, 13)
        ' The name caption takes TabIndex 0, so within the page the index order runs from the top
        ' row downward.
        Me.LabelNomTab10.TabIndex = 0
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelNomTab10.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab10.Text = "Descriptive name of the vehicle:"
        End If

        ' Right alignment applies to the coefficient box and all ten group boxes. The name box
        ' keeps the default left alignment.
        Me.TextBoxEcasTab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids5Tab10.TextAlign = HorizontalAlignment.Right

        ' The configuration boxes share this right alignment with the weight boxes, so both
        ' columns align their text against the right edge.
        Me.TextBoxconfig5Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids4Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig4Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids3Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig3Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids2Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig2Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids1Tab10.TextAlign = HorizontalAlignment.Right

        ' TextAlign can be set at any point after construction, so setting it after positioning
        ' and captioning does not change the layout.
        Me.TextBoxconfig1Tab10.TextAlign = HorizontalAlignment.Right

        '
        'TextBoxEcasTab10
        '
        Me.TextBoxEcasTab10.Enabled = False
        ' From here the method applies the same location, size, index, caption and alignment
        ' values a second time. Each later assignment replaces the earlier one, so an edit made
        ' only in the first block is overwritten, while an edit made only here takes effect.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.TextBoxEcasTab10.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab10.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab10.Name = "TextBoxEcasTab10"
        Me.TextBoxEcasTab10.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab10.TabIndex = 28
        '
        'LabelPoids5Tab10
        '
        Me.LabelPoids5Tab10.AutoSize = True
        ' Setting equal values again leaves the layout unchanged. However, each caption branch
        ' reads FHome.ChangeToFrancais.Checked again, so both passes agree only as long as that
        ' state does not change during the call.
        Me.LabelPoids5Tab10.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab10.Name = "LabelPoids5Tab10"
        Me.LabelPoids5Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab10.TabIndex = 27
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids5Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab10
        '
        Me.Labeltype5Tab10.AutoSize = True
        ' Group 5's configuration caption again lands at (10,381), level with its weight caption
        ' at x = 165.
        Me.Labeltype5Tab10.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab10.Name = "Labeltype5Tab10"
        Me.Labeltype5Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab10.TabIndex = 26
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype5Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab10
        '
        Me.TextBoxPoids5Tab10.Enabled = False
        ' For group n, the configuration box gets TabIndex 4n+4 and the weight box gets 4n+5. For
        ' group 5 that gives 24 and 25, as assigned here and just below.
        Me.TextBoxPoids5Tab10.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab10.Name = "TextBoxPoids5Tab10"
        Me.TextBoxPoids5Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab10.TabIndex = 25
        '
        'TextBoxconfig5Tab10
        '
        Me.TextBoxconfig5Tab10.Enabled = False
        Me.TextBoxconfig5Tab10.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab10.Name = "TextBoxconfig5Tab10"
        Me.TextBoxconfig5Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab10.TabIndex = 24
        '
        'LabelPoids4Tab10
        '
        Me.LabelPoids4Tab10.AutoSize = True
        ' Group 4's heading at 286 is 73 pixels below group 3's heading at 213, the second-largest
        ' gap between groups.
        Me.LabelPoids4Tab10.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab10.Name = "LabelPoids4Tab10"
        Me.LabelPoids4Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab10.TabIndex = 23
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids4Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab10
        '
        Me.Labeltype4Tab10.AutoSize = True
        Me.Labeltype4Tab10.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab10.Name = "Labeltype4Tab10"
        Me.Labeltype4Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab10.TabIndex = 22
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype4Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab10
        '
        Me.TextBoxPoids4Tab10.Enabled = False
        ' Group 4's weight box spans x 160 to 260, two pixels left of the weight boxes in the
        ' other groups.
        Me.TextBoxPoids4Tab10.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab10.Name = "TextBoxPoids4Tab10"
        Me.TextBoxPoids4Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab10.TabIndex = 21
        '
        'TextBoxconfig4Tab10
        '
        Me.TextBoxconfig4Tab10.Enabled = False
        Me.TextBoxconfig4Tab10.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab10.Name = "TextBoxconfig4Tab10"
        Me.TextBoxconfig4Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab10.TabIndex = 20
        '
        'LabelPoids3Tab10
        '
        Me.LabelPoids3Tab10.AutoSize = True
        ' Group 3's captions at y = 233 sit just below the coefficient caption on the right, which
        ' spans y 204 to 230.
        Me.LabelPoids3Tab10.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab10.Name = "LabelPoids3Tab10"
        Me.LabelPoids3Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab10.TabIndex = 19
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids3Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab10
        '
        Me.Labeltype3Tab10.AutoSize = True
        Me.Labeltype3Tab10.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab10.Name = "Labeltype3Tab10"
        Me.Labeltype3Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab10.TabIndex = 18
        ' As in the first pass, the branch that follows replaces this text in both languages.
        Me.Labeltype3Tab10.Text = "Configuration du groupe:"
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype3Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab10
        '
        Me.TextBoxPoids3Tab10.Enabled = False
        ' Group 3's weight box keeps TabIndex 17, which is 4×3+5.
        Me.TextBoxPoids3Tab10.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab10.Name = "TextBoxPoids3Tab10"
        Me.TextBoxPoids3Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab10.TabIndex = 17
        '
        'TextBoxconfig3Tab10
        '
        Me.TextBoxconfig3Tab10.Enabled = False
        Me.TextBoxconfig3Tab10.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab10.Name = "TextBoxconfig3Tab10"
        Me.TextBoxconfig3Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab10.TabIndex = 16
        '
        'LabelPoids2Tab10
        '
        Me.LabelPoids2Tab10.AutoSize = True
        ' Group 2's captions again sit 20 pixels below its heading: 164 against 144.
        Me.LabelPoids2Tab10.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab10.Name = "LabelPoids2Tab10"
        Me.LabelPoids2Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab10.TabIndex = 15
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids2Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab10
        '
        Me.Labeltype2Tab10.AutoSize = True
        Me.Labeltype2Tab10.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab10.Name = "Labeltype2Tab10"
        Me.Labeltype2Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab10.TabIndex = 14
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype2Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab10
        '
        Me.TextBoxPoids2Tab10.Enabled = False
        ' Group 2's weight box, at (162,182), ends at x = 262, the same right edge as the weight
        ' boxes in groups 1, 3 and 5.
        Me.TextBoxPoids2Tab10.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab10.Name = "TextBoxPoids2Tab10"
        Me.TextBoxPoids2Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab10.TabIndex = 13
        '
        'TextBoxconfig2Tab10
        '
        Me.TextBoxconfig2Tab10.Enabled = False
        Me.TextBoxconfig2Tab10.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab10.Name = "TextBoxconfig2Tab10"
        Me.TextBoxconfig2Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab10.TabIndex = 12
        '
        'LabelPoids1Tab10
        '
        Me.LabelPoids1Tab10.AutoSize = True
        ' Group 1's captions at y = 93 are the first controls below the heading at 73.
        Me.LabelPoids1Tab10.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab10.Name = "LabelPoids1Tab10"
        Me.LabelPoids1Tab10.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab10.TabIndex = 11
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids1Tab10.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab10.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab10
        '
        Me.Labeltype1Tab10.AutoSize = True
        Me.Labeltype1Tab10.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab10.Name = "Labeltype1Tab10"
        Me.Labeltype1Tab10.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab10.TabIndex = 10
        If (FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype1Tab10.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab10.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab10
        '
        Me.TextBoxPoids1Tab10.Enabled = False
        ' If the boxes were enabled, tabbing would visit group 1's configuration box (8) before
        ' its weight box (9), because the indexes run that way in every group.
        Me.TextBoxPoids1Tab10.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab10.Name = "TextBoxPoids1Tab10"
        Me.TextBoxPoids1Tab10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab10.TabIndex = 9
        '
        'TextBoxconfig1Tab10
        '
        Me.TextBoxconfig1Tab10.Enabled = False
        Me.TextBoxconfig1Tab10.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab10.Name = "TextBoxconfig1Tab10"
        Me.TextBoxconfig1Tab10.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab10.TabIndex = 8
        '
        'LabelEssieu5Tab10
        '
        Me.LabelEssieu5Tab10.AutoSize = True
        ' Each heading receives a new Font object here, replacing the one it was given in the
        ' first pass.
        Me.LabelEssieu5Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab10.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab10.Name = "LabelEssieu5Tab10"
        Me.LabelEssieu5Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab10.TabIndex = 7
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu5Tab10.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab10.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab10
        '
        Me.LabelEssieu4Tab10.AutoSize = True
        Me.LabelEssieu4Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab10.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab10.Name = "LabelEssieu4Tab10"
        Me.LabelEssieu4Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab10.TabIndex = 6
        ' The branch below overwrites this text in both languages, exactly as in the first pass.
        Me.LabelEssieu4Tab10.Text = "Groupe d'essieux N°4"
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu4Tab10.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab10.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab10
        '
        Me.LabelEssieu3Tab10.AutoSize = True
        ' Group 3's heading keeps TabIndex 5. The headings take indexes 3 to 7 in group order, so
        ' all five come before any group box.
        Me.LabelEssieu3Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab10.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab10.Name = "LabelEssieu3Tab10"
        Me.LabelEssieu3Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab10.TabIndex = 5
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu3Tab10.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab10.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab10
        '
        Me.LabelEssieu2Tab10.AutoSize = True
        Me.LabelEssieu2Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab10.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab10.Name = "LabelEssieu2Tab10"
        Me.LabelEssieu2Tab10.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab10.TabIndex = 4
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu2Tab10.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab10.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab10
        '
        Me.LabelEssieu1Tab10.AutoSize = True
        ' Group 1's heading is the first of the five headings, with TabIndex 3.
        Me.LabelEssieu1Tab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab10.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab10.Name = "LabelEssieu1Tab10"
        Me.LabelEssieu1Tab10.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab10.TabIndex = 3
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu1Tab10.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab10.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab10
        '
        Me.LabelEcasTab10.AutoSize = True
        ' The coefficient caption at x = 310 starts to the right of the weight column, which ends
        ' at x = 262.
        Me.LabelEcasTab10.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab10.Name = "LabelEcasTab10"
        Me.LabelEcasTab10.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab10.TabIndex = 2
        ' The French caption ends with the abbreviation ÉCAS and the English one with ESAL, so
        ' each language names the coefficient in its own form.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelEcasTab10.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab10.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' The alignment is set after the text in both passes. The order does not matter, because
        ' TextAlign can be changed at any time.
        Me.LabelEcasTab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab10
        '
        Me.TextBoxNomTab10.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab10.Name = "TextBoxNomTab10"
        Me.TextBoxNomTab10.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab10.TabIndex = 1
        ' The name box stays disabled after this pass, so the name can still be changed only
        ' through code.
        Me.TextBoxNomTab10.Enabled = False
        '
        'LabelNomTab10
        '
        Me.LabelNomTab10.AutoSize = True
        Me.LabelNomTab10.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab10.Name = "LabelNomTab10"
        Me.LabelNomTab10.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab10.TabIndex = 0
        ' The name caption's language is chosen again here. Its text, like every other caption's,
        ' is not updated if the language changes after the method returns.
        If (FHome.ChangeToFrancais.Checked) Then
            Me.LabelNomTab10.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab10.Text = "Descriptive name of the vehicle:"
        End If

        ' The alignment settings close the second pass in the same order as the first: coefficient
        ' box, then groups 5 down to 1.
        Me.TextBoxEcasTab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids5Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig5Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids4Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig4Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids3Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig3Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids2Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxconfig2Tab10.TextAlign = HorizontalAlignment.Right

        Me.TextBoxPoids1Tab10.TextAlign = HorizontalAlignment.Right

        ' This is the last statement. After it, the page holds the full set of controls, and the
        ' method returns nothing.
        Me.TextBoxconfig1Tab10.TextAlign = HorizontalAlignment.Right

    End Sub

End Class
