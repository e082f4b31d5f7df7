' Builds the structure section of the results sheet as one text block, in French when the home
' form's French option is checked and in English otherwise, and stores it in
' EcritureStructureChaussee.EcritureStructureFeuilleResultat. It walks the sub-layer arrays
' (NuevaCapa, MateriauCoucheTemporaire, NiveauCoucheTemporaire, SousNiveauCoucheTemporaire,
' ParametreTemporaire, EpaisseurCoucheTemporaire and others) from index 1 to NBCouche. A NuevaCapa
' flag of 1 opens a new layer, whose details are read partly from these arrays and partly from
' controls on the matching layer tab; any other entry only adds a sub-layer line. The arrays, the
' tab controls and the FAS_Drenaje factors must already be filled before the call, because nothing
' here computes them. Option Compare Text makes every string = below case-insensitive, so material
' names match regardless of letter case.
Option Compare Text

Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports CalculLineaireClassLib
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports Logiciel_zalbeTor.EnregistrementFichierText
Imports Logiciel_zalbeTor.TraductionService

Partial Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Structure du fichier de la structure"
#Region "Structure feuille de calcul"

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only effect is replacing the stored result-sheet
    ''' text at the end. Both language branches repeat the same walk, so any change to the layer
    ''' logic has to be made in both of them.
    ''' </summary>
    Private Sub SauvegarderTexteEcritureStructureFeuilleResultat_Zalreno()

        ' Accumulates the whole section by concatenation. Because + binds tighter than &, the
        ' mixed expressions below first join their string operands with +, and & then appends the
        ' result.
        Dim Ecritureinfo As String = ""
        ' Reused for every combo-box lookup. Assigning the Control returned by a name lookup to
        ' this typed variable relies on implicit narrowing. If a named control does not exist, the
        ' collection returns Nothing, and the following .Controls or .Text access throws a
        ' NullReferenceException.
        Dim NomMateriau As ComboBox
        ' Set only when a sub-layer opens a new layer, and reused by every lookup in that layer's
        ' block. Continuation sub-layers never read the tab controls.
        Dim TabNum As TabPage
        ' Holds the level-3 modulus control, for either granular or soil layers.
        Dim RemplisageGranulaire As NumericUpDown
        Dim NBCoucheCalcul As Integer = 0

        ' The printed layer count is the sum of the NuevaCapa entries from index 1 to the end of
        ' the array, not just up to NBCouche. With the flags 1,0,1,0,0 it gives 2.
        For i = 1 To NuevaCapa.Length - 1
            NBCoucheCalcul = NBCoucheCalcul + NuevaCapa(i)
        Next
        ' A DrainingLayer other than -1 adds one to the count, so the same flags with a draining
        ' layer report 3 layers.
        If DrainingLayer <> -1 Then
            NBCoucheCalcul = NBCoucheCalcul + 1
        End If

        ' Chooses the language of every label. The French branch here and the English branch after
        ' Else walk the sub-layers in the same way.
        If FHome.ChangeToFrancais.Checked Then

            Ecritureinfo += "                      Paramètre de la structure                " + vbNewLine
            Ecritureinfo += "-----------------------------------------------------------------------" + vbNewLine
            Ecritureinfo = Ecritureinfo & " La structure est composée de " & NBCoucheCalcul & " couches" + vbNewLine

            ' CompteurCoucheFCT numbers the layers, and CompteurSousCoucheFCT numbers the
            ' sub-layers inside the current layer. CoucheDraining is the numeric suffix used to
            ' find that layer's tab and thickness control; it starts at 1 for the first tab.
            Dim CompteurCoucheFCT As Integer = 0
            Dim CompteurSousCoucheFCT As Integer = 0
            Dim CoucheDraining As Integer = 1
            ' Worked example: NBCouche = 5, NuevaCapa = 1,0,1,0,0 and DrainingLayer = -1. At i =
            ' 1, layer 1 opens on Tab1 with sub-layer 1.1, and i = 2 adds 1.2. The end-of-loop
            ' check then sees NuevaCapa(3) = 1, moves to Tab2 and resets the counter. Finally i =
            ' 3, 4 and 5 print 2.1, 2.2 and 2.3.
            For i = 1 To NBCouche
                ' When the sub-layer index equals DrainingLayer, the tab suffix advances one extra
                ' step before the layer is read. From that sub-layer on, the tab numbers run one
                ' ahead of the layer numbering.
                If i = DrainingLayer Then
                    CoucheDraining = CoucheDraining + 1
                End If
                ' A flag of 1 marks the first sub-layer of a layer. Only here is the full layer
                ' description written, and the first sub-layer line is added at the end of this
                ' block.
                If (NuevaCapa(i) = 1) Then
                    CompteurCoucheFCT = CompteurCoucheFCT + 1
                    Ecritureinfo += vbNewLine
                    Ecritureinfo += "-----------------------------------------------------------------------" + vbNewLine
                    ' The material label is printed as stored, so it may be in a different
                    ' language from the surrounding text.
                    Ecritureinfo = Ecritureinfo & " Couche N° " & CompteurCoucheFCT & ": " & MateriauCoucheTemporaire(i) + vbNewLine
                    ' Needs both conditions: an asphalt name in either language and
                    ' PoissonCorregido = 1 give the sentence saying the ratio is computed. Every
                    ' other case prints column 1 of PoissonCoucheTemporaire for this sub-layer.
                    If ((MateriauCoucheTemporaire(i) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(i) = "Asphalt mixture") _
                        And (PoissonCorregido(i)) = 1) Then
                        Ecritureinfo = Ecritureinfo & " Le coefficient de Poisson est calculé en fonction du module et de la température de la couche." & vbNewLine
                    Else
                        Ecritureinfo = Ecritureinfo & " Le coefficient de Poisson vaut : " & PoissonCoucheTemporaire(i, 1) & vbNewLine
                    End If
                    ' The interface condition is printed exactly as stored in
                    ' InterfaceCoucheTemporaire, with no translation.
                    Ecritureinfo = Ecritureinfo & " La condition d'interface est de : " & InterfaceCoucheTemporaire(i) & vbNewLine
                    Ecritureinfo += vbNewLine

                    ' The tab is found from CoucheDraining rather than from i, because several
                    ' sub-layers share one tab. In the example above, sub-layers 3 to 5 all map to
                    ' Tab2.
                    TabNum = TabCouche.Controls("Tab" & CoucheDraining)
                    'L'enrobé bitumineux
                    If MateriauCoucheTemporaire(i) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(i) = "Asphalt mixture" Then
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéTab" & CoucheDraining).Controls("ComboBoxEnrobéTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " L'enrobé est de type : " + NomMateriau.Text + vbNewLine
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéTab" & CoucheDraining).Controls("ComboBoxBitumeTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " Le grade de bitume est : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Witczak est utilisé pour les calculs avec les paramètres suivants:" + vbNewLine
                                ' Columns 1 to 6 are printed in pairs. The labels tie each column
                                ' position to a model constant, so the column order in
                                ' ParametreTemporaire must match these labels.
                                Ecritureinfo = Ecritureinfo & " Delta = " & ParametreTemporaire(i, 1) & ", Alpha = " & ParametreTemporaire(i, 2) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Beta = " & ParametreTemporaire(i, 3) & ", Gamma = " & ParametreTemporaire(i, 4) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " a1 = " & ParametreTemporaire(i, 5) & ", a2 = " & ParametreTemporaire(i, 6) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Huet-Sayegh est utilisé pour les calculs avec les paramètres suivants:" + vbNewLine
                                ' This sublevel uses columns 1 to 8, so an asphalt row needs at
                                ' least eight parameter columns.
                                Ecritureinfo = Ecritureinfo & " Eo = " & ParametreTemporaire(i, 1) & ", Einf = " & ParametreTemporaire(i, 2) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Delta = " & ParametreTemporaire(i, 3) & ", k = " & ParametreTemporaire(i, 4) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " h = " & ParametreTemporaire(i, 5) & ", Tau0 = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " a1 = " & ParametreTemporaire(i, 7) & ", a2 = " & ParametreTemporaire(i, 8) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            ' At level 2 only the database material name is reported. It is read
                            ' before the sublevel test, so a sublevel other than 1 or 2 reads the
                            ' name without writing it.
                            NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & CoucheDraining).Controls("ComboBoxNiveau2NomEnrobeTab" & CoucheDraining)
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Witczak est utilisé pour les calculs." + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Le nom du matériau de la base de données est:" & NomMateriau.Text + vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Huet-Sayegh est utilisé pour les calculs." + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Le nom du matériau de la base de données est:" & NomMateriau.Text + vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            ' Level 3 writes only fixed sentences and reads no parameter or
                            ' control value.
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Le niveau 3 de caractérisation est sélectionné" + vbNewLine
                            Ecritureinfo += " La relation par défaut est utilisée." + vbNewLine
                        End If
                        'Le matériau granulaire
                    ElseIf MateriauCoucheTemporaire(i) = "Matériaux granulaire" Or MateriauCoucheTemporaire(i) = "Granular material" Then
                        ' The classification combo is read for every granular layer, whatever its
                        ' level.
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéGranulaireTab" & CoucheDraining).Controls("ComboBoxGranulaireTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " La classification du matériau granulaire est : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            ' Sublevel 1 prints the laboratory k1 to k3 from columns 1 to 3.
                            ' Sublevel 2 prints the same three columns and also names the database
                            ' material chosen on the tab.
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Les paramètres k de laboratoire sont les suivants:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("ComboBoxNiveau1GranulaireTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Les paramètres k de la base de données sont les suivants:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Le nom du matériau selectionné est: " & NomMateriau.Text + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                ' Sublevel 1 prints nine columns in the order %Fine, Cu, Wopt,
                                ' Sat, W, Rhodmax, Rhos, Rhod, ABS. Sublevel 2 uses only column 1,
                                ' as the CBR.
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("ComboBoxNiveau2GranulaireDonneeTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Mellizo et coll (2010) est utilisé:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Cu = " & ParametreTemporaire(i, 2) & ", Wopt = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Sat = " & ParametreTemporaire(i, 4) & ", W = " & ParametreTemporaire(i, 5) & ", Rhodmax = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Rhos = " & ParametreTemporaire(i, 7) & ", Rhod = " & ParametreTemporaire(i, 8) & ", ABS = " & ParametreTemporaire(i, 9) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Une estimation à partir du CBR est utilisée:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " CBR = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            ' Level 3 takes the resilient modulus from the tab's NumericUpDown
                            ' Value, a Decimal, rather than from ParametreTemporaire. The
                            ' control's value at the time of writing is what gets printed.
                            RemplisageGranulaire = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("NumericUpDownNiveau3GranulaireTab" & CoucheDraining)
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Le niveau 3 de caractérisation est sélectionné" + vbNewLine
                            Ecritureinfo += " Une valeur du module réversible est utilisée:" + vbNewLine
                            Ecritureinfo = Ecritureinfo & " Mr = " & RemplisageGranulaire.Value & vbNewLine
                        End If
                        'Le sol
                    ElseIf MateriauCoucheTemporaire(i) = "Sol" Or MateriauCoucheTemporaire(i) = "Soil" Then
                        ' Soil has three sublevels at level 2, whereas the granular material
                        ' handles two.
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéSolTab" & CoucheDraining).Controls("ComboBoxSolTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " La classification du sol est : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" + CoucheDraining.ToString).Controls("ComboBoxNiveau1SolLabTab" + CoucheDraining.ToString)
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Les paramètres k de laboratoire sont les suivants:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & CoucheDraining)
                                Ecritureinfo += " Le niveau 1 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " La mesure au déflectomètre portable est utilisée:" + vbNewLine
                                ' Sublevel 2 reports only column 1, labelled as a field
                                ' measurement in MPa.
                                Ecritureinfo = Ecritureinfo & " Mesure en MPa = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("ComboBoxNiveau2SolGeorgeTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Rahim et George (2005) est utilisé:" + vbNewLine
                                ' Sublevel 1 prints seven columns, sublevel 2 prints four, and
                                ' sublevel 3 prints one, the CBR.
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Wopt = " & ParametreTemporaire(i, 2) & ", Weau = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Cu = " & ParametreTemporaire(i, 4) & ", Rhodmax = " & ParametreTemporaire(i, 5) & ", Rhod = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " IL = " & ParametreTemporaire(i, 7) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Le modèle de Soto et coll. (2013) est utilisé:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Sat = " & ParametreTemporaire(i, 2) & ", Module = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " b = " & ParametreTemporaire(i, 4) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 3 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Le niveau 2 de caractérisation est sélectionné" + vbNewLine
                                Ecritureinfo += " Une estimation à partir du CBR est utilisée:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " CBR = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            ' As with granular layers, level 3 reads the modulus from a
                            ' NumericUpDown on the tab, here the soil one.
                            RemplisageGranulaire = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("NumericUpDownNiveau3SolModuleTab" & CoucheDraining)
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Le niveau 3 de caractérisation est sélectionné" + vbNewLine
                            Ecritureinfo += " Une valeur du module reversible est utilisée:" + vbNewLine
                            Ecritureinfo = Ecritureinfo & " Mr = " & RemplisageGranulaire.Value & vbNewLine
                        End If
                        'La couche isolante
                    ElseIf MateriauCoucheTemporaire(i) = "Couche isolante" Or MateriauCoucheTemporaire(i) = "Insulating Layer" Then
                        Ecritureinfo = Ecritureinfo & " La couche est de type: Couche isolante " + vbNewLine
                        ' Insulating-layer details are written only for level 1 with sublevel 0.
                        ' Any other combination leaves just the type line.
                        If NiveauCoucheTemporaire(i) = 1 And SousNiveauCoucheTemporaire(i) = 0 Then
                            NomMateriau = TabNum.Controls("GroupBoxProprieteCoucheAutreTab" & CoucheDraining).Controls("ComboBoxAutreMateriauTab" & CoucheDraining)
                            Ecritureinfo = Ecritureinfo & " La couche d'isolation selectionnée est : " + NomMateriau.Text + vbNewLine
                            Ecritureinfo = Ecritureinfo & " La méthode de protection contre le givrage différentiel est :" + vbNewLine
                            ' Column 1 holds a method code: 1 and 2 each print one method. Any
                            ' other value leaves the method heading with nothing under it.
                            If ParametreTemporaire(i, 1) = 1 Then
                                Ecritureinfo = Ecritureinfo & " Recouvrement granulaire de 450 mm de MG-20" + vbNewLine
                            ElseIf ParametreTemporaire(i, 1) = 2 Then
                                Ecritureinfo = Ecritureinfo & " Approche régionale de calcul de l'epaisseur minimale de protection" + vbNewLine
                            End If
                        End If
                    End If
                    ' The thickness comes from the NumericUpDown in GroupBoxMateriau with the same
                    ' suffix as the tab, so it is the whole layer's thickness. The sub-layer lines
                    ' use EpaisseurCoucheTemporaire for each slice instead. CType converts the
                    ' control's text using the current culture and throws InvalidCastException on
                    ' non-numeric text.
                    Dim TemporaryEpaisseur As Double = 0
                    TemporaryEpaisseur = CType(DirectCast(Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & CoucheDraining).Text, Double)
                    ' CStr also formats with the current culture, so the decimal separator follows
                    ' the system settings.
                    Ecritureinfo = Ecritureinfo & " L'épaisseur de la couche est de : " + CStr(TemporaryEpaisseur) & " mm" + vbNewLine
                    Ecritureinfo = Ecritureinfo & " -----------" + vbNewLine
                    Ecritureinfo = Ecritureinfo & " Cette couche est analysée en utilisant la subdivision d'épaisseur suivante :" + vbNewLine
                    ' The counter was reset to 0 before a new layer, so a layer's first sub-layer
                    ' always prints as N.1, for example 2.1.
                    CompteurSousCoucheFCT += 1
                    Ecritureinfo = Ecritureinfo & " Subcouche N° " & CompteurCoucheFCT & "." & CompteurSousCoucheFCT & " : " & EpaisseurCoucheTemporaire(i) & " mm" + vbNewLine
                Else
                    ' Continuation sub-layers keep the current layer number and extend the
                    ' sub-layer count, giving 1.2, 1.3 and so on.
                    CompteurSousCoucheFCT += 1
                    Ecritureinfo = Ecritureinfo & " Subcouche N° " & CompteurCoucheFCT & "." & CompteurSousCoucheFCT & " : " & EpaisseurCoucheTemporaire(i) & " mm" + vbNewLine
                End If

                ' This look-ahead sets the tab for the next pass: if the next sub-layer opens a
                ' layer, the suffix advances and the sub-layer counter resets. The i < NBCouche
                ' guard keeps NuevaCapa(i + 1) inside the walked range on the last pass.
                If i < NBCouche Then
                    If NuevaCapa(i + 1) = 1 Then
                        CoucheDraining = CoucheDraining + 1
                        CompteurSousCoucheFCT = 0
                    End If
                End If
            Next

            ' The summary is gated on DrainingLayer0, a separate field from the DrainingLayer that
            ' drives the count and the tab offset. FAS_Drenaje entries 1 to 3 are shown as
            ' percentages rounded to one decimal, so 0.1234 becomes 12.3 %.
            If DrainingLayer0 <> -1 Then
                Ecritureinfo += "--------------------------------------------------" + vbNewLine
                Ecritureinfo += " L'effet d'une couche drainante est inclus" + vbNewLine
                Ecritureinfo += "La couche drainante va générer les augmentations de rigidité suivantes dans les couches granulaires :" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Fin du printemps : " & Math.Round(FAS_Drenaje(1) * 100, 1) & " %" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Été : " & Math.Round(FAS_Drenaje(2) * 100, 1) & " %" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Automne : " & Math.Round(FAS_Drenaje(3) * 100, 1) & " %" + vbNewLine
                Ecritureinfo += "--------------------------------------------------" + vbNewLine
            End If
        Else

            ' The English branch has the same walk, counters and control lookups as the French
            ' one, with English labels. It also recognises a draining-layer material.
            Ecritureinfo += "                      Structure parameters                " + vbNewLine
            Ecritureinfo += "-----------------------------------------------------------------------" + vbNewLine
            Ecritureinfo = Ecritureinfo & " The structure is composed of " & NBCoucheCalcul & " layers" + vbNewLine

            ' These counters are scoped to this branch and start from the same values as their
            ' French counterparts.
            Dim CompteurCoucheFCT As Integer = 0
            Dim CompteurSousCoucheFCT As Integer = 0
            Dim CoucheDraining As Integer = 1
            ' The DrainingLayer tab offset and the end-of-loop look-ahead behave as in the French
            ' branch. A change to either must be mirrored there, so that both languages describe
            ' the same layers.
            For i = 1 To NBCouche
                If i = DrainingLayer Then
                    CoucheDraining = CoucheDraining + 1
                End If
                ' As before, a flag of 1 opens a layer and writes its full description.
                If NuevaCapa(i) = 1 Then
                    CompteurCoucheFCT += 1
                    Ecritureinfo += vbNewLine
                    Ecritureinfo += "-----------------------------------------------------------------------" + vbNewLine
                    Ecritureinfo = Ecritureinfo & " Layer N° " & CompteurCoucheFCT & ": " & MateriauCoucheTemporaire(i) + vbNewLine
                    ' The inner parentheses group the two Or-ed names before And. The
                    ' computed-Poisson sentence therefore needs an asphalt name and
                    ' PoissonCorregido = 1 together.
                    If ((MateriauCoucheTemporaire(i) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(i) = "Asphalt mixture") _
                        And (PoissonCorregido(i) = 1)) Then
                        Ecritureinfo = Ecritureinfo & " The Poisson ratio is calculated according to the modulus and temperature of the layer." & vbNewLine
                    Else
                        Ecritureinfo = Ecritureinfo & " The Poisson ratio value is: " & PoissonCoucheTemporaire(i, 1) & vbNewLine
                    End If

                    Ecritureinfo = Ecritureinfo & " The interface condition is : " & InterfaceCoucheTemporaire(i) & vbNewLine
                    Ecritureinfo += vbNewLine

                    ' The tab is found from CoucheDraining, so all sub-layers of one layer share
                    ' it.
                    TabNum = TabCouche.Controls("Tab" & CoucheDraining)
                    'L'enrobé bitumineux
                    If MateriauCoucheTemporaire(i) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(i) = "Asphalt mixture" Then
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéTab" & CoucheDraining).Controls("ComboBoxEnrobéTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " The asphalt misture is of the type : " + NomMateriau.Text + vbNewLine
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéTab" & CoucheDraining).Controls("ComboBoxBitumeTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " The bitumen grade is : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            ' Sublevel 1 prints six parameter columns and sublevel 2 prints eight,
                            ' with the same labels and order as in French.
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " The Witczak model is used for calculations with the following parameters:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Delta = " & ParametreTemporaire(i, 1) & ", Alpha = " & ParametreTemporaire(i, 2) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Beta = " & ParametreTemporaire(i, 3) & ", Gamma = " & ParametreTemporaire(i, 4) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " a1 = " & ParametreTemporaire(i, 5) & ", a2 = " & ParametreTemporaire(i, 6) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " The Huet-Sayegh model is used for calculations with the following parameters:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Eo = " & ParametreTemporaire(i, 1) & ", Einf = " & ParametreTemporaire(i, 2) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Delta = " & ParametreTemporaire(i, 3) & ", k = " & ParametreTemporaire(i, 4) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " h = " & ParametreTemporaire(i, 5) & ", Tau0 = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " a1 = " & ParametreTemporaire(i, 7) & ", a2 = " & ParametreTemporaire(i, 8) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            ' The database name is read before the sublevel test, as in the French
                            ' branch.
                            NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & CoucheDraining).Controls("ComboBoxNiveau2NomEnrobeTab" & CoucheDraining)
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " The Witczak model is used for the calculations." + vbNewLine
                                Ecritureinfo = Ecritureinfo & " The name of the database material is :" & NomMateriau.Text + vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " The Huet-Sayegh model is used for the calculations." + vbNewLine
                                Ecritureinfo = Ecritureinfo & " The name of the database material is:" & NomMateriau.Text + vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Characterization level 3 is selected" + vbNewLine
                            Ecritureinfo += " The default relationship is used." + vbNewLine
                        End If
                        'Le matériau granulaire
                    ElseIf MateriauCoucheTemporaire(i) = "Matériaux granulaire" Or MateriauCoucheTemporaire(i) = "Granular material" Then
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéGranulaireTab" & CoucheDraining).Controls("ComboBoxGranulaireTab" & CoucheDraining)
                        Ecritureinfo = Ecritureinfo & " The classification of the granular material is : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            ' Columns 1 to 3 hold k1 to k3 for both sublevels. Sublevel 2 adds the
                            ' selected database material name.
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " The laboratory k parameters are as follows:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("ComboBoxNiveau1GranulaireTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " The k parameters of the database are as follows:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " The name of the selected material is: " & NomMateriau.Text + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                ' Uses the same nine-column order as the French text for the
                                ' Mellizo parameters.
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("ComboBoxNiveau2GranulaireDonneeTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " The model of Mellizo et al (2010) is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Cu = " & ParametreTemporaire(i, 2) & ", Wopt = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Sat = " & ParametreTemporaire(i, 4) & ", W = " & ParametreTemporaire(i, 5) & ", Rhodmax = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Rhos = " & ParametreTemporaire(i, 7) & ", Rhod = " & ParametreTemporaire(i, 8) & ", ABS = " & ParametreTemporaire(i, 9) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " An estimate from the CBR is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " CBR = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            ' The level-3 modulus comes from the granular tab's NumericUpDown, not
                            ' from the parameter array.
                            RemplisageGranulaire = TabNum.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & CoucheDraining).Controls("NumericUpDownNiveau3GranulaireTab" & CoucheDraining)
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Characterization level 3 is selected" + vbNewLine
                            Ecritureinfo += " A value of the resilient modulus is used:" + vbNewLine
                            Ecritureinfo = Ecritureinfo & " Mr = " & RemplisageGranulaire.Value & vbNewLine
                        End If
                        'Le sol
                    ElseIf MateriauCoucheTemporaire(i) = "Sol" Or MateriauCoucheTemporaire(i) = "Soil" Then
                        NomMateriau = TabNum.Controls("GroupBoxPropriétéSolTab" & CoucheDraining).Controls("ComboBoxSolTab" & CoucheDraining)
                        ' The soil classification is printed for every soil layer, before the
                        ' level-specific lines.
                        Ecritureinfo = Ecritureinfo & " The soil classification is : " + NomMateriau.Text + vbNewLine
                        'Le niveau 1
                        If NiveauCoucheTemporaire(i) = 1 Then
                            ' Level 1 has two sublevels: laboratory k parameters, or a single
                            ' field measurement in column 1.
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" + CoucheDraining.ToString).Controls("ComboBoxNiveau1SolLabTab" + CoucheDraining.ToString)
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " The laboratory k parameters are as follows:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " k1 = " & ParametreTemporaire(i, 1) & ", k2 = " & ParametreTemporaire(i, 2) & ", k3 = " & ParametreTemporaire(i, 3) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & CoucheDraining)
                                Ecritureinfo += " Characterization level 1 is selected" + vbNewLine
                                Ecritureinfo += " Portable deflectometer measurement is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " Measurement in MPa = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 2
                        ElseIf NiveauCoucheTemporaire(i) = 2 Then
                            ' Level 2 has three sublevels, using seven, four and one parameter
                            ' columns.
                            If SousNiveauCoucheTemporaire(i) = 1 Then
                                NomMateriau = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("ComboBoxNiveau2SolGeorgeTab" & CoucheDraining)
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " The model of Rahim and George (2005) is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Wopt = " & ParametreTemporaire(i, 2) & ", Weau = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " Cu = " & ParametreTemporaire(i, 4) & ", Rhodmax = " & ParametreTemporaire(i, 5) & ", Rhod = " & ParametreTemporaire(i, 6) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " IL = " & ParametreTemporaire(i, 7) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 2 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " The model of Soto et al. (2013) is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " %Fine = " & ParametreTemporaire(i, 1) & ", Sat = " & ParametreTemporaire(i, 2) & ", Module = " & ParametreTemporaire(i, 3) & vbNewLine
                                Ecritureinfo = Ecritureinfo & " b = " & ParametreTemporaire(i, 4) & vbNewLine
                            ElseIf SousNiveauCoucheTemporaire(i) = 3 Then
                                Ecritureinfo += vbNewLine
                                Ecritureinfo += " Characterization level 2 is selected" + vbNewLine
                                Ecritureinfo += " An estimate from the CBR is used:" + vbNewLine
                                Ecritureinfo = Ecritureinfo & " CBR = " & ParametreTemporaire(i, 1) & vbNewLine
                            End If
                            'Le niveau 3
                        ElseIf NiveauCoucheTemporaire(i) = 3 Then
                            ' The level-3 soil modulus is read from the soil tab's NumericUpDown.
                            RemplisageGranulaire = TabNum.Controls("GroupBoxProprieteMecaniqueSolTab" & CoucheDraining).Controls("NumericUpDownNiveau3SolModuleTab" & CoucheDraining)
                            Ecritureinfo += vbNewLine
                            Ecritureinfo += " Characterization level 3 is selected" + vbNewLine
                            Ecritureinfo += " A value of the resilient modulus is used:" + vbNewLine
                            Ecritureinfo = Ecritureinfo & " Mr = " & RemplisageGranulaire.Value & vbNewLine
                        End If
                        'La couche isolante
                    ElseIf MateriauCoucheTemporaire(i) = "Couche isolante" Or MateriauCoucheTemporaire(i) = "Insulating Layer" Then
                        Ecritureinfo = Ecritureinfo & " The layer is of the type: Insulating layer " + vbNewLine
                        ' As in French, details appear only for level 1 with sublevel 0, and the
                        ' method line only for codes 1 and 2.
                        If NiveauCoucheTemporaire(i) = 1 And SousNiveauCoucheTemporaire(i) = 0 Then
                            NomMateriau = TabNum.Controls("GroupBoxProprieteCoucheAutreTab" & CoucheDraining.ToString).Controls("ComboBoxAutreMateriauTab" & CoucheDraining.ToString)
                            Ecritureinfo = Ecritureinfo & " The selected insulation layer is : " + NomMateriau.Text + vbNewLine
                            Ecritureinfo = Ecritureinfo & " The differential icing protection method is :" + vbNewLine
                            If ParametreTemporaire(i, 1) = 1 Then
                                Ecritureinfo = Ecritureinfo & " 450 mm granular overlay of MG-20" + vbNewLine
                            ElseIf ParametreTemporaire(i, 1) = 2 Then
                                Ecritureinfo = Ecritureinfo & " Regional approach to calculating the minimum protection thickness" + vbNewLine
                            End If
                        End If
                    ElseIf MateriauCoucheTemporaire(i) = "Couche drainante" Or MateriauCoucheTemporaire(i) = "Draining layer" Then
                        Ecritureinfo = Ecritureinfo & " The layer is of the following type: Drainage layer " + vbNewLine
                        Ecritureinfo += "The draining layer will generate the following increases in stiffness in the granular layers :" + vbNewLine
                        Ecritureinfo = Ecritureinfo & " - Late Spring : " & FAS_Drenaje(1) & vbNewLine
                        Ecritureinfo = Ecritureinfo & " - Summer : " & FAS_Drenaje(2) & vbNewLine
                        Ecritureinfo = Ecritureinfo & " - Fall : " & FAS_Drenaje(3) & vbNewLine
                    End If
                    ' The thickness is appended with &, which formats the Double using the current
                    ' culture, just as CStr does in the French branch.
                    Dim TemporaryEpaisseur As Double = 0
                    TemporaryEpaisseur = CType(DirectCast(Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & CoucheDraining).Text, Double)
                    Ecritureinfo = Ecritureinfo & " The thickness of the layer is : " & TemporaryEpaisseur & " mm" + vbNewLine
                    Ecritureinfo = Ecritureinfo & " -----------" + vbNewLine
                    Ecritureinfo = Ecritureinfo & " This layer is analyzed using the following thickness subdivision :" + vbNewLine
                    ' As in French, a layer's first sub-layer line is written here with the
                    ' counter at 1.
                    CompteurSousCoucheFCT += 1
                    Ecritureinfo = Ecritureinfo & " Sub-layer N° " & CompteurCoucheFCT & "." & CompteurSousCoucheFCT & " : " & EpaisseurCoucheTemporaire(i) & " mm" + vbNewLine
                Else
                    ' Continuation sub-layers extend the current layer's numbering.
                    CompteurSousCoucheFCT += 1
                    Ecritureinfo = Ecritureinfo & " Sub-layer N° " & CompteurCoucheFCT & "." & CompteurSousCoucheFCT & " : " & EpaisseurCoucheTemporaire(i) & " mm" + vbNewLine
                End If

                ' The same look-ahead as before, guarded so the last pass does not index past
                ' NBCouche.
                If i < NBCouche Then
                    If NuevaCapa(i + 1) = 1 Then
                        CoucheDraining = CoucheDraining + 1
                        CompteurSousCoucheFCT = 0
                    End If
                End If
            Next

            ' The same percentage summary, gated on DrainingLayer0. If a draining-layer material
            ' also appears in the walk, its factors are written twice: raw in the layer block and
            ' as percentages here.
            If DrainingLayer0 <> -1 Then
                Ecritureinfo += "--------------------------------------------------" + vbNewLine
                Ecritureinfo += " The effect of a draining layer is included " + vbNewLine
                Ecritureinfo += "The draining layer will generate the following increases in stiffness in the granular layers :" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Late Spring : " & Math.Round(FAS_Drenaje(1) * 100, 1) & " %" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Summer : " & Math.Round(FAS_Drenaje(2) * 100, 1) & " %" + vbNewLine
                Ecritureinfo = Ecritureinfo & " - Fall : " & Math.Round(FAS_Drenaje(3) * 100, 1) & " %" + vbNewLine
                Ecritureinfo += "--------------------------------------------------" + vbNewLine
            End If
        End If

        ' The finished text replaces whatever the field held before. This is the last step, so if
        ' an earlier step throws, nothing is stored.
        EcritureStructureChaussee.EcritureStructureFeuilleResultat = Ecritureinfo

    End Sub

#End Region
#End Region


End Class
