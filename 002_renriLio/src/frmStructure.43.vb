' Loads a saved pavement structure, picked through OpenFileDialog1, into the shared
' CalculSetup.StrChaussee arrays and copies each value into this form's layer controls. The text
' is split into lines, and one running index, i_Ligne, walks them in a fixed order. First comes
' the layer count. Then, for each layer, come six common fields and a material-specific tail. The
' tail's length depends on the material name, the level, the sub-level, and sometimes a saved
' combo index or a marker line. The file names no field, so one missing or extra line shifts every
' later read. Controls are found by names built from the layer number.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports OxyPlot
Imports OxyPlot.Annotations
Imports OxyPlot.Axes
Imports OxyPlot.Series
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Drawing.Printing

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    Private Sub OuvrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirToolStripMenuItem.Click
        ' The dialog starts in a folder under the application's own directory and lists only
        ' renriLio_M3 files. The whole body runs only when the user confirms with OK.
        OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Projets zalbeTor"
        OpenFileDialog1.Filter = "Pavement structure files (*.renriLio_M3)|*.renriLio_M3"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            OpenFileDialog1.DefaultExt = "renriLio_M3"
            OpenFileDialog1.AddExtension = True
            ' ReadAllText reads the whole file at once. Without an explicit encoding it decodes as
            ' UTF-8 unless a byte order mark says otherwise. The accented material names compared
            ' below therefore match only if the file was written in a compatible encoding.
            Dim newText As String = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
            Dim F As frmMain = ActiveMdiChild
            ' The wait cursor and the progress bar are restored only at the end of this block. An
            ' exception while parsing leaves both as they were set here.
            Cursor = Cursors.WaitCursor

            frmStart.ToolStripProgressBar1.Value = 0

            ' Removing every LF and then splitting on CR gives one element per line, so the file
            ' must use CR line ends, alone or in CRLF pairs. Element 0 is never read, because
            ' parsing starts at index 1.
            Dim ToolStripItems() As String = newText.Replace(vbLf, "").Split(vbCr)
            ' i_Ligne is the only cursor into the lines. Every read is followed by i_Ligne += 1,
            ' and each branch below must consume exactly the lines the file holds for its case.
            Dim i_Ligne As Integer = 1
            ' Ncapas is not local to this method, so the count read from the second line stays
            ' available after loading. For a second line of 3, the arrays below get indices 0 to
            ' 3, layers 1 to 3 are read, and index 0 stays unused.
            Ncapas = CInt(ToolStripItems(i_Ligne))
            i_Ligne += 1
            ' ReDim without Preserve drops any previously loaded structure and resets every
            ' element to its default. Entries that no branch reads stay 0 or Nothing. Only column
            ' 1 of PoissonCouche and columns 1 to 9 of Parametre are filled below.
            ReDim CalculSetup.StrChaussee.MateriauCouche(Ncapas)
            ReDim CalculSetup.StrChaussee.EpaisseurCouche(Ncapas)
            ReDim CalculSetup.StrChaussee.PoissonCouche(Ncapas, 1)
            ReDim CalculSetup.StrChaussee.InterfaceCouche(Ncapas)
            ReDim CalculSetup.StrChaussee.NiveauCouche(Ncapas)
            ReDim CalculSetup.StrChaussee.SousNiveauCouche(Ncapas)
            ReDim CalculSetup.StrChaussee.Parametre(Ncapas, 9)
            Dim k_groupBox As GroupBox
            Dim k_Combobox As ComboBox
            Dim tb As TabPage
            Dim nbCouches As Integer = Ncapas
            ' icouche is incremented once per pass before use, so it always equals i. Control
            ' names built with either variable therefore point to the same layer.
            Dim icouche As Integer = 0
            ' Layers are read in file order. Each pass consumes its layer's whole record before
            ' the next begins, so a record's end is known only by having read exactly the right
            ' number of lines.
            For i As Integer = 1 To nbCouches
                icouche += 1
                ' Each layer has its own tab page in TabCouche, named Tab followed by the layer
                ' number. Every property group box for the layer is looked up inside this page
                ' rather than on the form.
                tb = TabCouche.Controls("Tab" & icouche)
                ' The six common fields always come first and in this order: material name,
                ' thickness, Poisson ratio, interface, level, sub-level. Level and sub-level are
                ' stored as Double and compared with whole numbers below, so they select a branch
                ' only when the file holds exact integers such as 1 or 2.
                CalculSetup.StrChaussee.MateriauCouche(i) = ToolStripItems(i_Ligne)
                i_Ligne += 1
                ' CDbl follows the current culture. A value such as 0.35 may therefore fail or be
                ' misread where the decimal separator is a comma. Val, used for most combo
                ' indexes, always reads a point and stops at the first character it cannot use,
                ' returning 0 for text with no leading number.
                CalculSetup.StrChaussee.EpaisseurCouche(i) = CDbl(ToolStripItems(i_Ligne))
                i_Ligne += 1
                CalculSetup.StrChaussee.PoissonCouche(i, 1) = CDbl(ToolStripItems(i_Ligne))
                i_Ligne += 1
                CalculSetup.StrChaussee.InterfaceCouche(i) = CDbl(ToolStripItems(i_Ligne))
                i_Ligne += 1
                CalculSetup.StrChaussee.NiveauCouche(i) = CDbl(ToolStripItems(i_Ligne))
                i_Ligne += 1
                CalculSetup.StrChaussee.SousNiveauCouche(i) = CDbl(ToolStripItems(i_Ligne))
                i_Ligne += 1
                ' Material names are matched in French or in English. Any other name takes none of
                ' the three branches, so no material-specific line is consumed and only the common
                ' numeric values are applied.
                If CalculSetup.StrChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    ' Changing the selected index raises the combo's SelectedIndexChanged event.
                    ' Handlers reacting to the material therefore run before the property controls
                    ' below are filled.
                    CType(GroupBoxMateriau.Controls("ComboBoxCouche" & icouche), ComboBox).SelectedIndex = 0 'Enrobe bitumineux
                    k_groupBox = CType(tb.Controls("GroupBoxPropriétéTab" & icouche), GroupBox)
                    k_Combobox = CType(k_groupBox.Controls("ComboBoxEnrobéTab" & icouche), ComboBox)
                    ' An asphalt layer holds two index lines here: the mix combo, then the binder
                    ' combo. A SelectedIndex outside -1 to Items.Count - 1 throws
                    ' ArgumentOutOfRangeException, so every saved index in this file must fit the
                    ' items loaded in its combo.
                    k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                    i_Ligne += 1
                    k_Combobox = CType(k_groupBox.Controls("ComboBoxBitumeTab" & i), ComboBox)
                    k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                    i_Ligne += 1
                    Dim k_TextBox As TextBox
                    ' Level 1 asphalt carries explicit parameters. Sub-level 1 reads six values
                    ' into Parametre columns 1 to 6, so the layer spans 6 common + 2 index + 6
                    ' parameter lines, 14 in all.
                    If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then '  Codification de type ; nom de controle ; indice de couche 
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & icouche), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau1Tab" & icouche), CheckBox).Checked = True
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then ' Modules complexes
                            CType(k_groupBox.Controls("RadioButtonNiveau1WitTab" & i), RadioButton).Checked = True
                            ' Values are stored in Parametre first and shown afterwards. Assigning
                            ' a Double to Text converts it with the current culture, so each box
                            ' shows the number as parsed, not the file's original text.
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 4) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 5) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 6) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1DeltaTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1AlphaTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1BetaTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1GammaTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 4)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1Coeffa1Tab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 5)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1Coeffa2Tab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 6)
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then ' Modules Havard Shell
                            ' Sub-level 2 reads eight values into columns 1 to 8, in the same
                            ' order as the text boxes are filled, so this asphalt layer spans 6 +
                            ' 2 + 8 = 16 lines. A level 1 sub-level other than 1 or 2 reads no
                            ' parameter line.
                            CType(k_groupBox.Controls("RadioButtonNiveau1HSTab" & i), RadioButton).Checked = True
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 4) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 5) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 6) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 7) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 8) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1EoHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1EinfHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1DeltaHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1kHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 4)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1hHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 5)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1TauHSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 6)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1Coeffa1HSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 7)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1Coeffa2HSTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 8)
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then
                        ' Level 2 asphalt stores no parameters. One line gives the index of the
                        ' named mix, and the sub-level only chooses a radio button, so the layer
                        ' spans 9 lines. A sub-level other than 1 or 2 leaves both radio buttons
                        ' as they were.
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau2Tab" & i), CheckBox).Checked = True
                        k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau2NomEnrobeTab" & icouche), ComboBox)
                        k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                        i_Ligne += 1
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            CType(k_groupBox.Controls("RadioButtonNiveau2WitTab" & i), RadioButton).Checked = True
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            CType(k_groupBox.Controls("RadioButtonNiveau2HSTab" & i), RadioButton).Checked = True
                        End If
                    Else
                        ' Every asphalt level other than 1 or 2 lands here. It ticks the level 3
                        ' box and reads no further line, so such a layer spans 8 lines.
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & icouche), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau3Tab" & icouche), CheckBox).Checked = True
                    End If
                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Matériaux granulaire" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Granular material" Then
                    CType(GroupBoxMateriau.Controls("ComboBoxCouche" & icouche), ComboBox).SelectedIndex = 1 'Materiaux granulaire
                    k_groupBox = CType(tb.Controls("GroupBoxPropriétéGranulaireTab" & icouche), GroupBox)
                    k_Combobox = CType(k_groupBox.Controls("ComboBoxGranulaireTab" & icouche), ComboBox)
                    ' A granular layer has one line after the common fields, the granular type
                    ' index, before its level-specific lines. A level outside 1 to 3 reads nothing
                    ' further.
                    k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                    i_Ligne += 1
                    Dim k_TextBox As TextBox
                    If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau1GranulaireTab" & i), CheckBox).Checked = True
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            CType(k_groupBox.Controls("RadioButtonNiveau1LabGranulaireTab" & i), RadioButton).Checked = True
                            ' Level 1, sub-level 1 reads three values into columns 1 to 3 for the
                            ' K1, K2 and K3 boxes, so the layer spans 6 + 1 + 3 = 10 lines.
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1GranulaireK1LabTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1GranulaireK2LabTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1GranulaireK3LabTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)

                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            ' The form offers the database choice under the level-2 box, and its validation
                            ' stores level 2 with that choice as level 1, sub-level 2.
                            CType(k_groupBox.Controls("CheckBoxNiveau2GranulaireTab" & i), CheckBox).Checked = True
                            CType(k_groupBox.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i), RadioButton).Checked = True
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                            ' This case holds only one database index line and no parameter value,
                            ' giving 6 + 1 + 1 = 8 lines for the layer.
                            k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau1GranulaireTab" & i), ComboBox)
                            k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                            i_Ligne += 1
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then

                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau2GranulaireTab" & i), CheckBox).Checked = True
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau2MellizoGranulaireTab" & i), RadioButton).Checked = True
                            ' For level 2, sub-level 1, the saved index of the data combo decides
                            ' how many lines follow. The branch is chosen from the combo's
                            ' resulting SelectedIndex, not from the raw text.
                            k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i), ComboBox)
                            ' Unlike most index reads here, this one uses CInt without Val, so a
                            ' non-numeric line throws InvalidCastException instead of giving 0.
                            k_Combobox.SelectedIndex = CInt(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            ' An index of -1 means no database entry. The nine lines that follow
                            ' are custom inputs stored in columns 1 to 9, so the layer spans 6 + 1
                            ' + 1 + 9 = 17 lines.
                            If k_Combobox.SelectedIndex = -1 Then
                                CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 4) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 5) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 6) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 7) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 8) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 9) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i), ComboBox)
                                k_Combobox.SelectedIndex = -1
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireFineTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireCuTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireWoptTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireSatTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 4)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireWTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 5)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireDensiteTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 6)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 7)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 8)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2GranulaireAbsTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 9)
                            Else
                                ' With a database entry, the line after the index is passed over,
                                ' and the line after that is read as the index again and
                                ' re-applied. This case therefore takes three lines after the
                                ' granular type, 10 for the layer.
                                i_Ligne += 1
                                k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i), ComboBox)
                                k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                                i_Ligne += 1
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            ' Sub-level 2 of level 2 reads one value into column 1 and sets no
                            ' control in this method.
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 3 Then
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau3GranulaireTab" & i), CheckBox).Checked = True
                        ' CDec on the raw line follows the current culture. The soil's level 3
                        ' value below goes through Val instead.
                        CType(k_groupBox.Controls("NumericUpDownNiveau3GranulaireTab" & icouche), NumericUpDown).Value = CDec(ToolStripItems(i_Ligne))
                        i_Ligne += 1
                    End If
                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Sol" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Soil" Then
                    CType(GroupBoxMateriau.Controls("ComboBoxCouche" & icouche), ComboBox).SelectedIndex = 2 'Sol
                    k_groupBox = CType(tb.Controls("GroupBoxPropriétéSolTab" & icouche), GroupBox)
                    k_Combobox = CType(k_groupBox.Controls("ComboBoxSolTab" & icouche), ComboBox)
                    ' A soil layer, like a granular one, has a type index line after the common
                    ' fields before its level-specific lines.
                    k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                    i_Ligne += 1
                    Dim k_TextBox As TextBox
                    If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau1SolTab" & i), CheckBox).Checked = True
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau1LabSolTab" & i), RadioButton).Checked = True
                            ' Level 1, sub-level 1 soil follows the same index-then-values pattern
                            ' as the granular level 2 case. An index of -1 is followed by the
                            ' three K values (10 lines in all). Any other index is followed by a
                            ' skipped line and the index again (9 lines).
                            k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau1SolLabTab" & icouche), ComboBox)
                            k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                            i_Ligne += 1
                            If k_Combobox.SelectedIndex = -1 Then
                                CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1SolK1LabTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1SolK2LabTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau1SolK3LabTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                            Else
                                i_Ligne += 1
                                k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau1SolLabTab" & i), ComboBox)
                                k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                                i_Ligne += 1
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau1TerrainSolTab" & i), RadioButton).Checked = True
                            k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i), ComboBox)
                            ' This index is read with plain CInt. An index of -1 is followed by
                            ' one custom value for the text box. Any other index is followed by a
                            ' skipped line and the index again, so this part spans two or three
                            ' lines.
                            k_Combobox.SelectedIndex = CInt(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            Dim k_text As Windows.Forms.TextBox
                            If k_Combobox.SelectedIndex = -1 Then
                                k_text = CType(k_groupBox.Controls("TextBoxNiveau1SolTerrainTab" & i), TextBox)
                                CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                k_text.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                            Else
                                i_Ligne += 1
                                k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i), ComboBox)
                                k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                                i_Ligne += 1
                            End If
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then

                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau2SolTab" & i), CheckBox).Checked = True
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau2GeorgeSolTab" & i), RadioButton).Checked = True
                            ' This case tells its two layouts apart by the line itself rather than
                            ' by an index. Any line other than the exact text "Base de Donnees" is
                            ' the first of seven values, giving 6 + 1 + 7 = 14 lines. The marker
                            ' itself is skipped, and the next line holds the database index,
                            ' giving 9 lines.
                            If ToolStripItems(i_Ligne) <> "Base de Donnees" Then
                                CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 4) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 5) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 6) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                CalculSetup.StrChaussee.Parametre(i, 7) = CDbl(ToolStripItems(i_Ligne))
                                i_Ligne += 1
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolFineGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolWoptGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolWGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolCuGeorgeTab" & i), TextBox)
                                ' Parametre holds Doubles, so comparing with "0" is numeric. A
                                ' saved 0 leaves the box empty, while a saved 12.5 is displayed.
                                If CalculSetup.StrChaussee.Parametre(i, 4) = "0" Then
                                    k_TextBox.Text = ""
                                Else
                                    k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 4)
                                End If
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 5)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolRhodGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 6)
                                k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolILGeorgeTab" & i), TextBox)
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 7)
                            Else
                                i_Ligne += 1
                                k_Combobox = CType(k_groupBox.Controls("ComboBoxNiveau2SolGeorgeTab" & i), ComboBox)
                                k_Combobox.SelectedIndex = CInt(Val(ToolStripItems(i_Ligne)))
                                i_Ligne += 1
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau2SotoSolTab" & i), RadioButton).Checked = True
                            ' Sub-level 2 reads four values, and the fourth is shown blank when it
                            ' is 0, like the one above. A layer with this record spans 6 + 1 + 4 =
                            ' 11 lines.
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 2) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 3) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            CalculSetup.StrChaussee.Parametre(i, 4) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolFineSotoTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolSatSotoTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 2)
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolModuleSotoTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 3)
                            k_TextBox = CType(k_groupBox.Controls("TextBoNiveau2SolParametreBSotoTab" & i), TextBox)
                            If CalculSetup.StrChaussee.Parametre(i, 4) = "0" Then
                                k_TextBox.Text = ""
                            Else
                                k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 4)
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 3 Then
                            ' Sub-level 3 holds a single value, giving 6 + 1 + 1 = 8 lines. A
                            ' level 2 soil sub-level outside 1 to 3 reads nothing more.
                            k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                            CType(k_groupBox.Controls("RadioButtonNiveau2CBRSolTab" & i), RadioButton).Checked = True
                            CalculSetup.StrChaussee.Parametre(i, 1) = CDbl(ToolStripItems(i_Ligne))
                            i_Ligne += 1
                            k_TextBox = CType(k_groupBox.Controls("TextBoxNiveau2SolCBRTab" & i), TextBox)
                            k_TextBox.Text = CalculSetup.StrChaussee.Parametre(i, 1)
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 3 Then
                        k_groupBox = CType(tb.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                        CType(k_groupBox.Controls("CheckBoxNiveau3SolTab" & i), CheckBox).Checked = True
                        ' Val accepts a point decimal whatever the culture, and gives 0 for text
                        ' that does not start with a number. An unreadable line therefore sets the
                        ' control to 0 if 0 lies within its range.
                        CType(k_groupBox.Controls("NumericUpDownNiveau3SolModuleTab" & i), NumericUpDown).Value = CDec(Val(ToolStripItems(i_Ligne)))
                        i_Ligne += 1
                    End If
                End If
                ' Set after the material, whose change puts the default thickness and Poisson ratio.
                ' NumericUpDown.Value throws ArgumentOutOfRangeException outside the control's
                ' Minimum to Maximum range, so saved thickness, Poisson and interface values must
                ' fit those ranges. Names are looked up only among the direct children of
                ' GroupBoxMateriau. A missing name gives Nothing, and the member access after the
                ' cast then fails.
                CType(GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & i), NumericUpDown).Value = CDec(CalculSetup.StrChaussee.EpaisseurCouche(i))
                CType(GroupBoxMateriau.Controls("NumericUpDownPoisson" & i), NumericUpDown).Value = CDec(CalculSetup.StrChaussee.PoissonCouche(i, 1))
                CType(GroupBoxMateriau.Controls("NumericUpDownInterface" & i), NumericUpDown).Value = CDec(CalculSetup.StrChaussee.InterfaceCouche(i))
                ' Progress is the share of layers done, divided in floating point and rounded by
                ' CInt, so 3 layers give 33, 67 and 100. With a count of 0 the loop never runs and
                ' the bar stays at 0.
                frmStart.ToolStripProgressBar1.Value = CInt((i / nbCouches) * 100)
            Next

            ' This is reached only after every layer has been applied without an exception. The
            ' bar is then cleared back to 0.
            Cursor = Cursors.Default
            frmStart.ToolStripProgressBar1.Value = 0
        End If
    End Sub
End Class
