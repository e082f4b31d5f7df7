Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the soil-layer controls on Tab. Every control is created by the caller and is only
    ''' configured and parented here, so the caller keeps the references. Each argument must be a
    ''' different instance: a WinForms control has one parent, so an instance passed twice ends up
    ''' only in the container that added it last, with the settings applied last.
    ''' </summary>
    Private Sub CreerTabSol(ByVal Tab As TabPage, ByVal GroupBoxCommentaireTab As GroupBox, ByVal GroupBoxProprieteMecaniqueSolTab As GroupBox, ByVal GroupBoxPropriétéSolTab As GroupBox, ByVal ComboBoxSolTab As ComboBox, ByVal LabelTypeSolTab As Label, ByVal LabelNiveau2SolGeorgeTab As Label, ByVal ComboBoxNiveau2SolGeorgeTab As ComboBox, ByVal LabelNiveau1SolTerrainDonneeTab As Label, ByVal ComboBoxNiveau1SolTerrainDonneeTab As ComboBox, ByVal LabelNiveau1SolLabTab As Label, ByVal ComboBoxNiveau1SolLabTab As ComboBox, ByVal ButtonNiveau2SolbSotoTab As Button, ByVal LabelNiveau2SolbSotoTab As Label, ByVal TextBoxNiveau2SolModuleSotoTab As TextBox, ByVal TextBoxNiveau2SolSatSotoTab As TextBox, ByVal LabelNiveau2SolSatSotoTab As Label, ByVal TextBoxNiveau2SolFineSotoTab As TextBox, ByVal LabelNiveau2SolFineSotoTab As Label, ByVal LabelNiveau2SolModuleSotoTab As Label, ByVal RadioButtonNiveau2SotoSolTab As RadioButton, ByVal TextBoxNiveau2SolRhodGeorgeTab As TextBox, ByVal TextBoxNiveau2SolRhodmaxGeorgeTab As TextBox, ByVal TextBoxNiveau2SolCuGeorgeTab As TextBox, ByVal TextBoxNiveau2SolFineGeorgeTab As TextBox, ByVal TextBoxNiveau2SolWGeorgeTab As TextBox, ByVal TextBoxNiveau2SolWoptGeorgeTab As TextBox, ByVal TextBoxNiveau2SolILGeorgeTab As TextBox, ByVal LabelNiveau2SolWGeorgeTab As Label, ByVal LabelNiveau2SolRhodGeorgeTab As Label, ByVal LabelNiveau2SolRhodmaxGeorgeTab As Label, ByVal LabelNiveau2SolWoptGeorgeTab As Label, ByVal LabelNiveau2SolILGeorgeTab As Label, ByVal LabelNiveau2SolFineGeorgeTab As Label, ByVal LabelNiveau2SolCuGeorgeTab As Label, ByVal TextBoxNiveau2SolCBRTab As TextBox, ByVal LabelNiveau2SolCBRTab As Label, ByVal RadioButtonNiveau2CBRSolTab As RadioButton, ByVal RadioButtonNiveau2GeorgeSolTab As RadioButton, ByVal LabelNiveau1SolK22LabTab As Label, ByVal LabelNiveau1SolK11LabTab As Label, ByVal TextBoxNiveau1SolTerrainTab As TextBox, ByVal LabelNiveau1SolTerrainTab As Label, ByVal RadioButtonNiveau1TerrainSolTab As RadioButton, ByVal RadioButtonNiveau1LabSolTab As RadioButton, ByVal TextBoxNiveau1SolK2LabTab As TextBox, ByVal LabelNiveau1SolK2LabTab As Label, ByVal TextBoxNiveau1SolK1LabTab As TextBox, ByVal LabelNiveau1SolK1LabTab As Label, ByVal NumericUpDownNiveau3SolModuleTab As NumericUpDown, ByVal LabelNiveau3SolModuleTab As Label, ByVal CheckBoxNiveau3SolTab As CheckBox, ByVal CheckBoxNiveau2SolTab As CheckBox, ByVal CheckBoxNiveau1SolTab As CheckBox, ByVal LabelInfoMateriauFixeTab As Label, ByVal LabelInfoMateriauTab As Label, ByVal LabelWarningNumericTab As Label, ByVal LabelNiveau2SolParametreBSotoTab As Label, ByVal TextBoNiveau2SolParametreBSotoTab As TextBox, ByVal TextBoxNiveau1SolK3LabTab As TextBox, ByVal LabelNiveau1SolK3LabTab As Label, ByVal LabelNiveau1SolK33LabTab As Label)
        ' Box locations are relative to the tab, and their children's locations are relative to
        ' the box. For example, the class combo at (193, 27) inside a box at x=12 appears at x=205
        ' on the tab.
        Tab.Controls.Add(GroupBoxCommentaireTab)
        ' The three boxes do not overlap on the tab, so the order of these Add calls only sets
        ' their order in Tab.Controls. It does not decide which box is drawn in front. Each box is
        ' parented here, before its own children are added below it.
        Tab.Controls.Add(GroupBoxProprieteMecaniqueSolTab)
        Tab.Controls.Add(GroupBoxPropriétéSolTab)

        'GroupBoxPropriétéSolGeorge
        Dim Onglet As String
        ' Tab.Name is appended to every control name set below. For example, a tab named "George"
        ' yields "ComboBoxSolGeorge". This suffix is all that keeps names apart when the method
        ' runs for several tabs, so each tab passed in needs a distinct Name. Two tabs with equal
        ' names give their controls identical names.
        Onglet = Tab.Name
        ' The class box holds only this combo and its caption. The caption starts at x=85 and is
        ' about 105 px wide, so it ends near 190, three pixels before the combo at 193. The combo
        ' then spans 193 to 473 across and 27 to 48 down, inside the 650×67 box.
        GroupBoxPropriétéSolTab.Controls.Add(ComboBoxSolTab)
        GroupBoxPropriétéSolTab.Controls.Add(LabelTypeSolTab)
        GroupBoxPropriétéSolTab.Location = New System.Drawing.Point(12, 23)
        ' The name keeps the accented letters of "Propriété". Anything that looks this box up by
        ' name must spell it exactly that way, accents included, followed by the tab suffix.
        GroupBoxPropriétéSolTab.Name = "GroupBoxPropriétéSol" & Onglet
        GroupBoxPropriétéSolTab.Size = New System.Drawing.Size(650, 67)
        ' TabIndex 0, 1 and 8 on the three boxes send keyboard focus through them in the order
        ' class, mechanical, comment.
        GroupBoxPropriétéSolTab.TabIndex = 0
        ' With TabStop False the box itself never takes focus, and the Tab key moves straight on
        ' to its focusable children.
        GroupBoxPropriétéSolTab.TabStop = False
        ' French wins when both flags are set. When neither is set, Text is not assigned and keeps
        ' whatever the control already held. Every bilingual caption below follows this pattern,
        ' so another language needs a branch in each block.
        If General.French = True Then
            GroupBoxPropriétéSolTab.Text = "Classe du sol"
        Else
            If General.English = True Then
                GroupBoxPropriétéSolTab.Text = "Soil class"
            End If
        End If
        GroupBoxPropriétéSolTab.Visible = False
        'ComboBoxSolGeorge
        ComboBoxSolTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' DropDownList lets the user pick only from the list, never type free text. No items are
        ' added here, so the combo is empty when this method returns. Whatever fills it later
        ' decides every class the user can choose.
        ComboBoxSolTab.FormattingEnabled = True
        ComboBoxSolTab.Location = New System.Drawing.Point(193, 27)
        ComboBoxSolTab.Name = "ComboBoxSol" & Onglet
        ComboBoxSolTab.Size = New System.Drawing.Size(280, 21)
        ' A label never takes focus, so this combo is the only Tab stop in the class box. Its
        ' TabIndex of 5 only ranks it against the caption at 4, which is skipped anyway.
        ComboBoxSolTab.TabIndex = 5
        'LabelTypeSolGeorge
        LabelTypeSolTab.AutoSize = True
        LabelTypeSolTab.Location = New System.Drawing.Point(85, 31)
        LabelTypeSolTab.Name = "LabelTypeSol" & Onglet
        ' AutoSize makes the label resize itself to its text once Text is set, so this 105×13
        ' holds only until then, and the English caption gets its own width. The same goes for
        ' every AutoSize label and checkbox below. Pixel sums made with these widths are therefore
        ' close figures, and they can differ between French and English.
        LabelTypeSolTab.Size = New System.Drawing.Size(105, 13)
        LabelTypeSolTab.TabIndex = 4
        If General.French = True Then
            LabelTypeSolTab.Text = "Classification du sol :"
        Else
            If General.English = True Then
                LabelTypeSolTab.Text = "Soil classification :"
            End If
        End If
        'GroupBoxProprieteMecaniqueSolGeorge
        GroupBoxProprieteMecaniqueSolTab.Visible = False
        ' Every child added to this box except the three level checkboxes is set Visible False
        ' further down. The checkboxes get no Visible value here, so they keep the caller's
        ' setting, which is True for a new control. Once the box is shown at the end, the user
        ' sees only the three level headings. Each field stays hidden until its own Visible is set
        ' to True.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau2SolGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolTerrainDonneeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau1SolTerrainDonneeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolLabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ComboBoxNiveau1SolLabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(ButtonNiveau2SolbSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolbSotoTab)
        ' Controls added earlier sit in front of later ones where their bounds overlap. The module
        ' text box at x=576 overlaps the end of its two-line label (458+122=580) and is added
        ' first, so the box is drawn on top of the label.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolModuleSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolSatSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolSatSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolFineSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolFineSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolModuleSotoTab)
        ' All five radio buttons (laboratory, field, Rahim and George, Soto-Bilodeau-Doré, CBR)
        ' have this one group box as parent, so WinForms treats them as a single group. Checking
        ' any one of them unchecks the other four, across levels 1 and 2 alike. Moving a radio
        ' button into a panel of its own takes it out of this group.
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2SotoSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolRhodGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolRhodmaxGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolCuGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolFineGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolWGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolWoptGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolILGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolWGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolRhodGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolRhodmaxGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolWoptGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolILGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolFineGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolCuGeorgeTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau2SolCBRTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolCBRTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2CBRSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau2GeorgeSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK22LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK11LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolTerrainTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolTerrainTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau1TerrainSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(RadioButtonNiveau1LabSolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK2LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK2LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK1LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK1LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(NumericUpDownNiveau3SolModuleTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau3SolModuleTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau3SolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau2SolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(CheckBoxNiveau1SolTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoNiveau2SolParametreBSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau2SolParametreBSotoTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(TextBoxNiveau1SolK3LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK3LabTab)
        GroupBoxProprieteMecaniqueSolTab.Controls.Add(LabelNiveau1SolK33LabTab)

        ' The mechanical box spans y=107 to 606 (107+499) of the tab. That places it below the
        ' class box, which ends at 23+67=90, and above the comment box at 612. Inside it the
        ' levels are stacked by y: level 1 from 22, level 2 from 172, level 3 from 444. The level
        ' 3 modulus field ends at 469+20=489, inside the 499-px height. Moving a level means
        ' shifting all of its controls together.
        GroupBoxProprieteMecaniqueSolTab.Location = New System.Drawing.Point(12, 107)
        GroupBoxProprieteMecaniqueSolTab.Name = "GroupBoxProprieteMecaniqueSol" & Onglet
        GroupBoxProprieteMecaniqueSolTab.Size = New System.Drawing.Size(650, 499)
        GroupBoxProprieteMecaniqueSolTab.TabIndex = 1
        GroupBoxProprieteMecaniqueSolTab.TabStop = False
        If General.French = True Then
            GroupBoxProprieteMecaniqueSolTab.Text = "Propriété mécanique du matériau"
        Else
            If General.English = True Then
                GroupBoxProprieteMecaniqueSolTab.Text = "Mechanical property of the material"
            End If
        End If
        'LabelNiveau2SolGeorge
        LabelNiveau2SolGeorgeTab.AutoSize = True
        ' The three "enter or select" prompts use a transparent background, so the box shows
        ' through behind them. The other captions in this box use the system control colour
        ' instead.
        LabelNiveau2SolGeorgeTab.BackColor = System.Drawing.Color.Transparent
        ' Each label gets its own Font object, built on its own line: Microsoft Sans Serif, 8.25
        ' pt, regular. The three digit labels after "Parameter k" use 7.5 pt instead. No instance
        ' is shared, so changing the typeface of the page means editing every one of these Font
        ' lines.
        LabelNiveau2SolGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This prompt text is shared by the laboratory, field and Rahim and George blocks. Each
        ' copy sits left of a 314-px combo. Here the label ends at 9+312=321, before the combo at
        ' x=325.
        LabelNiveau2SolGeorgeTab.Location = New System.Drawing.Point(9, 213)
        LabelNiveau2SolGeorgeTab.Name = "LabelNiveau2SolGeorge" & Onglet
        LabelNiveau2SolGeorgeTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau2SolGeorgeTab.TabIndex = 228
        If General.French = True Then
            LabelNiveau2SolGeorgeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        Else
            If General.English = True Then
                LabelNiveau2SolGeorgeTab.Text = "Enter new measurements or selection from the database:"
            End If
        End If
        LabelNiveau2SolGeorgeTab.Visible = False
        'ComboBoxNiveau2SolGeorge
        ComboBoxNiveau2SolGeorgeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau2SolGeorgeTab.FormattingEnabled = True
        ' The combo covers y=207 to 228, right below the Rahim and George radio button and just
        ' above the %F row at 230. Its right edge is at 325+314=639, eleven pixels inside the
        ' 650-px box.
        ComboBoxNiveau2SolGeorgeTab.Location = New System.Drawing.Point(325, 207)
        ComboBoxNiveau2SolGeorgeTab.Name = "ComboBoxNiveau2SolGeorge" & Onglet
        ComboBoxNiveau2SolGeorgeTab.Size = New System.Drawing.Size(314, 21)
        ComboBoxNiveau2SolGeorgeTab.TabIndex = 227
        ComboBoxNiveau2SolGeorgeTab.Visible = False
        'LabelNiveau1SolTerrainDonnee
        LabelNiveau1SolTerrainDonneeTab.AutoSize = True
        LabelNiveau1SolTerrainDonneeTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1SolTerrainDonneeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This copy starts at x=11, so it ends at 11+312=323. Its combo sits at 327, two pixels
        ' right of the other two prompt combos at 325, so it ends at 641 instead of 639.
        LabelNiveau1SolTerrainDonneeTab.Location = New System.Drawing.Point(11, 128)
        LabelNiveau1SolTerrainDonneeTab.Name = "LabelNiveau1SolTerrainDonnee" & Onglet
        LabelNiveau1SolTerrainDonneeTab.Size = New System.Drawing.Size(312, 13)
        ' The prompt labels and combos carry TabIndex 223 to 228, higher than every level 1 and
        ' level 2 text box. The Tab key therefore reaches the laboratory and field combos near the
        ' top of the box only after it has passed the Soto-Bilodeau-Doré fields near the bottom
        ' (216, 220, 221).
        LabelNiveau1SolTerrainDonneeTab.TabIndex = 226
        If General.French = True Then
            LabelNiveau1SolTerrainDonneeTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        Else
            If General.English = True Then
                LabelNiveau1SolTerrainDonneeTab.Text = "Enter new measurements or selection from the database:"
            End If
        End If
        LabelNiveau1SolTerrainDonneeTab.Visible = False
        'ComboBoxNiveau1SolTerrainDonnee
        ComboBoxNiveau1SolTerrainDonneeTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau1SolTerrainDonneeTab.FormattingEnabled = True
        ComboBoxNiveau1SolTerrainDonneeTab.Location = New System.Drawing.Point(327, 122)
        ComboBoxNiveau1SolTerrainDonneeTab.Name = "ComboBoxNiveau1SolTerrainDonnee" & Onglet
        ComboBoxNiveau1SolTerrainDonneeTab.Size = New System.Drawing.Size(314, 21)
        ComboBoxNiveau1SolTerrainDonneeTab.TabIndex = 225
        ComboBoxNiveau1SolTerrainDonneeTab.Visible = False
        'LabelNiveau1SolLab
        LabelNiveau1SolLabTab.AutoSize = True
        LabelNiveau1SolLabTab.BackColor = System.Drawing.Color.Transparent
        LabelNiveau1SolLabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The level 1 laboratory block is stacked as follows. The radio button is at y=40. This
        ' prompt and its combo share the row from 55 to 76. The three k entries fill the row from
        ' 83 to 104. The field radio button follows at 106.
        LabelNiveau1SolLabTab.Location = New System.Drawing.Point(9, 60)
        LabelNiveau1SolLabTab.Name = "LabelNiveau1SolLab" & Onglet
        LabelNiveau1SolLabTab.Size = New System.Drawing.Size(312, 13)
        LabelNiveau1SolLabTab.TabIndex = 224
        If General.French = True Then
            LabelNiveau1SolLabTab.Text = "Entrer nouvelles mesures ou selection parmi la base de données:"
        Else
            If General.English = True Then
                LabelNiveau1SolLabTab.Text = "Enter new measurements or selection from the database:"
            End If
        End If
        LabelNiveau1SolLabTab.Visible = False
        'ComboBoxNiveau1SolLab
        ComboBoxNiveau1SolLabTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxNiveau1SolLabTab.FormattingEnabled = True
        ComboBoxNiveau1SolLabTab.Location = New System.Drawing.Point(325, 55)
        ComboBoxNiveau1SolLabTab.Name = "ComboBoxNiveau1SolLab" & Onglet
        ComboBoxNiveau1SolLabTab.Size = New System.Drawing.Size(314, 21)
        ComboBoxNiveau1SolLabTab.TabIndex = 223
        ComboBoxNiveau1SolLabTab.Visible = False
        'ButtonNiveau2bSotoTab
        ButtonNiveau2SolbSotoTab.Location = New System.Drawing.Point(239, 364)
        ButtonNiveau2SolbSotoTab.Name = "ButtonNiveau2SolbSoto" & Onglet
        ButtonNiveau2SolbSotoTab.Size = New System.Drawing.Size(75, 27)
        ButtonNiveau2SolbSotoTab.TabIndex = 83
        If General.French = True Then
            ButtonNiveau2SolbSotoTab.Text = "Paramètre b"
        Else
            If General.English = True Then
                ButtonNiveau2SolbSotoTab.Text = "Parameter b"
            End If
        End If
        ButtonNiveau2SolbSotoTab.UseVisualStyleBackColor = True
        ButtonNiveau2SolbSotoTab.Visible = False
        'LabelNiveau2bSoto
        LabelNiveau2SolbSotoTab.AutoSize = True
        LabelNiveau2SolbSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolbSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolbSotoTab.Location = New System.Drawing.Point(11, 371)
        LabelNiveau2SolbSotoTab.Name = "LabelNiveau2SolbSoto" & Onglet
        LabelNiveau2SolbSotoTab.Size = New System.Drawing.Size(224, 13)
        LabelNiveau2SolbSotoTab.TabIndex = 222
        If General.French = True Then
            LabelNiveau2SolbSotoTab.Text = "Cas des sables: détermination du paramètre b:"
        Else
            If General.English = True Then
                LabelNiveau2SolbSotoTab.Text = "Case of sands: determination of parameter b:"
            End If
        End If
        LabelNiveau2SolbSotoTab.Visible = False
        'TextBoxNiveau2ModuleSoto
        TextBoxNiveau2SolModuleSotoTab.Location = New System.Drawing.Point(576, 339)
        TextBoxNiveau2SolModuleSotoTab.Name = "TextBoxNiveau2SolModuleSoto" & Onglet
        TextBoxNiveau2SolModuleSotoTab.Size = New System.Drawing.Size(69, 20)
        ' Within the Soto-Bilodeau-Doré row, the Tab key goes %F (216), then Sat (220), then this
        ' module box (221). That is the same left-to-right order as on screen.
        TextBoxNiveau2SolModuleSotoTab.TabIndex = 221
        TextBoxNiveau2SolModuleSotoTab.Visible = False
        'TextBoxNiveau2SolSatSoto
        TextBoxNiveau2SolSatSotoTab.Location = New System.Drawing.Point(388, 339)
        TextBoxNiveau2SolSatSotoTab.Name = "TextBoxNiveau2SolSatSoto" & Onglet
        TextBoxNiveau2SolSatSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolSatSotoTab.TabIndex = 220
        TextBoxNiveau2SolSatSotoTab.Visible = False
        'LabelNiveau2SolSatSoto
        LabelNiveau2SolSatSotoTab.AutoSize = True
        LabelNiveau2SolSatSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolSatSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolSatSotoTab.Location = New System.Drawing.Point(257, 342)
        LabelNiveau2SolSatSotoTab.Name = "LabelNiveau2SolSatSoto" & Onglet
        LabelNiveau2SolSatSotoTab.Size = New System.Drawing.Size(125, 13)
        LabelNiveau2SolSatSotoTab.TabIndex = 219
        If General.French = True Then
            LabelNiveau2SolSatSotoTab.Text = "Degré de saturation Sat :"
        Else
            If General.English = True Then
                LabelNiveau2SolSatSotoTab.Text = "Saturation degree Sat :"
            End If
        End If
        LabelNiveau2SolSatSotoTab.Visible = False
        'TextBoxNiveau2SolFineSoto
        TextBoxNiveau2SolFineSotoTab.Location = New System.Drawing.Point(181, 338)
        TextBoxNiveau2SolFineSotoTab.Name = "TextBoxNiveau2SolFineSoto" & Onglet
        TextBoxNiveau2SolFineSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolFineSotoTab.TabIndex = 216
        TextBoxNiveau2SolFineSotoTab.Visible = False
        'LabelNiveau2SolFineSoto
        LabelNiveau2SolFineSotoTab.AutoSize = True
        LabelNiveau2SolFineSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolFineSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolFineSotoTab.Location = New System.Drawing.Point(11, 342)
        LabelNiveau2SolFineSotoTab.Name = "LabelNiveau2SolFineSoto" & Onglet
        LabelNiveau2SolFineSotoTab.Size = New System.Drawing.Size(166, 13)
        LabelNiveau2SolFineSotoTab.TabIndex = 215
        If General.French = True Then
            LabelNiveau2SolFineSotoTab.Text = "Pourcentage de particule fine %F:"
        Else
            If General.English = True Then
                LabelNiveau2SolFineSotoTab.Text = "Percentage of fine particles %F:"
            End If
        End If
        LabelNiveau2SolFineSotoTab.Visible = False
        'LabelNiveau2SolModuleSoto
        LabelNiveau2SolModuleSotoTab.AutoSize = True
        LabelNiveau2SolModuleSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolModuleSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolModuleSotoTab.Location = New System.Drawing.Point(458, 337)
        LabelNiveau2SolModuleSotoTab.Name = "LabelNiveau2SolModuleSoto" & Onglet
        LabelNiveau2SolModuleSotoTab.Size = New System.Drawing.Size(122, 26)
        LabelNiveau2SolModuleSotoTab.TabIndex = 213
        If General.French = True Then
            ' vbCrLf splits the caption over two lines. The 26-px height is two 13-px lines.
            ' MiddleCenter centres both lines in the gap between the Sat box, which ends at
            ' 388+69=457, and the module box at x=576.
            LabelNiveau2SolModuleSotoTab.Text = "Module retrocalculé" & vbCrLf & "essais au moule "
        Else
            If General.English = True Then
                LabelNiveau2SolModuleSotoTab.Text = "Back-calculated Mr" & vbCrLf & "mould tests "
            End If
        End If
        LabelNiveau2SolModuleSotoTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelNiveau2SolModuleSotoTab.Visible = False
        'RadioButtonNiveau2SotoSol
        RadioButtonNiveau2SotoSolTab.AutoSize = True
        RadioButtonNiveau2SotoSolTab.Location = New System.Drawing.Point(24, 314)
        RadioButtonNiveau2SotoSolTab.Name = "RadioButtonNiveau2SotoSol" & Onglet
        RadioButtonNiveau2SotoSolTab.Size = New System.Drawing.Size(267, 17)
        RadioButtonNiveau2SotoSolTab.TabIndex = 210
        RadioButtonNiveau2SotoSolTab.TabStop = True
        If General.French = True Then
            RadioButtonNiveau2SotoSolTab.Text = "Estimation à partir du modèle  Soto, Bilodeau, Doré:"
        Else
            If General.English = True Then
                RadioButtonNiveau2SotoSolTab.Text = "Estimation from the Soto-Bilodeau-Doré model:"
            End If
        End If
        RadioButtonNiveau2SotoSolTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2SotoSolTab.Visible = False
        'TextBoxNiveau2RhodGeorge
        TextBoxNiveau2SolRhodGeorgeTab.Location = New System.Drawing.Point(365, 287)
        TextBoxNiveau2SolRhodGeorgeTab.Name = "TextBoxNiveau2SolRhodGeorge" & Onglet
        TextBoxNiveau2SolRhodGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolRhodGeorgeTab.TabIndex = 209
        TextBoxNiveau2SolRhodGeorgeTab.Visible = False
        'TextBoxNiveau2RhodmaxGeorge
        TextBoxNiveau2SolRhodmaxGeorgeTab.Location = New System.Drawing.Point(180, 287)
        TextBoxNiveau2SolRhodmaxGeorgeTab.Name = "TextBoxNiveau2SolRhodmaxGeorge" & Onglet
        TextBoxNiveau2SolRhodmaxGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolRhodmaxGeorgeTab.TabIndex = 208
        TextBoxNiveau2SolRhodmaxGeorgeTab.Visible = False
        'TextBoxNiveau2CuGeorge
        TextBoxNiveau2SolCuGeorgeTab.Location = New System.Drawing.Point(577, 257)
        TextBoxNiveau2SolCuGeorgeTab.Name = "TextBoxNiveau2SolCuGeorge" & Onglet
        TextBoxNiveau2SolCuGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolCuGeorgeTab.TabIndex = 207
        TextBoxNiveau2SolCuGeorgeTab.Visible = False
        'TextBoxNiveau2SolFineGeorge
        TextBoxNiveau2SolFineGeorgeTab.Location = New System.Drawing.Point(181, 230)
        TextBoxNiveau2SolFineGeorgeTab.Name = "TextBoxNiveau2SolFineGeorge" & Onglet
        TextBoxNiveau2SolFineGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolFineGeorgeTab.TabIndex = 206
        TextBoxNiveau2SolFineGeorgeTab.Visible = False
        'TextBoxNiveau2SolWGeorge
        TextBoxNiveau2SolWGeorgeTab.Location = New System.Drawing.Point(363, 257)
        TextBoxNiveau2SolWGeorgeTab.Name = "TextBoxNiveau2SolWGeorge" & Onglet
        TextBoxNiveau2SolWGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolWGeorgeTab.TabIndex = 204
        TextBoxNiveau2SolWGeorgeTab.Visible = False
        'TextBoxNiveau2SolWoptGeorge
        TextBoxNiveau2SolWoptGeorgeTab.Location = New System.Drawing.Point(181, 257)
        TextBoxNiveau2SolWoptGeorgeTab.Name = "TextBoxNiveau2SolWoptGeorge" & Onglet
        TextBoxNiveau2SolWoptGeorgeTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolWoptGeorgeTab.TabIndex = 203
        TextBoxNiveau2SolWoptGeorgeTab.Visible = False
        'TextBoxNiveau2SolILGeorge
        TextBoxNiveau2SolILGeorgeTab.Location = New System.Drawing.Point(577, 287)
        TextBoxNiveau2SolILGeorgeTab.Name = "TextBoxNiveau2SolILGeorge" & Onglet
        TextBoxNiveau2SolILGeorgeTab.Size = New System.Drawing.Size(69, 20)
        ' Tab order in this grid follows TabIndex, not reading order. The sequence is IL (202) at
        ' bottom right, then Wopt (203), W (204), %F (206), Cu (207), Rhodmax (208) and Rhod
        ' (209). The focus therefore jumps around the grid instead of going row by row.
        TextBoxNiveau2SolILGeorgeTab.TabIndex = 202
        TextBoxNiveau2SolILGeorgeTab.Visible = False
        'LabelNiveau2SolWGeorge
        LabelNiveau2SolWGeorgeTab.AutoSize = True
        LabelNiveau2SolWGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolWGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolWGeorgeTab.Location = New System.Drawing.Point(259, 261)
        LabelNiveau2SolWGeorgeTab.Name = "LabelNiveau2SolWGeorge" & Onglet
        LabelNiveau2SolWGeorgeTab.Size = New System.Drawing.Size(97, 13)
        LabelNiveau2SolWGeorgeTab.TabIndex = 201
        If General.French = True Then
            LabelNiveau2SolWGeorgeTab.Text = "Teneur en eau W :"
        Else
            If General.English = True Then
                LabelNiveau2SolWGeorgeTab.Text = "Water content W :"
            End If
        End If
        LabelNiveau2SolWGeorgeTab.Visible = False
        'LabelNiveau2SolRhodGeorge
        LabelNiveau2SolRhodGeorgeTab.AutoSize = True
        LabelNiveau2SolRhodGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolRhodGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolRhodGeorgeTab.Location = New System.Drawing.Point(259, 291)
        LabelNiveau2SolRhodGeorgeTab.Name = "LabelNiveau2SolRhodGeorge" & Onglet
        LabelNiveau2SolRhodGeorgeTab.Size = New System.Drawing.Size(102, 13)
        LabelNiveau2SolRhodGeorgeTab.TabIndex = 199
        If General.French = True Then
            ' This caption holds the Greek letter ρ and accented letters. Many other captions here
            ' also carry accents, so the source file must be kept in an encoding that preserves
            ' these characters.
            LabelNiveau2SolRhodGeorgeTab.Text = "Densité sèche  ρ d :"
        Else
            If General.English = True Then
                LabelNiveau2SolRhodGeorgeTab.Text = "Dry density  ρ d :"
            End If
        End If
        LabelNiveau2SolRhodGeorgeTab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelNiveau2SolRhodGeorgeTab.Visible = False
        'LabelNiveau2SolRhodmaxGeorge
        LabelNiveau2SolRhodmaxGeorgeTab.AutoSize = True
        LabelNiveau2SolRhodmaxGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolRhodmaxGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolRhodmaxGeorgeTab.Location = New System.Drawing.Point(11, 291)
        LabelNiveau2SolRhodmaxGeorgeTab.Name = "LabelNiveau2SolRhodmaxGeorge" & Onglet
        ' The caption starts at x=11 and is about 167 px wide, so it ends near 178, two pixels
        ' before its box at 180. In the same column, the Wopt caption, about 154 px wide, leaves
        ' more room before its box at 181.
        LabelNiveau2SolRhodmaxGeorgeTab.Size = New System.Drawing.Size(167, 13)
        LabelNiveau2SolRhodmaxGeorgeTab.TabIndex = 200
        If General.French = True Then
            LabelNiveau2SolRhodmaxGeorgeTab.Text = "Densité sèche maximale  ρ dmax :"
        Else
            If General.English = True Then
                LabelNiveau2SolRhodmaxGeorgeTab.Text = "Maximum dry density  ρ dmax :"
            End If
        End If
        LabelNiveau2SolRhodmaxGeorgeTab.Visible = False
        'LabelNiveau2SolWoptGeorge
        LabelNiveau2SolWoptGeorgeTab.AutoSize = True
        LabelNiveau2SolWoptGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolWoptGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolWoptGeorgeTab.Location = New System.Drawing.Point(11, 261)
        LabelNiveau2SolWoptGeorgeTab.Name = "LabelNiveau2SolWoptGeorge" & Onglet
        LabelNiveau2SolWoptGeorgeTab.Size = New System.Drawing.Size(154, 13)
        LabelNiveau2SolWoptGeorgeTab.TabIndex = 198
        If General.French = True Then
            LabelNiveau2SolWoptGeorgeTab.Text = "Teneur en eau optimale Wopt :"
        Else
            If General.English = True Then
                LabelNiveau2SolWoptGeorgeTab.Text = "Optimal water content Wopt :"
            End If
        End If
        LabelNiveau2SolWoptGeorgeTab.Visible = False
        'LabelNiveau2SolILGeorge
        LabelNiveau2SolILGeorgeTab.AutoSize = True
        LabelNiveau2SolILGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolILGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolILGeorgeTab.Location = New System.Drawing.Point(443, 291)
        LabelNiveau2SolILGeorgeTab.Name = "LabelNiveau2SolILGeorge" & Onglet
        LabelNiveau2SolILGeorgeTab.Size = New System.Drawing.Size(107, 13)
        LabelNiveau2SolILGeorgeTab.TabIndex = 197
        If General.French = True Then
            LabelNiveau2SolILGeorgeTab.Text = "Indice de liquidité IL :"
        Else
            If General.English = True Then
                LabelNiveau2SolILGeorgeTab.Text = "Liquidity index LI :"
            End If
        End If
        LabelNiveau2SolILGeorgeTab.Visible = False
        'LabelNiveau2SolFineGeorge
        LabelNiveau2SolFineGeorgeTab.AutoSize = True
        LabelNiveau2SolFineGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolFineGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolFineGeorgeTab.Location = New System.Drawing.Point(11, 234)
        LabelNiveau2SolFineGeorgeTab.Name = "LabelNiveau2SolFineGeorge" & Onglet
        LabelNiveau2SolFineGeorgeTab.Size = New System.Drawing.Size(166, 13)
        LabelNiveau2SolFineGeorgeTab.TabIndex = 195
        If General.French = True Then
            LabelNiveau2SolFineGeorgeTab.Text = "Pourcentage de particule fine %F:"
        Else
            If General.English = True Then
                LabelNiveau2SolFineGeorgeTab.Text = "Percentage of fine particles %F:"
            End If
        End If
        LabelNiveau2SolFineGeorgeTab.Visible = False
        'LabelNiveau2SolCuGeorge
        LabelNiveau2SolCuGeorgeTab.AutoSize = True
        LabelNiveau2SolCuGeorgeTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolCuGeorgeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolCuGeorgeTab.Location = New System.Drawing.Point(443, 261)
        LabelNiveau2SolCuGeorgeTab.Name = "LabelNiveau2SolCuGeorge" & Onglet
        LabelNiveau2SolCuGeorgeTab.Size = New System.Drawing.Size(135, 13)
        LabelNiveau2SolCuGeorgeTab.TabIndex = 194
        If General.French = True Then
            LabelNiveau2SolCuGeorgeTab.Text = "Coefficient d'uniformité Cu :"
        Else
            If General.English = True Then
                LabelNiveau2SolCuGeorgeTab.Text = "Coefficient of uniformity Cu :"
            End If
        End If
        LabelNiveau2SolCuGeorgeTab.Visible = False
        'TextBoxNiveau2CBR
        TextBoxNiveau2SolCBRTab.Location = New System.Drawing.Point(168, 413)
        TextBoxNiveau2SolCBRTab.Name = "TextBoxNiveau2SolCBR" & Onglet
        TextBoxNiveau2SolCBRTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau2SolCBRTab.TabIndex = 193
        TextBoxNiveau2SolCBRTab.Visible = False
        'LabelNiveau2CBR
        LabelNiveau2SolCBRTab.AutoSize = True
        LabelNiveau2SolCBRTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolCBRTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau2SolCBRTab.Location = New System.Drawing.Point(16, 418)
        LabelNiveau2SolCBRTab.Name = "LabelNiveau2SolCBR" & Onglet
        LabelNiveau2SolCBRTab.Size = New System.Drawing.Size(140, 13)
        LabelNiveau2SolCBRTab.TabIndex = 192
        ' Same text in both languages, so it is assigned outside any language test.
        LabelNiveau2SolCBRTab.Text = "California Bearing Ratio (%) :"
        LabelNiveau2SolCBRTab.Visible = False
        'RadioButtonNiveau2CBR
        RadioButtonNiveau2CBRSolTab.AutoSize = True
        RadioButtonNiveau2CBRSolTab.Location = New System.Drawing.Point(24, 392)
        RadioButtonNiveau2CBRSolTab.Name = "RadioButtonNiveau2CBRSol" & Onglet
        RadioButtonNiveau2CBRSolTab.Size = New System.Drawing.Size(151, 17)
        RadioButtonNiveau2CBRSolTab.TabIndex = 187
        RadioButtonNiveau2CBRSolTab.TabStop = True
        If General.French = True Then
            RadioButtonNiveau2CBRSolTab.Text = "Estimation à partir du CBR:"
        Else
            If General.English = True Then
                RadioButtonNiveau2CBRSolTab.Text = "Estimation based on CBR:"
            End If
        End If
        RadioButtonNiveau2CBRSolTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2CBRSolTab.Visible = False
        'RadioButtonNiveau2George
        RadioButtonNiveau2GeorgeSolTab.AutoSize = True
        ' Level 2 offers three estimation methods stacked by y. Rahim and George is at 192, with
        ' its inputs from 207 to 307. Soto-Bilodeau-Doré is at 314, with inputs from 337 to 391.
        ' CBR is at 392, with its value at 413. A new input for one method must fit within that
        ' method's band.
        RadioButtonNiveau2GeorgeSolTab.Location = New System.Drawing.Point(24, 192)
        RadioButtonNiveau2GeorgeSolTab.Name = "RadioButtonNiveau2GeorgeSol" & Onglet
        RadioButtonNiveau2GeorgeSolTab.Size = New System.Drawing.Size(246, 17)
        RadioButtonNiveau2GeorgeSolTab.TabIndex = 186
        RadioButtonNiveau2GeorgeSolTab.TabStop = True
        If General.French = True Then
            RadioButtonNiveau2GeorgeSolTab.Text = "Estimation à partir du modèle Rahim et George:"
        Else
            If General.English = True Then
                RadioButtonNiveau2GeorgeSolTab.Text = "Estimation from the Rahim and George model:"
            End If
        End If
        RadioButtonNiveau2GeorgeSolTab.UseVisualStyleBackColor = True
        RadioButtonNiveau2GeorgeSolTab.Visible = False
        'LabelNiveau1K22LabTab
        LabelNiveau1SolK22LabTab.AutoSize = True
        LabelNiveau1SolK22LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK22LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        ' The digit labels use a 7.5-pt font, smaller than the 8.25-pt captions, and sit four
        ' pixels lower than the "Parameter k" caption they follow (89 against 85). The caption,
        ' the lowered digit and the entry box therefore read as k with an index. The digit is the
        ' same in both languages, so it is assigned without a language test.
        LabelNiveau1SolK22LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolK22LabTab.Location = New System.Drawing.Point(277, 89)
        LabelNiveau1SolK22LabTab.Name = "LabelNiveau1SolK22Lab" & Onglet
        LabelNiveau1SolK22LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK22LabTab.TabIndex = 185
        LabelNiveau1SolK22LabTab.Text = "2"
        LabelNiveau1SolK22LabTab.Visible = False
        'LabelNiveau1K11LabTab
        LabelNiveau1SolK11LabTab.AutoSize = True
        LabelNiveau1SolK11LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK11LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1SolK11LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolK11LabTab.Location = New System.Drawing.Point(106, 89)
        LabelNiveau1SolK11LabTab.Name = "LabelNiveau1SolK11Lab" & Onglet
        LabelNiveau1SolK11LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK11LabTab.TabIndex = 184
        LabelNiveau1SolK11LabTab.Text = "1"
        LabelNiveau1SolK11LabTab.Visible = False
        'TextBoxNiveau1SolTerrainTab
        TextBoxNiveau1SolTerrainTab.Location = New System.Drawing.Point(303, 149)
        TextBoxNiveau1SolTerrainTab.Name = "TextBoxNiveau1SolTerrain" & Onglet
        TextBoxNiveau1SolTerrainTab.Size = New System.Drawing.Size(104, 20)
        TextBoxNiveau1SolTerrainTab.TabIndex = 183
        TextBoxNiveau1SolTerrainTab.Visible = False
        'LabelNiveau1SolTerrain
        LabelNiveau1SolTerrainTab.AutoSize = True
        LabelNiveau1SolTerrainTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolTerrainTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolTerrainTab.Location = New System.Drawing.Point(35, 152)
        LabelNiveau1SolTerrainTab.Name = "LabelNiveau1SolTerrain" & Onglet
        LabelNiveau1SolTerrainTab.Size = New System.Drawing.Size(254, 13)
        LabelNiveau1SolTerrainTab.TabIndex = 180
        If General.French = True Then
            LabelNiveau1SolTerrainTab.Text = "Mesure au déflectomètre portable (module en MPa) :"
        Else
            If General.English = True Then
                LabelNiveau1SolTerrainTab.Text = "Portable deflectometer measurement (module in MPa) :"
            End If
        End If
        LabelNiveau1SolTerrainTab.Visible = False
        'RadioButtonNiveau1Terrain
        RadioButtonNiveau1TerrainSolTab.AutoSize = True
        ' The field radio button sits at y=106, just under the k row, which ends at 104. Its
        ' prompt and combo follow, from 122 to 143.
        RadioButtonNiveau1TerrainSolTab.Location = New System.Drawing.Point(24, 106)
        RadioButtonNiveau1TerrainSolTab.Name = "RadioButtonNiveau1TerrainSol" & Onglet
        RadioButtonNiveau1TerrainSolTab.Size = New System.Drawing.Size(170, 17)
        RadioButtonNiveau1TerrainSolTab.TabIndex = 178
        RadioButtonNiveau1TerrainSolTab.TabStop = True
        If General.French = True Then
            RadioButtonNiveau1TerrainSolTab.Text = "Essais de module sur le terrain:"
        Else
            If General.English = True Then
                RadioButtonNiveau1TerrainSolTab.Text = "Field module tests:"
            End If
        End If
        RadioButtonNiveau1TerrainSolTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1TerrainSolTab.Visible = False
        'RadioButtonNiveau1Lab
        RadioButtonNiveau1LabSolTab.AutoSize = True
        ' The laboratory radio button starts at y=40, right under the level 1 heading, which
        ' covers 22 to 39. Like every radio button in this box, it is indented to x=24 from the
        ' checkboxes at x=5.
        RadioButtonNiveau1LabSolTab.Location = New System.Drawing.Point(24, 40)
        RadioButtonNiveau1LabSolTab.Name = "RadioButtonNiveau1LabSol" & Onglet
        RadioButtonNiveau1LabSolTab.Size = New System.Drawing.Size(132, 17)
        RadioButtonNiveau1LabSolTab.TabIndex = 177
        RadioButtonNiveau1LabSolTab.TabStop = True
        If General.French = True Then
            RadioButtonNiveau1LabSolTab.Text = "Mesures de laboratoire"
        Else
            If General.English = True Then
                RadioButtonNiveau1LabSolTab.Text = "Laboratory measurements"
            End If
        End If
        RadioButtonNiveau1LabSolTab.UseVisualStyleBackColor = True
        RadioButtonNiveau1LabSolTab.Visible = False
        'TextBoxNiveau1SolK2LabTab
        TextBoxNiveau1SolK2LabTab.Location = New System.Drawing.Point(292, 83)
        TextBoxNiveau1SolK2LabTab.Name = "TextBoxNiveau1SolK2Lab" & Onglet
        TextBoxNiveau1SolK2LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1SolK2LabTab.TabIndex = 176
        TextBoxNiveau1SolK2LabTab.Visible = False
        'LabelNiveau1K2LabTab
        LabelNiveau1SolK2LabTab.AutoSize = True
        LabelNiveau1SolK2LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK2LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolK2LabTab.Location = New System.Drawing.Point(214, 85)
        LabelNiveau1SolK2LabTab.Name = "LabelNiveau1SolK2Lab" & Onglet
        LabelNiveau1SolK2LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK2LabTab.TabIndex = 175
        If General.French = True Then
            LabelNiveau1SolK2LabTab.Text = "Paramètre k"
        Else
            If General.English = True Then
                LabelNiveau1SolK2LabTab.Text = "Parameter k"
            End If
        End If
        LabelNiveau1SolK2LabTab.Visible = False
        'TextBoxK1LabTab
        TextBoxNiveau1SolK1LabTab.Location = New System.Drawing.Point(121, 83)
        TextBoxNiveau1SolK1LabTab.Name = "TextBoxNiveau1SolK1Lab" & Onglet
        TextBoxNiveau1SolK1LabTab.Size = New System.Drawing.Size(69, 20)
        TextBoxNiveau1SolK1LabTab.TabIndex = 174
        TextBoxNiveau1SolK1LabTab.Visible = False
        'LabelNiveau1K1LabTab
        LabelNiveau1SolK1LabTab.AutoSize = True
        LabelNiveau1SolK1LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK1LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolK1LabTab.Location = New System.Drawing.Point(43, 85)
        LabelNiveau1SolK1LabTab.Name = "LabelNiveau1SolK1Lab" & Onglet
        LabelNiveau1SolK1LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK1LabTab.TabIndex = 173
        If General.French = True Then
            LabelNiveau1SolK1LabTab.Text = "Paramètre k"
        Else
            If General.English = True Then
                LabelNiveau1SolK1LabTab.Text = "Parameter k"
            End If
        End If
        LabelNiveau1SolK1LabTab.Visible = False
        'LabelNiveau1SolK33Lab
        LabelNiveau1SolK33LabTab.AutoSize = True
        LabelNiveau1SolK33LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK33LabTab.FlatStyle = System.Windows.Forms.FlatStyle.System
        LabelNiveau1SolK33LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The k3 group sits one pixel lower than k1 and k2. Its digit is at 90 against 89, its
        ' caption at 86 against 85, and its box at 84 against 83, so the three k3 parts keep the
        ' same offsets as the other two groups.
        LabelNiveau1SolK33LabTab.Location = New System.Drawing.Point(450, 90)
        LabelNiveau1SolK33LabTab.Name = "LabelNiveau1SolK33Lab" & Onglet
        LabelNiveau1SolK33LabTab.Size = New System.Drawing.Size(13, 13)
        LabelNiveau1SolK33LabTab.TabIndex = 233
        LabelNiveau1SolK33LabTab.Text = "3"
        LabelNiveau1SolK33LabTab.Visible = False
        'TextBoxNiveau1SolK3Lab
        TextBoxNiveau1SolK3LabTab.Location = New System.Drawing.Point(465, 84)
        TextBoxNiveau1SolK3LabTab.Name = "TextBoxNiveau1SolK3Lab" & Onglet
        TextBoxNiveau1SolK3LabTab.Size = New System.Drawing.Size(69, 20)
        ' With TabIndex 232, this box is the last focusable control in the mechanical box. It
        ' stands beside k1 (174) and k2 (176), but the Tab key reaches it only after every prompt
        ' combo and the parameter b box (230).
        TextBoxNiveau1SolK3LabTab.TabIndex = 232
        TextBoxNiveau1SolK3LabTab.Visible = False
        'LabelNiveau1K3LabTab
        LabelNiveau1SolK3LabTab.AutoSize = True
        LabelNiveau1SolK3LabTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau1SolK3LabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNiveau1SolK3LabTab.Location = New System.Drawing.Point(387, 86)
        LabelNiveau1SolK3LabTab.Name = "LabelNiveau1SolK3Lab" & Onglet
        LabelNiveau1SolK3LabTab.Size = New System.Drawing.Size(64, 13)
        LabelNiveau1SolK3LabTab.TabIndex = 231
        If General.French = True Then
            LabelNiveau1SolK3LabTab.Text = "Paramètre k"
        Else
            If General.English = True Then
                LabelNiveau1SolK3LabTab.Text = "Parameter k"
            End If
        End If
        LabelNiveau1SolK3LabTab.Visible = False
        'NumericUpDownNiveau3SolModule
        NumericUpDownNiveau3SolModuleTab.Location = New System.Drawing.Point(325, 469)
        ' New Decimal(New Integer() {100000, 0, 0, 0}) gives the low, middle and high 32-bit words
        ' plus a flags word with scale 0, which is exactly 100000. Minimum, Increment and
        ' DecimalPlaces keep their defaults, so the modulus is a whole number from 0 to 100000
        ' MPa. A typed value above the maximum is brought back to 100000 when the control
        ' validates.
        NumericUpDownNiveau3SolModuleTab.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDownNiveau3SolModuleTab.Name = "NumericUpDownNiveau3SolModule" & Onglet
        NumericUpDownNiveau3SolModuleTab.Size = New System.Drawing.Size(120, 20)
        ' With TabIndex 172, the level 3 modulus comes right after the parameter b button (83) in
        ' Tab order. It therefore precedes every level 1 and level 2 field, the first of which is
        ' the k1 box at 174, even though it sits at the bottom of the box.
        NumericUpDownNiveau3SolModuleTab.TabIndex = 172
        NumericUpDownNiveau3SolModuleTab.Visible = False
        'LabelNiveau3SolModuleTab
        LabelNiveau3SolModuleTab.AutoSize = True
        LabelNiveau3SolModuleTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau3SolModuleTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption ends at about 149+174=323, two pixels before the modulus field at x=325.
        ' That is the same x as the laboratory and Rahim and George combos, so the level 3 field
        ' lines up with them.
        LabelNiveau3SolModuleTab.Location = New System.Drawing.Point(149, 473)
        LabelNiveau3SolModuleTab.Name = "LabelNiveau3SolModule" & Onglet
        LabelNiveau3SolModuleTab.Size = New System.Drawing.Size(174, 13)
        LabelNiveau3SolModuleTab.TabIndex = 171
        If General.French = True Then
            LabelNiveau3SolModuleTab.Text = "Valeur du module réversible (MPa) :"
        Else
            If General.English = True Then
                LabelNiveau3SolModuleTab.Text = "Resilient modulus value (MPa) :"
            End If
        End If
        LabelNiveau3SolModuleTab.Visible = False
        'CheckBoxNiveau3SolTab
        CheckBoxNiveau3SolTab.AutoSize = True
        CheckBoxNiveau3SolTab.Location = New System.Drawing.Point(5, 444)
        CheckBoxNiveau3SolTab.Name = "CheckBoxNiveau3Sol" & Onglet
        CheckBoxNiveau3SolTab.Size = New System.Drawing.Size(608, 17)
        CheckBoxNiveau3SolTab.TabIndex = 5
        ' The run of underscores draws a divider across the box after the heading. AutoSize makes
        ' the checkbox width follow the text, so the French and English strings carry different
        ' underscore counts to land near 608 to 610 px. From x=5 that ends around 615, inside the
        ' 650-px box. Changing the wording means adjusting the underscores so the rule does not
        ' run past the edge.
        If General.French = True Then
            CheckBoxNiveau3SolTab.Text = "Niveau 3 : Valeur typique du matériau _________________________________________________________________________"
        Else
            If General.English = True Then
                CheckBoxNiveau3SolTab.Text = "Level 3: Typical material value   _____________________________________________________________________________"
            End If
        End If
        ' No Checked value is set and no handler is attached to any of the three level checkboxes
        ' here. They start in whatever state the caller left them, which is unchecked for a new
        ' CheckBox.
        CheckBoxNiveau3SolTab.UseVisualStyleBackColor = True
        'CheckBoxNiveau2SolTab
        CheckBoxNiveau2SolTab.AutoSize = True
        ' The level 2 heading covers y=172 to 189. It starts three pixels below the field text
        ' box, which ends level 1 at 169.
        CheckBoxNiveau2SolTab.Location = New System.Drawing.Point(5, 172)
        CheckBoxNiveau2SolTab.Name = "CheckBoxNiveau2Sol" & Onglet
        CheckBoxNiveau2SolTab.Size = New System.Drawing.Size(610, 17)
        CheckBoxNiveau2SolTab.TabIndex = 4
        If General.French = True Then
            CheckBoxNiveau2SolTab.Text = "Niveau 2 :  Estimation à partir des propriétés physiques ___________________________________________________________"
        Else
            If General.English = True Then
                CheckBoxNiveau2SolTab.Text = "Level 2: Estimation from physical properties  ____________________________________________________________________"
            End If
        End If
        CheckBoxNiveau2SolTab.UseVisualStyleBackColor = True
        'CheckBoxNiveau1SolTab
        CheckBoxNiveau1SolTab.AutoSize = True
        CheckBoxNiveau1SolTab.Location = New System.Drawing.Point(5, 22)
        CheckBoxNiveau1SolTab.Name = "CheckBoxNiveau1Sol" & Onglet
        CheckBoxNiveau1SolTab.Size = New System.Drawing.Size(609, 17)
        ' Keyboard tab order inside this box follows TabIndex, not position. The level checkboxes
        ' (3, 4, 5) come first, then the other fields from 83 upward; the "Parameter b" button has
        ' 83. Renumbering a field changes where the Tab key lands.
        CheckBoxNiveau1SolTab.TabIndex = 3
        If General.French = True Then
            CheckBoxNiveau1SolTab.Text = "Niveau 1 : Mesure obtenue en laboratoire _____________________________________________________________________"
        Else
            If General.English = True Then
                CheckBoxNiveau1SolTab.Text = "Level 1: Laboratory measurement  ___________________________________________________________________________"
            End If
        End If
        CheckBoxNiveau1SolTab.UseVisualStyleBackColor = True

        'LabelNiveau2SolParametreBSotoTab
        LabelNiveau2SolParametreBSotoTab.AutoSize = True
        LabelNiveau2SolParametreBSotoTab.BackColor = System.Drawing.SystemColors.Control
        LabelNiveau2SolParametreBSotoTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The caption starts at x=320 and is about 70 px wide, ending at 390, exactly where the
        ' value box begins. Its y of 371 matches the "Case of sands" caption on the same row.
        LabelNiveau2SolParametreBSotoTab.Location = New System.Drawing.Point(320, 371)
        LabelNiveau2SolParametreBSotoTab.Name = "LabelNiveau2SolParametreBSoto" & Onglet
        LabelNiveau2SolParametreBSotoTab.Size = New System.Drawing.Size(70, 13)
        LabelNiveau2SolParametreBSotoTab.TabIndex = 229
        If General.French = True Then
            LabelNiveau2SolParametreBSotoTab.Text = "Paramètre b :"
        Else
            If General.English = True Then
                LabelNiveau2SolParametreBSotoTab.Text = "Parameter b :"
            End If
        End If
        LabelNiveau2SolParametreBSotoTab.Visible = False
        'TextBoxNiveau2ParametreBSoto
        TextBoNiveau2SolParametreBSotoTab.Location = New System.Drawing.Point(390, 368)
        ' The control name is built from the prefix exactly as written here,
        ' "TextBoNiveau2SolParametreBSoto", plus the tab suffix. A lookup by name has to use that
        ' same spelling.
        TextBoNiveau2SolParametreBSotoTab.Name = "TextBoNiveau2SolParametreBSoto" & Onglet
        TextBoNiveau2SolParametreBSotoTab.Size = New System.Drawing.Size(69, 20)
        TextBoNiveau2SolParametreBSotoTab.TabIndex = 230
        TextBoNiveau2SolParametreBSotoTab.Visible = False
        ' Read-only, so parameter b cannot be typed here; only code can change it. The text starts
        ' at "0", so the box holds a number from the start, even before b has been determined.
        TextBoNiveau2SolParametreBSotoTab.ReadOnly = True
        TextBoNiveau2SolParametreBSotoTab.Text = "0"

        'GroupBoxCommentaire
        GroupBoxCommentaireTab.Visible = False
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauFixeTab)
        GroupBoxCommentaireTab.Controls.Add(LabelInfoMateriauTab)
        GroupBoxCommentaireTab.Controls.Add(LabelWarningNumericTab)
        ' The comment box runs from y=612 to 676 (612+64), so the tab needs a client height of
        ' about 676 px for it to be fully visible.
        GroupBoxCommentaireTab.Location = New System.Drawing.Point(14, 612)
        GroupBoxCommentaireTab.Name = "GroupBoxCommentaire" & Onglet
        ' The comment box is placed at x=14, two pixels right of the other two boxes at x=12. Its
        ' right edge is therefore at 664, against 662 for the others.
        GroupBoxCommentaireTab.Size = New System.Drawing.Size(650, 64)
        GroupBoxCommentaireTab.TabIndex = 8
        GroupBoxCommentaireTab.TabStop = False
        ' The caption is the same in French and English, so it is set unconditionally.
        GroupBoxCommentaireTab.Text = "Information"
        'LabelInfoMateriauFixe
        LabelInfoMateriauFixeTab.AutoSize = True
        LabelInfoMateriauFixeTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauFixeTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The fixed caption starts at x=6 and is about 108 px wide, ending at 114. That is where
        ' the material information label starts, on the same y=18, so the two read as one line.
        ' Both labels are AutoSize, so the shorter English caption leaves a small gap before the
        ' second label.
        LabelInfoMateriauFixeTab.Location = New System.Drawing.Point(6, 18)
        LabelInfoMateriauFixeTab.Name = "LabelInfoMateriauFixe" & Onglet
        LabelInfoMateriauFixeTab.Size = New System.Drawing.Size(108, 13)
        LabelInfoMateriauFixeTab.TabIndex = 172
        If General.French = True Then
            LabelInfoMateriauFixeTab.Text = "Materiau selectionné:"
        Else
            If General.English = True Then
                LabelInfoMateriauFixeTab.Text = "Selected material:"
            End If
        End If
        LabelInfoMateriauFixeTab.Visible = False
        'LabelInfoMateriau
        LabelInfoMateriauTab.AutoSize = True
        LabelInfoMateriauTab.BackColor = System.Drawing.SystemColors.Control
        LabelInfoMateriauTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelInfoMateriauTab.Location = New System.Drawing.Point(114, 18)
        LabelInfoMateriauTab.Name = "LabelInfoMateriau" & Onglet
        LabelInfoMateriauTab.Size = New System.Drawing.Size(130, 13)
        LabelInfoMateriauTab.TabIndex = 171
        If General.French = True Then
            LabelInfoMateriauTab.Text = "Information sur le materiau"
        Else
            If General.English = True Then
                LabelInfoMateriauTab.Text = "Material information"
            End If
        End If
        LabelInfoMateriauTab.Visible = False
        'LabelWarningNumeric
        LabelWarningNumericTab.AutoSize = True
        ' Dark red: red 192, no green or blue, full opacity. The warning is shown inside the
        ' comment box but stays hidden until its own Visible becomes True.
        LabelWarningNumericTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The warning sits on a second row, y=41 to 54, under the material line at 18. It ends
        ' near 141+354=495, inside the 650-px box and within the box's 64-px height.
        LabelWarningNumericTab.Location = New System.Drawing.Point(141, 41)
        LabelWarningNumericTab.Name = "LabelWarningNumeric" & Onglet
        LabelWarningNumericTab.Size = New System.Drawing.Size(354, 13)
        LabelWarningNumericTab.TabIndex = 150
        If General.French = True Then
            LabelWarningNumericTab.Text = "Attention : Veuillez verifier votre coefficient et entrer une valeur numérique"
        Else
            If General.English = True Then
                LabelWarningNumericTab.Text = "Warning: Please check your coefficient and enter a numerical value"
            End If
        End If
        LabelWarningNumericTab.Visible = False

        ' The three boxes were hidden before being filled and are shown only here, after every
        ' child is configured. If anything above throws, they stay hidden rather than appearing
        ' half laid out. Children keep their own Visible setting, so every field set to False
        ' above stays hidden after this.
        GroupBoxPropriétéSolTab.Visible = True
        GroupBoxProprieteMecaniqueSolTab.Visible = True
        GroupBoxCommentaireTab.Visible = True

    End Sub


    ''' <summary>
    ''' Creates the controls of an "Autre Couche" / "Other layer" tab and lays them out with
    ''' CreerCoucheAutre, in the order of its parameter list. The fields are passed ByRef, so each
    ''' new control is stored in its WithEvents field when this returns, and the field's Handles
    ''' clauses take it over.
    ''' </summary>
    Private Sub CreerTabAutre(Tab As TabPage, ByRef GroupBoxTypeCoucheAutreTab As GroupBox, ByRef GroupBoxProprieteCoucheAutreTab As GroupBox, ByRef LabelAVenirTab As Label, ByRef PictureBoxAVenirTab As PictureBox, ByRef RadioButtonCoucheRenforcementTab As RadioButton, ByRef RadioButtonCoucheDrainanteTab As RadioButton, ByRef RadioButtonCoucheIsolanteTab As RadioButton, ByRef GroupBoxInformationTab As GroupBox, ByRef LabelInformationLigne2Tab As Label, ByRef LabelInformationLigne1Tab As Label, ByRef LabelInformationDrenajeLigne1Tab As Label, ByRef ComboBoxAutreMateriauTab As ComboBox, ByRef LabelAutreCoucheSelectionTab As Label, ByRef TextBoxKfTab As TextBox, ByRef TextBoxResistanceCTab As TextBox, ByRef LabelKfTab As Label, ByRef LabelResistanceCTab As Label, ByRef TextBoxKuTab As TextBox, ByRef TextBoxModuleCTab As TextBox, ByRef LabelKuTab As Label, ByRef LabelModuleCTab As Label, ByRef NumericUpDownEpaisseurIsolantTab As NumericUpDown, ByRef LabelEpaisseurIsolantTab As Label, ByRef RadioButtonMethode1Tab As RadioButton, ByRef RadioButtonMethode2Tab As RadioButton, ByRef LabelMethodeProtectionTab As Label, ByRef TextBoxWTab As TextBox, ByRef TextBoxMasseVolumiqueTab As TextBox, ByRef TextBoxFineTab As TextBox, ByRef TextBoxSp0Tab As TextBox, ByRef TextBoxKsTab As TextBox, ByRef LabelAvgSR_SRrefTab As Label, ByRef TextAvgSR_SRrefTab As TextBox, ByRef Label_FPTab As Label, ByRef Label_EteTab As Label, ByRef Label_AutTab As Label, ByRef Label_TempsTab As Label, ByRef Label_SRrefTab As Label, ByRef Label_SRdefTab As Label, ByRef Label_GainTab As Label, ByRef Label_FactorS_sdrTab As Label, ByRef Label_FactorS_drTab As Label, ByRef Text_Temps_FPTab As NumericUpDown, ByRef Text_Temps_EteTab As NumericUpDown, ByRef Text_Temps_AutTab As NumericUpDown, ByRef Text_SRref_FPTab As NumericUpDown, ByRef Text_SRref_EteTab As NumericUpDown, ByRef Text_SRref_AutTab As NumericUpDown, ByRef Text_SRdef_FPTab As TextBox, ByRef Text_SRdef_EteTab As TextBox, ByRef Text_SRdef_AutTab As TextBox, ByRef Text_Gain_FPTab As TextBox, ByRef Text_Gain_EteTab As TextBox, ByRef Text_Gain_AutTab As TextBox, ByRef Text_FactorS_sdr_FPTab As TextBox, ByRef Text_FactorS_sdr_EteTab As TextBox, ByRef Text_FactorS_sdr_AutTab As TextBox, ByRef Text_FactorS_dr_FPTab As TextBox, ByRef Text_FactorS_dr_EteTab As TextBox, ByRef Text_FactorS_dr_AutTab As TextBox)

        ' Unlike CreerTabSol, which receives controls that already exist, this method builds every
        ' control itself, 60 in all, before any layout happens. When an argument is a WithEvents
        ' field, VB passes it copy-in/copy-out. Code that reads that field while this method or
        ' CreerCoucheAutre runs therefore still sees the earlier control. If the method is called
        ' again for the same fields, it creates fresh instances; the controls the fields held
        ' before are neither removed nor disposed here.
        GroupBoxTypeCoucheAutreTab = New GroupBox
        GroupBoxProprieteCoucheAutreTab = New GroupBox
        LabelAVenirTab = New Label
        PictureBoxAVenirTab = New PictureBox
        ' The three RadioButtonCouche… buttons are created unchecked. WinForms groups radio
        ' buttons by parent, so whether they exclude each other depends on the container
        ' CreerCoucheAutre gives them.
        RadioButtonCoucheRenforcementTab = New RadioButton
        RadioButtonCoucheDrainanteTab = New RadioButton
        RadioButtonCoucheIsolanteTab = New RadioButton
        GroupBoxInformationTab = New GroupBox
        LabelInformationLigne2Tab = New Label
        LabelInformationLigne1Tab = New Label
        LabelInformationDrenajeLigne1Tab = New Label
        ComboBoxAutreMateriauTab = New ComboBox
        LabelAutreCoucheSelectionTab = New Label
        TextBoxKfTab = New TextBox
        TextBoxResistanceCTab = New TextBox
        LabelKfTab = New Label
        LabelResistanceCTab = New Label
        TextBoxKuTab = New TextBox
        TextBoxModuleCTab = New TextBox
        LabelKuTab = New Label
        LabelModuleCTab = New Label
        ' This thickness spinner is created with the NumericUpDown defaults. Any range, step or
        ' decimal places it ends up with come from CreerCoucheAutre or later code, not from this
        ' line.
        NumericUpDownEpaisseurIsolantTab = New NumericUpDown
        LabelEpaisseurIsolantTab = New Label
        ' RadioButtonMethode1Tab and RadioButtonMethode2Tab are radio buttons as well. If they
        ' share a parent with the three RadioButtonCouche… buttons, all five form one group, and
        ' checking one clears the other four.
        RadioButtonMethode1Tab = New RadioButton
        RadioButtonMethode2Tab = New RadioButton
        LabelMethodeProtectionTab = New Label
        TextBoxWTab = New TextBox
        TextBoxMasseVolumiqueTab = New TextBox
        TextBoxFineTab = New TextBox
        TextBoxSp0Tab = New TextBox
        TextBoxKsTab = New TextBox
        LabelAvgSR_SRrefTab = New Label
        TextAvgSR_SRrefTab = New TextBox
        Label_FPTab = New Label
        Label_EteTab = New Label
        Label_AutTab = New Label
        Label_TempsTab = New Label
        Label_SRrefTab = New Label
        Label_SRdefTab = New Label
        Label_GainTab = New Label
        Label_FactorS_sdrTab = New Label
        Label_FactorS_drTab = New Label
        ' The FP, Ete and Aut columns are built row by row, one control per suffix in each row.
        ' The Temps and SRref rows are NumericUpDown controls, and the SRdef, Gain, FactorS_sdr
        ' and FactorS_dr rows are TextBox controls. That makes 6 spinners and 12 text boxes. The
        ' two kinds expose their contents differently, through Value and through Text.
        Text_Temps_FPTab = New NumericUpDown
        Text_Temps_EteTab = New NumericUpDown
        Text_Temps_AutTab = New NumericUpDown
        Text_SRref_FPTab = New NumericUpDown
        Text_SRref_EteTab = New NumericUpDown
        Text_SRref_AutTab = New NumericUpDown
        Text_SRdef_FPTab = New TextBox
        Text_SRdef_EteTab = New TextBox
        Text_SRdef_AutTab = New TextBox
        Text_Gain_FPTab = New TextBox
        Text_Gain_EteTab = New TextBox
        Text_Gain_AutTab = New TextBox
        Text_FactorS_sdr_FPTab = New TextBox
        Text_FactorS_sdr_EteTab = New TextBox
        Text_FactorS_sdr_AutTab = New TextBox
        Text_FactorS_dr_FPTab = New TextBox
        Text_FactorS_dr_EteTab = New TextBox
        Text_FactorS_dr_AutTab = New TextBox

        ' The arguments follow this method's own parameter order, control for control. Many
        ' parameters share a type, for example the labels, text boxes and NumericUpDowns. Swapping
        ' two of the same type still compiles, but it hands the wrong control to a position, so
        ' any edit to either list must keep both lists aligned.
        CreerCoucheAutre(Tab, GroupBoxTypeCoucheAutreTab, GroupBoxProprieteCoucheAutreTab, LabelAVenirTab, PictureBoxAVenirTab, RadioButtonCoucheRenforcementTab, RadioButtonCoucheDrainanteTab, RadioButtonCoucheIsolanteTab, GroupBoxInformationTab, LabelInformationLigne2Tab, LabelInformationLigne1Tab, LabelInformationDrenajeLigne1Tab, ComboBoxAutreMateriauTab, LabelAutreCoucheSelectionTab, TextBoxKfTab, TextBoxResistanceCTab, LabelKfTab, LabelResistanceCTab, TextBoxKuTab, TextBoxModuleCTab, LabelKuTab, LabelModuleCTab, NumericUpDownEpaisseurIsolantTab, LabelEpaisseurIsolantTab, RadioButtonMethode1Tab, RadioButtonMethode2Tab, LabelMethodeProtectionTab, TextBoxWTab, TextBoxMasseVolumiqueTab, TextBoxFineTab, TextBoxSp0Tab, TextBoxKsTab, LabelAvgSR_SRrefTab, TextAvgSR_SRrefTab, Label_FPTab, Label_EteTab, Label_AutTab, Label_TempsTab, Label_SRrefTab, Label_SRdefTab, Label_GainTab, Label_FactorS_sdrTab, Label_FactorS_drTab, Text_Temps_FPTab, Text_Temps_EteTab, Text_Temps_AutTab, Text_SRref_FPTab, Text_SRref_EteTab, Text_SRref_AutTab, Text_SRdef_FPTab, Text_SRdef_EteTab, Text_SRdef_AutTab, Text_Gain_FPTab, Text_Gain_EteTab, Text_Gain_AutTab, Text_FactorS_sdr_FPTab, Text_FactorS_sdr_EteTab, Text_FactorS_sdr_AutTab, Text_FactorS_dr_FPTab, Text_FactorS_dr_EteTab, Text_FactorS_dr_AutTab)

    End Sub

    ''' <summary>
    ''' Thickness, Poisson ratio and interface of an "Other layer" row. The thickness steps by 12.5
    ''' from 25 to 100 mm, the range of the insulating thickness it is copied to and from. It runs
    ''' after CreerTabAutre has returned: the thickness change raises handlers that read the new
    ''' controls from their fields.
    ''' </summary>
    Private Sub ProprieteCoucheAutre(NumericUpDownEpaisseur As NumericUpDown, NumericUpDownPoisson As NumericUpDown, NumericUpDownInterface As NumericUpDown)
        ' Value is set first, while the control still has its old range. The value 0 must lie
        ' between the current Minimum and Maximum, or NumericUpDown throws
        ' ArgumentOutOfRangeException. On a control this method has already set up, Minimum is 25,
        ' so a second call on the same control throws at this line. On a fresh control, 0 is
        ' accepted. Then Minimum = 25 below lifts the value to 25, which can raise ValueChanged a
        ' second time, so a handler may see 0 and then 25.
        NumericUpDownEpaisseur.Value = 0
        ' ReadOnly blocks typing in the text part only. The up and down buttons still work, so the
        ' user can change the thickness only in Increment steps.
        NumericUpDownEpaisseur.ReadOnly = True
        NumericUpDownEpaisseur.ForeColor = Color.Black
        ' From the minimum of 25, the arrows step through 25, 37.5, 50, 62.5, 75, 87.5 and 100,
        ' which is six steps of 12.5. Pressing up at 100 leaves the value at the maximum.
        NumericUpDownEpaisseur.Increment = 12.5
        ' One decimal place lets 37.5, 62.5 and 87.5 appear as they are. With zero decimal places,
        ' the display would round those half steps.
        NumericUpDownEpaisseur.DecimalPlaces = 1
        ' Raising Minimum above the current value of 0 makes NumericUpDown move Value up to 25.
        ' That is the value the control holds when this method returns.
        NumericUpDownEpaisseur.Minimum = 25
        NumericUpDownEpaisseur.Maximum = 100
        ' The value must fall inside the control's current range, or the assignment throws. This
        ' method sets no Minimum, Maximum or Increment for the Poisson spinner, so those keep
        ' whatever the control already had. DecimalPlaces only changes the display: the stored
        ' value is 0.35 either way, and with two places it shows as "0.35".
        NumericUpDownPoisson.Value = 0.35
        NumericUpDownPoisson.ForeColor = Color.Black
        ' Unlike the thickness, the Poisson ratio can be typed in directly, and the typed value is
        ' held to the control's existing range.
        NumericUpDownPoisson.ReadOnly = False
        NumericUpDownPoisson.DecimalPlaces = 2
        ' The interface value is reset to 1 on every call. As with the Poisson spinner, no range
        ' is set here, so 1 must already be within the control's Minimum and Maximum. Its
        ' DecimalPlaces is not touched.
        NumericUpDownInterface.Value = 1
        NumericUpDownInterface.ReadOnly = False
        NumericUpDownInterface.ForeColor = Color.Black
    End Sub


End Class
