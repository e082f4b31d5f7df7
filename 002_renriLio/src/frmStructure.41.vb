' Rebuilds a pavement layer structure from a line-based text file in the temp folder and writes
' each value into both the shared StrChaussee arrays and the matching controls of this form. The
' text is split into lines and read by one cursor, n, that only moves forward. It reads a layer
' count first, then for each layer six fixed lines followed by a tail whose length depends on the
' material, level and sub-level just read. Controls are found by name, built from a prefix plus
' the layer number, so the tabs and group boxes must already exist for every layer. The wait
' cursor and the start form's progress bar frame the whole load.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every control is found by its name plus the layer number, and a missing name yields Nothing,
    ''' so the tabs and controls for each layer in the file must exist before this runs.
    ''' </summary>
    Public Sub Load_TemporalStructure()

        ' Ncouche is the 1-based layer index used for the StrChaussee rows and as the suffix of
        ' most control names.
        Dim Ncouche As Integer

        Dim Repertoire As String = System.IO.Path.GetTempPath()
        ' The file name is fixed, so each load reads whatever structure was last written to this
        ' temp path; GetTempPath returns a folder ending with a separator, so plain concatenation
        ' forms the full path.
        Dim Fichier As String = Repertoire & "M3.renriLio_M3"

        ' Only the dialog's settings change here; the read below goes straight to the temp path
        ' and never shows the dialog.
        OpenFileDialog1.DefaultExt = "renriLio_M3"
        OpenFileDialog1.AddExtension = True

        ' ReadAllText throws FileNotFoundException when nothing has been written to the temp path,
        ' and the method then exits before the cursor or progress bar are touched.
        Dim ChargeStructure As String = My.Computer.FileSystem.ReadAllText(Fichier)

        Dim ActiveChild As frmMain
        ' ActiveMdiChild is Nothing when no MDI child is active, so ActiveChild can hold Nothing.
        ActiveChild = Me.ActiveMdiChild

        Cursor = Cursors.WaitCursor
        ' The bar starts at 0 here and is advanced once per layer in the loop below.
        frmStart.ToolStripProgressBar1.Value = 0

        ' Removing every LF and splitting on CR gives one element per line for both CRLF and
        ' CR-only text; text with only LF breaks would come out as a single element, and a
        ' trailing break adds an empty last element.
        Dim Separing As String() = ChargeStructure.Replace(vbLf, "").Split(vbCr)

        ' Element 0 is never read because the cursor starts at 1, so the layer count must be on
        ' the second line; for example a second line of "2" gives two layers, and the first
        ' layer's material is on the third line.
        Dim n As Integer = 1
        ' Ncapas is state shared outside this method, and the arrays below are sized from it, so
        ' every later reader of StrChaussee sees this count.
        Ncapas = Separing(n)
        n = n + 1

        ' ReDim without Preserve discards any previous structure; each array runs from 0 to
        ' Ncapas, and only rows 1 to Ncapas are filled, so row 0 stays empty.
        ReDim StrChaussee.MateriauCouche(Ncapas)
        ReDim StrChaussee.EpaisseurCouche(Ncapas)
        ReDim StrChaussee.PoissonCouche(Ncapas, 1)
        ReDim StrChaussee.InterfaceCouche(Ncapas)
        ReDim StrChaussee.NiveauCouche(Ncapas)
        ReDim StrChaussee.SousNiveauCouche(Ncapas)
        ' Parametre has columns 0 to 9; the branches below write from column 1 up to at most
        ' column 9, and columns a layer's branch does not use keep their post-ReDim value.
        ReDim StrChaussee.Parametre(Ncapas, 9)


        Dim PageTab As TabPage
        Dim GroupBox As GroupBox
        Dim Combo As ComboBox
        ' A local copy of the count drives both the loop bounds and the progress ratio.
        Dim NombreCouches As Integer = Ncapas
        Dim TextBox As TextBox
        ' NumeroTab starts at 0 and is incremented once per pass before use, so it equals Ncouche
        ' throughout the loop and the two are interchangeable in the control names below.
        Dim NumeroTab As Integer = 0

        For Ncouche = 1 To NombreCouches

            NumeroTab = NumeroTab + 1
            ' Tabs must be named Tab1, Tab2 and so on; a missing key gives Nothing, and the first
            ' PageTab.Controls call for that layer then fails.
            PageTab = TabCouche.Controls("Tab" & NumeroTab)

            'Pour les propriétés des matériaux
            StrChaussee.MateriauCouche(Ncouche) = Separing(n)
            ' Every layer record starts with six fixed lines in this order: material label,
            ' thickness, Poisson ratio, interface, level and sub-level, and n moves on by one
            ' after each read.
            n = n + 1

            StrChaussee.EpaisseurCouche(Ncouche) = Separing(n)
            n = n + 1

            ' Only column 1 of PoissonCouche is filled; column 0 of each row keeps its post-ReDim
            ' value.
            StrChaussee.PoissonCouche(Ncouche, 1) = Separing(n)
            n = n + 1

            StrChaussee.InterfaceCouche(Ncouche) = Separing(n)
            n = n + 1

            ' Level and sub-level are stored before any branch because the tail parsing below
            ' chooses how many more lines to read from them.
            StrChaussee.NiveauCouche(Ncouche) = Separing(n)
            n = n + 1

            StrChaussee.SousNiveauCouche(Ncouche) = Separing(n)
            n = n + 1

            ' Assigning Value throws ArgumentOutOfRangeException when the number is outside the
            ' control's Minimum to Maximum, so stored thickness, Poisson and interface values must
            ' fit those ranges.
            CType(GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & Ncouche), NumericUpDown).Value = StrChaussee.EpaisseurCouche(Ncouche)
            CType(GroupBoxMateriau.Controls("NumericUpDownPoisson" & Ncouche), NumericUpDown).Value = StrChaussee.PoissonCouche(Ncouche, 1)
            CType(GroupBoxMateriau.Controls("NumericUpDownInterface" & Ncouche), NumericUpDown).Value = StrChaussee.InterfaceCouche(Ncouche)

            ' Labels are matched in French or English; a label matching none of the three
            ' materials reads no tail lines, so the next layer's record must begin right after its
            ' sub-level line.
            If StrChaussee.MateriauCouche(Ncouche) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(Ncouche) = "Asphalt mixture" Then
                ' In the material combo, index 0 is asphalt, 1 granular and 2 soil, matching the
                ' three branches of this If.
                CType(GroupBoxMateriau.Controls("ComboBoxCouche" & NumeroTab), ComboBox).SelectedIndex = 0
                GroupBox = PageTab.Controls("GroupBoxPropriétéTab" & NumeroTab)
                Combo = GroupBox.Controls("ComboBoxEnrobéTab" & NumeroTab)
                ' Val turns the line into a Double, and an empty or non-numeric line gives 0,
                ' which selects the first item; a number outside the item range makes the
                ' SelectedIndex assignment throw.
                Combo.SelectedIndex = Val(Separing(n))
                n = n + 1
                Combo = GroupBox.Controls("ComboBoxBitumeTab" & Ncouche)
                Combo.SelectedIndex = Val(Separing(n))
                n = n + 1

                ' Counting the two combo lines already read, the asphalt tail is eight lines for
                ' level 1 sub-level 1, ten for level 1 sub-level 2 and three for level 2; level 1
                ' with any other sub-level, and every level other than 1 or 2, stop at two.
                If StrChaussee.NiveauCouche(Ncouche) = 1 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NumeroTab)
                    CType(GroupBox.Controls("CheckBoxNiveau1Tab" & NumeroTab), CheckBox).Checked = True
                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        CType(GroupBox.Controls("RadioButtonNiveau1WitTab" & Ncouche), RadioButton).Checked = True
                        ' Six parameters are read into columns 1 to 6 in a fixed order, and the
                        ' text boxes below are filled in that same order, so the file order
                        ' decides which box shows which value.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 4) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 5) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 6) = Separing(n)
                        n = n + 1
                        TextBox = GroupBox.Controls("TextBoxNiveau1DeltaTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                        TextBox = GroupBox.Controls("TextBoxNiveau1AlphaTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                        TextBox = GroupBox.Controls("TextBoxNiveau1BetaTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                        TextBox = GroupBox.Controls("TextBoxNiveau1GammaTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 4)
                        TextBox = GroupBox.Controls("TextBoxNiveau1Coeffa1Tab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 5)
                        TextBox = GroupBox.Controls("TextBoxNiveau1Coeffa2Tab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 6)
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        CType(GroupBox.Controls("RadioButtonNiveau1HSTab" & Ncouche), RadioButton).Checked = True
                        ' The second sub-level reads eight parameters into columns 1 to 8 and
                        ' shows them in eight boxes, again in the order they were read.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 4) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 5) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 6) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 7) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 8) = Separing(n)
                        n = n + 1
                        TextBox = GroupBox.Controls("TextBoxNiveau1EoHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                        TextBox = GroupBox.Controls("TextBoxNiveau1EinfHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                        TextBox = GroupBox.Controls("TextBoxNiveau1DeltaHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                        TextBox = GroupBox.Controls("TextBoxNiveau1kHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 4)
                        TextBox = GroupBox.Controls("TextBoxNiveau1hHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 5)
                        TextBox = GroupBox.Controls("TextBoxNiveau1TauHSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 6)
                        TextBox = GroupBox.Controls("TextBoxNiveau1Coeffa1HSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 7)
                        TextBox = GroupBox.Controls("TextBoxNiveau1Coeffa2HSTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 8)
                    End If
                ElseIf StrChaussee.NiveauCouche(Ncouche) = 2 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau2Tab" & Ncouche), CheckBox).Checked = True
                    Combo = GroupBox.Controls("ComboBoxNiveau2NomEnrobeTab" & NumeroTab)
                    ' Level 2 consumes a single index line for the named mix; the sub-level below
                    ' only picks a radio button and reads nothing.
                    Combo.SelectedIndex = Val(Separing(n))
                    n = n + 1
                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        CType(GroupBox.Controls("RadioButtonNiveau2WitTab" & Ncouche), RadioButton).Checked = True
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        CType(GroupBox.Controls("RadioButtonNiveau2HSTab" & Ncouche), RadioButton).Checked = True
                    End If
                Else
                    ' Any asphalt level other than 1 or 2 lands here and is shown as level 3, with
                    ' no further lines read.
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NumeroTab)
                    CType(GroupBox.Controls("CheckBoxNiveau3Tab" & NumeroTab), CheckBox).Checked = True
                End If

            ElseIf StrChaussee.MateriauCouche(Ncouche) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(Ncouche) = "Granular material" Then
                CType(GroupBoxMateriau.Controls("ComboBoxCouche" & NumeroTab), ComboBox).SelectedIndex = 1
                GroupBox = PageTab.Controls("GroupBoxPropriétéGranulaireTab" & NumeroTab)
                Combo = GroupBox.Controls("ComboBoxGranulaireTab" & NumeroTab)
                ' The granular tail starts with this material combo line, then continues with
                ' lines chosen by level and sub-level.
                Combo.SelectedIndex = Val(Separing(n))
                n = n + 1

                If StrChaussee.NiveauCouche(Ncouche) = 1 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau1GranulaireTab" & Ncouche), CheckBox).Checked = True
                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        CType(GroupBox.Controls("RadioButtonNiveau1LabGranulaireTab" & Ncouche), RadioButton).Checked = True
                        ' Level 1 sub-level 1 reads three parameters into columns 1 to 3, making a
                        ' granular tail of four lines.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                        n = n + 1
                        TextBox = GroupBox.Controls("TextBoxNiveau1GranulaireK1LabTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                        TextBox = GroupBox.Controls("TextBoxNiveau1GranulaireK2LabTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                        TextBox = GroupBox.Controls("TextBoxNiveau1GranulaireK3LabTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 3)

                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        CType(GroupBox.Controls("CheckBoxNiveau1GranulaireTab" & Ncouche), CheckBox).Checked = True
                        CType(GroupBox.Controls("RadioButtonNiveau1DonneeGranulaireTab" & Ncouche), RadioButton).Checked = True
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Ncouche)
                        ' This sub-level consumes one index line and stores nothing in Parametre.
                        Combo = GroupBox.Controls("ComboBoxNiveau1GranulaireTab" & Ncouche)
                        Combo.SelectedIndex = Val(Separing(n))
                        n = n + 1
                    End If

                ElseIf StrChaussee.NiveauCouche(Ncouche) = 2 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau2GranulaireTab" & Ncouche), CheckBox).Checked = True
                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau2MellizoGranulaireTab" & Ncouche), RadioButton).Checked = True

                        Combo = GroupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Ncouche)
                        ' The line is converted implicitly to an integer, so it must hold a whole
                        ' number; -1 means no preset and selects the explicit-value path below.
                        Combo.SelectedIndex = Separing(n)
                        n = n + 1

                        ' Worked count: with "-1" the tail is eleven lines (material combo, preset
                        ' line, nine values); with a preset index it is four (material combo,
                        ' index, one skipped line, index again).
                        If Combo.SelectedIndex = -1 Then
                            StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 4) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 5) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 6) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 7) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 8) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 9) = Separing(n)
                            n = n + 1

                            Combo = GroupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Ncouche)
                            ' The preset combo is left with no selection, matching the -1 read
                            ' above, while the nine values fill their text boxes.
                            Combo.SelectedIndex = -1
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireFineTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireCuTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireWoptTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireSatTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 4)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireWTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 5)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireDensiteTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 6)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 7)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 8)
                            TextBox = GroupBox.Controls("TextBoxNiveau2GranulaireAbsTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 9)
                        Else
                            ' In the preset case one line is skipped and the index is read again
                            ' from the line after it, so the combo ends up showing Val of that
                            ' later line, not the first index.
                            n = n + 1
                            Combo = GroupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Ncouche)
                            Combo.SelectedIndex = Val(Separing(n))
                            n = n + 1
                        End If
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        ' This sub-level stores one parameter and updates no control, but the line
                        ' must still be consumed so later layers stay aligned.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                    End If

                ElseIf StrChaussee.NiveauCouche(Ncouche) = 3 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau3GranulaireTab" & Ncouche), CheckBox).Checked = True

                    ' CType to Decimal throws InvalidCastException on a line that is not a number,
                    ' whereas the Val calls elsewhere turn such a line into 0.
                    CType(GroupBox.Controls("NumericUpDownNiveau3GranulaireTab" & NumeroTab), NumericUpDown).Value = CType(Separing(n), Decimal)
                    n = n + 1
                End If


            ElseIf StrChaussee.MateriauCouche(Ncouche) = "Sol" Or StrChaussee.MateriauCouche(Ncouche) = "Soil" Then
                CType(GroupBoxMateriau.Controls("ComboBoxCouche" & NumeroTab), ComboBox).SelectedIndex = 2
                GroupBox = PageTab.Controls("GroupBoxPropriétéSolTab" & NumeroTab)
                Combo = GroupBox.Controls("ComboBoxSolTab" & NumeroTab)
                ' The soil tail starts with this material combo line; the lines after it depend on
                ' level and sub-level.
                Combo.SelectedIndex = Val(Separing(n))
                n = n + 1


                If StrChaussee.NiveauCouche(Ncouche) = 1 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau1SolTab" & Ncouche), CheckBox).Checked = True
                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau1LabSolTab" & Ncouche), RadioButton).Checked = True
                        Combo = GroupBox.Controls("ComboBoxNiveau1SolLabTab" & NumeroTab)
                        ' As with the granular presets, -1 leads to three explicit parameters, and
                        ' any other index leads to one skipped line and a second index read.
                        Combo.SelectedIndex = Val(Separing(n))
                        n = n + 1

                        If Combo.SelectedIndex = -1 Then
                            StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                            n = n + 1
                            TextBox = GroupBox.Controls("TextBoxNiveau1SolK1LabTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                            TextBox = GroupBox.Controls("TextBoxNiveau1SolK2LabTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                            TextBox = GroupBox.Controls("TextBoxNiveau1SolK3LabTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                        Else
                            n = n + 1
                            Combo = GroupBox.Controls("ComboBoxNiveau1SolLabTab" & Ncouche)
                            Combo.SelectedIndex = Val(Separing(n))
                            n = n + 1
                        End If
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau1TerrainSolTab" & Ncouche), RadioButton).Checked = True
                        Combo = GroupBox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & Ncouche)
                        ' An implicit integer conversion again: -1 reads one field value into
                        ' column 1, and any other index skips a line and reads the index a second
                        ' time.
                        Combo.SelectedIndex = Separing(n)
                        n = n + 1

                        If Combo.SelectedIndex = -1 Then
                            ' The text box is fetched first, then filled from the parameter just
                            ' stored.
                            TextBox = GroupBox.Controls("TextBoxNiveau1SolTerrainTab" & Ncouche)
                            StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                            n = n + 1
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                        Else
                            n = n + 1
                            Combo = GroupBox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & Ncouche)
                            Combo.SelectedIndex = Val(Separing(n))
                            n = n + 1
                        End If
                    End If
                ElseIf StrChaussee.NiveauCouche(Ncouche) = 2 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau2SolTab" & Ncouche), CheckBox).Checked = True

                    If StrChaussee.SousNiveauCouche(Ncouche) = 1 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau2GeorgeSolTab" & Ncouche), RadioButton).Checked = True
                        ' No index line is written here: the marker tells a preset from the seven
                        ' parameters.
                        If Separing(n) <> "Base de Donnees" Then

                            ' Without the marker this line is already the first of seven
                            ' parameters; with it, the marker line is skipped and the next line is
                            ' the preset index, so the preset case takes two lines.
                            StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 4) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 5) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 6) = Separing(n)
                            n = n + 1
                            StrChaussee.Parametre(Ncouche, 7) = Separing(n)
                            n = n + 1
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolFineGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolWoptGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolWGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolCuGeorgeTab" & Ncouche)
                            ' A stored "0" is shown as an empty box rather than as zero, while the
                            ' parameter itself keeps "0".
                            If StrChaussee.Parametre(Ncouche, 4) = "0" Then
                                TextBox.Text = ""
                            Else
                                TextBox.Text = StrChaussee.Parametre(Ncouche, 4)
                            End If
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 5)
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolRhodGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 6)
                            TextBox = GroupBox.Controls("TextBoxNiveau2SolILGeorgeTab" & Ncouche)
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 7)
                        Else
                            n = n + 1
                            Combo = GroupBox.Controls("ComboBoxNiveau2SolGeorgeTab" & Ncouche)
                            Combo.SelectedIndex = Val(Separing(n))
                            n = n + 1
                        End If
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 2 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau2SotoSolTab" & Ncouche), RadioButton).Checked = True
                        ' This sub-level reads four parameters into columns 1 to 4; like the
                        ' earlier one, a fourth value of "0" shows as an empty box.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 2) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 3) = Separing(n)
                        n = n + 1
                        StrChaussee.Parametre(Ncouche, 4) = Separing(n)
                        n = n + 1
                        TextBox = GroupBox.Controls("TextBoxNiveau2SolFineSotoTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                        TextBox = GroupBox.Controls("TextBoxNiveau2SolSatSotoTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 2)
                        TextBox = GroupBox.Controls("TextBoxNiveau2SolModuleSotoTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 3)
                        TextBox = GroupBox.Controls("TextBoNiveau2SolParametreBSotoTab" & Ncouche)
                        If StrChaussee.Parametre(Ncouche, 4) = "0" Then
                            TextBox.Text = ""
                        Else
                            TextBox.Text = StrChaussee.Parametre(Ncouche, 4)
                        End If
                    ElseIf StrChaussee.SousNiveauCouche(Ncouche) = 3 Then
                        GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                        CType(GroupBox.Controls("RadioButtonNiveau2CBRSolTab" & Ncouche), RadioButton).Checked = True
                        ' The CBR sub-level takes exactly one line, stored in column 1 and echoed
                        ' in a single text box.
                        StrChaussee.Parametre(Ncouche, 1) = Separing(n)
                        n = n + 1
                        TextBox = GroupBox.Controls("TextBoxNiveau2SolCBRTab" & Ncouche)
                        TextBox.Text = StrChaussee.Parametre(Ncouche, 1)
                    End If
                ElseIf StrChaussee.NiveauCouche(Ncouche) = 3 Then
                    GroupBox = PageTab.Controls("GroupBoxProprieteMecaniqueSolTab" & Ncouche)
                    CType(GroupBox.Controls("CheckBoxNiveau3SolTab" & Ncouche), CheckBox).Checked = True
                    ' Val turns a blank or non-numeric line into 0, which must still be within the
                    ' control's range or the assignment throws.
                    CType(GroupBox.Controls("NumericUpDownNiveau3SolModuleTab" & Ncouche), NumericUpDown).Value = Val(Separing(n))
                    n = n + 1
                End If
            End If
            '==============================================================================
            'Progression Bar
            frmStart.ToolStripProgressBar1.Value = Ncouche / NombreCouches * 100
        Next

        ' The progress ratio uses floating division and is rounded when stored, so layer 2 of 3
        ' gives 66.67, shown as 67, and the last layer gives 100; the bar and cursor are then
        ' reset.
        Cursor = Cursors.Default
        frmStart.ToolStripProgressBar1.Value = 0
    End Sub

End Class
