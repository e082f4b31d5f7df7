Option Compare Text

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Public Sub OuvrirStructureDeConceptionProjet(ByVal Lignes As List(Of String))
        ' Holds the number of lines, not an index. Only the first line of each record is checked
        ' against it; later offsets rely on the list being long enough.
        Dim Index_ligne As Integer
        Dim MessageErreur As String = ""
        ' The layer number, 1 to 10, is both the suffix of every control name looked up and the
        ' index into the two level arrays.
        Dim FieldCouche As Integer = 0
        ' Kept as Double, but the For loop converts it to FieldCouche's Integer type, so a count
        ' line of 2.6 runs three layers.
        Dim NombreDeCouche As Double
        ' Index of the current record's type-name line. Every field of the record is read at a
        ' fixed offset from it, and it moves to the next record only after the pass.
        Dim ModuleLigne As Integer
        ' Number of lines in the current record, set by whichever branch matches its type, level
        ' and sub-type. It is never reset between layers, so a pass that matches no branch
        ' advances by the last value assigned, or by 0 if none has been assigned yet.
        Dim Saut_ligne As Double
        ' Set from the layer's tab page for each record. The asphalt, granular, soil and
        ' insulating branches all find their group boxes through it.
        Dim TabPageCouche As TabPage
        ' Repointed at a different group box before each group of lookups, so each Controls call
        ' depends on the assignment just above it. It is set back to the material group to read
        ' the insulating thickness.
        Dim TypePropriete As GroupBox
        ' Reused for the main type combo and for every material, database and name combo in the
        ' tab pages.
        Dim TypeCombobox As ComboBox
        ' Index 0 is unused; layers are indexed directly by their number 1 to 10. A layer number
        ' above 10 raises an exception inside the Try.
        Dim CoucheSoil_type(10) As Double
        ' Filled from the +4 line of each record and read back only in the same pass, to pick the
        ' level and sub-type branches.
        Dim CoucheSoil_sousType(10) As Double

        ' Split returns a new array sized to the number of space-separated parts, so this declared
        ' size does not limit it. Two spaces in a row give an empty part, which CDbl cannot parse.
        Dim TemporaireStr(2) As String

        ' Only the layer type boxes are cleared. Other fields keep their earlier content unless a
        ' loaded record overwrites them.
        ComboBoxCouche1.SelectedIndex = -1
        ComboBoxCouche2.SelectedIndex = -1
        ComboBoxCouche3.SelectedIndex = -1
        ComboBoxCouche4.SelectedIndex = -1
        ComboBoxCouche5.SelectedIndex = -1
        ComboBoxCouche6.SelectedIndex = -1
        ComboBoxCouche7.SelectedIndex = -1
        ComboBoxCouche8.SelectedIndex = -1
        ComboBoxCouche9.SelectedIndex = -1
        ComboBoxCouche10.SelectedIndex = -1

        Index_ligne = Lignes.Count

        ' An empty list, or a first line other than the header below, ends the method with no
        ' message shown; the type boxes have already been cleared.
        If Index_ligne > 0 Then
            ' Option Compare Text makes this and every other string = in the file ignore case.
            If Lignes(0) = "Module 5_Structure de chaussee" Then
                If 1 < Index_ligne Then
                    Try
                        ' If the count is not a number, all ten layer slots are attempted. If the
                        ' file has only the header line, the count stays 0 and no layer is read.
                        NombreDeCouche = Convert.ToDouble(Lignes(1))
                    Catch ex As Exception
                        NombreDeCouche = 10
                        ' The failure is only queued. Loading continues with the fallback count,
                        ' and the text is shown with any layer errors after the loop.
                        MessageErreur &= "Le nombre de couche n'a pu être déterminé" & vbNewLine
                    End Try
                End If

                ModuleLigne = 2


                ' The bound is evaluated once when the loop starts; a count of 0 or less reads no
                ' layer. Each pass reads one record starting at ModuleLigne.
                For FieldCouche = 1 To NombreDeCouche
                    ' Each layer has its own Try, so one bad record is reported and the loop still
                    ' goes on to the next layer.
                    Try
                        ' Once the lines run out, the remaining layers keep their cleared type and
                        ' untouched fields. ModuleLigne still advances by the last Saut_ligne.
                        If ModuleLigne < Index_ligne Then
                            ' Controls are found by designer name plus the layer number, e.g. Tab1
                            ' to Tab10 and ComboBoxCouche1 to ComboBoxCouche10. The string indexer
                            ' searches only direct children and returns Nothing for an unknown
                            ' name. A renamed or moved control therefore makes the next use throw,
                            ' and the layer goes through the Catch.
                            TabPageCouche = TabCouche.Controls("Tab" & FieldCouche)
                            ' The material group holds every layer's type combo and its thickness,
                            ' Poisson and interface boxes, while the level-specific controls sit
                            ' in each layer's tab page. Assigning the found Control to a GroupBox
                            ' variable is an implicit cast that throws if the control has another
                            ' type.
                            TypePropriete = Me.Controls("GroupBoxMateriau")
                            TypeCombobox = TypePropriete.Controls("ComboBoxCouche" & FieldCouche)
                            ' Only the combo shows "Autre couche". The record line itself still
                            ' reads "Couche isolante", and the insulating branch below tests that
                            ' line, not the combo.
                            If Lignes(ModuleLigne) = "Couche isolante" Then
                                TypeCombobox.Text = "Autre couche"
                            Else
                                ' Any other record name is shown as is. A name that matches none
                                ' of the type branches below fills only the fields from +1 to +4,
                                ' and the step keeps its previous value.
                                TypeCombobox.Text = Lignes(ModuleLigne)
                            End If


                            ' A value outside the NumericUpDown's Minimum and Maximum throws, as
                            ' does a non-numeric line. Either way the layer is abandoned. CDbl
                            ' reads the decimal separator from the current culture.
                            DirectCast(TypePropriete.Controls("NumericUpDownEpaisseur" & FieldCouche), NumericUpDown).Value = CDbl(Lignes(ModuleLigne + 1))
                            DirectCast(TypePropriete.Controls("NumericUpDownPoisson" & FieldCouche), NumericUpDown).Value = CDbl(Lignes(ModuleLigne + 2))
                            DirectCast(TypePropriete.Controls("NumericUpDownInterface" & FieldCouche), NumericUpDown).Value = CDbl(Lignes(ModuleLigne + 3))

                            ' Only the record's first line was checked against the line count. A
                            ' record cut short by the end of the list therefore throws at its
                            ' first missing offset, and the layer goes through the Catch. The +4
                            ' line must hold at least two space-separated numbers; with a single
                            ' number, reading the second part throws.
                            TemporaireStr = Lignes(ModuleLigne + 4).Split(" ")
                            ' E.g. a +4 line "1 2" stores level 1 and sub-type 2 for this layer.
                            ' Only the insulating branch expects sub-type 0.
                            CoucheSoil_type(FieldCouche) = CDbl(TemporaireStr(0))
                            CoucheSoil_sousType(FieldCouche) = CDbl(TemporaireStr(1))

                            ' Asphalt records hold the mix at +5 and the binder at +6. Level 1
                            ' sub-type 1 adds six values (13 lines) and sub-type 2 adds eight (15
                            ' lines). Level 2 adds a mix name at +7 (8 lines), and level 3 adds
                            ' nothing (7 lines).
                            If Lignes(ModuleLigne) = "Enrobé bitumineux" Then
                                ' The tab page and the group boxes inside it are searched only one
                                ' level deep, so each control must be a direct child of the group
                                ' box named for its layer.
                                TypePropriete = CType(TabPageCouche.Controls("GroupBoxPropriétéTab" & FieldCouche), GroupBox)
                                TypeCombobox = CType(TypePropriete.Controls("ComboBoxEnrobéTab" & FieldCouche), ComboBox)
                                TypeCombobox.Text = Lignes(ModuleLigne + 5)
                                TypeCombobox = CType(TypePropriete.Controls("ComboBoxBitumeTab" & FieldCouche), ComboBox)
                                TypeCombobox.Text = Lignes(ModuleLigne + 6)

                                ' The level tests are separate Ifs. A level outside 1 to 3, or a
                                ' level 1 sub-type other than 1 or 2, sets at most the check box
                                ' and leaves Saut_ligne as it was.
                                If CoucheSoil_type(FieldCouche) = 1 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau1Tab" & FieldCouche), CheckBox).Checked = True

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau1WitTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1DeltaTab" & FieldCouche), TextBox)
                                        ' Parameter lines are copied as text without conversion. A
                                        ' non-numeric value therefore loads here without error,
                                        ' unlike the NumericUpDown values above.
                                        TextboxType.Text = Lignes(ModuleLigne + 7)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1AlphaTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 8)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1BetaTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 9)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1GammaTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 10)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1Coeffa1Tab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 11)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1Coeffa2Tab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 12)

                                        Saut_ligne = 13
                                    End If

                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau1HSTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1EoHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 7)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1EinfHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 8)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1DeltaHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 9)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1kHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 10)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1hHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 11)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1TauHSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 12)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1Coeffa1HSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 13)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1Coeffa2HSTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 14)

                                        Saut_ligne = 15
                                    End If
                                End If

                                ' For level 2 the sub-type only selects a radio button; it adds no
                                ' parameter lines.
                                If CoucheSoil_type(FieldCouche) = 2 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau2Tab" & FieldCouche), CheckBox).Checked = True
                                    TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau2NomEnrobeTab" & FieldCouche), ComboBox)
                                    ' The mix at +5 and this level 2 name at +7 go to different
                                    ' combos in different group boxes.
                                    TypeCombobox.Text = Lignes(ModuleLigne + 7)

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau2WitTab" & FieldCouche), RadioButton).Checked = True
                                    End If
                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau2HSTab" & FieldCouche), RadioButton).Checked = True
                                    End If

                                    Saut_ligne = 8
                                End If

                                If CoucheSoil_type(FieldCouche) = 3 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau3Tab" & FieldCouche), CheckBox).Checked = True

                                    Saut_ligne = 7
                                End If
                            End If
                            ' Granular records hold the material name at +5; level-specific lines
                            ' start at +6.
                            If Lignes(ModuleLigne) = "Matériaux granulaire" Then
                                TypePropriete = CType(TabPageCouche.Controls("GroupBoxPropriétéGranulaireTab" & FieldCouche), GroupBox)
                                TypeCombobox = CType(TypePropriete.Controls("ComboBoxGranulaireTab" & FieldCouche), ComboBox)
                                TypeCombobox.Text = Lignes(ModuleLigne + 5)

                                ' Granular level 1 has two forms. Sub-type 1 reads three values at
                                ' +6 to +8 (9 lines), and sub-type 2 reads one combo entry at +6
                                ' (7 lines).
                                If CoucheSoil_type(FieldCouche) = 1 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau1GranulaireTab" & FieldCouche), CheckBox).Checked = True

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau1LabGranulaireTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1GranulaireK1LabTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 6)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1GranulaireK2LabTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 7)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1GranulaireK3LabTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 8)

                                        Saut_ligne = 9
                                    End If

                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        CType(TypePropriete.Controls("RadioButtonNiveau1DonneeGranulaireTab" & FieldCouche), RadioButton).Checked = True
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                        TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau1GranulaireTab" & FieldCouche), ComboBox)
                                        TypeCombobox.Text = Lignes(ModuleLigne + 6)
                                        Saut_ligne = 7
                                    End If
                                End If

                                ' For level 2, sub-type 1 has the two layouts described below, and
                                ' sub-type 2 is a single CBR value at +6 (7 lines).
                                If CoucheSoil_type(FieldCouche) = 2 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau2GranulaireTab" & FieldCouche), CheckBox).Checked = True

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau2MellizoGranulaireTab" & FieldCouche), RadioButton).Checked = True

                                        ' Position +6 holds either the marker "Base de Donnees",
                                        ' with the database entry name at +7 (8 lines), or the
                                        ' first measured value itself, with nine values through
                                        ' +14 (15 lines).
                                        If Lignes(ModuleLigne + 6) = "Base de Donnees" Then
                                            TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau2GranulaireDonneeTab" & FieldCouche), ComboBox)
                                            TypeCombobox.Text = Lignes(ModuleLigne + 7)

                                            Saut_ligne = 8
                                        Else
                                            TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau2GranulaireDonneeTab" & FieldCouche), ComboBox)
                                            ' Entering values directly clears the database
                                            ' selection, so that combo shows no entry alongside
                                            ' the typed values.
                                            TypeCombobox.SelectedIndex = -1

                                            Dim TextboxType As TextBox

                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireFineTab" & FieldCouche), TextBox)
                                            ' Line +6 was tested above and is not the marker, so
                                            ' it is the first of the nine values.
                                            TextboxType.Text = Lignes(ModuleLigne + 6)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireCuTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 7)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireWoptTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 8)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireSatTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 9)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireWTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 10)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireDensiteTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 11)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 12)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 13)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireAbsTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 14)

                                            Saut_ligne = 15
                                        End If
                                    End If
                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau2CBRGranulaireTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2GranulaireCBRTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 6)

                                        Saut_ligne = 7
                                    End If
                                End If

                                If CoucheSoil_type(FieldCouche) = 3 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau3GranulaireTab" & FieldCouche), CheckBox).Checked = True
                                    ' The line converts implicitly to Decimal. Non-numeric or
                                    ' out-of-range text throws into the Catch.
                                    CType(TypePropriete.Controls("NumericUpDownNiveau3GranulaireTab" & FieldCouche), NumericUpDown).Value = Lignes(ModuleLigne + 6)

                                    Saut_ligne = 7
                                End If

                            End If
                            ' Both the French and the English name select a soil layer. The
                            ' recovery search matches both.
                            If Lignes(ModuleLigne) = "Sol" Or Lignes(ModuleLigne) = "Soil" Then
                                ' Soil records hold the soil name at +5, with level-specific lines
                                ' from +6, as granular records do.
                                TypePropriete = CType(TabPageCouche.Controls("GroupBoxPropriétéSolTab" & FieldCouche), GroupBox)
                                TypeCombobox = CType(TypePropriete.Controls("ComboBoxSolTab" & FieldCouche), ComboBox)
                                TypeCombobox.Text = Lignes(ModuleLigne + 5)

                                ' Both soil level 1 sub-types accept the database marker. Sub-type
                                ' 1 gives 8 lines with the marker or 9 with three direct values,
                                ' and sub-type 2 gives 8 or 7.
                                If CoucheSoil_type(FieldCouche) = 1 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau1SolTab" & FieldCouche), CheckBox).Checked = True

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau1LabSolTab" & FieldCouche), RadioButton).Checked = True

                                        If Lignes(ModuleLigne + 6) = "Base de Donnees" Then
                                            TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau1SolLabTab" & FieldCouche), ComboBox)
                                            TypeCombobox.Text = Lignes(ModuleLigne + 7)

                                            Saut_ligne = 8
                                        Else
                                            Dim TextboxType As TextBox

                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1SolK1LabTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 6)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1SolK2LabTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 7)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1SolK3LabTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 8)

                                            Saut_ligne = 9
                                        End If
                                    End If

                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau1TerrainSolTab" & FieldCouche), RadioButton).Checked = True

                                        ' The marker plus a name gives 8 lines; a single direct
                                        ' value gives 7 lines.
                                        If Lignes(ModuleLigne + 6) = "Base de Donnees" Then
                                            TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & FieldCouche), ComboBox)
                                            TypeCombobox.Text = Lignes(ModuleLigne + 7)

                                            Saut_ligne = 8
                                        Else
                                            Dim TextboxType As TextBox
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau1SolTerrainTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 6)

                                            Saut_ligne = 7
                                        End If

                                    End If
                                End If

                                ' The soil level 2 sub-types differ in record length: sub-type 1
                                ' spans 8 or 13 lines, sub-type 2 spans 10, and sub-type 3 spans
                                ' 7.
                                If CoucheSoil_type(FieldCouche) = 2 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau2SolTab" & FieldCouche), CheckBox).Checked = True

                                    If CoucheSoil_sousType(FieldCouche) = 1 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau2GeorgeSolTab" & FieldCouche), RadioButton).Checked = True

                                        ' The marker plus a name gives 8 lines; seven direct
                                        ' values through +12 give 13 lines.
                                        If Lignes(ModuleLigne + 6) = "Base de Donnees" Then
                                            TypeCombobox = CType(TypePropriete.Controls("ComboBoxNiveau2SolGeorgeTab" & FieldCouche), ComboBox)
                                            TypeCombobox.Text = Lignes(ModuleLigne + 7)

                                            Saut_ligne = 8
                                        Else
                                            Dim TextboxType As TextBox

                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolFineGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 6)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolWoptGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 7)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolWGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 8)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolCuGeorgeTab" & FieldCouche), TextBox)
                                            'Le test doit être effectuer ici, car sinon il y a un bug de valeur entéré
                                            If Lignes(ModuleLigne + 9) = "0" Then
                                                TextboxType.Text = ""
                                            Else
                                                TextboxType.Text = Lignes(ModuleLigne + 9)
                                            End If
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 10)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolRhodGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 11)
                                            TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolILGeorgeTab" & FieldCouche), TextBox)
                                            TextboxType.Text = Lignes(ModuleLigne + 12)

                                            Saut_ligne = 13
                                        End If
                                    End If

                                    If CoucheSoil_sousType(FieldCouche) = 2 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau2SotoSolTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolFineSotoTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 6)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolSatSotoTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 7)
                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolModuleSotoTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 8)
                                        TextboxType = CType(TypePropriete.Controls("TextBoNiveau2SolParametreBSotoTab" & FieldCouche), TextBox)
                                        ' The same rule applies as for the Cu value of the other
                                        ' sub-type: an exact "0" line clears the box instead of
                                        ' showing 0.
                                        If Lignes(ModuleLigne + 9) = "0" Then
                                            TextboxType.Text = ""
                                        Else
                                            TextboxType.Text = Lignes(ModuleLigne + 9)
                                        End If

                                        ' Four lines at +6 to +9 make the record span 10 lines.
                                        Saut_ligne = 10
                                    End If

                                    ' Soil level 2 has three sub-types, unlike granular level 2,
                                    ' which has two.
                                    If CoucheSoil_sousType(FieldCouche) = 3 Then
                                        TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                        CType(TypePropriete.Controls("RadioButtonNiveau2CBRSolTab" & FieldCouche), RadioButton).Checked = True

                                        Dim TextboxType As TextBox

                                        TextboxType = CType(TypePropriete.Controls("TextBoxNiveau2SolCBRTab" & FieldCouche), TextBox)
                                        TextboxType.Text = Lignes(ModuleLigne + 6)

                                        Saut_ligne = 7
                                    End If
                                End If

                                If CoucheSoil_type(FieldCouche) = 3 Then
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("CheckBoxNiveau3SolTab" & FieldCouche), CheckBox).Checked = True
                                    CType(TypePropriete.Controls("NumericUpDownNiveau3SolModuleTab" & FieldCouche), NumericUpDown).Value = Convert.ToDouble(Lignes(ModuleLigne + 6))

                                    Saut_ligne = 7
                                End If
                            End If
                            If Lignes(ModuleLigne) = "Couche isolante" Then
                                ' Only level 1 with sub-type 0 is loaded for an insulating layer.
                                ' Any other pair sets no fields and leaves Saut_ligne as it was.
                                If CoucheSoil_type(FieldCouche) = 1 And CoucheSoil_sousType(FieldCouche) = 0 Then
                                    'Cela signigie que c'est la CoucheIsolante

                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxTypeCoucheAutreTab" & FieldCouche), GroupBox)
                                    ' This radio sits in the tab's group for the other layer
                                    ' types, while the material and method controls below sit in a
                                    ' separate property group.
                                    CType(TypePropriete.Controls("RadioButtonCoucheIsolanteTab" & FieldCouche), RadioButton).Checked = True

                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteCoucheAutreTab" & FieldCouche), GroupBox)
                                    TypeCombobox = CType(TypePropriete.Controls("ComboBoxAutreMateriauTab" & FieldCouche), ComboBox)
                                    TypeCombobox.Text = Lignes(ModuleLigne + 5)
                                    ' Line +6 is the method number. A value other than 1 or 2
                                    ' checks neither button, and a non-numeric line throws.
                                    If CDbl(Lignes(ModuleLigne + 6)) = 1 Then
                                        CType(TypePropriete.Controls("RadioButtonMethode1Tab" & FieldCouche), RadioButton).Checked = True
                                    End If
                                    If CDbl(Lignes(ModuleLigne + 6)) = 2 Then
                                        CType(TypePropriete.Controls("RadioButtonMethode2Tab" & FieldCouche), RadioButton).Checked = True
                                    End If
                                    ' Switching back to the material group lets the thickness set
                                    ' from +1 earlier in this pass be fetched again by name.
                                    TypePropriete = CType(Me.Controls("GroupBoxMateriau"), GroupBox)

                                    ' The value is read back from the control rather than the
                                    ' line, so the insulating thickness box gets the same Decimal
                                    ' the first box holds. If the insulating box has a narrower
                                    ' range, the assignment throws and the layer goes through the
                                    ' Catch.
                                    Dim EpaisseurIsolant As Decimal = CType(TypePropriete.Controls("NumericUpDownEpaisseur" & FieldCouche), NumericUpDown).Value
                                    TypePropriete = CType(TabPageCouche.Controls("GroupBoxProprieteCoucheAutreTab" & FieldCouche), GroupBox)
                                    CType(TypePropriete.Controls("NumericUpDownEpaisseurIsolantTab" & FieldCouche), NumericUpDown).Value = EpaisseurIsolant

                                    ' The insulating layer's own thickness comes from +1, so the
                                    ' record ends at +6.
                                    Saut_ligne = 7
                                End If
                            End If

                        End If


                    Catch ex As Exception
                        ' Each failed layer adds its own line, so several failures appear together
                        ' in one box after the loop.
                        MessageErreur &= "Erreur lors du chargement de la couche n°" & FieldCouche & ". Vérifier l'ensemble de votre structure" & vbNewLine

                        ' The search starts one line after the failed record's name and stops at
                        ' the first known layer name, including "Soil" and "Couche isolante".
                        ' If no name is found, ModuleLigne is not moved here.
                        For IndexRecherche As Integer = ModuleLigne + 1 To Lignes.Count - 1
                            If Lignes(IndexRecherche) = "Sol" Or Lignes(IndexRecherche) = "Soil" Or Lignes(IndexRecherche) = "Couche isolante" Or Lignes(IndexRecherche) = "Matériaux granulaire" Or Lignes(IndexRecherche) = "Enrobé bitumineux" Then
                                ModuleLigne = IndexRecherche
                                ' Zeroing the step makes the advance after the Try do nothing, so
                                ' the next layer starts exactly at the found name.
                                Saut_ligne = 0
                                Exit For
                            End If
                        Next
                    End Try

                    ' After a normal pass this moves to the next record. After a failure with no
                    ' later name found, the step is whatever was last assigned: possibly an
                    ' earlier layer's length, or 0 if none was set yet.
                    ModuleLigne += Saut_ligne

                Next

                If MessageErreur <> "" Then
                    ' All queued messages appear in a single box, and only after every layer has
                    ' been tried. Nothing is shown when every layer loads.
                    MessageBox.Show(MessageErreur)
                End If
            End If
        End If
    End Sub

End Class
