' Serializes the pavement structure the user has set up into one multi-line text block, one value
' per line, for a later save step. The text starts with a header and the layer count. It then
' walks the layers in order and emits a block only for layers flagged as starting a new layer.
' Values come partly from the per-layer temporary arrays and partly from controls on the matching
' tab page, found by name. Option Compare Text makes the material-name tests below
' case-insensitive, so "Sol" and "SOL" take the same branch.
Option Compare Text

Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Déclarations"
    'Déclaration des variables de type entier

    'Déclaration des variables de type tableau

#End Region

#Region "Méthodes spécifiques"

    ''' <summary>
    ''' Builds the structure section and stores it in
    ''' EnregistrementFichierText.EcritureStructureChaussee.EcritureStructure, replacing any earlier
    ''' text; the method does not write a file itself. It needs NBCouche, NuevaCapa, DrainingLayer
    ''' and the temporary layer arrays to be filled, and it needs the tab pages and their named
    ''' controls to exist. If NBCouche is zero or negative, the loop does not run and the text holds
    ''' only the header and the count.
    ''' </summary>
    Private Sub SauvegarderTexteEcritureStructure_Zalreno()
        Dim Comboboxtemp As ComboBox
        Dim CouchePageTemp As TabPage
        Dim ContenuText As String
        Dim NumericUpDownTemp As NumericUpDown
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim HTemp As Double

        ContenuText = ""
        ContenuText = "Module 5_Structure de chaussee" + vbCrLf
        ContenuText = ContenuText & NBCouche & vbCrLf

        ' k is the tab page counter, kept separately from the layer index i because tabs exist
        ' only for new layers and the draining slot shifts the numbering.
        k = 0

        For i = 1 To NBCouche
            ' Advances k once more when the layer index equals DrainingLayer, before the new-layer
            ' check, so the tab numbering skips a slot there. Example with DrainingLayer = 2 and
            ' layers 1 to 3 all new: i=1 uses Tab1, i=2 makes k 2 then 3 and uses Tab3, i=3 uses
            ' Tab4.
            If i = DrainingLayer Then k = k + 1
            ' Layers whose NuevaCapa flag is not 1 emit no block of their own. Their thickness is
            ' added into the block of the new layer above them (see the loop below).
            If NuevaCapa(i) = 1 Then
                k = k + 1
                ' Controls.Item returns Nothing for a missing key, so if no page named "Tab" & k
                ' exists, the control lookups further down fail with a NullReferenceException.
                CouchePageTemp = TabCouche.Controls.Item("Tab" & CStr(k))
                ContenuText = ContenuText & MateriauCoucheTemporaire(i) & vbCrLf
                If i < NBCouche Then
                    ' Starts at the current layer itself, so its own thickness is always counted
                    ' even though its NuevaCapa flag is 1.
                    j = i
                    Dim Sortie As Integer = 0
                    HTemp = 0.0#
                    ' Sums thicknesses from layer i onward and stops at the next layer flagged as
                    ' new or after the last layer. Example: flags 1,0,0,1 with thicknesses
                    ' 50,30,20,100 give 50+30+20 = 100 for i=1, and the loop stops at j=4 without
                    ' adding it.
                    While Sortie = 0 And j <= (NBCouche)
                        ' The j <> i test keeps the loop from stopping at once on the starting
                        ' layer, whose own flag is 1.
                        If NuevaCapa(j) = 1 And j <> i Then
                            Sortie = 1
                        Else
                            HTemp = HTemp + EpaisseurCoucheTemporaire(j)
                            j = j + 1
                        End If
                    End While
                    ContenuText = ContenuText & HTemp & vbCrLf
                Else
                    ' The last layer has no layers below it to merge, so its own thickness is
                    ' written directly.
                    ContenuText = ContenuText & EpaisseurCoucheTemporaire(i) & vbCrLf
                End If
                ContenuText = ContenuText & PoissonCoucheTemporaire(i, 1) & vbCrLf
                ContenuText = ContenuText & InterfaceCoucheTemporaire(i) & vbCrLf
                ' Level and sub-level share one line separated by a space. Together with the
                ' material, they decide how many extra lines follow, from none up to nine
                ' parameters.
                ContenuText = ContenuText & NiveauCoucheTemporaire(i) & " " & SousNiveauCoucheTemporaire(i) & vbCrLf
                ' Both the French and the English material labels are accepted, so this works
                ' whichever interface language is set. The mix name and the binder name are always
                ' written first for this material.
                If MateriauCoucheTemporaire(i) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(i) = "Asphalt mixture" Then
                    Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxPropriétéTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxEnrobéTab" & CStr(k)), ComboBox)
                    ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                    Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxPropriétéTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxBitumeTab" & CStr(k)), ComboBox)
                    ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                    ' Level 1 writes its raw parameters: sub-level 1 writes six and sub-level 2
                    ' writes eight. Any other sub-level adds nothing more for this layer.
                    If NiveauCoucheTemporaire(i) = 1 Then
                        If SousNiveauCoucheTemporaire(i) = 1 Then
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 4) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 5) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 6) & vbCrLf
                        ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 4) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 5) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 6) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 7) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 8) & vbCrLf
                        End If
                    ElseIf NiveauCoucheTemporaire(i) = 2 Then
                        ' At level 2 only the name picked in the level-2 mix combo is written,
                        ' with no numeric parameters.
                        Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueEnrobeTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau2NomEnrobeTab" & CStr(k)), ComboBox)
                        ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                    End If
                ElseIf MateriauCoucheTemporaire(i) = "Matériaux granulaire" Or MateriauCoucheTemporaire(i) = "Granular material" Then
                    ' For granular layers the material choice is written first, and then a block
                    ' that depends on the level.
                    Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxPropriétéGranulaireTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxGranulaireTab" & CStr(k)), ComboBox)
                    ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                    If NiveauCoucheTemporaire(i) = 1 Then
                        If SousNiveauCoucheTemporaire(i) = 1 Then
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                        ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                            ' Level 1, sub-level 2 writes the text of a combo instead of numbers.
                            Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau1GranulaireTab" & CStr(k)), ComboBox)
                            ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                        End If
                    ElseIf NiveauCoucheTemporaire(i) = 2 Then
                        If SousNiveauCoucheTemporaire(i) = 1 Then
                            Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau2GranulaireDonneeTab" & CStr(k)), ComboBox)
                            ' SelectedIndex -1 means no database entry was picked, so the nine
                            ' typed parameters are written. Otherwise the literal marker "Base de
                            ' Donnees" is written, followed by the chosen entry's name, in place
                            ' of the numbers.
                            If Comboboxtemp.SelectedIndex = -1 Then
                                ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 4) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 5) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 6) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 7) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 8) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 9) & vbCrLf
                            Else
                                ContenuText = ContenuText + "Base de Donnees" + vbCrLf
                                ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                            End If
                        ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                        End If
                    ElseIf NiveauCoucheTemporaire(i) = 3 Then
                        ' Level 3 writes only the current Value of the level-3 NumericUpDown, read
                        ' straight from the control rather than from ParametreTemporaire.
                        NumericUpDownTemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & CStr(k)), GroupBox).Controls.Item("NumericUpDownNiveau3GranulaireTab" & CStr(k)), NumericUpDown)
                        ContenuText = ContenuText & NumericUpDownTemp.Value & vbCrLf
                    End If
                ElseIf MateriauCoucheTemporaire(i) = "Sol" Or MateriauCoucheTemporaire(i) = "Soil" Then
                    ' The soil branch follows the same pattern as the granular one: a combo text
                    ' first, then either typed parameters or the "Base de Donnees" marker plus an
                    ' entry name, depending on whether the combo has a selection.
                    Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxPropriétéSolTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxSolTab" & CStr(k)), ComboBox)
                    ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                    If NiveauCoucheTemporaire(i) = 1 Then
                        If SousNiveauCoucheTemporaire(i) = 1 Then
                            Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau1SolLabTab" & CStr(k)), ComboBox)
                            ' Laboratory sub-level: three typed parameters when nothing is
                            ' selected in the combo.
                            If Comboboxtemp.SelectedIndex = -1 Then
                                ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                            Else
                                ContenuText = ContenuText + "Base de Donnees" + vbCrLf
                                ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                            End If
                        ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                            Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau1SolTerrainDonneeTab" & CStr(k)), ComboBox)
                            ' Field sub-level: one typed parameter when nothing is selected in the
                            ' combo.
                            If Comboboxtemp.SelectedIndex = -1 Then
                                ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                            Else
                                ContenuText = ContenuText + "Base de Donnees" + vbCrLf
                                ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                            End If
                        End If
                    ElseIf NiveauCoucheTemporaire(i) = 2 Then
                        If SousNiveauCoucheTemporaire(i) = 1 Then
                            Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxNiveau2SolGeorgeTab" & CStr(k)), ComboBox)
                            ' With no selection in this level-2 combo, seven parameters are
                            ' written; with a selection, the marker and the entry name are written
                            ' instead.
                            If Comboboxtemp.SelectedIndex = -1 Then
                                ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 4) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 5) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 6) & vbCrLf
                                ContenuText = ContenuText & ParametreTemporaire(i, 7) & vbCrLf
                            Else
                                ContenuText = ContenuText + "Base de Donnees" + vbCrLf
                                ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                            End If
                        ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                            ' Sub-levels 2 and 3 always use typed parameters, four and one, with
                            ' no database option.
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 2) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 3) & vbCrLf
                            ContenuText = ContenuText & ParametreTemporaire(i, 4) & vbCrLf
                        ElseIf SousNiveauCoucheTemporaire(i) = 3 Then
                            ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                        End If
                    ElseIf NiveauCoucheTemporaire(i) = 3 Then
                        ' Level 3 for soil writes only the modulus value taken from the
                        ' NumericUpDown.
                        NumericUpDownTemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & CStr(k)), GroupBox).Controls.Item("NumericUpDownNiveau3SolModuleTab" & CStr(k)), NumericUpDown)
                        ContenuText = ContenuText & NumericUpDownTemp.Value & vbCrLf
                    End If
                ElseIf MateriauCoucheTemporaire(i) = "Couche isolante" Or MateriauCoucheTemporaire(i) = "Insulating Layer" Then
                    ' Insulating layers write their material and one parameter only when level is
                    ' 1 and sub-level is 0. Any other combination writes nothing after the level
                    ' line.
                    If NiveauCoucheTemporaire(i) = 1 AndAlso SousNiveauCoucheTemporaire(i) = 0 Then
                        Comboboxtemp = CType(CType(CouchePageTemp.Controls.Item("GroupBoxProprieteCoucheAutreTab" & CStr(k)), GroupBox).Controls.Item("ComboBoxAutreMateriauTab" & CStr(k)), ComboBox)
                        ContenuText = ContenuText & Comboboxtemp.Text & vbCrLf
                        ContenuText = ContenuText & ParametreTemporaire(i, 1) & vbCrLf
                    End If
                ElseIf MateriauCoucheTemporaire(i) = "Couche drainante" Or MateriauCoucheTemporaire(i) = "Draining layer" Then
                    ' The draining-layer block is free text in the interface language, chosen from
                    ' the home form's language check box. It lists FAS_Drenaje entries 1 to 3 for
                    ' late spring, summer and fall, and the first line keeps its leading space.
                    If FHome.ChangeToFrancais.Checked Then
                        ContenuText = ContenuText + " La couche est de type: Couche drainante " + vbCrLf
                        ContenuText = ContenuText + "La couche drainante va générer les augmentations de rigidité suivantes dans les couches granulaires :" + vbCrLf
                        ContenuText = ContenuText + " - Fin du printemps : " & FAS_Drenaje(1) & vbCrLf
                        ContenuText = ContenuText + " - Été : " & FAS_Drenaje(2) & vbCrLf
                        ContenuText = ContenuText + " - Automne : " & FAS_Drenaje(3) & vbCrLf
                    Else
                        ContenuText = ContenuText + " The layer is of the following type: Drainage layer " + vbCrLf
                        ContenuText = ContenuText + "The draining layer will generate the following increases in stiffness in the granular layers :" + vbCrLf
                        ContenuText = ContenuText + " - Late Spring : " & FAS_Drenaje(1) & vbCrLf
                        ContenuText = ContenuText + " - Summer : " & FAS_Drenaje(2) & vbCrLf
                        ContenuText = ContenuText + " - Fall : " & FAS_Drenaje(3) & vbCrLf
                    End If

                End If
            End If
        Next

        ' The whole text is assigned in one step, so whatever was stored earlier in
        ' EcritureStructure is overwritten and not appended to.
        EnregistrementFichierText.EcritureStructureChaussee.EcritureStructure = ContenuText
    End Sub

#End Region

End Class
