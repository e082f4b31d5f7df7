' Loads a saved pavement-structure project, given as a list of text lines, back into this form's
' layer controls. After clearing the ten layer-type combos, it checks the header line, reads the
' layer count from the second line, and then walks the remaining lines with a cursor. Each layer
' record starts with a type name, followed by thickness, Poisson coefficient, interface and a
' "module method" pair; that pair decides which further fields follow. For each layer it fills
' controls found by name on the shared GroupBoxMateriau and on the layer's own tab page, then
' advances the cursor by the length of the branch it took. Layer errors are collected, the cursor
' is moved to the next line naming a layer type, and all messages are shown together at the end.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects Lignes(0) to be the header, Lignes(1) the layer count and the layer records from
    ''' index 2 onward; the fixed offsets below (+1 to +14) count from each record's type line, so
    ''' fields must appear in exactly this order.
    ''' </summary>
    Public Sub OuvrirStructureDeConceptionProjet(ByVal Lignes As List(Of String))
        Dim NbrCoucheTotal As Integer
        ' Collects one message per problem (unreadable count, each failed layer); it stays empty
        ' when everything loads, which is what the final check uses to decide whether to show a
        ' message box.
        Dim ErreurInitialisation As String = ""
        Dim NumeroCouche As Integer = 0

        ' Stays at its default 0 when the list holds only the header, so the layer loop does not
        ' run; it is set to 10 when the count line cannot be parsed.
        Dim NbrCoucheModif As Double
        Dim GroupBoxActive As GroupBox
        Dim ComboBoxTemp As ComboBox
        ' Sized 0..10 and indexed by layer number 1..10, so index 0 is never used; indexing with a
        ' layer number above 10 raises an exception, which the Try below turns into a layer error
        ' message.
        Dim ModuleCoucheMateriau(10) As Double
        Dim NumeroMethode(10) As Double

        ' Replaced by the result of Split on the module line, so its declared size does not limit
        ' how many tokens that line may hold; only the first two are read.
        Dim Ligne1(2) As String

        'Initialisation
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

        NbrCoucheTotal = Lignes.Count

        ' An empty list or any other first line leaves the form with only the type combos cleared,
        ' and no message is shown.
        If (NbrCoucheTotal > 0 AndAlso Lignes(0) = "Module 5_Structure de chaussee") Then
            If 1 < NbrCoucheTotal Then
                Try
                    ' On a parse failure the loop falls back to 10 layers; once the cursor runs
                    ' past the data, the remaining layers are skipped by the bounds check below.
                    NbrCoucheModif = Convert.ToDouble(Lignes(1))
                Catch ex As Exception
                    NbrCoucheModif = 10
                    ErreurInitialisation = ErreurInitialisation & "Le nombre de couche n'a pu être déterminé" & vbNewLine
                End Try
            End If

            ' Cursor on the type line of the current record; it only moves forward, by the record
            ' length (JumpLine) after each layer, or to the next recognised type line after an
            ' error.
            Dim IndexLigne As Integer = 2 'Indique ou il y a une couche à lire

            ' The Double limit is evaluated once when the loop starts and converted for the
            ' Integer loop variable, so a count of 3 loads layers 1, 2 and 3 into tabs Tab1 to
            ' Tab3.
            For NumeroCouche = 1 To NbrCoucheModif
                ' Declared inside the loop without an initializer, so by Visual Basic rules it
                ' keeps the previous layer's value whenever no branch below assigns it; it is 0
                ' only on the first pass.
                Dim JumpLine As Double

                Try
                    ' Once the cursor reaches or passes the end of the list, the layer is skipped
                    ' without an error, but the cursor still advances by the retained JumpLine.
                    If (IndexLigne < NbrCoucheTotal) Then
                        ' Each layer's detail controls sit on a tab named "Tab" plus the layer
                        ' number, and every control name below carries the same number suffix,
                        ' e.g. "ComboBoxEnrobéTab2" for layer 2.
                        Dim TabPageCouche As TabPage = Me.TabCouche.Controls("Tab" & NumeroCouche)

                        'Type de couche
                        GroupBoxActive = Me.Controls("GroupBoxMateriau")
                        ' Controls(key) searches only direct children, which is why each lookup
                        ' first fetches the group box that holds the wanted control; a name that
                        ' is not found yields Nothing, and the next member access throws into the
                        ' Catch.
                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxCouche" & NumeroCouche)
                        ' The saved name "Couche isolante" appears in the general type combo as
                        ' "Autre couche"; its specific kind is set later on the tab, when the
                        ' module line is "1 0".
                        If Lignes(IndexLigne) = "Couche isolante" Then
                            ComboBoxTemp.Text = "Autre couche"
                        Else
                            ComboBoxTemp.Text = Lignes(IndexLigne)
                        End If

                        'Epaisseur
                        DirectCast(GroupBoxActive.Controls("NumericUpDownEpaisseur" & NumeroCouche), NumericUpDown).Value = CDbl(Lignes(IndexLigne + 1))


                        'Coefficient de Poisson
                        DirectCast(GroupBoxActive.Controls("NumericUpDownPoisson" & NumeroCouche), NumericUpDown).Value = CDbl(Lignes(IndexLigne + 2))


                        'Interface
                        DirectCast(GroupBoxActive.Controls("NumericUpDownInterface" & NumeroCouche), NumericUpDown).Value = CDbl(Lignes(IndexLigne + 3))


                        'Module et Niveau de validation
                        Ligne1 = Lignes(IndexLigne + 4).Split(CChar(" "))
                        ' The line after the interface value holds two space-separated numbers,
                        ' module level then method; for example, "1 2" gives level 1 with method
                        ' 2, and a line with a single token makes Ligne1(1) throw, so the layer is
                        ' reported.
                        ModuleCoucheMateriau(NumeroCouche) = CDbl(Ligne1(0))
                        NumeroMethode(NumeroCouche) = CDbl(Ligne1(1))

                        ' Bituminous record: +5 is the mix name, +6 the binder, and level-specific
                        ' fields start at +7.
                        If Lignes(IndexLigne) = "Enrobé bitumineux" Then
                            'Nom de l'enrobé
                            GroupBoxActive = TabPageCouche.Controls("GroupBoxPropriétéTab" & NumeroCouche)
                            ComboBoxTemp = GroupBoxActive.Controls("ComboBoxEnrobéTab" & NumeroCouche)
                            ComboBoxTemp.Text = Lignes(IndexLigne + 5)

                            'Bitume utilisé
                            ComboBoxTemp = GroupBoxActive.Controls("ComboBoxBitumeTab" & NumeroCouche)
                            ComboBoxTemp.Text = Lignes(IndexLigne + 6)

                            If ModuleCoucheMateriau(NumeroCouche) = 1 Then 'Module de laboratoire
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau1Tab" & NumeroCouche), CheckBox).Checked = True
                                If NumeroMethode(NumeroCouche) = 1 Then 'Fonction de Witczak
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1WitTab" & NumeroCouche), RadioButton).Checked = True

                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1DeltaTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1AlphaTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1BetaTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 9)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1GammaTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 10)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1Coeffa1Tab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 11)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1Coeffa2Tab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 12)
                                    JumpLine = 13
                                End If

                                If NumeroMethode(NumeroCouche) = 2 Then 'Fonction Hirsch et Sayed
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1HSTab" & NumeroCouche), RadioButton).Checked = True

                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1EoHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1EinfHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1DeltaHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 9)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1kHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 10)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1hHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 11)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1TauHSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 12)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1Coeffa1HSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 13)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1Coeffa2HSTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 14)
                                    JumpLine = 15
                                End If
                            End If

                            ' Level 2 stores only a mix name at +7 and picks the method radio, so
                            ' the record is 8 lines whatever the method.
                            If ModuleCoucheMateriau(NumeroCouche) = 2 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau2Tab" & NumeroCouche), CheckBox).Checked = True
                                ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau2NomEnrobeTab" & NumeroCouche)
                                ComboBoxTemp.Text = Lignes(IndexLigne + 7)

                                If NumeroMethode(NumeroCouche) = 1 Then 'Fonction de Witczak
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2WitTab" & NumeroCouche), RadioButton).Checked = True
                                End If

                                If NumeroMethode(NumeroCouche) = 2 Then 'Fonction Hirsch et Sayed
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2HSTab" & NumeroCouche), RadioButton).Checked = True
                                End If
                                JumpLine = 8
                            End If

                            ' Level 3 has no extra fields, so the record ends right after the
                            ' binder line, 7 lines in all.
                            If ModuleCoucheMateriau(NumeroCouche) = 3 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau3Tab" & NumeroCouche), CheckBox).Checked = True
                                JumpLine = 7
                            End If
                        End If

                        ' Granular record: +5 is the material name, and level-specific fields
                        ' start at +6.
                        If Lignes(IndexLigne) = "Matériaux granulaire" Then
                            'Nom du materiau granulaire
                            GroupBoxActive = TabPageCouche.Controls("GroupBoxPropriétéGranulaireTab" & NumeroCouche)
                            ComboBoxTemp = GroupBoxActive.Controls("ComboBoxGranulaireTab" & NumeroCouche)
                            ComboBoxTemp.Text = Lignes(IndexLigne + 5)

                            ' Level 1: method 1 reads three K coefficients at +6..+8 (9 lines),
                            ' method 2 a single database name at +6 (7 lines).
                            If ModuleCoucheMateriau(NumeroCouche) = 1 Then 'Module de laboratoire
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau1GranulaireTab" & NumeroCouche), CheckBox).Checked = True
                                If NumeroMethode(NumeroCouche) = 1 Then 'Méthode de base de donnée
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1LabGranulaireTab" & NumeroCouche), RadioButton).Checked = True
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1GranulaireK1LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1GranulaireK2LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau1GranulaireK3LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                    JumpLine = 9
                                End If

                                If NumeroMethode(NumeroCouche) = 2 Then 'Donnée Laboratoire
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1DonneeGranulaireTab" & NumeroCouche), RadioButton).Checked = True
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                    ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau1GranulaireTab" & NumeroCouche)
                                    ComboBoxTemp.Text = Lignes(IndexLigne + 6)
                                    JumpLine = 7
                                End If
                            End If

                            If ModuleCoucheMateriau(NumeroCouche) = 2 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau2GranulaireTab" & NumeroCouche), CheckBox).Checked = True
                                ' Mellizo data comes either from the database, marked by the
                                ' literal "Base de Donnees" at +6 with the entry name at +7 (8
                                ' lines), or as nine typed values at +6..+14 (15 lines); the
                                ' marker line takes the place of the first value.
                                If NumeroMethode(NumeroCouche) = 1 Then 'Fonction de Mellizo
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2MellizoGranulaireTab" & NumeroCouche), RadioButton).Checked = True
                                    If Lignes(IndexLigne + 6) = "Base de Donnees" Then 'Donnée dans la bdd
                                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau2GranulaireDonneeTab" & NumeroCouche)
                                        ComboBoxTemp.Text = Lignes(IndexLigne + 7)
                                        JumpLine = 8
                                    Else
                                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau2GranulaireDonneeTab" & NumeroCouche)
                                        ' Deselects the database entry, so only the nine typed
                                        ' values describe this layer.
                                        ComboBoxTemp.SelectedIndex = -1
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireFineTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireCuTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireWoptTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireSatTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 9)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireWTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 10)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireDensiteTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 11)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 12)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 13)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireAbsTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 14)

                                        JumpLine = 15
                                    End If
                                End If

                                ' CBR stores one value at +6, giving a 7-line record.
                                If NumeroMethode(NumeroCouche) = 2 Then 'Essaie CBR
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2CBRGranulaireTab" & NumeroCouche), RadioButton).Checked = True
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau2GranulaireCBRTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                    JumpLine = 7
                                End If
                            End If

                            If ModuleCoucheMateriau(NumeroCouche) = 3 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau3GranulaireTab" & NumeroCouche), CheckBox).Checked = True
                                ' The string is converted implicitly to the control's Decimal
                                ' value; the level-3 record is 7 lines.
                                DirectCast(GroupBoxActive.Controls("NumericUpDownNiveau3GranulaireTab" & NumeroCouche), NumericUpDown).Value = Lignes(IndexLigne + 6)
                                JumpLine = 7
                            End If
                        End If

                        ' Soil record, accepted under either the French or the English type name;
                        ' +5 is the soil name, and level fields start at +6.
                        If Lignes(IndexLigne) = "Sol" Or Lignes(IndexLigne) = "Soil" Then
                            'Nom du sol
                            GroupBoxActive = TabPageCouche.Controls("GroupBoxPropriétéSolTab" & NumeroCouche)
                            ComboBoxTemp = GroupBoxActive.Controls("ComboBoxSolTab" & NumeroCouche)
                            ComboBoxTemp.Text = Lignes(IndexLigne + 5)

                            ' Level 1 has two methods, lab tests and field data; each takes either
                            ' a database entry name at +7 after the "Base de Donnees" marker (8
                            ' lines) or raw values from +6.
                            If ModuleCoucheMateriau(NumeroCouche) = 1 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau1SolTab" & NumeroCouche), CheckBox).Checked = True
                                If NumeroMethode(NumeroCouche) = 1 Then 'Méthode de essai de laboratoire
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1LabSolTab" & NumeroCouche), RadioButton).Checked = True

                                    If Lignes(IndexLigne + 6) = "Base de Donnees" Then 'Donnee dans la base de données
                                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau1SolLabTab" & NumeroCouche)
                                        ComboBoxTemp.Text = Lignes(IndexLigne + 7)
                                        JumpLine = 8
                                    Else
                                        ' Typed lab data is three K coefficients at +6..+8, giving
                                        ' 9 lines.
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau1SolK1LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau1SolK2LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau1SolK3LabTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                        JumpLine = 9
                                    End If
                                End If

                                If NumeroMethode(NumeroCouche) = 2 Then 'Données Terrain
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau1TerrainSolTab" & NumeroCouche), RadioButton).Checked = True

                                    If Lignes(IndexLigne + 6) = "Base de Donnees" Then 'Donnee dans la base de données
                                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & NumeroCouche)
                                        ComboBoxTemp.Text = Lignes(IndexLigne + 7)
                                        JumpLine = 8
                                    Else
                                        ' Typed field data is a single value at +6, giving 7
                                        ' lines.
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau1SolTerrainTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                        JumpLine = 7
                                    End If
                                End If
                            End If

                            If ModuleCoucheMateriau(NumeroCouche) = 2 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau2SolTab" & NumeroCouche), CheckBox).Checked = True
                                ' Uzan and George: the database form is 8 lines; the typed form
                                ' has seven values at +6..+12 (13 lines), and a stored "0" for Cu
                                ' at +9 is shown as an empty box.
                                If NumeroMethode(NumeroCouche) = 1 Then 'Méthode d'Uzan et George
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2GeorgeSolTab" & NumeroCouche), RadioButton).Checked = True

                                    If Lignes(IndexLigne + 6) = "Base de Donnees" Then 'Donnee dans la base de données
                                        ComboBoxTemp = GroupBoxActive.Controls("ComboBoxNiveau2SolGeorgeTab" & NumeroCouche)
                                        ComboBoxTemp.Text = Lignes(IndexLigne + 7)
                                        JumpLine = 8
                                    Else
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolFineGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolWoptGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolWGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                        If Lignes(IndexLigne + 9) = "0" Then
                                            DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolCuGeorgeTab" & NumeroCouche), TextBox).Text = ""
                                        Else
                                            DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolCuGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 9)

                                        End If
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 10)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolRhodGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 11)
                                        DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolILGeorgeTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 12)
                                        JumpLine = 13
                                    End If
                                End If
                                ' SOTO reads four values at +6..+9 (10 lines); the parameter at +9
                                ' follows the same rule, with "0" shown as blank.
                                If NumeroMethode(NumeroCouche) = 2 Then 'Methode du Système SOTO
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2SotoSolTab" & NumeroCouche), RadioButton).Checked = True
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolFineSotoTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolSatSotoTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 7)
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolModuleSotoTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 8)
                                    If Lignes(IndexLigne + 9) = "0" Then
                                        DirectCast(GroupBoxActive.Controls("TextBoNiveau2SolParametreBSotoTab" & NumeroCouche), TextBox).Text = ""
                                    Else
                                        DirectCast(GroupBoxActive.Controls("TextBoNiveau2SolParametreBSotoTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 9)
                                    End If

                                    JumpLine = 10
                                End If

                                ' At level 2, soil CBR is method 3, with one value at +6 (7
                                ' lines).
                                If NumeroMethode(NumeroCouche) = 3 Then 'Essaie CBR
                                    GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                    DirectCast(GroupBoxActive.Controls("RadioButtonNiveau2CBRSolTab" & NumeroCouche), RadioButton).Checked = True
                                    DirectCast(GroupBoxActive.Controls("TextBoxNiveau2SolCBRTab" & NumeroCouche), TextBox).Text = Lignes(IndexLigne + 6)
                                    JumpLine = 7
                                End If
                            End If

                            If ModuleCoucheMateriau(NumeroCouche) = 3 Then
                                GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteMecaniqueSolTab" & NumeroCouche)
                                DirectCast(GroupBoxActive.Controls("CheckBoxNiveau3SolTab" & NumeroCouche), CheckBox).Checked = True
                                DirectCast(GroupBoxActive.Controls("NumericUpDownNiveau3SolModuleTab" & NumeroCouche), NumericUpDown).Value = Convert.ToDouble(Lignes(IndexLigne + 6))
                                JumpLine = 7
                            End If
                        End If

                        ' An insulating layer is loaded only when its module line reads "1 0"; any
                        ' other pair matches no branch here, so no tab fields are set.
                        If Lignes(IndexLigne) = "Couche isolante" AndAlso ModuleCoucheMateriau(NumeroCouche) = 1 AndAlso NumeroMethode(NumeroCouche) = 0 Then
                            GroupBoxActive = TabPageCouche.Controls("GroupBoxTypeCoucheAutreTab" & NumeroCouche)
                            DirectCast(GroupBoxActive.Controls("RadioButtonCoucheIsolanteTab" & NumeroCouche), RadioButton).Checked = True

                            GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteCoucheAutreTab" & NumeroCouche)
                            ComboBoxTemp = GroupBoxActive.Controls("ComboBoxAutreMateriauTab" & NumeroCouche)
                            ComboBoxTemp.Text = Lignes(IndexLigne + 5)

                            ' +6 holds the method number, and only 1 or 2 selects a radio button;
                            ' other values select neither.
                            If CDbl(Lignes(IndexLigne + 6)) = 1 Then
                                DirectCast(GroupBoxActive.Controls("RadioButtonMethode1Tab" & NumeroCouche), RadioButton).Checked = True
                            End If

                            If CDbl(Lignes(IndexLigne + 6)) = 2 Then
                                DirectCast(GroupBoxActive.Controls("RadioButtonMethode2Tab" & NumeroCouche), RadioButton).Checked = True
                            End If

                            ' Thickness was already loaded from +1 into the general
                            ' NumericUpDownEpaisseur, so it is read back and copied to the
                            ' insulation tab's own thickness control; this must stay after that
                            ' earlier assignment.
                            GroupBoxActive = Me.Controls("GroupBoxMateriau")
                            Dim ValueTemp As Decimal = DirectCast(GroupBoxActive.Controls("NumericUpDownEpaisseur" & NumeroCouche), NumericUpDown).Value
                            GroupBoxActive = TabPageCouche.Controls("GroupBoxProprieteCoucheAutreTab" & NumeroCouche)
                            DirectCast(GroupBoxActive.Controls("NumericUpDownEpaisseurIsolantTab" & NumeroCouche), NumericUpDown).Value = ValueTemp

                            ' The insulating record is the type line, four shared lines, the
                            ' module line, material at +5 and method at +6, so 7 lines.
                            JumpLine = 7
                        End If

                    End If
                Catch ex As Exception
                    ' Each failing layer adds its line to the earlier messages. Failures include a missing
                    ' control (Nothing), an unparsable number, too few tokens on the module line,
                    ' and a NumericUpDown value outside its Minimum/Maximum.
                    ErreurInitialisation &= "Erreur lors du chargement de la couche n°" + CStr(NumeroCouche) + ". Vérifier l'ensemble de votre structure" & vbNewLine
                    ' Resynchronise after a damaged layer by scanning forward for a line naming a
                    ' layer type. "Sol", "Soil", "Couche isolante", "Matériaux granulaire" and
                    ' "Enrobé bitumineux" are recognised here as restart points.
                    For j = IndexLigne + 1 To NbrCoucheTotal - 1 ' Indice j est arreté à la ligne precedent la ligne couche.
                        ' Any line equal to one of these names counts, including a data line; the
                        ' search starts after the current type line, so the failed record's own
                        ' name is skipped.
                        If Lignes(j) = "Sol" Or Lignes(j) = "Soil" Or Lignes(j) = "Couche isolante" Or Lignes(j) = "Matériaux granulaire" Or Lignes(j) = "Enrobé bitumineux" Then
                            IndexLigne = j ' indice de ligne est enregistré au debut d'une nouvelle couche.
                            ' JumpLine is zeroed so the advance after the Try leaves the cursor
                            ' exactly on the found type line; if no such line exists, both the
                            ' cursor and JumpLine stay as they were.
                            JumpLine = 0
                            Exit For
                        End If
                    Next
                End Try

                ' Adding the record length moves the cursor to the next type line, e.g. 2 + 13 =
                ' 15 after a Witczak layer; the sum is converted back to the Integer cursor.
                IndexLigne = CDbl(IndexLigne + JumpLine)
            Next

            ' All messages are shown in one box after every layer has been tried, so one bad layer
            ' does not stop the others from loading.
            If ErreurInitialisation <> "" Then
                MessageBox.Show(ErreurInitialisation)
            End If
        End If

    End Sub


End Class
