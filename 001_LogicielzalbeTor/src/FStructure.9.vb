' Lays out the granular-material page of one layer tab from controls the caller has already
' created. Three group boxes go onto the tab and every other control goes into one of them, with
' fixed pixel positions, sizes, tab indices and French or English captions. Each control's Name
' receives the tab's Name as a suffix, so the same layout can sit on several layer tabs. Captions
' are picked once, from the language items checked on FHome. The boxes are hidden while they are
' filled and shown last; inside them almost every input starts hidden, leaving only the level
' checkboxes, the class combo box and its caption visible.
Partial Class FStructure
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every control of the page arrives as an argument and none is created here; only Font, Point,
    ''' Size and Decimal values are made. The caller therefore owns construction and keeps the
    ''' references it needs to read values back. Each argument is changed in place through its
    ''' reference. A Nothing argument stops the method with an exception at the first member access
    ''' on it, and the controls configured before that point stay parented and set up.
    ''' </summary>
    Private Sub CreerTabGranulaire(ByVal Tab As TabPage, ByVal GroupBoxPropriétéGranulaireTab As GroupBox, ByVal GroupBoxProprieteMecaniqueGranulaireTab As GroupBox, ByVal GroupBoxCommentaireTab As GroupBox, ByVal ComboBoxGranulaireTab As ComboBox, ByVal LabelTypeGranulaireTab As Label, ByVal LabelNiveau2GranulaireDonneeTab As Label, ByVal LabelNiveau1GranulaireK33DonneeTab As Label, ByVal LabelNiveau1GranulaireK3DonneeTab As Label, ByVal LabelNiveau1GranulaireK22DonneeTab As Label, ByVal LabelNiveau1GranulaireK2DonneeTab As Label, ByVal LabelNiveau1GranulaireK11DonneeTab As Label, ByVal LabelNiveau1GranulaireK1DonneeTab As Label, ByVal LabelNiveau1GranulaireK33LabTab As Label, ByVal LabelNiveau1GranulaireK3LabTab As Label, ByVal LabelNiveau1GranulaireK22LabTab As Label, ByVal LabelNiveau1GranulaireK2LabTab As Label, ByVal LabelNiveau3GranulaireModuleTab As Label, ByVal LabelNiveau2GranulaireCBRTab As Label, ByVal LabelNiveau2GranulaireWTab As Label, ByVal LabelNiveau2GranulaireDensite4Tab As Label, ByVal LabelNiveau2GranulaireDensite1Tab As Label, ByVal LabelNiveau2GranulaireWoptTab As Label, ByVal LabelNiveau2GranulaireSatTab As Label, ByVal LabelNiveau2GranulaireDensite7Tab As Label, ByVal LabelNiveau2GranulaireFineTab As Label, ByVal LabelNiveau2GranulaireCuTab As Label, ByVal LabelNiveau1GranulaireK11LabTab As Label, ByVal LabelNiveau1GranulaireK1LabTab As Label, ByVal ComboBoxNiveau2GranulaireDonneeTab As ComboBox, ByVal ComboBoxNiveau1GranulaireTab As ComboBox, ByVal TextBoxNiveau2GranulaireCBRTab As TextBox, ByVal TextBoxNiveau2GranulaireDensiteSecheTab As TextBox, ByVal TextBoxNiveau2GranulaireDensiteTab As TextBox, ByVal TextBoxNiveau2GranulaireCuTab As TextBox, ByVal TextBoxNiveau2GranulaireFineTab As TextBox, ByVal TextBoxNiveau2GranulaireDensiteGrainTab As TextBox, ByVal TextBoxNiveau2GranulaireWTab As TextBox, ByVal TextBoxNiveau2GranulaireWoptTab As TextBox, ByVal TextBoxNiveau2GranulaireSatTab As TextBox, ByVal TextBoxNiveau1GranulaireK3DonneeTab As TextBox, ByVal TextBoxNiveau1GranulaireK2DonneeTab As TextBox, ByVal TextBoxNiveau1GranulaireK1DonneeTab As TextBox, ByVal TextBoxNiveau1GranulaireK3LabTab As TextBox, ByVal TextBoxNiveau1GranulaireK2LabTab As TextBox, ByVal TextBoxNiveau1GranulaireK1LabTab As TextBox, ByVal NumericUpDownNiveau3GranulaireTab As NumericUpDown, ByVal CheckBoxNiveau1GranulaireTab As CheckBox, ByVal CheckBoxNiveau2GranulaireTab As CheckBox, ByVal CheckBoxNiveau3GranulaireTab As CheckBox, ByVal RadioButtonNiveau2CBRGranulaireTab As RadioButton, ByVal RadioButtonNiveau2ElmemexGranulaireTab As RadioButton, ByVal RadioButtonNiveau1DonneeGranulaireTab As RadioButton, ByVal RadioButtonNiveau1LabGranulaireTab As RadioButton, ByVal LabelInfoMateriauFixeTab As Label, ByVal LabelInfoMateriauTab As Label, ByVal LabelWarningNumericTab As Label, ByVal TextBoxNiveau2GranulaireAbsTab As TextBox, ByVal LabelNiveau2GranulaireAbsTab As Label)
        '
        'Proprieté information de la structure
        '
        Tab.Controls.Add(GroupBoxCommentaireTab)
        Tab.Controls.Add(GroupBoxProprieteMecaniqueGranulaireTab)
        Tab.Controls.Add(GroupBoxPropriétéGranulaireTab)
        '
        'Récupération du nom a donné au groupbox: par exemple "1" pour la couche1 ou "Fondation" pour la couche fondation
        '
        Dim IndiceCoucheTab As String = Tab.Name
        '
        ' GroupBox Commentaire
        '
        GroupBoxCommentaireTab.Visible = False
        '
        'GroupBoxProprieteMecaniqueGranulaire
        '
        GroupBoxProprieteMecaniqueGranulaireTab.Visible = False
        '
        ' GroupBoxPropriétéGranulaire
        '
        GroupBoxPropriétéGranulaireTab.Visible = False
        ' The class box holds just the classification combo box and its caption. Neither of them
        ' is set hidden below, so they are what the user sees in this box once it is shown.
        GroupBoxPropriétéGranulaireTab.Controls.Add(ComboBoxGranulaireTab)
        GroupBoxPropriétéGranulaireTab.Controls.Add(LabelTypeGranulaireTab)
        ' All three boxes are 650 pixels wide. The class and mechanical boxes both start at x 12
        ' and end at 662, while the comment box starts at x 14 and ends at 664.
        GroupBoxPropriétéGranulaireTab.Location = New System.Drawing.Point(12, 23)
        GroupBoxPropriétéGranulaireTab.Name = "GroupBoxPropriétéGranulaire" + IndiceCoucheTab
        GroupBoxPropriétéGranulaireTab.Size = New System.Drawing.Size(650, 67)
        GroupBoxPropriétéGranulaireTab.TabIndex = 0
        GroupBoxPropriétéGranulaireTab.TabStop = False
        ' Every caption in this method follows the same pattern. The French text is used when
        ' FHome's French item is checked; otherwise the English text is used when the English item
        ' is checked. French wins if both are checked, and if neither is, the property keeps
        ' whatever value it already had. Reading My.Forms.FHome creates the default FHome instance
        ' if none exists yet. The choice is made once per call, so a later language change does
        ' not retitle these controls through this method.
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            GroupBoxPropriétéGranulaireTab.Text = "Classe du matériau granulaire"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            GroupBoxPropriétéGranulaireTab.Text = "Granular material type"
        End If
        '
        ' ComboBoxGranulaire
        '
        ComboBoxGranulaireTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' DropDownList limits the user to the list's items and blocks typed text. No items are
        ' added in this method, so the list is empty when it returns.
        ComboBoxGranulaireTab.FormattingEnabled = True
        ComboBoxGranulaireTab.Location = New System.Drawing.Point(230, 28)
        ComboBoxGranulaireTab.Name = "ComboBoxGranulaire" + IndiceCoucheTab
        ComboBoxGranulaireTab.Size = New System.Drawing.Size(250, 21)
        ComboBoxGranulaireTab.TabIndex = 3
        '
        ' LabelTypeGranulaire
        '
        LabelTypeGranulaireTab.AutoSize = True
        ' The caption and the combo box are centred on each other vertically. The 13-pixel label
        ' at y 32 has its middle at 38.5, and the 21-pixel combo box at y 28 also has its middle
        ' at 28 + 10.5 = 38.5.
        LabelTypeGranulaireTab.Location = New System.Drawing.Point(45, 32)
        LabelTypeGranulaireTab.Name = "LabelTypeGranulaire" + IndiceCoucheTab
        LabelTypeGranulaireTab.Size = New System.Drawing.Size(178, 13)
        LabelTypeGranulaireTab.TabIndex = 2
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelTypeGranulaireTab.Text = "Classification du matériau granulaire:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelTypeGranulaireTab.Text = "Classification of granular material:"
        End If
        '
        ' GroupBoxProprieteMecaniqueGranulaire
        '
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDonneeTab)
        ' Everything the user edits for the three estimation levels lives in this one box. The
        ' order of these Add calls sets the z-order, with earlier additions lying in front. That
        ' matters where the small digit labels overlap the "Parameter k" captions: each digit
        ' label is added before its caption, so the digit is drawn on top of it.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(ComboBoxNiveau2GranulaireDonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK33DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK3DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK22DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK2DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK11DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK1DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK33LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK3LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK22LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK2LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(NumericUpDownNiveau3GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau3GranulaireModuleTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireCBRTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireCBRTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteSecheTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireCuTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireFineTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireDensiteGrainTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireWTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireWoptTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireSatTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireWTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite4Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite1Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireWoptTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireSatTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireDensite7Tab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireFineTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireCuTab)
        ' Every RadioButton placed in this one group box belongs to a single exclusive set in
        ' Windows Forms. Checking the CBR button clears both the Elmemex button and the level 1
        ' database button, and the reverse. Moving one of them into another container would make
        ' it independent of the others.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau2CBRGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau2ElmemexGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK3DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK2DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK1DonneeTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(ComboBoxNiveau1GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau1DonneeGranulaireTab)
        ' The laboratory button is added to the same box as the other three radio buttons, so it
        ' joins the same exclusive set. Checking it clears the database, model and CBR buttons,
        ' and checking any of those clears it. Only one of the four choices can be selected at a
        ' time, across levels 1 and 2.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(RadioButtonNiveau1LabGranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK3LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK2LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau1GranulaireK1LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK11LabTab)
        ' The level selectors are checkboxes, not radio buttons, so the box does not stop several
        ' levels from being checked at once. Nothing in this method links their checked states.
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau3GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau2GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(CheckBoxNiveau1GranulaireTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau1GranulaireK1LabTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(TextBoxNiveau2GranulaireAbsTab)
        GroupBoxProprieteMecaniqueGranulaireTab.Controls.Add(LabelNiveau2GranulaireAbsTab)
        ' The box bottom is 107 + 499 = 606. That leaves room for the lowest child, the numeric
        ' input at y 464 with 20 pixels of height, which ends at 484. It also keeps a 6-pixel gap
        ' above the comment box at 612.
        GroupBoxProprieteMecaniqueGranulaireTab.Location = New System.Drawing.Point(12, 107)
        GroupBoxProprieteMecaniqueGranulaireTab.Name = "GroupBoxProprieteMecaniqueGranulaire" + IndiceCoucheTab
        GroupBoxProprieteMecaniqueGranulaireTab.Size = New System.Drawing.Size(650, 499)
        GroupBoxProprieteMecaniqueGranulaireTab.TabIndex = 1
        GroupBoxProprieteMecaniqueGranulaireTab.TabStop = False
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            GroupBoxProprieteMecaniqueGranulaireTab.Text = "Propriété mécanique du matériau"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            GroupBoxProprieteMecaniqueGranulaireTab.Text = "Mechanical property of the material"
        End If
        '
        ' LabelNiveau2GranulaireDonnee
        '
        LabelNiveau2GranulaireDonneeTab.AutoSize = True
        LabelNiveau2GranulaireDonneeTab.BackColor = System.Drawing.Color.Transparent
        ' Each label gets its own new Font object. The 8.25-point size is used for ordinary
        ' captions, and the 7.5-point size for the single-digit labels that follow the "Parameter
        ' k" captions.
        LabelNiveau2GranulaireDonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption at (4, 240) and the combo box at (320, 236) share a middle line: 240 + 13 /
        ' 2 = 246.5 and 236 + 21 / 2 = 246.5. With its set width of 312, the caption ends at 316,
        ' four pixels before the combo box.
        LabelNiveau2GranulaireDonneeTab.Location = New System.Drawing.Point(4, 240)
        LabelNiveau2GranulaireDonneeTab.Name = "LabelNiveau2GranulaireDonnee" + IndiceCoucheTab
        LabelNiveau2GranulaireDonneeTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau2GranulaireDonneeTab.TabIndex = 187
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireDonneeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireDonneeTab.Text = "Enter new measurements or selection from the database:"
        End If
        ' This caption and its combo box start hidden. The closing statements of the method reveal
        ' only the group boxes, not these controls.
        LabelNiveau2GranulaireDonneeTab.Visible = False
        '
        ' ComboBoxNiveau2GranulaireDonnee
        '
        ComboBoxNiveau2GranulaireDonneeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau2GranulaireDonneeTab.FormattingEnabled = True
        ComboBoxNiveau2GranulaireDonneeTab.Location = New System.Drawing.Point(320, 236)
        ComboBoxNiveau2GranulaireDonneeTab.Name = "ComboBoxNiveau2GranulaireDonnee" + IndiceCoucheTab
        ComboBoxNiveau2GranulaireDonneeTab.Size = New System.Drawing.Size(200, 21)
        ComboBoxNiveau2GranulaireDonneeTab.TabIndex = 186
        ComboBoxNiveau2GranulaireDonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK33Donnee
        '
        LabelNiveau1GranulaireK33DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK33DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK33DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK33DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The digit labels read as subscripts of the "Parameter k" caption before them. Here the
        ' caption sits at x 380 with width 64 and ends at 444, while this digit starts at 441,
        ' overlapping by 3 pixels. The digit also sits 5 pixels lower (175 against 170) and uses a
        ' smaller font with zero margin. Digits 1 and 2 use the same offsets: captions at 40 and
        ' 208, digits at 101 and 269.
        LabelNiveau1GranulaireK33DonneeTab.Location = New System.Drawing.Point(441, 175)
        LabelNiveau1GranulaireK33DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK33DonneeTab.Name = "LabelNiveau1GranulaireK33Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK33DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK33DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK33DonneeTab.TabIndex = 184
        ' The digit text is fixed and does not depend on the language, unlike the caption beside
        ' it.
        LabelNiveau1GranulaireK33DonneeTab.Text = "3"
        LabelNiveau1GranulaireK33DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK33DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK3Donnee
        '
        LabelNiveau1GranulaireK3DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK3DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK3DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The database row of k parameters repeats the laboratory row's x positions: 40, 208 and
        ' 380 for captions, and 119, 290 and 461 for text boxes. It sits 110 pixels lower, at y
        ' 170 instead of 60.
        LabelNiveau1GranulaireK3DonneeTab.Location = New System.Drawing.Point(380, 170)
        LabelNiveau1GranulaireK3DonneeTab.Name = "LabelNiveau1GranulaireK3Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK3DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK3DonneeTab.TabIndex = 185
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK3DonneeTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK3DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK3DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK22Donnee
        '
        LabelNiveau1GranulaireK22DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK22DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK22DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK22DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK22DonneeTab.Location = New System.Drawing.Point(269, 175)
        LabelNiveau1GranulaireK22DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK22DonneeTab.Name = "LabelNiveau1GranulaireK22Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK22DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK22DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK22DonneeTab.TabIndex = 182
        LabelNiveau1GranulaireK22DonneeTab.Text = "2"
        LabelNiveau1GranulaireK22DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK22DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK2Donnee
        '
        LabelNiveau1GranulaireK2DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK2DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK2DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK2DonneeTab.Location = New System.Drawing.Point(208, 170)
        LabelNiveau1GranulaireK2DonneeTab.Name = "LabelNiveau1GranulaireK2Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK2DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK2DonneeTab.TabIndex = 183
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK2DonneeTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK2DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK2DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK11Donnee
        '
        LabelNiveau1GranulaireK11DonneeTab.AllowDrop = True
        LabelNiveau1GranulaireK11DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK11DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK11DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK11DonneeTab.Location = New System.Drawing.Point(101, 175)
        LabelNiveau1GranulaireK11DonneeTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK11DonneeTab.Name = "LabelNiveau1GranulaireK11Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK11DonneeTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK11DonneeTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK11DonneeTab.TabIndex = 177
        LabelNiveau1GranulaireK11DonneeTab.Text = "1"
        LabelNiveau1GranulaireK11DonneeTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK11DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK1Donnee
        '
        LabelNiveau1GranulaireK1DonneeTab.AutoSize = True
        LabelNiveau1GranulaireK1DonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK1DonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK1DonneeTab.Location = New System.Drawing.Point(40, 170)
        LabelNiveau1GranulaireK1DonneeTab.Name = "LabelNiveau1GranulaireK1Donnee" + IndiceCoucheTab
        LabelNiveau1GranulaireK1DonneeTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK1DonneeTab.TabIndex = 178
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK1DonneeTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK1DonneeTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK1DonneeTab.Visible = False
        '
        ' LabelNiveau1GranulaireK33Lab
        '
        LabelNiveau1GranulaireK33LabTab.AllowDrop = True
        LabelNiveau1GranulaireK33LabTab.AutoSize = True
        LabelNiveau1GranulaireK33LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK33LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The laboratory row uses the same offsets as the database row, with digits at y 65
        ' against captions at y 60. The two rows differ only in height and in whether their text
        ' boxes accept typing.
        LabelNiveau1GranulaireK33LabTab.Location = New System.Drawing.Point(441, 65)
        LabelNiveau1GranulaireK33LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK33LabTab.Name = "LabelNiveau1GranulaireK33Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK33LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK33LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK33LabTab.TabIndex = 173
        LabelNiveau1GranulaireK33LabTab.Text = "3"
        LabelNiveau1GranulaireK33LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK33LabTab.Visible = False
        '
        ' LabelNiveau1GranulaireK3Lab
        '
        LabelNiveau1GranulaireK3LabTab.AutoSize = True
        LabelNiveau1GranulaireK3LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK3LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK3LabTab.Location = New System.Drawing.Point(380, 60)
        LabelNiveau1GranulaireK3LabTab.Name = "LabelNiveau1GranulaireK3Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK3LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK3LabTab.TabIndex = 174
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK3LabTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK3LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK3LabTab.Visible = False
        '
        ' LabelNiveau1GranulaireK22Lab
        '
        LabelNiveau1GranulaireK22LabTab.AllowDrop = True
        LabelNiveau1GranulaireK22LabTab.AutoSize = True
        LabelNiveau1GranulaireK22LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK22LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK22LabTab.Location = New System.Drawing.Point(269, 65)
        LabelNiveau1GranulaireK22LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK22LabTab.Name = "LabelNiveau1GranulaireK22Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK22LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK22LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK22LabTab.TabIndex = 171
        LabelNiveau1GranulaireK22LabTab.Text = "2"
        LabelNiveau1GranulaireK22LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK22LabTab.Visible = False
        '
        ' LabelNiveau1GranulaireK2Lab
        '
        LabelNiveau1GranulaireK2LabTab.AutoSize = True
        LabelNiveau1GranulaireK2LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK2LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK2LabTab.Location = New System.Drawing.Point(208, 60)
        LabelNiveau1GranulaireK2LabTab.Name = "LabelNiveau1GranulaireK2Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK2LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK2LabTab.TabIndex = 172
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK2LabTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK2LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK2LabTab.Visible = False
        '
        ' NumericUpDownNiveau3Granulaire
        '
        NumericUpDownNiveau3GranulaireTab.Location = New System.Drawing.Point(325, 464)
        ' The Decimal built from {100000, 0, 0, 0} is the integer 100000. The resilient modulus
        ' entered here therefore runs from the default minimum of 0 up to 100000 MPa, and the
        ' default zero decimal places make the display show whole numbers.
        NumericUpDownNiveau3GranulaireTab.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDownNiveau3GranulaireTab.Name = "NumericUpDownNiveau3Granulaire" + IndiceCoucheTab
        NumericUpDownNiveau3GranulaireTab.Size = New System.Drawing.Size(120, 20)
        NumericUpDownNiveau3GranulaireTab.TabIndex = 170
        ' The modulus input and its caption start hidden. In the level-3 part of the box, only the
        ' level-3 checkbox is left without a hide.
        NumericUpDownNiveau3GranulaireTab.Visible = False
        '
        ' LabelNiveau3GranulaireModule
        '
        LabelNiveau3GranulaireModuleTab.AutoSize = True
        LabelNiveau3GranulaireModuleTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau3GranulaireModuleTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption at x 149, with its set width of 174, ends at 323, just before the input at
        ' 325. Their middles are at 468 + 6.5 = 474.5 and 464 + 10 = 474.
        LabelNiveau3GranulaireModuleTab.Location = New System.Drawing.Point(149, 468)
        LabelNiveau3GranulaireModuleTab.Name = "LabelNiveau3GranulaireModule" + IndiceCoucheTab
        LabelNiveau3GranulaireModuleTab.Size = New System.Drawing.Size(174, 13)
        LabelNiveau3GranulaireModuleTab.TabIndex = 169
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau3GranulaireModuleTab.Text = "Valeur du module réversible (MPa) :"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau3GranulaireModuleTab.Text = "Resilient modulus value (MPa) :"
        End If
        LabelNiveau3GranulaireModuleTab.Visible = False
        '
        ' TextBoxNiveau2GranulaireCBR
        '
        TextBoxNiveau2GranulaireCBRTab.Location = New System.Drawing.Point(320, 398)
        ' The CBR caption ends at 180 + 140 = 320, exactly where this box starts. The box's middle
        ' is at 398 + 10 = 408, and the caption's middle is at 400 + 6.5 = 406.5.
        TextBoxNiveau2GranulaireCBRTab.Name = "TextBoxNiveau2GranulaireCBR" + IndiceCoucheTab
        TextBoxNiveau2GranulaireCBRTab.Size = New System.Drawing.Size(69, 20)
        ' The CBR box's fixed 168 is also the value counted onto the W box in the grid. When two
        ' controls share a TabIndex, Windows Forms orders them by their position in the
        ' container's control collection.
        TextBoxNiveau2GranulaireCBRTab.TabIndex = 168
        TextBoxNiveau2GranulaireCBRTab.Visible = False
        '
        ' LabelNiveau2GranulaireCBR
        '
        LabelNiveau2GranulaireCBRTab.AutoSize = True
        LabelNiveau2GranulaireCBRTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireCBRTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireCBRTab.Location = New System.Drawing.Point(180, 400)
        LabelNiveau2GranulaireCBRTab.Name = "LabelNiveau2GranulaireCBR" + IndiceCoucheTab
        LabelNiveau2GranulaireCBRTab.Size = New System.Drawing.Size(140, 13)
        LabelNiveau2GranulaireCBRTab.TabIndex = 167
        ' This caption is the same in both languages, so it is set once without the language test.
        LabelNiveau2GranulaireCBRTab.Text = "California Bearing Ratio (%) :"
        LabelNiveau2GranulaireCBRTab.Visible = False

        '
        ' TextBox Niveau2Granulaire Abs, Cu, Fine
        ' Position de depart, largeur, hauteur entre 2 labels et TextBox
        '
        Dim SSAutoBoxXTab As Integer = 5 ' positions dur premiere colonne label
        Dim SSAutoBoxYTab As Integer = 280 ' Position depart en Y pour la colonne d 'informations d entree
        Dim labelWidth As Integer = 140 ' longueur de différents textes
        Dim LabelSpacingX As Integer = 65 ' espacement entre deux labels vertical
        Dim LabelSpacingY As Integer = 30 ' espacement entre deux labels horizontal
        Dim positionX As Integer, positionY As Integer
        Dim TextBoxWidth As Integer = 50 ' Section de la box d'entree
        ' The grid text boxes' TabIndex starts at 163 and is incremented after each assignment.
        ' The keyboard order therefore follows the order of the blocks below: down the first
        ' column, then the second, then the third, giving 163 to 171. Inserting a new input block
        ' in the middle shifts every later index by one.
        Dim IndiceTabIndex As Integer = 163 ' Initialisation de TabIndex pour les textes entrants

        ' Label & TextBox de %Fine
        positionX = SSAutoBoxXTab
        positionY = SSAutoBoxYTab
        LabelNiveau2GranulaireFineTab.AutoSize = True
        LabelNiveau2GranulaireFineTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireFineTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireFineTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireFineTab.Name = "LabelNiveau2GranulaireFine" + IndiceCoucheTab
        LabelNiveau2GranulaireFineTab.Size = New System.Drawing.Size(166, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireFineTab.Text = "Pourcentage de fines, F (%):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireFineTab.Text = "Percentage of fines, F (%) :"
        End If
        LabelNiveau2GranulaireFineTab.Visible = False
        '
        ' TextBox Niveau2Granulaire Fine
        '
        positionX = SSAutoBoxXTab + labelWidth
        ' Text boxes are placed 4 pixels above their caption's y so that the two share a middle
        ' line. A 13-pixel caption at 280 has its middle at 286.5, and a 20-pixel box at 276 has
        ' its middle at 286. The box's x is the caption column plus labelWidth, 5 + 140 = 145, and
        ' its 50-pixel width ends it at 195.
        positionY = SSAutoBoxYTab - 4
        TextBoxNiveau2GranulaireFineTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireFineTab.Name = "TextBoxNiveau2GranulaireFine" + IndiceCoucheTab
        TextBoxNiveau2GranulaireFineTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        ' The fines box takes the first counted index, 163.
        TextBoxNiveau2GranulaireFineTab.TabIndex = IndiceTabIndex ' Tab order
        IndiceTabIndex = IndiceTabIndex + 1
        TextBoxNiveau2GranulaireFineTab.Visible = False
        '
        ' Label & TextBox de Cu
        '
        positionX = SSAutoBoxXTab
        ' Cu is the second row of the first column: y = 280 + 30 = 310 for the caption and 306 for
        ' its box, which takes TabIndex 164.
        positionY = SSAutoBoxYTab + LabelSpacingY
        ' Label
        LabelNiveau2GranulaireCuTab.AutoSize = True
        LabelNiveau2GranulaireCuTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireCuTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireCuTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireCuTab.Name = "LabelNiveau2GranulaireCu" + IndiceCoucheTab
        LabelNiveau2GranulaireCuTab.Size = New System.Drawing.Size(135, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireCuTab.Text = "Coefficient d'uniformité, Cu:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireCuTab.Text = "Uniformity coefficient, Cu  :"
        End If
        LabelNiveau2GranulaireCuTab.Visible = False
        '
        ' TextBox Niveau2Granulaire Cu
        '
        positionX = SSAutoBoxXTab + labelWidth
        positionY = SSAutoBoxYTab + LabelSpacingY - 4
        TextBoxNiveau2GranulaireCuTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireCuTab.Name = "TextBoxNiveau2GranulaireCu" + IndiceCoucheTab
        TextBoxNiveau2GranulaireCuTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireCuTab.TabIndex = IndiceTabIndex  ' Tab order
        TextBoxNiveau2GranulaireCuTab.Visible = False
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de ABS
        '
        positionX = SSAutoBoxXTab
        ' Absorption is the third row: y = 280 + 30 * 2 = 340 for the caption and 336 for its box.
        ' The box takes TabIndex 165, after fines and Cu.
        positionY = SSAutoBoxYTab + LabelSpacingY * 2
        ' Label
        LabelNiveau2GranulaireAbsTab.AutoSize = True
        LabelNiveau2GranulaireAbsTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireAbsTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireAbsTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireAbsTab.Name = "LabelNiveau2GranulaireAbs" + IndiceCoucheTab
        LabelNiveau2GranulaireAbsTab.Size = New System.Drawing.Size(84, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireAbsTab.Text = "Absorption, Abs (%):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            ' Both branches set the same caption, so this label reads the same in either language.
            LabelNiveau2GranulaireAbsTab.Text = "Absorption, Abs (%):"
        End If
        LabelNiveau2GranulaireAbsTab.Visible = False
        '
        ' TextBox Niveau2Granulaire ABS
        '
        positionX = SSAutoBoxXTab + labelWidth
        positionY = SSAutoBoxYTab + LabelSpacingY * 2 - 4
        TextBoxNiveau2GranulaireAbsTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireAbsTab.Name = "TextBoxNiveau2GranulaireAbs" + IndiceCoucheTab
        TextBoxNiveau2GranulaireAbsTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireAbsTab.TabIndex = IndiceTabIndex  ' Tab order
        IndiceTabIndex = IndiceTabIndex + 1
        TextBoxNiveau2GranulaireAbsTab.Visible = False

        'Initialisation entre colonne de PositionX et PositionY:
        Dim middleSSAutoBoxX As Integer = 10
        '
        ' Label & TextBox de Wopt
        '
        positionX = SSAutoBoxXTab + labelWidth + LabelSpacingX
        positionY = SSAutoBoxYTab
        ' Label
        LabelNiveau2GranulaireWoptTab.AutoSize = True
        LabelNiveau2GranulaireWoptTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireWoptTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireWoptTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireWoptTab.Name = "LabelNiveau2GranulaireWopt" + IndiceCoucheTab
        LabelNiveau2GranulaireWoptTab.Size = New System.Drawing.Size(154, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireWoptTab.Text = "Teneur en eau opt., Wopt (%):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireWoptTab.Text = "Optimal water cont., Wopt(%):"
        End If
        LabelNiveau2GranulaireWoptTab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX + middleSSAutoBoxX
        positionY = SSAutoBoxYTab - 4
        TextBoxNiveau2GranulaireWoptTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireWoptTab.Name = "TextBoxNiveau2GranulaireWopt" + IndiceCoucheTab
        TextBoxNiveau2GranulaireWoptTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireWoptTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireWoptTab.Visible = False
        ' After the Wopt box takes 166, the counter moves on to 167 for saturation and 168 for W.
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de Sat
        '
        positionX = SSAutoBoxXTab + labelWidth + LabelSpacingX
        positionY = SSAutoBoxYTab + LabelSpacingY
        ' Label
        LabelNiveau2GranulaireSatTab.AutoSize = True
        LabelNiveau2GranulaireSatTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireSatTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireSatTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireSatTab.Name = "LabelNiveau2GranulaireSat" + IndiceCoucheTab
        LabelNiveau2GranulaireSatTab.Size = New System.Drawing.Size(125, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireSatTab.Text = "Degré de saturation, Sat(%):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireSatTab.Text = "Saturation degree, Sat (%) :"
        End If
        LabelNiveau2GranulaireSatTab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX + middleSSAutoBoxX
        positionY = SSAutoBoxYTab + LabelSpacingY - 4
        TextBoxNiveau2GranulaireSatTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireSatTab.Name = "TextBoxNiveau2GranulaireSat" + IndiceCoucheTab
        TextBoxNiveau2GranulaireSatTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireSatTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireSatTab.Visible = False
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de W
        '
        positionX = SSAutoBoxXTab + labelWidth + LabelSpacingX
        positionY = SSAutoBoxYTab + LabelSpacingY * 2
        ' Label
        LabelNiveau2GranulaireWTab.AutoSize = True
        LabelNiveau2GranulaireWTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireWTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireWTab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireWTab.Name = "LabelNiveau2GranulaireW" + IndiceCoucheTab
        LabelNiveau2GranulaireWTab.Size = New System.Drawing.Size(97, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireWTab.Text = "Teneur en eau, W (%) :"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireWTab.Text = "Water content, W (%) :"
        End If
        LabelNiveau2GranulaireWTab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX + middleSSAutoBoxX
        positionY = SSAutoBoxYTab + LabelSpacingY * 2 - 4
        TextBoxNiveau2GranulaireWTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireWTab.Name = "TextBoxNiveau2GranulaireW" + IndiceCoucheTab
        TextBoxNiveau2GranulaireWTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireWTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireWTab.Visible = False
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de DSM
        '
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX * 2 + middleSSAutoBoxX
        positionY = SSAutoBoxYTab
        ' Label
        LabelNiveau2GranulaireDensite1Tab.AutoSize = True
        LabelNiveau2GranulaireDensite1Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite1Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite1Tab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireDensite1Tab.Name = "LabelNiveau2GranulaireDensite1" + IndiceCoucheTab
        LabelNiveau2GranulaireDensite1Tab.Size = New System.Drawing.Size(167, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireDensite1Tab.Text = "DSM, ρ dmax (kg/m3) :"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            ' The English caption begins with spaces, and these are part of the text the label is
            ' sized to. The visible words therefore start further right than the French text at
            ' the same x.
            LabelNiveau2GranulaireDensite1Tab.Text = "          MDD, ρ dmax (kg/m3):"
        End If
        LabelNiveau2GranulaireDensite1Tab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 3 + LabelSpacingX * 2 + middleSSAutoBoxX * 3
        positionY = SSAutoBoxYTab - 4
        TextBoxNiveau2GranulaireDensiteTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireDensiteTab.Name = "TextBoxNiveau2GranulaireDensite" + IndiceCoucheTab
        TextBoxNiveau2GranulaireDensiteTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireDensiteTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireDensiteTab.Visible = False
        ' The maximum dry density box takes 169, the grain density box 170 and the dry density box
        ' 171.
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de Densite grain
        '
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX * 2 + middleSSAutoBoxX
        positionY = SSAutoBoxYTab + LabelSpacingY
        ' Label
        LabelNiveau2GranulaireDensite7Tab.AutoSize = True
        LabelNiveau2GranulaireDensite7Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite7Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite7Tab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireDensite7Tab.Name = "LabelNiveau2GranulaireDensite7" + IndiceCoucheTab
        LabelNiveau2GranulaireDensite7Tab.Size = New System.Drawing.Size(120, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireDensite7Tab.Text = "Densité des grains, ρ s (kg/m3):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireDensite7Tab.Text = "          Soil density,  ρ s (kg/m3) :"
        End If
        LabelNiveau2GranulaireDensite7Tab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 3 + LabelSpacingX * 2 + middleSSAutoBoxX * 3
        positionY = SSAutoBoxYTab + LabelSpacingY - 4
        TextBoxNiveau2GranulaireDensiteGrainTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireDensiteGrainTab.Name = "TextBoxNiveau2GranulaireDensiteGrain" + IndiceCoucheTab
        TextBoxNiveau2GranulaireDensiteGrainTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireDensiteGrainTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireDensiteGrainTab.Visible = False
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' Label & TextBox de Densite seche
        '
        positionX = SSAutoBoxXTab + labelWidth * 2 + LabelSpacingX * 2 + middleSSAutoBoxX
        ' Dry density is the last grid input, with its caption at (425, 340) and its box at (585,
        ' 336).
        positionY = SSAutoBoxYTab + LabelSpacingY * 2
        ' Label
        LabelNiveau2GranulaireDensite4Tab.AutoSize = True
        LabelNiveau2GranulaireDensite4Tab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2GranulaireDensite4Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2GranulaireDensite4Tab.Location = New System.Drawing.Point(positionX, positionY)
        LabelNiveau2GranulaireDensite4Tab.Name = "LabelNiveau2GranulaireDensite4" + IndiceCoucheTab
        LabelNiveau2GranulaireDensite4Tab.Size = New System.Drawing.Size(102, 13)
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau2GranulaireDensite4Tab.Text = "Densité sèche, ρ d (kg/m3):"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau2GranulaireDensite4Tab.Text = "          Dry density, ρ d (kg/m3):"
        End If
        LabelNiveau2GranulaireDensite4Tab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelNiveau2GranulaireDensite4Tab.Visible = False
        ' TextBox
        positionX = SSAutoBoxXTab + labelWidth * 3 + LabelSpacingX * 2 + middleSSAutoBoxX * 3
        positionY = SSAutoBoxYTab + LabelSpacingY * 2 - 4
        TextBoxNiveau2GranulaireDensiteSecheTab.Location = New System.Drawing.Point(positionX, positionY)
        TextBoxNiveau2GranulaireDensiteSecheTab.Name = "TextBoxNiveau2GranulaireDensiteSeche" + IndiceCoucheTab
        TextBoxNiveau2GranulaireDensiteSecheTab.Size = New System.Drawing.Size(TextBoxWidth, 20)
        TextBoxNiveau2GranulaireDensiteSecheTab.TabIndex = IndiceTabIndex ' Tab order
        TextBoxNiveau2GranulaireDensiteSecheTab.Visible = False
        IndiceTabIndex = IndiceTabIndex + 1
        '
        ' RadioButtonNiveau2CBRGranulaire
        '
        RadioButtonNiveau2CBRGranulaireTab.AutoSize = True
        ' The CBR option sits below the grid, whose lowest boxes end at 336 + 20 = 356, and above
        ' the CBR caption and box at y 398 to 418.
        RadioButtonNiveau2CBRGranulaireTab.Location = New System.Drawing.Point(18, 373)
        RadioButtonNiveau2CBRGranulaireTab.Name = "RadioButtonNiveau2CBRGranulaire" + IndiceCoucheTab
        RadioButtonNiveau2CBRGranulaireTab.Size = New System.Drawing.Size(151, 17)
        RadioButtonNiveau2CBRGranulaireTab.TabIndex = 146
        RadioButtonNiveau2CBRGranulaireTab.TabStop = True
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            RadioButtonNiveau2CBRGranulaireTab.Text = "Estimation à partir du CBR:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            RadioButtonNiveau2CBRGranulaireTab.Text = "Estimation based on CBR:"
        End If
        RadioButtonNiveau2CBRGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2CBRGranulaireTab.Visible = False
        '
        ' RadioButtonNiveau2ElmemexGranulaire
        '
        RadioButtonNiveau2ElmemexGranulaireTab.AutoSize = True
        ' The model-based option at y 210 comes after the database k row at 170 and before the
        ' database caption and list at 236 to 257.
        RadioButtonNiveau2ElmemexGranulaireTab.Location = New System.Drawing.Point(18, 210)
        ' Unlike the other controls, this button's Name string does not repeat its parameter's
        ' name. Any search for this button by name has to use this exact string followed by the
        ' tab suffix.
        RadioButtonNiveau2ElmemexGranulaireTab.Name = "RadioButtonNiveau2MellizoGranulaire" + IndiceCoucheTab
        RadioButtonNiveau2ElmemexGranulaireTab.Size = New System.Drawing.Size(274, 17)
        RadioButtonNiveau2ElmemexGranulaireTab.TabIndex = 145
        RadioButtonNiveau2ElmemexGranulaireTab.TabStop = True
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            RadioButtonNiveau2ElmemexGranulaireTab.Text = "Estimation à partir du modèle Elmemex, Valteza, Alrador:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            RadioButtonNiveau2ElmemexGranulaireTab.Text = "Estimation from the Elmemex-Valteza-Alrador model:"
        End If
        RadioButtonNiveau2ElmemexGranulaireTab.UseVisualStyleBackColor = True

        RadioButtonNiveau2ElmemexGranulaireTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK3Donnee
        '
        TextBoxNiveau1GranulaireK3DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau1GranulaireK3DonneeTab.Location = New System.Drawing.Point(461, 170)
        TextBoxNiveau1GranulaireK3DonneeTab.Name = "TextBoxNiveau1GranulaireK3Donnee" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK3DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK3DonneeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK3DonneeTab.TabIndex = 144
        TextBoxNiveau1GranulaireK3DonneeTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK2Donnee
        '
        TextBoxNiveau1GranulaireK2DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau1GranulaireK2DonneeTab.Location = New System.Drawing.Point(290, 170)
        TextBoxNiveau1GranulaireK2DonneeTab.Name = "TextBoxNiveau1GranulaireK2Donnee" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK2DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK2DonneeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK2DonneeTab.TabIndex = 143
        TextBoxNiveau1GranulaireK2DonneeTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK1Donnee
        '
        TextBoxNiveau1GranulaireK1DonneeTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBoxNiveau1GranulaireK1DonneeTab.Location = New System.Drawing.Point(119, 170)
        TextBoxNiveau1GranulaireK1DonneeTab.Name = "TextBoxNiveau1GranulaireK1Donnee" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK1DonneeTab.ReadOnly = True
        TextBoxNiveau1GranulaireK1DonneeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK1DonneeTab.TabIndex = 138
        TextBoxNiveau1GranulaireK1DonneeTab.Visible = False
        '
        ' ComboBoxNiveau1Granulaire
        '
        ComboBoxNiveau1GranulaireTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau1GranulaireTab.FormattingEnabled = True
        ' The database list shares y 130 with the database radio button at x 18 and starts at x
        ' 230. No items are added to it in this method.
        ComboBoxNiveau1GranulaireTab.Location = New System.Drawing.Point(230, 130)
        ComboBoxNiveau1GranulaireTab.Name = "ComboBoxNiveau1Granulaire" + IndiceCoucheTab
        ComboBoxNiveau1GranulaireTab.Size = New System.Drawing.Size(200, 21)
        ComboBoxNiveau1GranulaireTab.TabIndex = 135
        ComboBoxNiveau1GranulaireTab.Visible = False
        '
        ' RadioButtonNiveau1DonneeGranulaire
        '
        RadioButtonNiveau1DonneeGranulaireTab.AutoSize = True
        ' Vertical order inside the mechanical box: level-1 checkbox at 22, laboratory option at
        ' 40, laboratory k row at 60, level-2 checkbox at 100, database option at 130, database k
        ' row at 170, model option at 210, database caption and list at 236 to 240, level-2 grid
        ' at 276 to 356, CBR option at 373, CBR input at 398, level-3 checkbox at 430, and modulus
        ' input at 464.
        RadioButtonNiveau1DonneeGranulaireTab.Location = New System.Drawing.Point(18, 130)
        RadioButtonNiveau1DonneeGranulaireTab.Name = "RadioButtonNiveau1DonneeGranulaire" + IndiceCoucheTab
        RadioButtonNiveau1DonneeGranulaireTab.Size = New System.Drawing.Size(199, 17)
        RadioButtonNiveau1DonneeGranulaireTab.TabIndex = 134
        RadioButtonNiveau1DonneeGranulaireTab.TabStop = True
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            RadioButtonNiveau1DonneeGranulaireTab.Text = "Sélection parmi la base de données :"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            RadioButtonNiveau1DonneeGranulaireTab.Text = "Selection from the database :"
        End If
        RadioButtonNiveau1DonneeGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1DonneeGranulaireTab.Visible = False
        '
        ' RadioButtonNiveau1LabGranulaire
        '
        RadioButtonNiveau1LabGranulaireTab.AutoSize = True
        RadioButtonNiveau1LabGranulaireTab.Location = New System.Drawing.Point(18, 40)
        RadioButtonNiveau1LabGranulaireTab.Name = "RadioButtonNiveau1LabGranulaire" + IndiceCoucheTab
        RadioButtonNiveau1LabGranulaireTab.Size = New System.Drawing.Size(132, 17)
        RadioButtonNiveau1LabGranulaireTab.TabIndex = 133
        RadioButtonNiveau1LabGranulaireTab.TabStop = True
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            RadioButtonNiveau1LabGranulaireTab.Text = "Mesures de laboratoire"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            RadioButtonNiveau1LabGranulaireTab.Text = "Laboratory measurements"
        End If
        RadioButtonNiveau1LabGranulaireTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1LabGranulaireTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK3Lab
        '
        TextBoxNiveau1GranulaireK3LabTab.Location = New System.Drawing.Point(461, 60)
        TextBoxNiveau1GranulaireK3LabTab.Name = "TextBoxNiveau1GranulaireK3Lab" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK3LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK3LabTab.TabIndex = 132
        TextBoxNiveau1GranulaireK3LabTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK2Lab
        '
        TextBoxNiveau1GranulaireK2LabTab.Location = New System.Drawing.Point(290, 60)
        TextBoxNiveau1GranulaireK2LabTab.Name = "TextBoxNiveau1GranulaireK2Lab" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK2LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK2LabTab.TabIndex = 131
        TextBoxNiveau1GranulaireK2LabTab.Visible = False
        '
        ' TextBoxNiveau1GranulaireK1Lab
        '
        TextBoxNiveau1GranulaireK1LabTab.Location = New System.Drawing.Point(119, 60)
        TextBoxNiveau1GranulaireK1LabTab.Name = "TextBoxNiveau1GranulaireK1Lab" + IndiceCoucheTab
        TextBoxNiveau1GranulaireK1LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1GranulaireK1LabTab.TabIndex = 126
        TextBoxNiveau1GranulaireK1LabTab.Visible = False
        '
        ' LabelNiveau1GranulaireK11Lab
        '
        LabelNiveau1GranulaireK11LabTab.AllowDrop = True
        LabelNiveau1GranulaireK11LabTab.AutoSize = True
        LabelNiveau1GranulaireK11LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK11LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK11LabTab.Location = New System.Drawing.Point(101, 65)
        LabelNiveau1GranulaireK11LabTab.Margin = New System.Windows.Forms.Padding(0)
        LabelNiveau1GranulaireK11LabTab.Name = "LabelNiveau1GranulaireK11Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK11LabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelNiveau1GranulaireK11LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1GranulaireK11LabTab.TabIndex = 1
        LabelNiveau1GranulaireK11LabTab.Text = "1"
        LabelNiveau1GranulaireK11LabTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau1GranulaireK11LabTab.Visible = False
        '
        ' CheckBoxNiveau3Granulaire
        '
        CheckBoxNiveau3GranulaireTab.AutoSize = True
        CheckBoxNiveau3GranulaireTab.Location = New System.Drawing.Point(5, 430)
        CheckBoxNiveau3GranulaireTab.Name = "CheckBoxNiveau3Granulaire" + IndiceCoucheTab
        CheckBoxNiveau3GranulaireTab.Size = New System.Drawing.Size(608, 17)
        ' TabIndex 0, 1 and 2 on the level-1, level-2 and level-3 checkboxes make them the first
        ' keyboard stops in the box, in level order.
        CheckBoxNiveau3GranulaireTab.TabIndex = 2
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            ' With AutoSize on, the checkbox width comes from this text, not from the Size set
            ' above. The trailing underscores therefore decide how far the line after the title
            ' reaches across the box.
            CheckBoxNiveau3GranulaireTab.Text = "Niveau 3 : Valeur typique du matériau _________________________________________________________________________"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            CheckBoxNiveau3GranulaireTab.Text = "Level 3: Typical material value   _____________________________________________________________________________"
        End If
        CheckBoxNiveau3GranulaireTab.UseVisualStyleBackColor = True
        '
        ' CheckBoxNiveau2Granulaire
        '
        CheckBoxNiveau2GranulaireTab.AutoSize = True
        CheckBoxNiveau2GranulaireTab.Location = New System.Drawing.Point(5, 100)
        CheckBoxNiveau2GranulaireTab.Name = "CheckBoxNiveau2Granulaire" + IndiceCoucheTab
        CheckBoxNiveau2GranulaireTab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2GranulaireTab.TabIndex = 1
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            CheckBoxNiveau2GranulaireTab.Text = "Niveau 2 :  Estimation à partir des propriétés physiques ___________________________________________________________"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            CheckBoxNiveau2GranulaireTab.Text = "Level 2: Estimation from physical properties   ___________________________________________________________________"
        End If
        CheckBoxNiveau2GranulaireTab.UseVisualStyleBackColor = True
        '
        ' CheckBoxNiveau1Granulaire
        '
        CheckBoxNiveau1GranulaireTab.AutoSize = True
        CheckBoxNiveau1GranulaireTab.Location = New System.Drawing.Point(5, 22)
        CheckBoxNiveau1GranulaireTab.Name = "CheckBoxNiveau1Granulaire" + IndiceCoucheTab
        CheckBoxNiveau1GranulaireTab.Size = New System.Drawing.Size(609, 17)
        CheckBoxNiveau1GranulaireTab.TabIndex = 0
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            CheckBoxNiveau1GranulaireTab.Text = "Niveau 1 : Mesure obtenue en laboratoire _____________________________________________________________________"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            CheckBoxNiveau1GranulaireTab.Text = "Level 1: Laboratory measurement    __________________________________________________________________________"
        End If
        CheckBoxNiveau1GranulaireTab.UseVisualStyleBackColor = True
        '
        ' LabelNiveau1GranulaireK1Lab
        '
        LabelNiveau1GranulaireK1LabTab.AutoSize = True
        LabelNiveau1GranulaireK1LabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1GranulaireK1LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1GranulaireK1LabTab.Location = New System.Drawing.Point(40, 60)
        LabelNiveau1GranulaireK1LabTab.Name = "LabelNiveau1GranulaireK1Lab" + IndiceCoucheTab
        LabelNiveau1GranulaireK1LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1GranulaireK1LabTab.TabIndex = 120
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelNiveau1GranulaireK1LabTab.Text = "Paramètre k"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelNiveau1GranulaireK1LabTab.Text = "Parameter k"
        End If
        LabelNiveau1GranulaireK1LabTab.Visible = False
        '
        ' GroupBox Commentaire
        '
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" + IndiceCoucheTab
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        GroupBoxCommentaireTab.TabIndex = 7
        GroupBoxCommentaireTab.TabStop = False
        ' The title is the same in both languages and is set without the language test.
        GroupBoxCommentaireTab.Text = "Information"
        '
        ' LabelInfoMateriauFixe
        '
        LabelInfoMateriauFixeTab.AutoSize = True
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The fixed caption at (6, 17) is followed by the information label at (113, 18), so the
        ' two read as one line. The information label starts with a generic text in the chosen
        ' language.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(6, 17)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" + IndiceCoucheTab
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        LabelInfoMateriauFixeTab.TabIndex = 171
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelInfoMateriauFixeTab.Text = "Selected material:"
        End If
        LabelInfoMateriauFixeTab.Visible = False
        '
        ' LabelInfoMateriau
        '
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelInfoMateriauTab.Location = New System.Drawing.Point(113, 18)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" + IndiceCoucheTab
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 170
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelInfoMateriauTab.Text = "Information on the material"
        End If
        LabelInfoMateriauTab.Visible = False
        '
        ' LabelWarningNumeric
        '
        LabelWarningNumericTab.AutoSize = True
        ' FromArgb with red 192 and green and blue 0 gives a dark red text colour, which sets the
        ' warning apart from the other captions.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        LabelWarningNumericTab.Location = New System.Drawing.Point(143, 40)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" + IndiceCoucheTab
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If My.Forms.FHome.ChangeToFrancais.Checked = True Then
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        ElseIf My.Forms.FHome.ChangeToAnglais.Checked = True Then
            LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
        End If
        ' The warning starts hidden, and this method never shows it.
        LabelWarningNumericTab.Visible = False

        ' The boxes are shown in the reverse of the order they were hidden, after every child is
        ' configured. Children set to hidden above stay hidden, so only the class combo box and
        ' its caption, the three level checkboxes and the comment box title appear.
        GroupBoxCommentaireTab.Visible = True
        GroupBoxProprieteMecaniqueGranulaireTab.Visible = True
        GroupBoxPropriétéGranulaireTab.Visible = True
    End Sub
End Class
