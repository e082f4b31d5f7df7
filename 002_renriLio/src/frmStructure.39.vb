' Builds a line-per-value text description of the pavement layers and saves it to a file the user
' picks. The handler runs validation first and continues only if the active main window's pavement
' panel is light green afterwards. It walks the layer-start flags in NuevaCapa, merges following
' sub-entries into each started layer's thickness, and reads the layer properties from
' StrChaussee. It also reads material-specific choices from controls on the matching layer tab,
' found by name. The order of the writes is the file's layout, so reordering or adding a write
' changes the format.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Dim n As Integer
        Dim i As Integer
        Dim j As Integer
        Dim l As Integer
        Dim m As Integer
        Dim Somme As Double

        Dim Ch As String = ""
        Dim comboBox As ComboBox
        Dim Tabs As TabPage
        Dim NUD As NumericUpDown

        ' Validation must run first because the colour checked next is only meaningful after it
        ' has refreshed the pavement panel.
        btnValidate_Click(sender, e)

        If CType(frmStart.ActiveMdiChild, frmMain).pnlPavement.BackColor = Color.LightGreen Then
            ' The text starts with a newline, so the saved file begins with an empty line and then
            ' the layer count.
            Ch = ""

            ' n is the last index of NuevaCapa; the loop starts at 1, so index 0 is never read.
            n = NuevaCapa.Length - 1
            Ch = Ch & vbNewLine & CStr(Ncapas)
            ' i is the tab number, counted separately from j because several j entries can belong
            ' to one tab.
            i = 0
            For j = 1 To NuevaCapa.Length - 1
                ' The draining layer's position takes up a tab number of its own, so i is advanced
                ' here to keep later tab numbers aligned with the tabs.
                If j = DrainingLayer Then
                    i = i + 1
                End If
                ' Only entries flagged 1 start a layer and produce output; entries not flagged 1
                ' are absorbed into the preceding started layer's thickness.
                If NuevaCapa(j) = 1 Then
                    i = i + 1
                    Tabs = TabCouche.Controls("Tab" & i)
                    Ch = Ch & vbNewLine & StrChaussee.MateriauCouche(j)
                    ' The written thickness is the sum from j up to, but not including, the next
                    ' entry flagged 1. For example, if flags 1 to 4 are 1,0,0,1 and j=1, the
                    ' thicknesses of 1, 2 and 3 are added and the loop stops at l=4.
                    If j < n Then
                        l = j
                        m = 0
                        Somme = 0
                        ' m acts as a stop flag; the l <= n test ends the sum at the array end
                        ' when no later layer starts.
                        While m = 0 And l <= n
                            ' The l = j exclusion lets the starting entry itself be added even
                            ' though its own flag is 1.
                            If NuevaCapa(l) = 1 And Not l = j Then
                                m = 1
                            Else
                                Somme = Somme + StrChaussee.EpaisseurCouche(l)
                                l = l + 1
                            End If
                        End While
                        Ch = Ch & vbNewLine & CStr(Somme)
                    Else
                        ' The last index has nothing after it to merge, so its own thickness is
                        ' written directly.
                        Ch = Ch & vbNewLine & CStr(StrChaussee.EpaisseurCouche(j))
                    End If
                    ' Every started layer writes these five common values in this order, whatever
                    ' its material, before any material-specific lines.
                    Ch = Ch & vbNewLine & CStr(StrChaussee.PoissonCouche(j, 1))
                    Ch = Ch & vbNewLine & CStr(StrChaussee.InterfaceCouche(j))
                    Ch = Ch & vbNewLine & CStr(StrChaussee.NiveauCouche(j))
                    Ch = Ch & vbNewLine & CStr(StrChaussee.SousNiveauCouche(j))
                    ' French and English labels are both accepted because the material string is
                    ' compared literally.
                    If StrChaussee.MateriauCouche(j) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(j) = "Asphalt mixture" Then
                        Dim groupBox As GroupBox
                        ' Controls are looked up by name with the tab number appended, so names,
                        ' including the accented characters, must match the designer names
                        ' exactly.
                        groupBox = Tabs.Controls("GroupBoxPropriétéTab" & i)
                        comboBox = groupBox.Controls("ComboBoxEnrobéTab" & i)
                        ' SelectedIndex is -1 when nothing is selected, and it is written as "-1"
                        ' in that case.
                        Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                        comboBox = groupBox.Controls("ComboBoxBitumeTab" & i)
                        Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                        ' At level 1, sub-level 1 writes six parameters and sub-level 2 writes
                        ' eight; any other sub-level adds nothing after the two combo indexes.
                        If StrChaussee.NiveauCouche(j) = 1 Then
                            If StrChaussee.SousNiveauCouche(j) = 1 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 4))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 5))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 6))
                            ElseIf StrChaussee.SousNiveauCouche(j) = 2 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 4))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 5))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 6))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 7))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 8))
                            End If
                        ElseIf StrChaussee.NiveauCouche(j) = 2 Then
                            ' Level 2 asphalt writes only the chosen mix index from the
                            ' mechanical-properties group; level 3 writes nothing extra.
                            groupBox = Tabs.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i)
                            comboBox = groupBox.Controls("ComboBoxNiveau2NomEnrobeTab" & i)
                            Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                        End If
                    ElseIf StrChaussee.MateriauCouche(j) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(j) = "Granular material" Then
                        Dim groupBox As GroupBox
                        groupBox = Tabs.Controls("GroupBoxPropriétéGranulaireTab" & i)
                        comboBox = groupBox.Controls("ComboBoxGranulaireTab" & i)
                        Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                        ' Granular records vary by level and sub-level: three parameters, a single
                        ' combo index, a database choice, one parameter, or the level-3 spinner
                        ' value.
                        If StrChaussee.NiveauCouche(j) = 1 Then
                            If StrChaussee.SousNiveauCouche(j) = 1 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                            ElseIf StrChaussee.SousNiveauCouche(j) = 2 Then
                                groupBox = Tabs.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                                comboBox = groupBox.Controls("ComboBoxNiveau1GranulaireTab" & i)
                                Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                            End If
                        ElseIf StrChaussee.NiveauCouche(j) = 2 Then
                            If StrChaussee.SousNiveauCouche(j) = 1 Then
                                groupBox = Tabs.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                                comboBox = groupBox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i)
                                Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                ' With no database entry selected, the "-1" index is followed by
                                ' nine manual parameters. Otherwise the marker line "Base de
                                ' Donnees" is written and the index is repeated, so the index
                                ' appears twice in that record.
                                If comboBox.SelectedIndex = -1 Then
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 4))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 5))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 6))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 7))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 8))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 9))
                                Else
                                    Ch = Ch & vbNewLine & "Base de Donnees"
                                    Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                End If
                            ElseIf StrChaussee.SousNiveauCouche(j) = 2 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                            End If
                        ElseIf StrChaussee.NiveauCouche(j) = 3 Then
                            ' The level-3 value comes straight from the spinner control rather
                            ' than from StrChaussee.
                            NUD = CType(TabCouche.Controls("Tab" & i).Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i).Controls("NumericUpDownNiveau3GranulaireTab" & i), NumericUpDown)
                            Ch = Ch & vbNewLine & CStr(NUD.Value)
                        End If
                    ElseIf StrChaussee.MateriauCouche(j) = "Sol" Or StrChaussee.MateriauCouche(j) = "Soil" Then
                        Dim groupBox As GroupBox
                        groupBox = Tabs.Controls("GroupBoxPropriétéSolTab" & i)
                        comboBox = groupBox.Controls("ComboBoxSolTab" & i)
                        Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                        ' Soil at level 1 writes the index of the lab or field combo and then
                        ' either manual parameters or the database marker plus the repeated index,
                        ' like the granular case.
                        If StrChaussee.NiveauCouche(j) = 1 Then
                            If StrChaussee.SousNiveauCouche(j) = 1 Then
                                comboBox = CType(CType(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & i)
                                Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                ' Sub-level 1 has three manual parameters.
                                If comboBox.SelectedIndex = -1 Then
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                Else
                                    Ch = Ch & vbNewLine & "Base de Donnees"
                                    Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                End If
                            ElseIf StrChaussee.SousNiveauCouche(j) = 2 Then
                                comboBox = CType(CType(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i)
                                Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                If comboBox.SelectedIndex = -1 Then
                                    ' Sub-level 2 has one manual parameter.
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                Else
                                    Ch = Ch & vbNewLine & "Base de Donnees"
                                    Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                End If
                            End If
                        ElseIf StrChaussee.NiveauCouche(j) = 2 Then
                            If StrChaussee.SousNiveauCouche(j) = 1 Then
                                comboBox = CType(CType(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox).Controls("ComboBoxNiveau2SolGeorgeTab" & i)
                                ' Here the combo index is not written before the branch. A -1
                                ' selection gives seven parameters; any other selection gives the
                                ' marker line and then the index.
                                If comboBox.SelectedIndex = -1 Then
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 4))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 5))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 6))
                                    Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 7))
                                Else
                                    Ch = Ch & vbNewLine & "Base de Donnees"
                                    Ch = Ch & vbNewLine & CStr(comboBox.SelectedIndex)
                                End If
                            ElseIf StrChaussee.SousNiveauCouche(j) = 2 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 2))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 3))
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 4))
                            ElseIf StrChaussee.SousNiveauCouche(j) = 3 Then
                                Ch = Ch & vbNewLine & CStr(StrChaussee.Parametre(j, 1))
                            End If
                        ElseIf StrChaussee.NiveauCouche(j) = 3 Then
                            ' Level-3 soil writes only the modulus spinner value.
                            NUD = CType(CType(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & i)
                            Ch = Ch & vbNewLine & CStr(NUD.Value)
                        End If
                    ElseIf StrChaussee.MateriauCouche(j) = "Couche isolante" Or StrChaussee.MateriauCouche(j) = "Insulating Layer" Then

                    ElseIf StrChaussee.MateriauCouche(j) = "Couche drainante" Or StrChaussee.MateriauCouche(j) = "Draining layer" Then

                    End If
                End If
            Next j

            ' The dialog opens in a folder under the application's install directory and shows
            ' only files with the structure extension.
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Projets zalbeTor"
            SaveFileDialog1.Filter = "Pavement structure files (*.renriLio_M3)|*.renriLio_M3"
            ' If the dialog is cancelled, the built text is discarded and nothing is written.
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                SaveFileDialog1.DefaultExt = "renriLio_M3"
                SaveFileDialog1.AddExtension = True
                ' The False argument overwrites any existing file instead of appending. Numbers
                ' were converted with CStr, so decimal separators follow the current culture.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, Ch, False)
            End If
        End If

    End Sub

End Class
