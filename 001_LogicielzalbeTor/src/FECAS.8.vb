' Builds the fifth page of the form's tab control, which shows one vehicle read-only: a
' descriptive name, five axle groups each with a group configuration and a total loading in
' kilograms, and the vehicle's coefficient beside a two-line caption. CreerTab5 attaches TabPage5
' to TabControl1, creates the page's 29 child controls, adds them to the page, then sets each
' control's position, size, tab index and caption. Every caption, and the position of the
' coefficient box, depends on FHome.ChangeToFrancais.Checked as read during the call. All twelve
' text boxes are disabled, so the user cannot type on this page and the boxes show only text that
' code assigns.
Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TabControl1 and TabPage5 are not created here, so both must already hold instances before
    ''' this runs, or the first statement throws NullReferenceException. Each call creates new child
    ''' controls and stores them in the same fields. The language choice is read only while this
    ''' method runs, so toggling FHome.ChangeToFrancais afterwards leaves the page's captions
    ''' unchanged unless the page is built again.
    ''' </summary>
    Private Sub CreerTab5()
        '
        'TabPage5
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        ' The page uses the system Control colour, so its background follows the Windows colour
        ' scheme rather than a fixed colour.
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control

        ' Every control is created before any property is set or any Add call runs, because
        ' setting a property on a field that still holds Nothing would throw
        ' NullReferenceException.
        Me.TextBoxEcasTab5 = New System.Windows.Forms.TextBox()
        ' Groups are created from 5 down to 1. Each group n has four controls: a LabelPoids and a
        ' TextBoxPoids for the total loading, and a Labeltype and a TextBoxconfig for the group
        ' configuration.
        Me.LabelPoids5Tab5 = New System.Windows.Forms.Label()
        Me.Labeltype5Tab5 = New System.Windows.Forms.Label()
        Me.TextBoxPoids5Tab5 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig5Tab5 = New System.Windows.Forms.TextBox()
        Me.LabelPoids4Tab5 = New System.Windows.Forms.Label()
        Me.Labeltype4Tab5 = New System.Windows.Forms.Label()
        Me.TextBoxPoids4Tab5 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig4Tab5 = New System.Windows.Forms.TextBox()
        Me.LabelPoids3Tab5 = New System.Windows.Forms.Label()
        Me.Labeltype3Tab5 = New System.Windows.Forms.Label()
        Me.TextBoxPoids3Tab5 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig3Tab5 = New System.Windows.Forms.TextBox()
        Me.LabelPoids2Tab5 = New System.Windows.Forms.Label()
        Me.Labeltype2Tab5 = New System.Windows.Forms.Label()
        Me.TextBoxPoids2Tab5 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig2Tab5 = New System.Windows.Forms.TextBox()
        Me.LabelPoids1Tab5 = New System.Windows.Forms.Label()
        Me.Labeltype1Tab5 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1Tab5 = New System.Windows.Forms.TextBox()
        Me.TextBoxconfig1Tab5 = New System.Windows.Forms.TextBox()
        ' These five labels are the underlined headings above each axle group's row.
        Me.LabelEssieu5Tab5 = New System.Windows.Forms.Label()
        Me.LabelEssieu4Tab5 = New System.Windows.Forms.Label()
        Me.LabelEssieu3Tab5 = New System.Windows.Forms.Label()
        Me.LabelEssieu2Tab5 = New System.Windows.Forms.Label()
        Me.LabelEssieu1Tab5 = New System.Windows.Forms.Label()
        ' This label and TextBoxEcasTab5 form the coefficient area on the right. The last two
        ' controls hold the vehicle name at the top of the page.
        Me.LabelEcasTab5 = New System.Windows.Forms.Label()
        Me.TextBoxNomTab5 = New System.Windows.Forms.TextBox()
        Me.LabelNomTab5 = New System.Windows.Forms.Label()

        ' Adding the controls makes TabPage5 their parent, so they are shown, hidden and disposed
        ' along with the page. Their Location values below are measured from the page's top-left
        ' corner.
        Me.TabPage5.Controls.Add(Me.TextBoxEcasTab5)
        Me.TabPage5.Controls.Add(Me.LabelPoids5Tab5)
        Me.TabPage5.Controls.Add(Me.Labeltype5Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxPoids5Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxconfig5Tab5)
        Me.TabPage5.Controls.Add(Me.LabelPoids4Tab5)
        Me.TabPage5.Controls.Add(Me.Labeltype4Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxPoids4Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxconfig4Tab5)
        Me.TabPage5.Controls.Add(Me.LabelPoids3Tab5)
        Me.TabPage5.Controls.Add(Me.Labeltype3Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxPoids3Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxconfig3Tab5)
        Me.TabPage5.Controls.Add(Me.LabelPoids2Tab5)
        Me.TabPage5.Controls.Add(Me.Labeltype2Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxPoids2Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxconfig2Tab5)
        Me.TabPage5.Controls.Add(Me.LabelPoids1Tab5)
        Me.TabPage5.Controls.Add(Me.Labeltype1Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxPoids1Tab5)
        Me.TabPage5.Controls.Add(Me.TextBoxconfig1Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEssieu5Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEssieu4Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEssieu3Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEssieu2Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEssieu1Tab5)
        Me.TabPage5.Controls.Add(Me.LabelEcasTab5)
        Me.TabPage5.Controls.Add(Me.TextBoxNomTab5)
        Me.TabPage5.Controls.Add(Me.LabelNomTab5)
        ' The page is 461 by 440. Every child fits inside it: the lowest boxes start at y 399 and
        ' are 20 high, ending at 419, and the widest element, the name box, runs from x 162 to
        ' 434.
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(461, 440)
        Me.TabPage5.TabIndex = 0
        ' The tab caption "5-" is set outside any language test, so it reads the same in French
        ' and English.
        Me.TabPage5.Text = "5-"
        '
        'TextBoxEcasTab5
        '
        Me.TextBoxEcasTab5.Enabled = False
        ' The coefficient caption above this box starts at y 204 and is 26 high, ending at y 230.
        ' In French the box sits at (320, 235), 5 pixels below it; in English it sits at (335,
        ' 238), 8 pixels below and 15 pixels further right.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab5.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab5.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab5.Name = "TextBoxEcasTab5"
        Me.TextBoxEcasTab5.Size = New System.Drawing.Size(88, 20)
        ' 28 is the highest tab index on the page. Because every text box is disabled and labels
        ' never take focus, the Tab key reaches no control on this page whatever these indexes
        ' are.
        Me.TextBoxEcasTab5.TabIndex = 28
        '
        'LabelPoids5Tab5
        '
        Me.LabelPoids5Tab5.AutoSize = True
        ' Each group's row is placed the same way relative to its heading. For group 5, the
        ' heading is at y 360, this label at 381 (21 below), and the two boxes at 399 (18 below
        ' this label).
        Me.LabelPoids5Tab5.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab5.Name = "LabelPoids5Tab5"
        Me.LabelPoids5Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab5.TabIndex = 27
        ' The language test is made separately for each caption. The French and English strings
        ' are written out here and for every other label, so a wording change must be made in each
        ' branch.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids5Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab5
        '
        Me.Labeltype5Tab5.AutoSize = True
        ' x 10 matches the x of the underlined headings, so each group's configuration label lines
        ' up under its heading.
        Me.Labeltype5Tab5.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab5.Name = "Labeltype5Tab5"
        Me.Labeltype5Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab5.TabIndex = 26
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab5
        '
        Me.TextBoxPoids5Tab5.Enabled = False
        ' The loading box spans x 162 to 262, starting 3 pixels left of its label at 165. The same
        ' offset holds in groups 1, 2, 3 and 5.
        Me.TextBoxPoids5Tab5.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab5.Name = "TextBoxPoids5Tab5"
        Me.TextBoxPoids5Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab5.TabIndex = 25
        '
        'TextBoxconfig5Tab5
        '
        Me.TextBoxconfig5Tab5.Enabled = False
        ' The configuration box spans x 15 to 129, leaving a 33-pixel gap before the loading
        ' column at 162.
        Me.TextBoxconfig5Tab5.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab5.Name = "TextBoxconfig5Tab5"
        Me.TextBoxconfig5Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab5.TabIndex = 24
        '
        'LabelPoids4Tab5
        '
        Me.LabelPoids4Tab5.AutoSize = True
        ' Group 4's row sits two pixels further left than the other groups: label at 163 instead
        ' of 165, configuration label at 8 instead of 10, boxes at 160 and 13 instead of 162 and
        ' 15.
        Me.LabelPoids4Tab5.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab5.Name = "LabelPoids4Tab5"
        Me.LabelPoids4Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab5.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab5
        '
        Me.Labeltype4Tab5.AutoSize = True
        ' Group 4's configuration label shares y 306 with its loading label, 20 pixels below its
        ' heading at 286.
        Me.Labeltype4Tab5.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab5.Name = "Labeltype4Tab5"
        Me.Labeltype4Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab5.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab5
        '
        Me.TextBoxPoids4Tab5.Enabled = False
        ' The loading box for group 4 sits 18 pixels below its label at 306, the same vertical gap
        ' used in every group.
        Me.TextBoxPoids4Tab5.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab5.Name = "TextBoxPoids4Tab5"
        Me.TextBoxPoids4Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab5.TabIndex = 21
        '
        'TextBoxconfig4Tab5
        '
        Me.TextBoxconfig4Tab5.Enabled = False
        Me.TextBoxconfig4Tab5.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab5.Name = "TextBoxconfig4Tab5"
        Me.TextBoxconfig4Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab5.TabIndex = 20
        '
        'LabelPoids3Tab5
        '
        Me.LabelPoids3Tab5.AutoSize = True
        ' Group 3's labels sit at y 233, 20 below its heading at 213. Its boxes sit at 251.
        Me.LabelPoids3Tab5.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab5.Name = "LabelPoids3Tab5"
        Me.LabelPoids3Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab5.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab5
        '
        Me.Labeltype3Tab5.AutoSize = True
        Me.Labeltype3Tab5.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab5.Name = "Labeltype3Tab5"
        Me.Labeltype3Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab5.TabIndex = 18
        ' The If just below always assigns Text in one of its two branches, so the caption the
        ' label keeps comes from that branch, not from this assignment.
        Me.Labeltype3Tab5.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab5
        '
        Me.TextBoxPoids3Tab5.Enabled = False
        ' At y 251 this box ends at 271. The coefficient box on the right is at y 235 or 238, so
        ' the two columns overlap vertically but not horizontally: this box ends at x 262 and the
        ' coefficient box starts at x 320 or 335.
        Me.TextBoxPoids3Tab5.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab5.Name = "TextBoxPoids3Tab5"
        Me.TextBoxPoids3Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab5.TabIndex = 17
        '
        'TextBoxconfig3Tab5
        '
        Me.TextBoxconfig3Tab5.Enabled = False
        Me.TextBoxconfig3Tab5.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab5.Name = "TextBoxconfig3Tab5"
        Me.TextBoxconfig3Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab5.TabIndex = 16
        '
        'LabelPoids2Tab5
        '
        Me.LabelPoids2Tab5.AutoSize = True
        ' Group 2's labels are at y 164, 20 below its heading at 144. Its boxes are at 182.
        Me.LabelPoids2Tab5.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab5.Name = "LabelPoids2Tab5"
        Me.LabelPoids2Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab5.TabIndex = 15
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab5
        '
        Me.Labeltype2Tab5.AutoSize = True
        Me.Labeltype2Tab5.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab5.Name = "Labeltype2Tab5"
        Me.Labeltype2Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab5.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab5
        '
        Me.TextBoxPoids2Tab5.Enabled = False
        ' Like every loading box, this one is 100 wide and 20 high, while each configuration box
        ' is 114 wide. A change to one row's widths needs the same change in the other four rows
        ' to keep the columns aligned.
        Me.TextBoxPoids2Tab5.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab5.Name = "TextBoxPoids2Tab5"
        Me.TextBoxPoids2Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab5.TabIndex = 13
        '
        'TextBoxconfig2Tab5
        '
        Me.TextBoxconfig2Tab5.Enabled = False
        Me.TextBoxconfig2Tab5.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab5.Name = "TextBoxconfig2Tab5"
        Me.TextBoxconfig2Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab5.TabIndex = 12
        '
        'LabelPoids1Tab5
        '
        Me.LabelPoids1Tab5.AutoSize = True
        ' Group 1's labels are at y 93, 20 below its heading at 73. Its boxes are at 111, which
        ' leaves 62 pixels between the name row at y 28 and the first box row.
        Me.LabelPoids1Tab5.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab5.Name = "LabelPoids1Tab5"
        Me.LabelPoids1Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab5.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab5
        '
        Me.Labeltype1Tab5.AutoSize = True
        Me.Labeltype1Tab5.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab5.Name = "Labeltype1Tab5"
        Me.Labeltype1Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab5.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab5
        '
        Me.TextBoxPoids1Tab5.Enabled = False
        Me.TextBoxPoids1Tab5.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab5.Name = "TextBoxPoids1Tab5"
        Me.TextBoxPoids1Tab5.Size = New System.Drawing.Size(100, 20)
        ' Within each group, the tab indexes run configuration box, loading box, configuration
        ' label, loading label. Group 1 uses 8 to 11, group 2 uses 12 to 15, and so on up to group
        ' 5 at 24 to 27.
        Me.TextBoxPoids1Tab5.TabIndex = 9
        '
        'TextBoxconfig1Tab5
        '
        Me.TextBoxconfig1Tab5.Enabled = False
        Me.TextBoxconfig1Tab5.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab5.Name = "TextBoxconfig1Tab5"
        Me.TextBoxconfig1Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab5.TabIndex = 8
        '
        'LabelEssieu5Tab5
        '
        Me.LabelEssieu5Tab5.AutoSize = True
        ' Each heading gets its own underlined 8.25-point Microsoft Sans Serif Font. The ! suffix
        ' makes 8.25 a Single literal, GraphicsUnit.Point states the size in points, and the final
        ' argument passes 0 as the GDI character set.
        Me.LabelEssieu5Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The headings sit at y 73, 144, 213, 286 and 360, so the gaps between groups are 71, 69,
        ' 73 and 74 pixels.
        Me.LabelEssieu5Tab5.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab5.Name = "LabelEssieu5Tab5"
        Me.LabelEssieu5Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab5.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            ' The French caption uses "N°" and the English one uses "No.", so the two captions
            ' differ in length and AutoSize gives them different widths.
            Me.LabelEssieu5Tab5.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab5.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab5
        '
        Me.LabelEssieu4Tab5.AutoSize = True
        Me.LabelEssieu4Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab5.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab5.Name = "LabelEssieu4Tab5"
        Me.LabelEssieu4Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab5.TabIndex = 6
        ' As with the group 3 configuration label, the If below always sets Text, so this French
        ' string is never the caption the label keeps.
        Me.LabelEssieu4Tab5.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab5.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab5.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab5
        '
        Me.LabelEssieu3Tab5.AutoSize = True
        Me.LabelEssieu3Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab5.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab5.Name = "LabelEssieu3Tab5"
        Me.LabelEssieu3Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab5.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab5.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab5.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab5
        '
        Me.LabelEssieu2Tab5.AutoSize = True
        Me.LabelEssieu2Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab5.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab5.Name = "LabelEssieu2Tab5"
        Me.LabelEssieu2Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab5.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab5.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab5.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab5
        '
        Me.LabelEssieu1Tab5.AutoSize = True
        Me.LabelEssieu1Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab5.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab5.Name = "LabelEssieu1Tab5"
        ' The first heading starts at 95 wide, while the others start at 92. AutoSize recomputes
        ' all these widths from the text.
        Me.LabelEssieu1Tab5.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab5.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab5.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab5.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab5
        '
        Me.LabelEcasTab5.AutoSize = True
        ' The coefficient caption sits in the right-hand column. Its top at y 204 puts its middle
        ' near y 217, about halfway down the 440-pixel page.
        Me.LabelEcasTab5.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab5.Name = "LabelEcasTab5"
        Me.LabelEcasTab5.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab5.TabIndex = 2
        If FHome.ChangeToFrancais.Checked Then
            ' ChrW(13) followed by ChrW(10) is a carriage return and line feed, which splits the
            ' caption into two lines. The starting height of 26 is two 13-pixel lines. The second
            ' line begins with a space in both languages.
            Me.LabelEcasTab5.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab5.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' MiddleCenter centres each line inside the label, so the shorter of the two lines is
        ' centred under the longer one instead of starting at the left edge.
        Me.LabelEcasTab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab5
        '
        Me.TextBoxNomTab5.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab5.Name = "TextBoxNomTab5"
        Me.TextBoxNomTab5.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab5.TabIndex = 1
        ' Disabling this box makes the name display-only, like every other box on the page.
        Me.TextBoxNomTab5.Enabled = False
        '
        'LabelNomTab5
        '
        Me.LabelNomTab5.AutoSize = True
        ' The label is 13 high at y 31, so its middle is 37.5. The box is 20 high at y 28, so its
        ' middle is 38. The label text is therefore centred on the box.
        Me.LabelNomTab5.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab5.Name = "LabelNomTab5"
        Me.LabelNomTab5.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab5.TabIndex = 0
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab5.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab5.Text = "Descriptive name of the vehicle:"
        End If

        '
        'TextBoxX
        '
        Me.TextBoxEcasTab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids5Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig5Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids4Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig4Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids3Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig3Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids2Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig2Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids1Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig1Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxEcasTab5
        '
        Me.TextBoxEcasTab5.Enabled = False
        ' The language flag is read again here, so the position chosen now is the one the
        ' coefficient box keeps.
        If FHome.ChangeToFrancais.Checked Then
            Me.TextBoxEcasTab5.Location = New System.Drawing.Point(320, 235)
        Else
            Me.TextBoxEcasTab5.Location = New System.Drawing.Point(335, 238)
        End If
        Me.TextBoxEcasTab5.Name = "TextBoxEcasTab5"
        Me.TextBoxEcasTab5.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxEcasTab5.TabIndex = 28
        '
        'LabelPoids5Tab5
        '
        Me.LabelPoids5Tab5.AutoSize = True
        Me.LabelPoids5Tab5.Location = New System.Drawing.Point(165, 381)
        Me.LabelPoids5Tab5.Name = "LabelPoids5Tab5"
        Me.LabelPoids5Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids5Tab5.TabIndex = 27
        ' If the language flag changed between the earlier read and this one, the caption set here
        ' would replace the earlier one.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids5Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids5Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype5Tab5
        '
        Me.Labeltype5Tab5.AutoSize = True
        Me.Labeltype5Tab5.Location = New System.Drawing.Point(10, 381)
        Me.Labeltype5Tab5.Name = "Labeltype5Tab5"
        Me.Labeltype5Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype5Tab5.TabIndex = 26
        ' This assignment also replaces the earlier caption with the same text for the current
        ' language.
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype5Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype5Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids5Tab5
        '
        Me.TextBoxPoids5Tab5.Enabled = False
        Me.TextBoxPoids5Tab5.Location = New System.Drawing.Point(162, 399)
        Me.TextBoxPoids5Tab5.Name = "TextBoxPoids5Tab5"
        Me.TextBoxPoids5Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids5Tab5.TabIndex = 25
        '
        'TextBoxconfig5Tab5
        '
        Me.TextBoxconfig5Tab5.Enabled = False
        Me.TextBoxconfig5Tab5.Location = New System.Drawing.Point(15, 399)
        Me.TextBoxconfig5Tab5.Name = "TextBoxconfig5Tab5"
        Me.TextBoxconfig5Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig5Tab5.TabIndex = 24
        '
        'LabelPoids4Tab5
        '
        Me.LabelPoids4Tab5.AutoSize = True
        ' Group 4 again gets the two-pixel-left x positions, so its row keeps that offset in the
        ' final layout.
        Me.LabelPoids4Tab5.Location = New System.Drawing.Point(163, 306)
        Me.LabelPoids4Tab5.Name = "LabelPoids4Tab5"
        Me.LabelPoids4Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids4Tab5.TabIndex = 23
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids4Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids4Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype4Tab5
        '
        Me.Labeltype4Tab5.AutoSize = True
        Me.Labeltype4Tab5.Location = New System.Drawing.Point(8, 306)
        Me.Labeltype4Tab5.Name = "Labeltype4Tab5"
        Me.Labeltype4Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype4Tab5.TabIndex = 22
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype4Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype4Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids4Tab5
        '
        Me.TextBoxPoids4Tab5.Enabled = False
        ' These assignments give group 4's loading box the same location and size as before, so
        ' its bounds are unchanged.
        Me.TextBoxPoids4Tab5.Location = New System.Drawing.Point(160, 324)
        Me.TextBoxPoids4Tab5.Name = "TextBoxPoids4Tab5"
        Me.TextBoxPoids4Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids4Tab5.TabIndex = 21
        '
        'TextBoxconfig4Tab5
        '
        Me.TextBoxconfig4Tab5.Enabled = False
        Me.TextBoxconfig4Tab5.Location = New System.Drawing.Point(13, 324)
        Me.TextBoxconfig4Tab5.Name = "TextBoxconfig4Tab5"
        Me.TextBoxconfig4Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig4Tab5.TabIndex = 20
        '
        'LabelPoids3Tab5
        '
        Me.LabelPoids3Tab5.AutoSize = True
        Me.LabelPoids3Tab5.Location = New System.Drawing.Point(165, 233)
        Me.LabelPoids3Tab5.Name = "LabelPoids3Tab5"
        Me.LabelPoids3Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids3Tab5.TabIndex = 19
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids3Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids3Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype3Tab5
        '
        Me.Labeltype3Tab5.AutoSize = True
        Me.Labeltype3Tab5.Location = New System.Drawing.Point(10, 233)
        Me.Labeltype3Tab5.Name = "Labeltype3Tab5"
        Me.Labeltype3Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype3Tab5.TabIndex = 18
        ' The branch below replaces this caption, just as in the first block.
        Me.Labeltype3Tab5.Text = "Configuration du groupe:"
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype3Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype3Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids3Tab5
        '
        Me.TextBoxPoids3Tab5.Enabled = False
        ' Group 3's loading box is set again to (162, 251), 100 by 20, which leaves its bounds as
        ' they were.
        Me.TextBoxPoids3Tab5.Location = New System.Drawing.Point(162, 251)
        Me.TextBoxPoids3Tab5.Name = "TextBoxPoids3Tab5"
        Me.TextBoxPoids3Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids3Tab5.TabIndex = 17
        '
        'TextBoxconfig3Tab5
        '
        Me.TextBoxconfig3Tab5.Enabled = False
        Me.TextBoxconfig3Tab5.Location = New System.Drawing.Point(15, 251)
        Me.TextBoxconfig3Tab5.Name = "TextBoxconfig3Tab5"
        Me.TextBoxconfig3Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig3Tab5.TabIndex = 16
        '
        'LabelPoids2Tab5
        '
        Me.LabelPoids2Tab5.AutoSize = True
        Me.LabelPoids2Tab5.Location = New System.Drawing.Point(165, 164)
        Me.LabelPoids2Tab5.Name = "LabelPoids2Tab5"
        Me.LabelPoids2Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids2Tab5.TabIndex = 15
        ' For group 2, as for the other groups, these assignments end with the same result as
        ' before.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids2Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids2Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype2Tab5
        '
        Me.Labeltype2Tab5.AutoSize = True
        Me.Labeltype2Tab5.Location = New System.Drawing.Point(10, 164)
        Me.Labeltype2Tab5.Name = "Labeltype2Tab5"
        Me.Labeltype2Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype2Tab5.TabIndex = 14
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype2Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype2Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids2Tab5
        '
        Me.TextBoxPoids2Tab5.Enabled = False
        Me.TextBoxPoids2Tab5.Location = New System.Drawing.Point(162, 182)
        Me.TextBoxPoids2Tab5.Name = "TextBoxPoids2Tab5"
        Me.TextBoxPoids2Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids2Tab5.TabIndex = 13
        '
        'TextBoxconfig2Tab5
        '
        Me.TextBoxconfig2Tab5.Enabled = False
        Me.TextBoxconfig2Tab5.Location = New System.Drawing.Point(15, 182)
        Me.TextBoxconfig2Tab5.Name = "TextBoxconfig2Tab5"
        Me.TextBoxconfig2Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig2Tab5.TabIndex = 12
        '
        'LabelPoids1Tab5
        '
        Me.LabelPoids1Tab5.AutoSize = True
        ' Group 1's row is positioned again at y 93 for its labels and y 111 for its boxes.
        Me.LabelPoids1Tab5.Location = New System.Drawing.Point(165, 93)
        Me.LabelPoids1Tab5.Name = "LabelPoids1Tab5"
        Me.LabelPoids1Tab5.Size = New System.Drawing.Size(79, 13)
        Me.LabelPoids1Tab5.TabIndex = 11
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelPoids1Tab5.Text = "Chargement total (kg) :"
        Else
            Me.LabelPoids1Tab5.Text = "Total loading (kg) :"
        End If
        '
        'Labeltype1Tab5
        '
        Me.Labeltype1Tab5.AutoSize = True
        Me.Labeltype1Tab5.Location = New System.Drawing.Point(10, 93)
        Me.Labeltype1Tab5.Name = "Labeltype1Tab5"
        Me.Labeltype1Tab5.Size = New System.Drawing.Size(124, 13)
        Me.Labeltype1Tab5.TabIndex = 10
        If FHome.ChangeToFrancais.Checked Then
            Me.Labeltype1Tab5.Text = "Configuration du groupe:"
        Else
            Me.Labeltype1Tab5.Text = "Group configuration:"
        End If
        '
        'TextBoxPoids1Tab5
        '
        Me.TextBoxPoids1Tab5.Enabled = False
        ' Its tab index of 9 is set again, which leaves group 1's tab order unchanged.
        Me.TextBoxPoids1Tab5.Location = New System.Drawing.Point(162, 111)
        Me.TextBoxPoids1Tab5.Name = "TextBoxPoids1Tab5"
        Me.TextBoxPoids1Tab5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPoids1Tab5.TabIndex = 9
        '
        'TextBoxconfig1Tab5
        '
        Me.TextBoxconfig1Tab5.Enabled = False
        Me.TextBoxconfig1Tab5.Location = New System.Drawing.Point(15, 111)
        Me.TextBoxconfig1Tab5.Name = "TextBoxconfig1Tab5"
        Me.TextBoxconfig1Tab5.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxconfig1Tab5.TabIndex = 8
        '
        'LabelEssieu5Tab5
        '
        Me.LabelEssieu5Tab5.AutoSize = True
        ' A new Font object is created and assigned, replacing the one assigned earlier to this
        ' heading. The same happens for each of the five headings below.
        Me.LabelEssieu5Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu5Tab5.Location = New System.Drawing.Point(10, 360)
        Me.LabelEssieu5Tab5.Name = "LabelEssieu5Tab5"
        Me.LabelEssieu5Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu5Tab5.TabIndex = 7
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu5Tab5.Text = "Groupe d'essieux N°5"
        Else
            Me.LabelEssieu5Tab5.Text = "Axle group No. 5"
        End If
        '
        'LabelEssieu4Tab5
        '
        Me.LabelEssieu4Tab5.AutoSize = True
        Me.LabelEssieu4Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu4Tab5.Location = New System.Drawing.Point(10, 286)
        Me.LabelEssieu4Tab5.Name = "LabelEssieu4Tab5"
        Me.LabelEssieu4Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu4Tab5.TabIndex = 6
        ' The If below replaces this caption for both languages, exactly as in the first block.
        Me.LabelEssieu4Tab5.Text = "Groupe d'essieux N°4"
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu4Tab5.Text = "Groupe d'essieux N°4"
        Else
            Me.LabelEssieu4Tab5.Text = "Axle group No. 4"
        End If
        '
        'LabelEssieu3Tab5
        '
        Me.LabelEssieu3Tab5.AutoSize = True
        Me.LabelEssieu3Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu3Tab5.Location = New System.Drawing.Point(10, 213)
        Me.LabelEssieu3Tab5.Name = "LabelEssieu3Tab5"
        Me.LabelEssieu3Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu3Tab5.TabIndex = 5
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu3Tab5.Text = "Groupe d'essieux N°3"
        Else
            Me.LabelEssieu3Tab5.Text = "Axle group No. 3"
        End If
        '
        'LabelEssieu2Tab5
        '
        Me.LabelEssieu2Tab5.AutoSize = True
        Me.LabelEssieu2Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu2Tab5.Location = New System.Drawing.Point(10, 144)
        Me.LabelEssieu2Tab5.Name = "LabelEssieu2Tab5"
        Me.LabelEssieu2Tab5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEssieu2Tab5.TabIndex = 4
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu2Tab5.Text = "Groupe d'essieux N°2"
        Else
            Me.LabelEssieu2Tab5.Text = "Axle group No. 2"
        End If
        '
        'LabelEssieu1Tab5
        '
        Me.LabelEssieu1Tab5.AutoSize = True
        ' This repeats the heading font for group 1, so all five headings end up with an
        ' underlined Font again.
        Me.LabelEssieu1Tab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEssieu1Tab5.Location = New System.Drawing.Point(10, 73)
        Me.LabelEssieu1Tab5.Name = "LabelEssieu1Tab5"
        Me.LabelEssieu1Tab5.Size = New System.Drawing.Size(95, 13)
        Me.LabelEssieu1Tab5.TabIndex = 3
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEssieu1Tab5.Text = "Groupe d'essieux N°1"
        Else
            Me.LabelEssieu1Tab5.Text = "Axle group No. 1"
        End If
        '
        'LabelEcasTab5
        '
        Me.LabelEcasTab5.AutoSize = True
        ' The coefficient caption is placed again at (310, 204), which keeps the 5- or 8-pixel gap
        ' to the coefficient box set earlier in this block.
        Me.LabelEcasTab5.Location = New System.Drawing.Point(310, 204)
        Me.LabelEcasTab5.Name = "LabelEcasTab5"
        Me.LabelEcasTab5.Size = New System.Drawing.Size(118, 26)
        Me.LabelEcasTab5.TabIndex = 2
        ' The two-line caption is rebuilt with the same CR LF break, so its starting height of 26
        ' still matches two lines.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelEcasTab5.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Else
            Me.LabelEcasTab5.Text = "Coefficient of aggressiveness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of the vehicle (ESAL):"
        End If
        ' Centring is applied again after the text is set, which keeps the two caption lines
        ' centred on each other.
        Me.LabelEcasTab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxNomTab5
        '
        Me.TextBoxNomTab5.Location = New System.Drawing.Point(162, 28)
        Me.TextBoxNomTab5.Name = "TextBoxNomTab5"
        Me.TextBoxNomTab5.Size = New System.Drawing.Size(272, 20)
        Me.TextBoxNomTab5.TabIndex = 1
        ' The name box stays disabled, so the page's inputs remain display-only.
        Me.TextBoxNomTab5.Enabled = False
        '
        'LabelNomTab5
        '
        Me.LabelNomTab5.AutoSize = True
        Me.LabelNomTab5.Location = New System.Drawing.Point(21, 31)
        Me.LabelNomTab5.Name = "LabelNomTab5"
        Me.LabelNomTab5.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomTab5.TabIndex = 0
        ' The vehicle-name caption is chosen by language again, and this is the text the label
        ' keeps.
        If FHome.ChangeToFrancais.Checked Then
            Me.LabelNomTab5.Text = "Nom descriptif du véhicule:"
        Else
            Me.LabelNomTab5.Text = "Descriptive name of the vehicle:"
        End If

        '
        'TextBoxX
        '
        Me.TextBoxEcasTab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids5Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig5Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids4Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig4Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids3Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig3Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids2Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxconfig2Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxPoids1Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' This is the method's last assignment. When the method returns, every control on the page
        ' has the layout and captions for the language that was selected while it ran.
        Me.TextBoxconfig1Tab5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
