' Builds the seventh tab page of the FECAS form and lays out its controls. The page shows a
' vehicle name, five axle groups and an aggressiveness coefficient (ÉCAS/ESAL). Each axle group
' has a configuration box and a total loading (kg) box. Every text box is disabled, so the page
' only displays values that other code must write into these fields. Each caption is French or
' English, chosen by reading FHome's ChangeToFrancais check box while the method runs. The method
' sets every property twice, in two passes with identical values, so the second pass decides what
' is finally shown.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Security
Imports System.Drawing.Color

Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TabControl1 and TabPage7 must already exist when this runs, because both are used here
    ''' before anything assigns them. The 29 child controls are created fresh on every call, and the
    ''' Me fields are left pointing at the newest instances. The language is read once for each
    ''' property, at call time. Toggling ChangeToFrancais afterwards therefore leaves the captions
    ''' unchanged until this method runs again.
    ''' </summary>
    Private Sub CreerTab7()

        'Ajout d'une page
        TabControl1.Controls.Add(TabPage7)
        'modification de la couleur du background
        TabPage7.BackColor = SystemColors.Control

        ' Creating TextBox
        Me.TextBoxEcasTab7 = New System.Windows.Forms.TextBox()
        ' Axle group n always uses four controls: a loading caption, a configuration caption, a
        ' loading box and a configuration box. They are created from group 5 down to group 1.
        Me.LabelPoids5Tab7 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab7 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab7 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab7 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab7 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab7 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab7 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab7 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab7 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab7 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab7 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab7 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab7 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab7 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab7 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab7 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab7 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab7 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab7 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab7 = New System.Windows.Forms.TextBox()
        ' These five labels are the underlined headings that open each axle group on the page.
        Me.LabelEssieu5Tab7 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab7 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab7 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab7 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab7 = New System.Windows.Forms.Label()
        ' The ECAS caption, the name box and its caption are the controls outside the five axle
        ' groups.
        Me.LabelEcasTab7 = New System.Windows.Forms.Label()
        Me.TextBoxNomTab7 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab7 = New System.Windows.Forms.Label()


        'Ajout des labels/textBox dans la page
        TabPage7.Controls.Add(Me.TextBoxEcasTab7)
        TabPage7.Controls.Add(Me.LabelPoids5Tab7)
        TabPage7.Controls.Add(Me.Labeltype5Tab7)
        TabPage7.Controls.Add(Me.TextBoxPoids5Tab7)
        TabPage7.Controls.Add(Me.TextBoxconfig5Tab7)
        TabPage7.Controls.Add(Me.LabelPoids4Tab7)
        TabPage7.Controls.Add(Me.Labeltype4Tab7)
        TabPage7.Controls.Add(Me.TextBoxPoids4Tab7)
        TabPage7.Controls.Add(Me.TextBoxconfig4Tab7)
        TabPage7.Controls.Add(Me.LabelPoids3Tab7)
        TabPage7.Controls.Add(Me.Labeltype3Tab7)
        TabPage7.Controls.Add(Me.TextBoxPoids3Tab7)
        TabPage7.Controls.Add(Me.TextBoxconfig3Tab7)
        TabPage7.Controls.Add(Me.LabelPoids2Tab7)
        TabPage7.Controls.Add(Me.Labeltype2Tab7)
        TabPage7.Controls.Add(Me.TextBoxPoids2Tab7)
        TabPage7.Controls.Add(Me.TextBoxconfig2Tab7)
        TabPage7.Controls.Add(Me.LabelPoids1Tab7)
        TabPage7.Controls.Add(Me.Labeltype1Tab7)
        TabPage7.Controls.Add(Me.TextBoxPoids1Tab7)
        TabPage7.Controls.Add(Me.TextBoxconfig1Tab7)
        ' With the current coordinates the headings do not overlap any other control, so the order
        ' of these adds has no visible effect.
        TabPage7.Controls.Add(Me.LabelEssieu5Tab7)
        TabPage7.Controls.Add(Me.LabelEssieu4Tab7)
        TabPage7.Controls.Add(Me.LabelEssieu3Tab7)
        TabPage7.Controls.Add(Me.LabelEssieu2Tab7)
        TabPage7.Controls.Add(Me.LabelEssieu1Tab7)
        TabPage7.Controls.Add(Me.LabelEcasTab7)
        TabPage7.Controls.Add(Me.TextBoxNomTab7)
        TabPage7.Controls.Add(Me.LabelNomTab7)


        '
        'Propriété de la page
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(461, 440)
        Me.TabPage7.TabIndex = 0
        ' "7-" is the caption shown on the tab itself.
        Me.TabPage7.Text = "7-"
        '
        'TextBoxEcas
        '
        Me.TextBoxEcasTab7.Enabled = False
        ' When ChangeToFrancais is checked, the French coordinates are used. Otherwise the English
        ' ones apply.
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            ' In French the box sits at (320, 235). In English it moves to (335, 238), 15 px right
            ' and 3 px lower, under the same caption label at (310, 204).
            Me.TextBoxEcasTab7.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab7.Location = New System.Drawing.Point(335, 238)
        End If

        Me.TextBoxEcasTab7.Name = "TextBoxEcasTab7"
        ' At 88 px wide, the box spans x 320 to 408 in French and 335 to 423 in English. Either
        ' range is inside the 461 px page.
        Me.TextBoxEcasTab7.Size = New System.Drawing.Size(88, 20)
        ' TabIndex 28 is the highest on the page. The indexes run from 0 for the name caption up
        ' to this box, so all 29 controls get a distinct value.
        Me.TextBoxEcasTab7.TabIndex = 28
        '
        'LabelPoids5
        '
        Me.LabelPoids5Tab7.AutoSize = True
        ' Each group uses three rows: a heading at y, captions about 20 px lower, and boxes 18 px
        ' below the captions. For group 5 those rows are 360, 381 and 399.
        Me.LabelPoids5Tab7.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab7.Name = "LabelPoids5Tab7"
        Me.LabelPoids5Tab7.Size = New System.Drawing.Size(79, 13)
        ' For group n the loading caption gets TabIndex 4n + 7. Group 5 gives 27 and group 1 gives
        ' 11.
        Me.LabelPoids5Tab7.TabIndex = 27
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids5Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5
        '
        Me.Labeltype5Tab7.AutoSize = True
        ' Configuration captions sit at x = 10 and loading captions at x = 165, giving two columns
        ' per group.
        Me.Labeltype5Tab7.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab7.Name = "Labeltype5Tab7"
        Me.Labeltype5Tab7.Size = New System.Drawing.Size(124, 13)
        ' For group n the configuration caption gets TabIndex 4n + 6. Group 5 gives 26.
        Me.Labeltype5Tab7.TabIndex = 26
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype5Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5
        '
        Me.TextBoxPoids5Tab7.Enabled = False
        ' The loading box starts 3 px left of its caption (162 against 165) and 18 px below it. It
        ' is 100 px wide, so it ends at x = 262.
        Me.TextBoxPoids5Tab7.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab7.Name = "TextBoxPoids5Tab7"
        Me.TextBoxPoids5Tab7.Size = New System.Drawing.Size(100, 20)
        ' For group n the loading box gets TabIndex 4n + 5, which is 25 here.
        Me.TextBoxPoids5Tab7.TabIndex = 25
        '
        'TextBoxconfig5
        '
        Me.TextBoxconfig5Tab7.Enabled = False
        ' The configuration box starts at x = 15 and is 114 px wide, ending at x = 129. That
        ' leaves a 33 px gap before the loading box at 162.
        Me.TextBoxconfig5Tab7.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab7.Name = "TextBoxconfig5Tab7"
        Me.TextBoxconfig5Tab7.Size = New System.Drawing.Size(114, 20)
        ' For group n the configuration box gets TabIndex 4n + 4, which is 24 here. All four
        ' indexes of a group therefore fall in one block of four: 24 to 27 for group 5, 8 to 11
        ' for group 1.
        Me.TextBoxconfig5Tab7.TabIndex = 24
        '
        'LabelPoids4
        '
        Me.LabelPoids4Tab7.AutoSize = True
        ' Group 4 is shifted 2 px left of the other groups. Its coordinates are 163, 8, 160 and
        ' 13, where the others use 165, 10, 162 and 15. The second pass below keeps the same
        ' shift.
        Me.LabelPoids4Tab7.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab7.Name = "LabelPoids4Tab7"
        Me.LabelPoids4Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab7.TabIndex = 23
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids4Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4
        '
        Me.Labeltype4Tab7.AutoSize = True
        ' The configuration caption of group 4 sits at x = 8, the leftmost position on the page.
        Me.Labeltype4Tab7.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab7.Name = "Labeltype4Tab7"
        Me.Labeltype4Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab7.TabIndex = 22
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype4Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4
        '
        Me.TextBoxPoids4Tab7.Enabled = False
        Me.TextBoxPoids4Tab7.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab7.Name = "TextBoxPoids4Tab7"
        Me.TextBoxPoids4Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab7.TabIndex = 21
        '
        'TextBoxconfig4
        '
        Me.TextBoxconfig4Tab7.Enabled = False
        Me.TextBoxconfig4Tab7.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab7.Name = "TextBoxconfig4Tab7"
        Me.TextBoxconfig4Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab7.TabIndex = 20
        '
        'LabelPoids3
        '
        Me.LabelPoids3Tab7.AutoSize = True
        ' Group 3 uses rows 213, 233 and 251. Group 3's loading box at y = 251 ends at 271, which
        ' lies below the ECAS box at y = 235 or 238. The two do not collide because they are in
        ' different columns (162 to 262 against 320 onward).
        Me.LabelPoids3Tab7.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab7.Name = "LabelPoids3Tab7"
        Me.LabelPoids3Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab7.TabIndex = 19
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids3Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3
        '
        Me.Labeltype3Tab7.AutoSize = True
        Me.Labeltype3Tab7.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab7.Name = "Labeltype3Tab7"
        Me.Labeltype3Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab7.TabIndex = 18
        ' This unconditional assignment is immediately replaced by the If below, so only the
        ' language test decides the final caption.
        Me.Labeltype3Tab7.Text = "Configuration du groupe:"
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype3Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3
        '
        Me.TextBoxPoids3Tab7.Enabled = False
        Me.TextBoxPoids3Tab7.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab7.Name = "TextBoxPoids3Tab7"
        Me.TextBoxPoids3Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab7.TabIndex = 17
        '
        'TextBoxconfig3
        '
        Me.TextBoxconfig3Tab7.Enabled = False
        Me.TextBoxconfig3Tab7.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab7.Name = "TextBoxconfig3Tab7"
        Me.TextBoxconfig3Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab7.TabIndex = 16
        '
        'LabelPoids2
        '
        Me.LabelPoids2Tab7.AutoSize = True
        ' Group 2 uses rows 144, 164 and 182.
        Me.LabelPoids2Tab7.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab7.Name = "LabelPoids2Tab7"
        Me.LabelPoids2Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab7.TabIndex = 15
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids2Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2
        '
        Me.Labeltype2Tab7.AutoSize = True
        Me.Labeltype2Tab7.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab7.Name = "Labeltype2Tab7"
        Me.Labeltype2Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab7.TabIndex = 14
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype2Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2
        '
        Me.TextBoxPoids2Tab7.Enabled = False
        Me.TextBoxPoids2Tab7.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab7.Name = "TextBoxPoids2Tab7"
        Me.TextBoxPoids2Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab7.TabIndex = 13
        '
        'TextBoxconfig2
        '
        Me.TextBoxconfig2Tab7.Enabled = False
        Me.TextBoxconfig2Tab7.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab7.Name = "TextBoxconfig2Tab7"
        Me.TextBoxconfig2Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab7.TabIndex = 12
        '
        'LabelPoids1
        '
        Me.LabelPoids1Tab7.AutoSize = True
        ' Group 1 uses rows 73, 93 and 111. The gaps between consecutive headings are 71, 69, 73
        ' and 74 px (73, 144, 213, 286, 360), so the groups are not evenly spaced.
        Me.LabelPoids1Tab7.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab7.Name = "LabelPoids1Tab7"
        Me.LabelPoids1Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab7.TabIndex = 11
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids1Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1
        '
        Me.Labeltype1Tab7.AutoSize = True
        Me.Labeltype1Tab7.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab7.Name = "Labeltype1Tab7"
        Me.Labeltype1Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab7.TabIndex = 10
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype1Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1
        '
        Me.TextBoxPoids1Tab7.Enabled = False
        ' The group 1 boxes at y = 111 are the first text boxes after the name box at y = 28.
        Me.TextBoxPoids1Tab7.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab7.Name = "TextBoxPoids1Tab7"
        Me.TextBoxPoids1Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab7.TabIndex = 9
        '
        'TextBoxconfig1
        '
        Me.TextBoxconfig1Tab7.Enabled = False
        Me.TextBoxconfig1Tab7.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab7.Name = "TextBoxconfig1Tab7"
        Me.TextBoxconfig1Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab7.TabIndex = 8
        '
        'LabelEssieu5
        '
        Me.LabelEssieu5Tab7.AutoSize = True
        ' Each heading gets its own Font object: 8.25 point Microsoft Sans Serif, underlined. The
        ' size is measured in typographic points because GraphicsUnit.Point is passed.
        Me.LabelEssieu5Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab7.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab7.Name = "LabelEssieu5Tab7"
        Me.LabelEssieu5Tab7.Size = New System.Drawing.Size(92, 13)
        ' Headings take TabIndex 3 to 7, from group 1 to group 5. Labels cannot take focus, so
        ' these values only matter for keyboard mnemonics.
        Me.LabelEssieu5Tab7.TabIndex = 7
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu5Tab7.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab7.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4
        '
        Me.LabelEssieu4Tab7.AutoSize = True
        Me.LabelEssieu4Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab7.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab7.Name = "LabelEssieu4Tab7"
        Me.LabelEssieu4Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab7.TabIndex = 6
        ' As with the group 3 caption, this fixed French text is overwritten by the language test
        ' that follows.
        Me.LabelEssieu4Tab7.Text = "Groupe d'essieux N°4"
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu4Tab7.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab7.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3
        '
        Me.LabelEssieu3Tab7.AutoSize = True
        Me.LabelEssieu3Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab7.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab7.Name = "LabelEssieu3Tab7"
        Me.LabelEssieu3Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab7.TabIndex = 5
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu3Tab7.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab7.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2
        '
        Me.LabelEssieu2Tab7.AutoSize = True
        Me.LabelEssieu2Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab7.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab7.Name = "LabelEssieu2Tab7"
        Me.LabelEssieu2Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab7.TabIndex = 4
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu2Tab7.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab7.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1
        '
        Me.LabelEssieu1Tab7.AutoSize = True
        Me.LabelEssieu1Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab7.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab7.Name = "LabelEssieu1Tab7"
        ' The group 1 heading is given 95 px where the others get 92. With AutoSize on, the
        ' measured text width replaces either value.
        Me.LabelEssieu1Tab7.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab7.TabIndex = 3
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu1Tab7.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab7.Text = "Axle group No. 1"
        End If
        '
        'LabelEcas
        '
        Me.LabelEcasTab7.AutoSize = True
        ' The coefficient caption sits at (310, 204), directly above its box. Its 26 px height is
        ' two 13 px text lines.
        Me.LabelEcasTab7.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab7.Name = "LabelEcasTab7"
        Me.LabelEcasTab7.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab7.TabIndex = 2
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            ' ControlChars.NewLine breaks the caption into two lines. The second line starts with
            ' a space in both languages.
            Me.LabelEcasTab7.Text = "Coefficient d'agressivité" & ControlChars.NewLine & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab7.Text = "Coefficient of aggressiveness" & ControlChars.NewLine & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres both caption lines over each other within the label's bounds.
        Me.LabelEcasTab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNom
        '
        Me.TextBoxNomTab7.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab7.Name = "TextBoxNomTab7"
        Me.TextBoxNomTab7.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab7.TabIndex = 1
        ' Like the other boxes, the vehicle name is display-only, and its Text must be filled by
        ' code.
        Me.TextBoxNomTab7.Enabled = False

        '
        'LabelNom
        '
        Me.LabelNomTab7.AutoSize = True
        ' The caption is placed 3 px lower than the name box's top (31 against 28), at the left
        ' edge of the name row.
        Me.LabelNomTab7.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab7.Name = "LabelNomTab7"
        Me.LabelNomTab7.Size = New System.Drawing.Size(135, 13)
        ' TabIndex 0 makes the name caption first in the page's tab order, followed by the name
        ' box at 1.
        Me.LabelNomTab7.TabIndex = 0
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelNomTab7.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab7.Text = "Descriptive name of the vehicle:"
        End If

        ' Right alignment applies to the ECAS box and to all ten axle-group boxes. The name box
        ' keeps the default left alignment.
        TextBoxEcasTab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        TextBoxPoids5Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxconfig5Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        TextBoxPoids4Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxconfig4Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        TextBoxPoids3Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxconfig3Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        TextBoxPoids2Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxconfig2Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        TextBoxPoids1Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBoxconfig1Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'choix de la langue + position

        TextBoxEcasTab7.Enabled = False
        ' The check box cannot change between the two passes while this method runs synchronously
        ' on the UI thread. Both passes therefore take the same language branch.
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.TextBoxEcasTab7.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab7.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab7.Name = "TextBoxEcasTab7"
        Me.TextBoxEcasTab7.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab7.TabIndex = 28
        '
        'LabelPoids5
        '
        Me.LabelPoids5Tab7.AutoSize = True
        Me.LabelPoids5Tab7.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab7.Name = "LabelPoids5Tab7"
        Me.LabelPoids5Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab7.TabIndex = 27
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids5Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5
        '
        Me.Labeltype5Tab7.AutoSize = True
        Me.Labeltype5Tab7.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab7.Name = "Labeltype5Tab7"
        Me.Labeltype5Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab7.TabIndex = 26
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype5Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5
        '
        Me.TextBoxPoids5Tab7.Enabled = False
        Me.TextBoxPoids5Tab7.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab7.Name = "TextBoxPoids5Tab7"
        Me.TextBoxPoids5Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab7.TabIndex = 25
        '
        'TextBoxconfig5
        '
        Me.TextBoxconfig5Tab7.Enabled = False
        Me.TextBoxconfig5Tab7.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab7.Name = "TextBoxconfig5Tab7"
        Me.TextBoxconfig5Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab7.TabIndex = 24
        '
        'LabelPoids4
        '
        Me.LabelPoids4Tab7.AutoSize = True
        ' The 2 px left shift of group 4 (163, 8, 160, 13) is repeated in this pass.
        Me.LabelPoids4Tab7.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab7.Name = "LabelPoids4Tab7"
        Me.LabelPoids4Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab7.TabIndex = 23
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids4Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4
        '
        Me.Labeltype4Tab7.AutoSize = True
        Me.Labeltype4Tab7.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab7.Name = "Labeltype4Tab7"
        Me.Labeltype4Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab7.TabIndex = 22
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype4Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4
        '
        Me.TextBoxPoids4Tab7.Enabled = False
        Me.TextBoxPoids4Tab7.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab7.Name = "TextBoxPoids4Tab7"
        Me.TextBoxPoids4Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab7.TabIndex = 21
        '
        'TextBoxconfig4
        '
        Me.TextBoxconfig4Tab7.Enabled = False
        Me.TextBoxconfig4Tab7.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab7.Name = "TextBoxconfig4Tab7"
        Me.TextBoxconfig4Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab7.TabIndex = 20
        '
        'LabelPoids3
        '
        Me.LabelPoids3Tab7.AutoSize = True
        Me.LabelPoids3Tab7.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab7.Name = "LabelPoids3Tab7"
        Me.LabelPoids3Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab7.TabIndex = 19
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids3Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3
        '
        Me.Labeltype3Tab7.AutoSize = True
        Me.Labeltype3Tab7.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab7.Name = "Labeltype3Tab7"
        Me.Labeltype3Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab7.TabIndex = 18
        ' Once more the fixed French text is replaced at once by the language test.
        Me.Labeltype3Tab7.Text = "Configuration du groupe:"
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype3Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3
        '
        Me.TextBoxPoids3Tab7.Enabled = False
        Me.TextBoxPoids3Tab7.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab7.Name = "TextBoxPoids3Tab7"
        Me.TextBoxPoids3Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab7.TabIndex = 17
        '
        'TextBoxconfig3
        '
        Me.TextBoxconfig3Tab7.Enabled = False
        Me.TextBoxconfig3Tab7.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab7.Name = "TextBoxconfig3Tab7"
        Me.TextBoxconfig3Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab7.TabIndex = 16
        '
        'LabelPoids2
        '
        Me.LabelPoids2Tab7.AutoSize = True
        Me.LabelPoids2Tab7.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab7.Name = "LabelPoids2Tab7"
        Me.LabelPoids2Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab7.TabIndex = 15
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids2Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2
        '
        Me.Labeltype2Tab7.AutoSize = True
        Me.Labeltype2Tab7.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab7.Name = "Labeltype2Tab7"
        Me.Labeltype2Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab7.TabIndex = 14
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype2Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2
        '
        Me.TextBoxPoids2Tab7.Enabled = False
        Me.TextBoxPoids2Tab7.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab7.Name = "TextBoxPoids2Tab7"
        Me.TextBoxPoids2Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab7.TabIndex = 13
        '
        'TextBoxconfig2
        '
        Me.TextBoxconfig2Tab7.Enabled = False
        Me.TextBoxconfig2Tab7.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab7.Name = "TextBoxconfig2Tab7"
        Me.TextBoxconfig2Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab7.TabIndex = 12
        '
        'LabelPoids1
        '
        Me.LabelPoids1Tab7.AutoSize = True
        Me.LabelPoids1Tab7.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab7.Name = "LabelPoids1Tab7"
        Me.LabelPoids1Tab7.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab7.TabIndex = 11
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelPoids1Tab7.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab7.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1
        '
        Me.Labeltype1Tab7.AutoSize = True
        Me.Labeltype1Tab7.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab7.Name = "Labeltype1Tab7"
        Me.Labeltype1Tab7.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab7.TabIndex = 10
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.Labeltype1Tab7.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab7.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1
        '
        Me.TextBoxPoids1Tab7.Enabled = False
        Me.TextBoxPoids1Tab7.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab7.Name = "TextBoxPoids1Tab7"
        Me.TextBoxPoids1Tab7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab7.TabIndex = 9
        '
        'TextBoxconfig1
        '
        Me.TextBoxconfig1Tab7.Enabled = False
        Me.TextBoxconfig1Tab7.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab7.Name = "TextBoxconfig1Tab7"
        Me.TextBoxconfig1Tab7.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab7.TabIndex = 8
        '
        'LabelEssieu5
        '
        Me.LabelEssieu5Tab7.AutoSize = True
        ' A second Font instance is created for each heading. The one assigned in the first pass
        ' is replaced by this one.
        Me.LabelEssieu5Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab7.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab7.Name = "LabelEssieu5Tab7"
        Me.LabelEssieu5Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab7.TabIndex = 7
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu5Tab7.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab7.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4
        '
        Me.LabelEssieu4Tab7.AutoSize = True
        Me.LabelEssieu4Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab7.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab7.Name = "LabelEssieu4Tab7"
        Me.LabelEssieu4Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab7.TabIndex = 6
        ' The fixed French text is again overwritten by the If below.
        Me.LabelEssieu4Tab7.Text = "Groupe d'essieux N°4"
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu4Tab7.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab7.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3
        '
        Me.LabelEssieu3Tab7.AutoSize = True
        Me.LabelEssieu3Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab7.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab7.Name = "LabelEssieu3Tab7"
        Me.LabelEssieu3Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab7.TabIndex = 5
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu3Tab7.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab7.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2
        '
        Me.LabelEssieu2Tab7.AutoSize = True
        Me.LabelEssieu2Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab7.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab7.Name = "LabelEssieu2Tab7"
        Me.LabelEssieu2Tab7.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab7.TabIndex = 4
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu2Tab7.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab7.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1
        '
        Me.LabelEssieu1Tab7.AutoSize = True
        Me.LabelEssieu1Tab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab7.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab7.Name = "LabelEssieu1Tab7"
        Me.LabelEssieu1Tab7.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab7.TabIndex = 3
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEssieu1Tab7.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab7.Text = "Axle group No. 1"
        End If
        '
        'LabelEcas
        '
        Me.LabelEcasTab7.AutoSize = True
        Me.LabelEcasTab7.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab7.Name = "LabelEcasTab7"
        Me.LabelEcasTab7.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab7.TabIndex = 2
        ' The two-line ECAS caption is rebuilt with the same line break and leading space as in
        ' the first pass.
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelEcasTab7.Text = "Coefficient d'agressivité" & ControlChars.NewLine & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab7.Text = "Coefficient of aggressiveness" & ControlChars.NewLine & " of the vehicle (ESAL):"
        End If
        Me.LabelEcasTab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNom
        '
        Me.TextBoxNomTab7.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab7.Name = "TextBoxNomTab7"
        Me.TextBoxNomTab7.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab7.TabIndex = 1
        ' The name box stays disabled after this pass as well.
        Me.TextBoxNomTab7.Enabled = False
        '
        'LabelNom
        '
        Me.LabelNomTab7.AutoSize = True
        Me.LabelNomTab7.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab7.Name = "LabelNomTab7"
        Me.LabelNomTab7.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab7.TabIndex = 0
        ' The name caption's language is decided by the same check box test as every other
        ' caption.
        If (My.Forms.FHome.ChangeToFrancais.Checked) Then
            Me.LabelNomTab7.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab7.Text = "Descriptive name of the vehicle:"
        End If
        ' Right alignment is applied again to the ECAS box and the ten axle-group boxes. The name
        ' box is left with its default alignment.
        Me.TextBoxEcasTab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids5Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig5Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids4Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig4Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids3Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig3Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids2Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig2Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids1Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' After this last assignment the page is complete, but every box is still empty. Displayed
        ' values appear only once other code writes the Text of these fields.
        Me.TextBoxconfig1Tab7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
