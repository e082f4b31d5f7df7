' Builds a read-only summary of one vehicle on the first tab page. It shows a descriptive name,
' five axle-group blocks (each with a configuration and a total load in kilograms) and the
' vehicle's aggressiveness coefficient (ÉCAS/ESAL). CreerTab1 creates every control, adds them all
' to the existing TabPage1, and then sets the position, size, tab order and caption of each one.
' Every caption is French or English depending on FHome.ChangeToFrancais.Checked when the method
' runs, so the wording stays fixed after that unless the method runs again. All twelve text boxes
' are disabled, so their values can only be filled in from code.
Partial Public Class FECAS

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Requires TabPage1 to exist already, because it is only configured here and not created; if
    ''' it were Nothing, the first Controls.Add would throw a NullReferenceException. Each call
    ''' makes new instances of all 29 controls and appends them, without removing any set that was
    ''' added before.
    ''' </summary>
    Private Sub CreerTab1()
        ' Every field is instantiated before any Controls.Add call, so none of those calls
        ' receives Nothing.
        Me.TextBoxEcasTab1 = New System.Windows.Forms.TextBox()
        Me.LabelPoids5Tab1 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab1 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5tab1 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5tab1 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab1 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab1 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4tab1 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4tab1 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab1 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab1 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3tab1 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3tab1 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab1 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab1 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2tab1 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2tab1 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab1 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab1 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1tab1 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1tab1 = New System.Windows.Forms.TextBox()
        Me.LabelEssieu5Tab1 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab1 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab1 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab1 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab1 = New System.Windows.Forms.Label()
        Me.LabelEcasTab1 = New System.Windows.Forms.Label()
        Me.TextBoxNomTab1 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab1 = New System.Windows.Forms.Label()
        ' The add order sets each control's index in the collection and therefore its z-order: in
        ' Windows Forms, index 0 is drawn in front. Properties are set after adding, which still
        ' works because they apply to the same instances.
        Me.TabPage1.Controls.Add(Me.TextBoxEcasTab1)
        Me.TabPage1.Controls.Add(Me.LabelPoids5Tab1)
        Me.TabPage1.Controls.Add(Me.Labeltype5Tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxPoids5tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxconfig5tab1)
        Me.TabPage1.Controls.Add(Me.LabelPoids4Tab1)
        Me.TabPage1.Controls.Add(Me.Labeltype4Tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxPoids4tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxconfig4tab1)
        Me.TabPage1.Controls.Add(Me.LabelPoids3Tab1)
        Me.TabPage1.Controls.Add(Me.Labeltype3Tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxPoids3tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxconfig3tab1)
        Me.TabPage1.Controls.Add(Me.LabelPoids2Tab1)
        Me.TabPage1.Controls.Add(Me.Labeltype2Tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxPoids2tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxconfig2tab1)
        Me.TabPage1.Controls.Add(Me.LabelPoids1Tab1)
        Me.TabPage1.Controls.Add(Me.Labeltype1Tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxPoids1tab1)
        Me.TabPage1.Controls.Add(Me.TextBoxconfig1tab1)
        Me.TabPage1.Controls.Add(Me.LabelEssieu5Tab1)
        Me.TabPage1.Controls.Add(Me.LabelEssieu4Tab1)
        Me.TabPage1.Controls.Add(Me.LabelEssieu3Tab1)
        Me.TabPage1.Controls.Add(Me.LabelEssieu2Tab1)
        Me.TabPage1.Controls.Add(Me.LabelEssieu1Tab1)
        Me.TabPage1.Controls.Add(Me.LabelEcasTab1)
        Me.TabPage1.Controls.Add(Me.TextBoxNomTab1)
        Me.TabPage1.Controls.Add(Me.LabelNomTab1)
        ' Child coordinates below are relative to this page. The lowest controls sit at y 399 with
        ' height 20, so they end at 419, inside the 440 px height.
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(461, 440)
        Me.TabPage1.TabIndex = 0
        ' This caption on the tab header is the same in both languages, unlike the captions inside
        ' the page.
        Me.TabPage1.Text = "1-"
        '
        'TextBoxEcasTab1
        '
        Me.TextBoxEcasTab1.Enabled = False
        ' Only this box's position depends on the language. The French spot (320, 235) is 15 px
        ' left of and 3 px above the English one (335, 238), under LabelEcasTab1, whose AutoSize
        ' width follows whichever caption it gets.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab1.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab1.Location = New System.Drawing.Point(335, 238)
        End If

        Me.TextBoxEcasTab1.Name = "TextBoxEcasTab1"
        Me.TextBoxEcasTab1.Size = New System.Drawing.Size(88, 20)
        ' TabIndex 28 is the highest on the page, so this box comes last in tab order; being
        ' disabled, it never actually takes focus.
        Me.TextBoxEcasTab1.TabIndex = 28
        '
        'LabelPoids5Tab1
        '
        Me.LabelPoids5Tab1.AutoSize = True
        ' Each axle block uses the same offsets from its underlined title: captions about 20 px
        ' below it and text boxes about 38 px below. Block 5 has its title at y 360, captions at
        ' 381 and boxes at 399, while block 1 uses 73, 93 and 111.
        Me.LabelPoids5Tab1.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab1.Name = "LabelPoids5Tab1"
        ' Because AutoSize is on, this Size is replaced by the measured size of whichever caption
        ' the language test below picks, so 79 px is not a width limit.
        Me.LabelPoids5Tab1.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab1.TabIndex = 27
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids5Tab1.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab1.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype5Tab1
        '
        Me.Labeltype5Tab1.AutoSize = True
        ' Captions start at x 10 and their text boxes at x 15, so each configuration box sits
        ' slightly indented under its caption.
        Me.Labeltype5Tab1.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab1.Name = "Labeltype5Tab1"
        Me.Labeltype5Tab1.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab1.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab1.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab1.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids5tab1
        '
        Me.TextBoxPoids5tab1.Enabled = False
        Me.TextBoxPoids5tab1.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5tab1.Name = "TextBoxPoids5Tab1"
        Me.TextBoxPoids5tab1.Size = New System.Drawing.Size(100, 20)
        ' Tab indices grow from top to bottom: block 1 uses 8 to 11 and block 5 uses 24 to 27.
        ' Within each block the configuration box comes before the load box, so tabbing moves left
        ' to right and then down.
        Me.TextBoxPoids5tab1.TabIndex = 25
        '
        'TextBoxconfig5tab1
        '
        Me.TextBoxconfig5tab1.Enabled = False
        Me.TextBoxconfig5tab1.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5tab1.Name = "TextBoxconfig5Tab1"
        Me.TextBoxconfig5tab1.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5tab1.TabIndex = 24
        '
        'LabelPoids4Tab1
        '
        Me.LabelPoids4Tab1.AutoSize = True
        ' Block 4 is drawn 2 px further left than the other blocks (captions at x 8 and 163, boxes
        ' at 13 and 160). Its vertical positions 286, 306 and 324 keep the same 20 and 38 px
        ' steps.
        Me.LabelPoids4Tab1.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab1.Name = "LabelPoids4Tab1"
        Me.LabelPoids4Tab1.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab1.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab1.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab1.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype4Tab1
        '
        Me.Labeltype4Tab1.AutoSize = True
        Me.Labeltype4Tab1.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab1.Name = "Labeltype4Tab1"
        Me.Labeltype4Tab1.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab1.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab1.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab1.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids4tab1
        '
        Me.TextBoxPoids4tab1.Enabled = False
        Me.TextBoxPoids4tab1.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4tab1.Name = "TextBoxPoids4Tab1"
        Me.TextBoxPoids4tab1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4tab1.TabIndex = 21
        '
        'TextBoxconfig4tab1
        '
        Me.TextBoxconfig4tab1.Enabled = False
        Me.TextBoxconfig4tab1.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4tab1.Name = "TextBoxconfig4Tab1"
        Me.TextBoxconfig4tab1.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4tab1.TabIndex = 20
        '
        'LabelPoids3Tab1
        '
        Me.LabelPoids3Tab1.AutoSize = True
        Me.LabelPoids3Tab1.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab1.Name = "LabelPoids3Tab1"
        Me.LabelPoids3Tab1.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab1.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab1.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab1.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype3Tab1
        '
        Me.Labeltype3Tab1.AutoSize = True
        Me.Labeltype3Tab1.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab1.Name = "Labeltype3Tab1"
        Me.Labeltype3Tab1.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab1.TabIndex = 18
        ' This assignment sets the French caption first; the If below then writes Text again, so
        ' the label keeps whatever the language test picks.
        Me.Labeltype3Tab1.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab1.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab1.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids3tab1
        '
        Me.TextBoxPoids3tab1.Enabled = False
        ' Block 3 spans y 213 to 271: title at 213, captions at 233, and 20 px high boxes at 251.
        Me.TextBoxPoids3tab1.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3tab1.Name = "TextBoxPoids3Tab1"
        Me.TextBoxPoids3tab1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3tab1.TabIndex = 17
        '
        'TextBoxconfig3tab1
        '
        Me.TextBoxconfig3tab1.Enabled = False
        Me.TextBoxconfig3tab1.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3tab1.Name = "TextBoxconfig3Tab1"
        Me.TextBoxconfig3tab1.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3tab1.TabIndex = 16
        '
        'LabelPoids2Tab1
        '
        Me.LabelPoids2Tab1.AutoSize = True
        ' Block 2 sits at 144, 164 and 182, starting 71 px below block 1's title at 73.
        Me.LabelPoids2Tab1.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab1.Name = "LabelPoids2Tab1"
        Me.LabelPoids2Tab1.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab1.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab1.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab1.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype2Tab1
        '
        Me.Labeltype2Tab1.AutoSize = True
        Me.Labeltype2Tab1.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab1.Name = "Labeltype2Tab1"
        Me.Labeltype2Tab1.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab1.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab1.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab1.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids2tab1
        '
        Me.TextBoxPoids2tab1.Enabled = False
        Me.TextBoxPoids2tab1.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2tab1.Name = "TextBoxPoids2Tab1"
        Me.TextBoxPoids2tab1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2tab1.TabIndex = 13
        '
        'TextBoxconfig2tab1
        '
        Me.TextBoxconfig2tab1.Enabled = False
        Me.TextBoxconfig2tab1.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2tab1.Name = "TextBoxconfig2Tab1"
        Me.TextBoxconfig2tab1.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2tab1.TabIndex = 12
        '
        'LabelPoids1Tab1
        '
        Me.LabelPoids1Tab1.AutoSize = True
        Me.LabelPoids1Tab1.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab1.Name = "LabelPoids1Tab1"
        Me.LabelPoids1Tab1.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab1.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab1.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab1.Text = "Total loading (kg) :"
        End If

        '
        'Labeltype1Tab1
        '
        Me.Labeltype1Tab1.AutoSize = True
        Me.Labeltype1Tab1.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab1.Name = "Labeltype1Tab1"
        Me.Labeltype1Tab1.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab1.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab1.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab1.Text = "Group configuration:"
        End If

        '
        'TextBoxPoids1tab1
        '
        Me.TextBoxPoids1tab1.Enabled = False
        Me.TextBoxPoids1tab1.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1tab1.Name = "TextBoxPoids1Tab1"
        Me.TextBoxPoids1tab1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1tab1.TabIndex = 9
        '
        'TextBoxconfig1tab1
        '
        Me.TextBoxconfig1tab1.Enabled = False
        Me.TextBoxconfig1tab1.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1tab1.Name = "TextBoxconfig1Tab1"
        Me.TextBoxconfig1tab1.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1tab1.TabIndex = 8
        '
        'LabelEssieu5Tab1
        '
        Me.LabelEssieu5Tab1.AutoSize = True
        ' The underlined 8.25 pt font marks the five block titles as headings; every other label
        ' and box keeps the font inherited from its parent.
        Me.LabelEssieu5Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Title y values 73, 144, 213, 286 and 360 leave gaps of 71, 69, 73 and 74 px between
        ' consecutive blocks.
        Me.LabelEssieu5Tab1.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab1.Name = "LabelEssieu5Tab1"
        Me.LabelEssieu5Tab1.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab1.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab1.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab1.Text = "Axle group No. 5"
        End If

        '
        'LabelEssieu4Tab1
        '
        Me.LabelEssieu4Tab1.AutoSize = True
        Me.LabelEssieu4Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab1.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab1.Name = "LabelEssieu4Tab1"
        Me.LabelEssieu4Tab1.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab1.TabIndex = 6
        ' As with Labeltype3Tab1, this French caption is overwritten by the If below in either
        ' language.
        Me.LabelEssieu4Tab1.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab1.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab1.Text = "Axle group No. 4"
        End If

        '
        'LabelEssieu3Tab1
        '
        Me.LabelEssieu3Tab1.AutoSize = True
        Me.LabelEssieu3Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab1.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab1.Name = "LabelEssieu3Tab1"
        Me.LabelEssieu3Tab1.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab1.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab1.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab1.Text = "Axle group No. 3"
        End If

        '
        'LabelEssieu2Tab1
        '
        Me.LabelEssieu2Tab1.AutoSize = True
        Me.LabelEssieu2Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab1.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab1.Name = "LabelEssieu2Tab1"
        Me.LabelEssieu2Tab1.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab1.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab1.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab1.Text = "Axle group No. 2"
        End If

        '
        'LabelEssieu1Tab1
        '
        Me.LabelEssieu1Tab1.AutoSize = True
        Me.LabelEssieu1Tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab1.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab1.Name = "LabelEssieu1Tab1"
        ' This title is given 95 px instead of 92, but AutoSize recomputes the size from the
        ' chosen caption anyway.
        Me.LabelEssieu1Tab1.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab1.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab1.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab1.Text = "Axle group No. 1"
        End If

        '
        'LabelEcasTab1
        '
        Me.LabelEcasTab1.AutoSize = True
        ' The coefficient caption sits apart from the block columns on the left, at the right of
        ' the page and level with block 3 (y 204 against that title's 213).
        Me.LabelEcasTab1.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab1.Name = "LabelEcasTab1"
        ' The height of 26 equals two 13 px lines, matching the two-line caption chosen below.
        Me.LabelEcasTab1.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab1.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' ChrW(13) followed by ChrW(10) is a carriage return and line feed, which the label
            ' renders as a line break; the English branch splits its caption the same way.
            Me.LabelEcasTab1.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab1.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If

        ' MiddleCenter centres each line of the two-line caption within the label, so the shorter
        ' line stays under the middle of the longer one.
        Me.LabelEcasTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab1
        '
        Me.TextBoxNomTab1.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab1.Name = "TextBoxNomTab1"
        Me.TextBoxNomTab1.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab1.TabIndex = 1
        ' Like every other text box on this page, the name box is disabled and only shows what
        ' code writes into it.
        Me.TextBoxNomTab1.Enabled = False
        '
        'LabelNomTab1
        '
        Me.LabelNomTab1.AutoSize = True
        ' Caption y 31 is 3 px below the box's y 28, which roughly centres the 13 px label on the
        ' 20 px box: (20 - 13) / 2 = 3.5.
        Me.LabelNomTab1.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab1.Name = "LabelNomTab1"
        Me.LabelNomTab1.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab1.TabIndex = 0
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab1.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab1.Text = "Descriptive name of the vehicle:"
        End If

        ' The eleven value boxes (coefficient, five loads, five configurations) are right-aligned
        ' here, after layout and regardless of language, while TextBoxNomTab1 keeps the default
        ' left alignment.
        Me.TextBoxEcasTab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids5tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig5tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids4tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig4tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids3tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig3tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids2tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig2tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxPoids1tab1.TextAlign = HorizontalAlignment.Right
        Me.TextBoxconfig1tab1.TextAlign = HorizontalAlignment.Right

    End Sub

End Class
