' Serialises the pavement structure held in CalculSetup.StrChaussee, together with choices read
' from the per-layer tab controls, into a newline-separated text file in the temp folder. Only
' rows flagged in NuevaCapa are written. Each starts with the same six common fields and then a
' material-specific block whose length depends on the material, the level (NiveauCouche) and the
' sub-level (SousNiveauCouche). No field names or counts are stored, so each value's position
' depends only on that branch structure, and changing the number or order of lines in one branch
' shifts everything after it. The tab pages must already exist with the expected control names
' when this runs.
Imports System.IO
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole text in memory first and writes the file once at the end.
    ''' </summary>
    Private Sub Save_TemporalStructure()
        ' Sauvegarde des info de la structure

        Dim Mdi As frmMain
        Dim i, k, s, h As Integer
        Dim Data As String = ""
        Dim ComboData As ComboBox
        Dim ONGLETS_Data As TabPage
        Dim nud As NumericUpDown
        ' Epaisseur accumulates a merged thickness, Epaisseur2 is the row index walked while
        ' merging, and LayerExist ends that walk.
        Dim Epaisseur As Double
        Dim Epaisseur2, LayerExist As Integer
        Dim LignePremiereCouche, nb_couches As Integer

        Mdi = frmStart.ActiveMdiChild


        Data = ""

        LignePremiereCouche = Ncapas

        ' Data starts empty and every value is prefixed with vbNewLine, so the file begins with a
        ' blank line and then the layer count. For example, Ncapas = 4 gives "", "4", and then the
        ' first layer's material.
        Data = Data & vbNewLine & Ncapas   'Pour la PKPM

        ' k is the tab number for the current layer. It is kept apart from i because rows not
        ' flagged in NuevaCapa have no tab of their own.
        k = 0
        ' The loop starts at 1, so element 0 of NuevaCapa is never examined.
        For i = 1 To NuevaCapa.Length - 1


            ' Reaching the DrainingLayer row advances k one extra step. Every tab used from that
            ' row onward is therefore one number higher than the count of flagged rows, and if
            ' that row is itself flagged, k rises twice on it.
            If i = DrainingLayer Then
                k = k + 1
            End If


            If NuevaCapa(i) = 1 Then
                k = k + 1
                ' Tabs are looked up by the name "Tab" & k. If no page has that name, the indexer
                ' returns Nothing and the next control access fails, so a matching page must exist
                ' for every flagged row.
                ONGLETS_Data = CType(TabCouche.Controls("Tab" & k), TabPage)

                ' Every written layer gets these common fields in order: material name, thickness,
                ' Poisson value (column 1), interface, level and sub-level. Insulating and
                ' draining layers stop after these six, as their branches add nothing.
                Data = Data + vbNewLine + CalculSetup.StrChaussee.MateriauCouche(i)   'Pour la PKPM


                ' Rows before Ncapas absorb the thickness of the unflagged rows after them. The
                ' walk starts at i itself, adds each row's thickness, and stops at the next
                ' flagged row or once past Ncapas. Example: flags 1,0,0,1 on rows 1 to 4,
                ' thicknesses 5, 10, 15, 20 and Ncapas = 4 give row 1 a thickness of 5 + 10 + 15 =
                ' 30, stopping at row 4.
                If i < LignePremiereCouche Then
                    Epaisseur2 = i
                    LayerExist = 0
                    Epaisseur = 0
                    Do While (LayerExist = 0 And Epaisseur2 <= LignePremiereCouche)

                        ' The Epaisseur2 <> i test lets the starting row add its own thickness
                        ' even though it is flagged.
                        If NuevaCapa(Epaisseur2) = 1 And Epaisseur2 <> i Then
                            LayerExist = 1
                        Else
                            Epaisseur = Epaisseur + CalculSetup.StrChaussee.EpaisseurCouche(Epaisseur2)
                            Epaisseur2 = Epaisseur2 + 1
                        End If
                    Loop
                    ' Numbers joined with & are converted using the current culture, so the
                    ' decimal separator in the file follows the machine's regional settings.
                    Data = Data & vbNewLine & Epaisseur   'Pour la PKPM
                Else
                    ' From Ncapas onward, a row's own thickness is written unchanged.
                    Data = Data & vbNewLine & CalculSetup.StrChaussee.EpaisseurCouche(i)   'Pour la PKPM
                End If

                Data = Data & vbNewLine & CalculSetup.StrChaussee.PoissonCouche(i, 1)   'Pour la PKPM

                Data = Data & vbNewLine & CalculSetup.StrChaussee.InterfaceCouche(i)


                Data = Data & vbNewLine & CalculSetup.StrChaussee.NiveauCouche(i)   'Pour la PKPM
                Data = Data & vbNewLine & CalculSetup.StrChaussee.SousNiveauCouche(i)   'Pour la PKPM

                ' Material names are matched in both French and English, so the UI language does
                ' not change which block is written.
                If CalculSetup.StrChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    With CType(ONGLETS_Data.Controls("GroupBoxPropriétéTab" & k), GroupBox)
                        ComboData = CType(.Controls("ComboBoxEnrobéTab" & k), ComboBox)
                        ' SelectedIndex is written as it is, so -1 appears when the combo has no
                        ' selection.
                        Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                        ComboData = CType(.Controls("ComboBoxBitumeTab" & k), ComboBox)
                        Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM

                        ' Level 1 writes raw Parametre values: six for sub-level 1 and eight for
                        ' sub-level 2. Any other sub-level writes nothing more here.
                        If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then
                            If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then

                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 4)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 5)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 6)
                            ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then

                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 4)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 5)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 6)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 7)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 8)

                            End If


                        ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then
                            ' Level 2 asphalt writes only a combo index, taken from a different
                            ' group box than the two combos above.
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & k), GroupBox).Controls("ComboBoxNiveau2NomEnrobeTab" & k), ComboBox)
                            Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM

                        End If


                    End With

                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Matériaux granulaire" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Granular material" Then

                    ' Granular layers always start with this combo index before their
                    ' level-specific part.
                    ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxPropriétéGranulaireTab" & k), GroupBox).Controls("ComboBoxGranulaireTab" & k), ComboBox)
                    Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM

                    ' At level 1, sub-level 1 writes three parameters and sub-level 2 writes a
                    ' single combo index.
                    If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then

                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)

                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & k), GroupBox).Controls("ComboBoxNiveau1GranulaireTab" & k), ComboBox)
                            Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM


                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then

                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then

                            ' The combo index is written first. With no selection, nine raw
                            ' parameters follow. With a selection, the "Base de Donnees" marker
                            ' follows and then the same index again, so a database pick takes
                            ' three lines and a manual entry ten.
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & k), GroupBox).Controls("ComboBoxNiveau2GranulaireDonneeTab" & k), ComboBox)
                            Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            If ComboData.SelectedIndex = -1 Then
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 4)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 5)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 6)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 7)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 8)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 9)
                            Else
                                Data = Data + vbNewLine + "Base de Donnees"
                                Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then


                            ' Sub-level 2 writes a single parameter.
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)

                        End If

                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 3 Then
                        ' Level 3 writes the numeric box value directly rather than a stored
                        ' Parametre.
                        nud = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & k), GroupBox).Controls("NumericUpDownNiveau3GranulaireTab" & k), NumericUpDown)
                        Data = Data & vbNewLine & nud.Value   'Pour la PKPM
                    End If

                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Sol" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Soil" Then

                    ' Soil layers follow the granular pattern: a property combo index, then a
                    ' level-specific block.
                    ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxPropriétéSolTab" & k), GroupBox).Controls("ComboBoxSolTab" & k), ComboBox)
                    Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                    If CalculSetup.StrChaussee.NiveauCouche(i) = 1 Then
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            ' Each level 1 soil source writes its combo index. With no selection,
                            ' raw parameters follow (three for this combo, one for the one below).
                            ' With a selection, the marker follows and then the index repeated.
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueSolTab" & k), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & k), ComboBox)
                            Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            If ComboData.SelectedIndex = -1 Then
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                            Else
                                Data = Data + vbNewLine + "Base de Donnees"
                                Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            End If
                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueSolTab" & k), GroupBox).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & k), ComboBox)
                            Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            If ComboData.SelectedIndex = -1 Then
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                            Else
                                Data = Data + vbNewLine + "Base de Donnees"
                                Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            End If
                        End If

                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 2 Then
                        If CalculSetup.StrChaussee.SousNiveauCouche(i) = 1 Then
                            ' Unlike the other database combos, this index is not written before
                            ' the test. A selection gives the marker and the index (two lines),
                            ' and no selection gives seven parameters.
                            ComboData = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueSolTab" & k), GroupBox).Controls("ComboBoxNiveau2SolGeorgeTab" & k), ComboBox)

                            If ComboData.SelectedIndex = -1 Then

                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 4)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 5)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 6)
                                Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 7)
                            Else
                                Data = Data + vbNewLine + "Base de Donnees"
                                Data = Data & vbNewLine & ComboData.SelectedIndex   'Pour la PKPM
                            End If

                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 2 Then


                            ' Sub-level 2 writes four parameters and sub-level 3 writes one.
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 2)
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 3)
                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 4)

                        ElseIf CalculSetup.StrChaussee.SousNiveauCouche(i) = 3 Then

                            Data = Data & vbNewLine & CalculSetup.StrChaussee.Parametre(i, 1)
                        End If
                    ElseIf CalculSetup.StrChaussee.NiveauCouche(i) = 3 Then
                        ' Level 3 takes its value from the numeric box instead of Parametre.
                        nud = CType(CType(ONGLETS_Data.Controls("GroupBoxProprieteMecaniqueSolTab" & k), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & k), NumericUpDown)
                        Data = Data & vbNewLine & nud.Value   'Pour la PKPM
                    End If

                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Couche isolante" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Insulating Layer" Then

                ElseIf CalculSetup.StrChaussee.MateriauCouche(i) = "Couche drainante" Or CalculSetup.StrChaussee.MateriauCouche(i) = "Draining layer" Then

                End If
            End If
        Next

        ' GetTempPath ends with a directory separator, so the fixed name lands directly in the
        ' temp folder. Passing False to WriteAllText replaces any earlier file of that name
        ' instead of appending to it.
        Dim cheminNomFichier = Path.GetTempPath + "M3.renriLio" + "_M3"
        My.Computer.FileSystem.WriteAllText(cheminNomFichier, Data, False)

    End Sub


End Class
