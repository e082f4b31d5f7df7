' Builds the sixth tab of the FECAS form at run time: a page showing a vehicle's descriptive name,
' an aggressiveness coefficient (ÉCAS in French, ESAL in English) and, for each of five axle
' groups, a group configuration and a total load in kilograms. CreerTab6 attaches TabPage6 to
' TabControl1, creates every label and text box, makes them children of the page, then sets each
' one's position, size, tab order and caption. The caption language and the ESAL box position come
' from FHome.ChangeToFrancais.Checked at the moment of the call, so the page keeps that language
' until it is built again. All twelve text boxes are disabled, so users cannot type into them and
' their Text has to be set by code.
Partial Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills TabPage6 with its content. TabPage6 and TabControl1 must already exist, since neither
    ''' is created here. Each call makes new child controls and adds them to the page without
    ''' removing any already there, so calling it twice leaves two sets of controls on the page.
    ''' </summary>
    Private Sub CreerTab6()
        ' The page is attached before its caption and contents are set. Every later step only
        ' changes properties or child collections of the same objects, so this order does not
        ' change the final result.
        TabControl1.Controls.Add(TabPage6)
        ' SystemColors.Control follows the current system theme colour, the same one used for
        ' ordinary form backgrounds, rather than a fixed colour.
        TabPage6.BackColor = SystemColors.Control

        ' Each field gets a new instance on every call, replacing the one it referred to before. A
        ' replaced control that was already added to the page stays in TabPage6.Controls.
        TextBoxEcasTab6 = New TextBox
        LabelPoids5Tab6 = New Label
        Labeltype5Tab6 = New Label
        TextBoxPoids5Tab6 = New TextBox
        TextBoxconfig5Tab6 = New TextBox
        LabelPoids4Tab6 = New Label
        Labeltype4Tab6 = New Label
        TextBoxPoids4Tab6 = New TextBox
        TextBoxconfig4Tab6 = New TextBox
        LabelPoids3Tab6 = New Label
        Labeltype3Tab6 = New Label
        TextBoxPoids3Tab6 = New TextBox
        TextBoxconfig3Tab6 = New TextBox
        LabelPoids2Tab6 = New Label
        Labeltype2Tab6 = New Label
        TextBoxPoids2Tab6 = New TextBox
        TextBoxconfig2Tab6 = New TextBox
        LabelPoids1Tab6 = New Label
        Labeltype1Tab6 = New Label
        TextBoxPoids1Tab6 = New TextBox
        TextBoxconfig1Tab6 = New TextBox
        LabelEssieu5Tab6 = New Label
        LabelEssieu4Tab6 = New Label
        LabelEssieu3Tab6 = New Label
        LabelEssieu2Tab6 = New Label
        LabelEssieu1Tab6 = New Label
        LabelEcasTab6 = New Label
        TextBoxNomTab6 = New TextBox
        LabelNomTab6 = New Label

        ' Controls are added in creation order. In a WinForms ControlCollection the first child
        ' added is at the front of the z-order, so TextBoxEcasTab6 is drawn above anything it
        ' overlaps. Adding a control also makes TabPage6 its parent, which is why every Location
        ' below is measured from the page's top-left corner.
        TabPage6.Controls.Add(TextBoxEcasTab6)
        TabPage6.Controls.Add(LabelPoids5Tab6)
        TabPage6.Controls.Add(Labeltype5Tab6)
        TabPage6.Controls.Add(TextBoxPoids5Tab6)
        TabPage6.Controls.Add(TextBoxconfig5Tab6)
        TabPage6.Controls.Add(LabelPoids4Tab6)
        TabPage6.Controls.Add(Labeltype4Tab6)
        TabPage6.Controls.Add(TextBoxPoids4Tab6)
        TabPage6.Controls.Add(TextBoxconfig4Tab6)
        TabPage6.Controls.Add(LabelPoids3Tab6)
        TabPage6.Controls.Add(Labeltype3Tab6)
        TabPage6.Controls.Add(TextBoxPoids3Tab6)
        TabPage6.Controls.Add(TextBoxconfig3Tab6)
        TabPage6.Controls.Add(LabelPoids2Tab6)
        TabPage6.Controls.Add(Labeltype2Tab6)
        TabPage6.Controls.Add(TextBoxPoids2Tab6)
        TabPage6.Controls.Add(TextBoxconfig2Tab6)
        TabPage6.Controls.Add(LabelPoids1Tab6)
        TabPage6.Controls.Add(Labeltype1Tab6)
        TabPage6.Controls.Add(TextBoxPoids1Tab6)
        TabPage6.Controls.Add(TextBoxconfig1Tab6)
        TabPage6.Controls.Add(LabelEssieu5Tab6)
        TabPage6.Controls.Add(LabelEssieu4Tab6)
        TabPage6.Controls.Add(LabelEssieu3Tab6)
        TabPage6.Controls.Add(LabelEssieu2Tab6)
        TabPage6.Controls.Add(LabelEssieu1Tab6)
        TabPage6.Controls.Add(LabelEcasTab6)
        TabPage6.Controls.Add(TextBoxNomTab6)
        TabPage6.Controls.Add(LabelNomTab6)
        ' The page is 461 by 440 pixels with 3 pixels of padding on each side. The lowest
        ' controls, the group-5 boxes at y 399 with height 20, end at y 419, inside that height.
        TabPage6.Location = New Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New Padding(3)
        TabPage6.Size = New Size(461, 440)
        TabPage6.TabIndex = 0
        ' The tab caption is the same "6-" in both languages; only the controls on the page are
        ' translated.
        TabPage6.Text = "6-"

        'TextBoxEcasTab6
        TextBoxEcasTab6.Enabled = False
        ' The ESAL value box is the only control whose position depends on the language. French
        ' puts it at (320, 235); English puts it 15 pixels further right and 3 lower, at (335,
        ' 238). Both sit below the caption that starts at (310, 204).
        If FHome.ChangeToFrancais.Checked Then
            TextBoxEcasTab6.Location = New Point(320, 235)
        Else
            TextBoxEcasTab6.Location = New Point(335, 238)
        End If
        TextBoxEcasTab6.Name = "TextBoxEcasTab6"
        TextBoxEcasTab6.Size = New Size(88, 20)
        ' TabIndex runs from 0 to 28 over the 29 controls. The name label and box take 0 and 1,
        ' the ESAL caption takes 2, and the five group headers take 3 to 7. Each group then takes
        ' four values in the order configuration box, load box, type label, load label: group 1
        ' uses 8 to 11, group 3 uses 16 to 19 and group 5 uses 24 to 27. This box takes 28.
        ' Because every text box is disabled, none of them receives keyboard focus.
        TextBoxEcasTab6.TabIndex = 28
        'LabelPoids5Tab6
        LabelPoids5Tab6.AutoSize = True
        ' Each axle group is a stack of a header, a row of two labels and a row of two boxes. For
        ' group 5 the header is at y 360, the labels at 381 and the boxes at 399, steps of 21 and
        ' then 18 pixels. Groups 1 to 4 use steps of 20 and 18, for example 73, 93 and 111 for
        ' group 1.
        LabelPoids5Tab6.Location = New Point(165, 381)
        LabelPoids5Tab6.Name = "LabelPoids5Tab6"
        ' With AutoSize set to True, a label resizes itself to fit its text, so this 79 by 13 size
        ' is replaced once Text is assigned. The French and English captions therefore end up with
        ' different widths even though no width is set per language.
        LabelPoids5Tab6.Size = New Size(79, 13)
        LabelPoids5Tab6.TabIndex = 27
        ' French text is used when FHome.ChangeToFrancais is checked and English text otherwise.
        ' Checked is a Boolean, so there is no third case.
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids5Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids5Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype5Tab6
        Labeltype5Tab6.AutoSize = True
        ' The configuration label and box sit in the left column, at x 10 and 15. The load label
        ' and box sit in the right column, at x 165 and 162. This puts each label roughly above
        ' its own box.
        Labeltype5Tab6.Location = New Point(10, 381)
        Labeltype5Tab6.Name = "Labeltype5Tab6"
        Labeltype5Tab6.Size = New Size(124, 13)
        Labeltype5Tab6.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Labeltype5Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype5Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids5Tab6
        TextBoxPoids5Tab6.Enabled = False
        ' Load boxes are 100 pixels wide and configuration boxes are 114 wide; both are 20 high.
        ' Group 1's boxes therefore end at y 131, 13 pixels above group 2's header at 144.
        TextBoxPoids5Tab6.Location = New Point(162, 399)
        TextBoxPoids5Tab6.Name = "TextBoxPoids5Tab6"
        TextBoxPoids5Tab6.Size = New Size(100, 20)
        TextBoxPoids5Tab6.TabIndex = 25
        'TextBoxconfig5Tab6
        TextBoxconfig5Tab6.Enabled = False
        TextBoxconfig5Tab6.Location = New Point(15, 399)
        TextBoxconfig5Tab6.Name = "TextBoxconfig5Tab6"
        TextBoxconfig5Tab6.Size = New Size(114, 20)
        TextBoxconfig5Tab6.TabIndex = 24
        'LabelPoids4Tab6
        LabelPoids4Tab6.AutoSize = True
        ' All four of group 4's controls sit 2 pixels left of the other groups: x 8, 13, 160 and
        ' 163 instead of 10, 15, 162 and 165. Moving every group sideways by the same amount means
        ' editing these values separately.
        LabelPoids4Tab6.Location = New Point(163, 306)
        LabelPoids4Tab6.Name = "LabelPoids4Tab6"
        LabelPoids4Tab6.Size = New Size(79, 13)
        LabelPoids4Tab6.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids4Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids4Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype4Tab6
        Labeltype4Tab6.AutoSize = True
        Labeltype4Tab6.Location = New Point(8, 306)
        Labeltype4Tab6.Name = "Labeltype4Tab6"
        Labeltype4Tab6.Size = New Size(124, 13)
        Labeltype4Tab6.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Labeltype4Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype4Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids4Tab6
        TextBoxPoids4Tab6.Enabled = False
        TextBoxPoids4Tab6.Location = New Point(160, 324)
        TextBoxPoids4Tab6.Name = "TextBoxPoids4Tab6"
        TextBoxPoids4Tab6.Size = New Size(100, 20)
        TextBoxPoids4Tab6.TabIndex = 21
        'TextBoxconfig4Tab6
        TextBoxconfig4Tab6.Enabled = False
        TextBoxconfig4Tab6.Location = New Point(13, 324)
        TextBoxconfig4Tab6.Name = "TextBoxconfig4Tab6"
        TextBoxconfig4Tab6.Size = New Size(114, 20)
        TextBoxconfig4Tab6.TabIndex = 20
        'LabelPoids3Tab6
        LabelPoids3Tab6.AutoSize = True
        ' The vertical gap between one group's boxes and the next header is not constant. It is 13
        ' pixels before group 2, 11 before group 3, 15 before group 4 and 16 before group 5.
        ' Positions must therefore be edited one by one and cannot be derived from a single step.
        LabelPoids3Tab6.Location = New Point(165, 233)
        LabelPoids3Tab6.Name = "LabelPoids3Tab6"
        LabelPoids3Tab6.Size = New Size(79, 13)
        LabelPoids3Tab6.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids3Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids3Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype3Tab6
        Labeltype3Tab6.AutoSize = True
        Labeltype3Tab6.Location = New Point(10, 233)
        Labeltype3Tab6.Name = "Labeltype3Tab6"
        Labeltype3Tab6.Size = New Size(124, 13)
        Labeltype3Tab6.TabIndex = 18
        Labeltype3Tab6.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Labeltype3Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype3Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids3Tab6
        TextBoxPoids3Tab6.Enabled = False
        ' Group 3's boxes occupy y 251 to 271, the same band as the ESAL box at y 235 or 238. They
        ' do not collide because group 3's load box ends at x 262, while the ESAL box starts at x
        ' 320 or 335.
        TextBoxPoids3Tab6.Location = New Point(162, 251)
        TextBoxPoids3Tab6.Name = "TextBoxPoids3Tab6"
        TextBoxPoids3Tab6.Size = New Size(100, 20)
        TextBoxPoids3Tab6.TabIndex = 17
        'TextBoxconfig3Tab6
        TextBoxconfig3Tab6.Enabled = False
        TextBoxconfig3Tab6.Location = New Point(15, 251)
        TextBoxconfig3Tab6.Name = "TextBoxconfig3Tab6"
        TextBoxconfig3Tab6.Size = New Size(114, 20)
        TextBoxconfig3Tab6.TabIndex = 16
        'LabelPoids2Tab6
        LabelPoids2Tab6.AutoSize = True
        LabelPoids2Tab6.Location = New Point(165, 164)
        LabelPoids2Tab6.Name = "LabelPoids2Tab6"
        LabelPoids2Tab6.Size = New Size(79, 13)
        LabelPoids2Tab6.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids2Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids2Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype2Tab6
        Labeltype2Tab6.AutoSize = True
        Labeltype2Tab6.Location = New Point(10, 164)
        Labeltype2Tab6.Name = "Labeltype2Tab6"
        Labeltype2Tab6.Size = New Size(124, 13)
        Labeltype2Tab6.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Labeltype2Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype2Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids2Tab6
        TextBoxPoids2Tab6.Enabled = False
        TextBoxPoids2Tab6.Location = New Point(162, 182)
        TextBoxPoids2Tab6.Name = "TextBoxPoids2Tab6"
        TextBoxPoids2Tab6.Size = New Size(100, 20)
        TextBoxPoids2Tab6.TabIndex = 13
        'TextBoxconfig2Tab6
        TextBoxconfig2Tab6.Enabled = False
        TextBoxconfig2Tab6.Location = New Point(15, 182)
        TextBoxconfig2Tab6.Name = "TextBoxconfig2Tab6"
        TextBoxconfig2Tab6.Size = New Size(114, 20)
        TextBoxconfig2Tab6.TabIndex = 12
        'LabelPoids1Tab6
        LabelPoids1Tab6.AutoSize = True
        ' Group 1 starts 25 pixels below the name box. That box ends at y 48, and group 1's header
        ' is at y 73.
        LabelPoids1Tab6.Location = New Point(165, 93)
        LabelPoids1Tab6.Name = "LabelPoids1Tab6"
        LabelPoids1Tab6.Size = New Size(79, 13)
        LabelPoids1Tab6.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids1Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids1Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype1Tab6
        Labeltype1Tab6.AutoSize = True
        Labeltype1Tab6.Location = New Point(10, 93)
        Labeltype1Tab6.Name = "Labeltype1Tab6"
        Labeltype1Tab6.Size = New Size(124, 13)
        Labeltype1Tab6.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Labeltype1Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype1Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids1Tab6
        TextBoxPoids1Tab6.Enabled = False
        TextBoxPoids1Tab6.Location = New Point(162, 111)
        TextBoxPoids1Tab6.Name = "TextBoxPoids1Tab6"
        TextBoxPoids1Tab6.Size = New Size(100, 20)
        TextBoxPoids1Tab6.TabIndex = 9
        'TextBoxconfig1Tab6
        TextBoxconfig1Tab6.Enabled = False
        TextBoxconfig1Tab6.Location = New Point(15, 111)
        TextBoxconfig1Tab6.Name = "TextBoxconfig1Tab6"
        TextBoxconfig1Tab6.Size = New Size(114, 20)
        TextBoxconfig1Tab6.TabIndex = 8
        'LabelEssieu5Tab6
        LabelEssieu5Tab6.AutoSize = True
        ' Group headers use 8.25-point Microsoft Sans Serif with underline, which sets them apart
        ' from the plain labels beneath. The last argument is GDI character set 0.
        LabelEssieu5Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        ' Headers for groups 1 to 5 sit at x 10 and at y 73, 144, 213, 286 and 360.
        LabelEssieu5Tab6.Location = New Point(10, 360)
        LabelEssieu5Tab6.Name = "LabelEssieu5Tab6"
        LabelEssieu5Tab6.Size = New Size(92, 13)
        LabelEssieu5Tab6.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            ' The group number is part of each literal caption, in both languages. Renumbering a
            ' group means editing both strings.
            LabelEssieu5Tab6.Text = "Groupe d'essieux N°5"
        Else
            LabelEssieu5Tab6.Text = "Axle group No. 5"
        End If
        'LabelEssieu4Tab6
        LabelEssieu4Tab6.AutoSize = True
        LabelEssieu4Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu4Tab6.Location = New Point(10, 286)
        LabelEssieu4Tab6.Name = "LabelEssieu4Tab6"
        LabelEssieu4Tab6.Size = New Size(92, 13)
        LabelEssieu4Tab6.TabIndex = 6
        LabelEssieu4Tab6.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu4Tab6.Text = "Groupe d'essieux N°4"
        Else
            LabelEssieu4Tab6.Text = "Axle group No. 4"
        End If
        'LabelEssieu3Tab6
        LabelEssieu3Tab6.AutoSize = True
        LabelEssieu3Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu3Tab6.Location = New Point(10, 213)
        LabelEssieu3Tab6.Name = "LabelEssieu3Tab6"
        LabelEssieu3Tab6.Size = New Size(92, 13)
        LabelEssieu3Tab6.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu3Tab6.Text = "Groupe d'essieux N°3"
        Else
            LabelEssieu3Tab6.Text = "Axle group No. 3"
        End If
        'LabelEssieu2Tab6
        LabelEssieu2Tab6.AutoSize = True
        LabelEssieu2Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu2Tab6.Location = New Point(10, 144)
        LabelEssieu2Tab6.Name = "LabelEssieu2Tab6"
        LabelEssieu2Tab6.Size = New Size(92, 13)
        LabelEssieu2Tab6.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu2Tab6.Text = "Groupe d'essieux N°2"
        Else
            LabelEssieu2Tab6.Text = "Axle group No. 2"
        End If
        'LabelEssieu1Tab6
        LabelEssieu1Tab6.AutoSize = True
        LabelEssieu1Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu1Tab6.Location = New Point(10, 73)
        LabelEssieu1Tab6.Name = "LabelEssieu1Tab6"
        ' Group 1's header is given a width of 95 while the others get 92, but AutoSize
        ' recalculates every header's width from its text either way.
        LabelEssieu1Tab6.Size = New Size(95, 13)
        LabelEssieu1Tab6.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu1Tab6.Text = "Groupe d'essieux N°1"
        Else
            LabelEssieu1Tab6.Text = "Axle group No. 1"
        End If
        'LabelEcasTab6
        LabelEcasTab6.AutoSize = True
        ' The ESAL caption starts at (310, 204), to the right of both group columns. Its two lines
        ' of about 13 pixels each reach roughly y 230, just above the value box.
        LabelEcasTab6.Location = New Point(310, 204)
        LabelEcasTab6.Name = "LabelEcasTab6"
        LabelEcasTab6.Size = New Size(118, 26)
        LabelEcasTab6.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' ControlChars.NewLine splits the caption into two lines. The second line starts with
            ' a space, and that space is shown as part of the text.
            LabelEcasTab6.Text = "Coefficient d'agressivité" + ControlChars.NewLine + " du véhicule (ÉCAS):"
        Else
            LabelEcasTab6.Text = "Coefficient of aggressiveness" + ControlChars.NewLine + " of the vehicle (ESAL):"
        End If
        ' With AutoSize, the label's width fits the longer of its two lines. MiddleCenter
        ' therefore has a visible effect only on the shorter line, which is centred under the
        ' longer one.
        LabelEcasTab6.TextAlign = ContentAlignment.MiddleCenter
        'TextBoxNomTab6
        TextBoxNomTab6.Location = New Point(162, 28)
        TextBoxNomTab6.Name = "TextBoxNomTab6"
        TextBoxNomTab6.Size = New Size(272, 20)
        TextBoxNomTab6.TabIndex = 1
        ' Like every text box on this page, the name box is disabled. The vehicle name can only be
        ' filled in by code, and it appears greyed out.
        TextBoxNomTab6.Enabled = False
        'LabelNomTab6
        LabelNomTab6.AutoSize = True
        LabelNomTab6.Location = New Point(21, 31)
        LabelNomTab6.Name = "LabelNomTab6"
        LabelNomTab6.Size = New Size(135, 13)
        LabelNomTab6.TabIndex = 0
        ' The name label starts at x 21, and its AutoSize width depends on which language's text
        ' is chosen. In either language it ends to the left of the name box at x 162 only if the
        ' text fits in 141 pixels.
        If FHome.ChangeToFrancais.Checked Then
            LabelNomTab6.Text = "Nom descriptif du véhicule:"
        Else
            LabelNomTab6.Text = "Descriptive name of the vehicle:"
        End If
        'TextBoxEcasTab6
        TextBoxEcasTab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids5Tab6
        TextBoxPoids5Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig5Tab6
        TextBoxconfig5Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids4Tab6
        TextBoxPoids4Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig4Tab6
        TextBoxconfig4Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids3Tab6
        TextBoxPoids3Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig3Tab6
        TextBoxconfig3Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids2Tab6
        TextBoxPoids2Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig2Tab6
        TextBoxconfig2Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids1Tab6
        TextBoxPoids1Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig1Tab6
        TextBoxconfig1Tab6.TextAlign = HorizontalAlignment.Right

        ' From here the same property values are assigned to the same controls again, in the same
        ' order. A control keeps the last value assigned to it, so an edit made only in the block
        ' above is overwritten by the values below.
        TextBoxEcasTab6.Enabled = False
        If FHome.ChangeToFrancais.Checked Then
            TextBoxEcasTab6.Location = New Point(320, 235)
        Else
            TextBoxEcasTab6.Location = New Point(335, 238)
        End If
        ' Name is the key used by string lookups on a ControlCollection, such as
        ' TabPage6.Controls("TextBoxEcasTab6"). Any code that finds these controls by key depends
        ' on these exact strings.
        TextBoxEcasTab6.Name = "TextBoxEcasTab6"
        TextBoxEcasTab6.Size = New Size(88, 20)
        TextBoxEcasTab6.TabIndex = 28
        'LabelPoids5Tab6
        LabelPoids5Tab6.AutoSize = True
        LabelPoids5Tab6.Location = New Point(165, 381)
        LabelPoids5Tab6.Name = "LabelPoids5Tab6"
        LabelPoids5Tab6.Size = New Size(79, 13)
        LabelPoids5Tab6.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids5Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids5Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype5Tab6
        Labeltype5Tab6.AutoSize = True
        Labeltype5Tab6.Location = New Point(10, 381)
        Labeltype5Tab6.Name = "Labeltype5Tab6"
        Labeltype5Tab6.Size = New Size(124, 13)
        Labeltype5Tab6.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Labeltype5Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype5Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids5Tab6
        TextBoxPoids5Tab6.Enabled = False
        ' The group-5 configuration and load boxes at y 399 are the lowest controls on the page.
        ' Anything added below them must start after y 419 to avoid overlapping.
        TextBoxPoids5Tab6.Location = New Point(162, 399)
        TextBoxPoids5Tab6.Name = "TextBoxPoids5Tab6"
        TextBoxPoids5Tab6.Size = New Size(100, 20)
        TextBoxPoids5Tab6.TabIndex = 25
        'TextBoxconfig5Tab6
        TextBoxconfig5Tab6.Enabled = False
        TextBoxconfig5Tab6.Location = New Point(15, 399)
        TextBoxconfig5Tab6.Name = "TextBoxconfig5Tab6"
        TextBoxconfig5Tab6.Size = New Size(114, 20)
        TextBoxconfig5Tab6.TabIndex = 24
        'LabelPoids4Tab6
        LabelPoids4Tab6.AutoSize = True
        LabelPoids4Tab6.Location = New Point(163, 306)
        LabelPoids4Tab6.Name = "LabelPoids4Tab6"
        LabelPoids4Tab6.Size = New Size(79, 13)
        LabelPoids4Tab6.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids4Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids4Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype4Tab6
        Labeltype4Tab6.AutoSize = True
        Labeltype4Tab6.Location = New Point(8, 306)
        Labeltype4Tab6.Name = "Labeltype4Tab6"
        Labeltype4Tab6.Size = New Size(124, 13)
        Labeltype4Tab6.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Labeltype4Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype4Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids4Tab6
        TextBoxPoids4Tab6.Enabled = False
        TextBoxPoids4Tab6.Location = New Point(160, 324)
        TextBoxPoids4Tab6.Name = "TextBoxPoids4Tab6"
        TextBoxPoids4Tab6.Size = New Size(100, 20)
        TextBoxPoids4Tab6.TabIndex = 21
        'TextBoxconfig4Tab6
        TextBoxconfig4Tab6.Enabled = False
        TextBoxconfig4Tab6.Location = New Point(13, 324)
        TextBoxconfig4Tab6.Name = "TextBoxconfig4Tab6"
        TextBoxconfig4Tab6.Size = New Size(114, 20)
        TextBoxconfig4Tab6.TabIndex = 20
        'LabelPoids3Tab6
        LabelPoids3Tab6.AutoSize = True
        LabelPoids3Tab6.Location = New Point(165, 233)
        LabelPoids3Tab6.Name = "LabelPoids3Tab6"
        LabelPoids3Tab6.Size = New Size(79, 13)
        LabelPoids3Tab6.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids3Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids3Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype3Tab6
        Labeltype3Tab6.AutoSize = True
        ' Group 3's type label ends up with the text chosen by the language test below, since that
        ' test runs after the plain French assignment.
        Labeltype3Tab6.Location = New Point(10, 233)
        Labeltype3Tab6.Name = "Labeltype3Tab6"
        Labeltype3Tab6.Size = New Size(124, 13)
        Labeltype3Tab6.TabIndex = 18
        Labeltype3Tab6.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Labeltype3Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype3Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids3Tab6
        TextBoxPoids3Tab6.Enabled = False
        TextBoxPoids3Tab6.Location = New Point(162, 251)
        TextBoxPoids3Tab6.Name = "TextBoxPoids3Tab6"
        TextBoxPoids3Tab6.Size = New Size(100, 20)
        TextBoxPoids3Tab6.TabIndex = 17
        'TextBoxconfig3Tab6
        TextBoxconfig3Tab6.Enabled = False
        TextBoxconfig3Tab6.Location = New Point(15, 251)
        TextBoxconfig3Tab6.Name = "TextBoxconfig3Tab6"
        TextBoxconfig3Tab6.Size = New Size(114, 20)
        TextBoxconfig3Tab6.TabIndex = 16
        'LabelPoids2Tab6
        LabelPoids2Tab6.AutoSize = True
        LabelPoids2Tab6.Location = New Point(165, 164)
        LabelPoids2Tab6.Name = "LabelPoids2Tab6"
        LabelPoids2Tab6.Size = New Size(79, 13)
        LabelPoids2Tab6.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids2Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids2Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype2Tab6
        Labeltype2Tab6.AutoSize = True
        Labeltype2Tab6.Location = New Point(10, 164)
        Labeltype2Tab6.Name = "Labeltype2Tab6"
        Labeltype2Tab6.Size = New Size(124, 13)
        Labeltype2Tab6.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Labeltype2Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype2Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids2Tab6
        TextBoxPoids2Tab6.Enabled = False
        TextBoxPoids2Tab6.Location = New Point(162, 182)
        TextBoxPoids2Tab6.Name = "TextBoxPoids2Tab6"
        TextBoxPoids2Tab6.Size = New Size(100, 20)
        TextBoxPoids2Tab6.TabIndex = 13
        'TextBoxconfig2Tab6
        TextBoxconfig2Tab6.Enabled = False
        TextBoxconfig2Tab6.Location = New Point(15, 182)
        TextBoxconfig2Tab6.Name = "TextBoxconfig2Tab6"
        TextBoxconfig2Tab6.Size = New Size(114, 20)
        TextBoxconfig2Tab6.TabIndex = 12
        'LabelPoids1Tab6
        LabelPoids1Tab6.AutoSize = True
        LabelPoids1Tab6.Location = New Point(165, 93)
        LabelPoids1Tab6.Name = "LabelPoids1Tab6"
        LabelPoids1Tab6.Size = New Size(79, 13)
        LabelPoids1Tab6.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            LabelPoids1Tab6.Text = "Chargement total (kg) :"
        Else
            LabelPoids1Tab6.Text = "Total loading (kg) :"
        End If
        'Labeltype1Tab6
        Labeltype1Tab6.AutoSize = True
        ' The left-column labels all sit at x 10, except group 4's, which sits at x 8. The
        ' left-column boxes sit 5 pixels to the right of their labels.
        Labeltype1Tab6.Location = New Point(10, 93)
        Labeltype1Tab6.Name = "Labeltype1Tab6"
        Labeltype1Tab6.Size = New Size(124, 13)
        Labeltype1Tab6.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Labeltype1Tab6.Text = "Configuration du groupe:"
        Else
            Labeltype1Tab6.Text = "Group configuration:"
        End If
        'TextBoxPoids1Tab6
        TextBoxPoids1Tab6.Enabled = False
        TextBoxPoids1Tab6.Location = New Point(162, 111)
        TextBoxPoids1Tab6.Name = "TextBoxPoids1Tab6"
        TextBoxPoids1Tab6.Size = New Size(100, 20)
        TextBoxPoids1Tab6.TabIndex = 9
        'TextBoxconfig1Tab6
        TextBoxconfig1Tab6.Enabled = False
        TextBoxconfig1Tab6.Location = New Point(15, 111)
        TextBoxconfig1Tab6.Name = "TextBoxconfig1Tab6"
        TextBoxconfig1Tab6.Size = New Size(114, 20)
        TextBoxconfig1Tab6.TabIndex = 8
        'LabelEssieu5Tab6
        LabelEssieu5Tab6.AutoSize = True
        ' A new Font object is created for each header here, and the label keeps this one in place
        ' of the one assigned above.
        LabelEssieu5Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu5Tab6.Location = New Point(10, 360)
        LabelEssieu5Tab6.Name = "LabelEssieu5Tab6"
        LabelEssieu5Tab6.Size = New Size(92, 13)
        LabelEssieu5Tab6.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu5Tab6.Text = "Groupe d'essieux N°5"
        Else
            LabelEssieu5Tab6.Text = "Axle group No. 5"
        End If
        'LabelEssieu4Tab6
        LabelEssieu4Tab6.AutoSize = True
        LabelEssieu4Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu4Tab6.Location = New Point(10, 286)
        LabelEssieu4Tab6.Name = "LabelEssieu4Tab6"
        LabelEssieu4Tab6.Size = New Size(92, 13)
        LabelEssieu4Tab6.TabIndex = 6
        LabelEssieu4Tab6.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu4Tab6.Text = "Groupe d'essieux N°4"
        Else
            LabelEssieu4Tab6.Text = "Axle group No. 4"
        End If
        'LabelEssieu3Tab6
        LabelEssieu3Tab6.AutoSize = True
        LabelEssieu3Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu3Tab6.Location = New Point(10, 213)
        LabelEssieu3Tab6.Name = "LabelEssieu3Tab6"
        LabelEssieu3Tab6.Size = New Size(92, 13)
        LabelEssieu3Tab6.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu3Tab6.Text = "Groupe d'essieux N°3"
        Else
            LabelEssieu3Tab6.Text = "Axle group No. 3"
        End If
        'LabelEssieu2Tab6
        LabelEssieu2Tab6.AutoSize = True
        LabelEssieu2Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu2Tab6.Location = New Point(10, 144)
        LabelEssieu2Tab6.Name = "LabelEssieu2Tab6"
        LabelEssieu2Tab6.Size = New Size(92, 13)
        LabelEssieu2Tab6.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu2Tab6.Text = "Groupe d'essieux N°2"
        Else
            LabelEssieu2Tab6.Text = "Axle group No. 2"
        End If
        'LabelEssieu1Tab6
        LabelEssieu1Tab6.AutoSize = True
        LabelEssieu1Tab6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        LabelEssieu1Tab6.Location = New Point(10, 73)
        LabelEssieu1Tab6.Name = "LabelEssieu1Tab6"
        LabelEssieu1Tab6.Size = New Size(95, 13)
        LabelEssieu1Tab6.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            LabelEssieu1Tab6.Text = "Groupe d'essieux N°1"
        Else
            LabelEssieu1Tab6.Text = "Axle group No. 1"
        End If
        'LabelEcasTab6
        LabelEcasTab6.AutoSize = True
        ' The ESAL caption keeps the position (310, 204) in both languages. Only its text, and
        ' therefore its auto-sized width, changes.
        LabelEcasTab6.Location = New Point(310, 204)
        LabelEcasTab6.Name = "LabelEcasTab6"
        LabelEcasTab6.Size = New Size(118, 26)
        LabelEcasTab6.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            LabelEcasTab6.Text = "Coefficient d'agressivité" + ControlChars.NewLine + " du véhicule (ÉCAS):"
        Else
            LabelEcasTab6.Text = "Coefficient of aggressiveness" + ControlChars.NewLine + " of the vehicle (ESAL):"
        End If
        LabelEcasTab6.TextAlign = ContentAlignment.MiddleCenter
        'TextBoxNomTab6
        TextBoxNomTab6.Location = New Point(162, 28)
        TextBoxNomTab6.Name = "TextBoxNomTab6"
        TextBoxNomTab6.Size = New Size(272, 20)
        TextBoxNomTab6.TabIndex = 1
        TextBoxNomTab6.Enabled = False
        'LabelNomTab6
        LabelNomTab6.AutoSize = True
        LabelNomTab6.Location = New Point(21, 31)
        LabelNomTab6.Name = "LabelNomTab6"
        LabelNomTab6.Size = New Size(135, 13)
        LabelNomTab6.TabIndex = 0
        ' The name label is the last control configured. Its caption follows the same French or
        ' English choice as every other caption on the page.
        If FHome.ChangeToFrancais.Checked Then
            LabelNomTab6.Text = "Nom descriptif du véhicule:"
        Else
            LabelNomTab6.Text = "Descriptive name of the vehicle:"
        End If
        'TextBoxEcasTab6
        TextBoxEcasTab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids5Tab6
        TextBoxPoids5Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig5Tab6
        TextBoxconfig5Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids4Tab6
        TextBoxPoids4Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig4Tab6
        TextBoxconfig4Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids3Tab6
        TextBoxPoids3Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig3Tab6
        TextBoxconfig3Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids2Tab6
        TextBoxPoids2Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig2Tab6
        TextBoxconfig2Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxPoids1Tab6
        TextBoxPoids1Tab6.TextAlign = HorizontalAlignment.Right
        'TextBoxconfig1Tab6
        TextBoxconfig1Tab6.TextAlign = HorizontalAlignment.Right
    End Sub

End Class
