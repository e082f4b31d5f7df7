' Option Compare Text makes the string comparisons in this file ignore case, including the
' empty-text checks on the soil inputs. Copies one pavement layer's inputs from its tab page into
' shared per-layer arrays indexed by layer number i. For that layer, the arrays receive a design
' level, a sub-level, numbered parameters and five seasonal factors. Controls are found by their
' names with the tab name appended, and the level checkboxes are read in order 1, 2, 3, so a later
' checked level overwrites what an earlier one set. The granular and soil routines then look up
' seasonal factors in the FacteurSaisonnier table by the material shown in the layer's combo box,
' falling back to a default row and then to fixed values. Only the granular routine scales these
' factors when DrainingLayer is not -1, and the other-layer routine always writes factors of 1.
Option Compare Text
Imports Logiciel_zalbeTor.CalculSetup
Imports System.Windows.Forms.DataVisualization.Charting
Imports GMap
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Math
Imports Scripting
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Fonction"

    ''' <summary>
    ''' Fills NiveauCoucheTemporaire(i), SousNiveauCoucheTemporaire(i), ParametreTemporaire(i, n)
    ''' and FASTemporaire(i, 1..5) for a granular layer whose page is named Tab. The seasonal lookup
    ''' finds its page as "Tab" followed by i, so both arguments must refer to the same layer page.
    ''' The parameters are stored as the raw text of the boxes, with no conversion or validation
    ''' here.
    ''' </summary>
    Private Sub EnregistrerParametreGranulaire(ByVal Tab As String, ByVal i As Integer)

        Dim GroupBoxT As GroupBox
        Dim TextBoxT As TextBox
        Dim RadioButtonT As RadioButton
        Dim ComboBoxT As ComboBox

        '######################Niveau 1
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        ' Level 1 from laboratory values: sub-level 1 with K1, K2 and K3 in parameters 1 to 3.
        If CType(GroupBoxT.Controls("CheckBoxNiveau1Granulaire" + Tab), CheckBox).Checked Then
            NiveauCoucheTemporaire(i) = 1
            SousNiveauCoucheTemporaire(i) = 1
            TextBoxT = GroupBoxT.Controls("TextBoxNiveau1GranulaireK1Lab" + Tab)
            ParametreTemporaire(i, 1) = TextBoxT.Text
            TextBoxT = GroupBoxT.Controls("TextBoxNiveau1GranulaireK2Lab" + Tab)
            ParametreTemporaire(i, 2) = TextBoxT.Text
            TextBoxT = GroupBoxT.Controls("TextBoxNiveau1GranulaireK3Lab" + Tab)
            ParametreTemporaire(i, 3) = TextBoxT.Text
        End If

        '######################Niveau 2
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        If CType(GroupBoxT.Controls("CheckBoxNiveau2Granulaire" + Tab), CheckBox).Checked Then
            ' Inside level 2, this radio button sends the K1 to K3 "donnee" boxes in as level 1,
            ' sub-level 2, so the final level can be 1 even though the level 2 box is checked.
            ' Lookup by key ignores case, so the lowercase names on the lines below still match.
            RadioButtonT = GroupBoxT.Controls("RadioButtonNiveau1DonneeGranulaire" + Tab)
            'controle sur quels bouton radio est-il cocher
            NiveauCoucheTemporaire(i) = 2
            If RadioButtonT.Checked Then
                NiveauCoucheTemporaire(i) = 1
                SousNiveauCoucheTemporaire(i) = 2
                TextBoxT = GroupBoxT.Controls("textboxniveau1granulairek1donnee" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("textboxniveau1granulairek2donnee" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("textboxniveau1granulairek3donnee" + Tab)
                ParametreTemporaire(i, 3) = TextBoxT.Text
            Else
                NiveauCoucheTemporaire(i) = 2
                ' The Mellizo option gives sub-level 1 with nine parameters, in the order fine,
                ' Cu, Wopt, Sat, W, density, grain density, dry density and Abs.
                RadioButtonT = GroupBoxT.Controls("RadioButtonNiveau2MellizoGranulaire" + Tab)
                If (RadioButtonT.Checked = True) Then
                    SousNiveauCoucheTemporaire(i) = 1
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireFine" + Tab)
                    ParametreTemporaire(i, 1) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireCu" + Tab)
                    ParametreTemporaire(i, 2) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireWopt" + Tab)
                    ParametreTemporaire(i, 3) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireSat" + Tab)
                    ParametreTemporaire(i, 4) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireW" + Tab)
                    ParametreTemporaire(i, 5) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireDensite" + Tab)
                    ParametreTemporaire(i, 6) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireDensiteGrain" + Tab)
                    ParametreTemporaire(i, 7) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireDensiteSeche" + Tab)
                    ParametreTemporaire(i, 8) = TextBoxT.Text
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireAbs" + Tab)
                    ParametreTemporaire(i, 9) = TextBoxT.Text
                Else
                    ' Any other choice within level 2 is treated as CBR: sub-level 2, with only
                    ' parameter 1 written.
                    NiveauCoucheTemporaire(i) = 2
                    RadioButtonT = GroupBoxT.Controls("RadioButtonNiveau2CBRGranulaire" + Tab)
                    SousNiveauCoucheTemporaire(i) = 2
                    TextBoxT = GroupBoxT.Controls("TextBoxNiveau2GranulaireCBR" + Tab)
                    ParametreTemporaire(i, 1) = TextBoxT.Text
                End If
            End If
        End If

        '######################Niveau 3
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        ' Level 3 writes no parameters and sets sub-level 0. Values written by an earlier checked
        ' level stay in ParametreTemporaire(i, n).
        If CType(GroupBoxT.Controls("CheckBoxNiveau3Granulaire" + Tab), CheckBox).Checked Then
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0
        End If

        '###################### Materiau #############################
        Dim FAS_T(5) As String
        ' Slots 1 to 5 hold autumn, winter, start of thaw, end of thaw and summer, and slot 0 is
        ' never used. The factors are kept as strings.
        Dim FAS_TDefaut(5) As String
        Dim FAS_TDefautHM(5) As Double

        GroupBoxT = Controls("GroupBoxMateriau")
        Dim TabPageT As TabPage = TabCouche.Controls("Tab" + i.ToString)
        With Donnee_logicielDataSetFAS
            ' The table row is used only when the fill returns exactly one row. With zero rows or
            ' several rows, the fixed values below are used instead.
            If FacteurSaisonnierTableAdapter.FillByFAS(.FacteurSaisonnier, "Defaut Granulaire") = 1 Then
                FAS_TDefaut(1) = .FacteurSaisonnier.ElementAt(0).FASAutomne
                FAS_TDefaut(2) = .FacteurSaisonnier.ElementAt(0).FASHiver
                FAS_TDefaut(3) = .FacteurSaisonnier.ElementAt(0).FASDebutDegel
                FAS_TDefaut(4) = .FacteurSaisonnier.ElementAt(0).FASFinDegel
                FAS_TDefaut(5) = .FacteurSaisonnier.ElementAt(0).FASEte
            Else
                ' Each fixed value is rounded to two decimals and then stored as text in
                ' FAS_TDefaut; for example, 1.17 becomes "1.17" in the current culture's format.
                FAS_TDefautHM(1) = 1.17
                FAS_TDefautHM(2) = 2.52
                FAS_TDefautHM(3) = 0.35
                FAS_TDefautHM(4) = 0.82
                FAS_TDefautHM(5) = 1
                FAS_TDefaut(1) = Math.Round(FAS_TDefautHM(1), 2)
                FAS_TDefaut(2) = Math.Round(FAS_TDefautHM(2), 2)
                FAS_TDefaut(3) = Math.Round(FAS_TDefautHM(3), 2)
                FAS_TDefaut(4) = Math.Round(FAS_TDefautHM(4), 2)
                FAS_TDefaut(5) = Math.Round(FAS_TDefautHM(5), 2)
            End If

            ' The material name comes from the combo box on the page named "Tab" & i, not from the
            ' Tab argument.
            ComboBoxT = TabPageT.Controls("GroupBoxPropriétéGranulaireTab" + i.ToString).Controls("ComboBoxGranulaireTab" + i.ToString)

            ' This second fill reloads the same FacteurSaisonnier table, which is why the default
            ' factors were copied into locals first. If the material has no single matching row,
            ' the defaults are used.
            If FacteurSaisonnierTableAdapter.FillByFAS(.FacteurSaisonnier, ComboBoxT.Text) = 1 Then
                FAS_T(1) = .FacteurSaisonnier.ElementAt(0).FASAutomne
                FAS_T(2) = .FacteurSaisonnier.ElementAt(0).FASHiver
                FAS_T(3) = .FacteurSaisonnier.ElementAt(0).FASDebutDegel
                FAS_T(4) = .FacteurSaisonnier.ElementAt(0).FASFinDegel
                FAS_T(5) = .FacteurSaisonnier.ElementAt(0).FASEte
            Else
                FAS_T(1) = FAS_TDefaut(1)
                FAS_T(2) = FAS_TDefaut(2)
                FAS_T(3) = FAS_TDefaut(3)
                FAS_T(4) = FAS_TDefaut(4)
                FAS_T(5) = FAS_TDefaut(5)
            End If

            ' Autumn is multiplied by FAS_Drenaje(3), end of thaw by FAS_Drenaje(1) and summer by
            ' FAS_Drenaje(2), while winter and start of thaw are unchanged. The string factors are
            ' converted to numbers for the multiplication and then back to text; for example,
            ' "1.17" times 0.8 gives "0.936".
            If DrainingLayer <> -1 Then 'apparition de la couche de drainage => facteurs saisonniers de drenaje selon AASHTO 1993
                FAS_T(1) = FAS_T(1) * (FAS_Drenaje(3))
                FAS_T(2) = FAS_T(2)
                FAS_T(3) = FAS_T(3)
                FAS_T(4) = FAS_T(4) * (FAS_Drenaje(1))
                FAS_T(5) = FAS_T(5) * (FAS_Drenaje(2))
            End If
            ' This publishes the five factors for layer i, so it must run after any drainage
            ' scaling.
            For k = 1 To 5
                FASTemporaire(i, k) = FAS_T(k)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Soil counterpart of EnregistrerParametreGranulaire, writing to the same four arrays for
    ''' layer i. It uses its own default row and fixed fallback values, and it applies no drainage
    ''' scaling.
    ''' </summary>
    Private Sub EnregistrerParametreSol(ByVal Tab As String, ByVal i As Integer)

        Dim GroupBoxT As GroupBox
        Dim TextBoxT As TextBox
        Dim RadioButtonT As RadioButton
        Dim ComboBoxT As ComboBox

        '######################Niveau 1
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueSol" + Tab)
        ' Level 1 offers a choice between laboratory K1 to K3 (sub-level 1) and a single field
        ' value (sub-level 2).
        If CType(GroupBoxT.Controls("CheckBoxNiveau1Sol" + Tab), CheckBox).Checked Then
            RadioButtonT = GroupBoxT.Controls("RadioButtonNiveau1LabSol" + Tab)
            NiveauCoucheTemporaire(i) = 1
            If RadioButtonT.Checked Then
                SousNiveauCoucheTemporaire(i) = 1
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau1SolK1Lab" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau1SolK2Lab" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau1SolK3Lab" + Tab)
                ParametreTemporaire(i, 3) = TextBoxT.Text
            Else
                SousNiveauCoucheTemporaire(i) = 2
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau1SolTerrain" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
            End If
        End If

        '######################Niveau 2
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueSol" + Tab)
        ' Level 2 has three correlations: George (sub-level 1, seven parameters), Soto (sub-level
        ' 2, four) and CBR (sub-level 3, one). If none of them is checked, only the level changes,
        ' and the sub-level and parameters keep their earlier values.
        If CType(GroupBoxT.Controls("CheckBoxNiveau2Sol" + Tab), CheckBox).Checked Then
            NiveauCoucheTemporaire(i) = 2
            If CType(GroupBoxT.Controls("RadioButtonNiveau2GeorgeSol" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 1
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolFineGeorge" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolWoptGeorge" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolWGeorge" + Tab)
                ParametreTemporaire(i, 3) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolCuGeorge" + Tab)
                ' A blank Cu is stored as 0 rather than as empty text, so later numeric use sees
                ' zero. The Soto parameter B below follows the same rule.
                If TextBoxT.Text = "" Then
                    ParametreTemporaire(i, 4) = 0
                Else
                    ParametreTemporaire(i, 4) = TextBoxT.Text
                End If
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolRhodmaxGeorge" + Tab)
                ParametreTemporaire(i, 5) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolRhodGeorge" + Tab)
                ParametreTemporaire(i, 6) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolILGeorge" + Tab)
                ParametreTemporaire(i, 7) = TextBoxT.Text
            ElseIf CType(GroupBoxT.Controls("RadioButtonNiveau2SotoSol" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 2
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolFineSoto" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolSatSoto" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolModuleSoto" + Tab)
                ParametreTemporaire(i, 3) = TextBoxT.Text
                TextBoxT = GroupBoxT.Controls("TextBoNiveau2SolParametreBSoto" + Tab)
                If TextBoxT.Text = "" Then
                    ParametreTemporaire(i, 4) = 0
                Else
                    ParametreTemporaire(i, 4) = TextBoxT.Text
                End If
            ElseIf CType(GroupBoxT.Controls("RadioButtonNiveau2CBRSol" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 3
                TextBoxT = GroupBoxT.Controls("TextBoxNiveau2SolCBR" + Tab)
                ParametreTemporaire(i, 1) = TextBoxT.Text
            End If
        End If

        '######################Niveau 3
        GroupBoxT = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueSol" + Tab)
        ' As for granular layers, level 3 writes no parameters and sets sub-level 0, overriding
        ' levels 1 and 2 when it is checked.
        If CType(GroupBoxT.Controls("CheckBoxNiveau3Sol" + Tab), CheckBox).Checked Then
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0
        End If

        '###################### Materiau #############################
        Dim FAS_T(5) As String
        Dim FAS_TDefaut(5) As String
        Dim FAS_TDefautHM(5) As Double

        GroupBoxT = Controls("GroupBoxMateriau")
        Dim TabPageT As TabPage = TabCouche.Controls("Tab" + i.ToString)
        With Donnee_logicielDataSetFAS
            ' The soil layer reads its own "Defaut Sol" row. Its fixed fallback values differ from
            ' the granular ones for winter and start of thaw.
            If FacteurSaisonnierTableAdapter.FillByFAS(.FacteurSaisonnier, "Defaut Sol") = 1 Then
                FAS_TDefaut(1) = .FacteurSaisonnier.ElementAt(0).FASAutomne
                FAS_TDefaut(2) = .FacteurSaisonnier.ElementAt(0).FASHiver
                FAS_TDefaut(3) = .FacteurSaisonnier.ElementAt(0).FASDebutDegel
                FAS_TDefaut(4) = .FacteurSaisonnier.ElementAt(0).FASFinDegel
                FAS_TDefaut(5) = .FacteurSaisonnier.ElementAt(0).FASEte
            Else
                FAS_TDefautHM(1) = 1.17
                FAS_TDefautHM(2) = 7
                FAS_TDefautHM(3) = 8
                FAS_TDefautHM(4) = 0.82
                FAS_TDefautHM(5) = 1
                FAS_TDefaut(1) = Math.Round(FAS_TDefautHM(1), 2)
                FAS_TDefaut(2) = Math.Round(FAS_TDefautHM(2), 2)
                FAS_TDefaut(3) = Math.Round(FAS_TDefautHM(3), 2)
                FAS_TDefaut(4) = Math.Round(FAS_TDefautHM(4), 2)
                FAS_TDefaut(5) = Math.Round(FAS_TDefautHM(5), 2)
            End If
            ComboBoxT = TabPageT.Controls("GroupBoxPropriétéSolTab" + i.ToString).Controls("ComboBoxSolTab" + i.ToString)
            ' When the material named in the soil combo box has exactly one row, that row replaces
            ' the defaults; otherwise the defaults stay.
            If FacteurSaisonnierTableAdapter.FillByFAS(.FacteurSaisonnier, ComboBoxT.Text) = 1 Then
                FAS_T(1) = .FacteurSaisonnier.ElementAt(0).FASAutomne
                FAS_T(2) = .FacteurSaisonnier.ElementAt(0).FASHiver
                FAS_T(3) = .FacteurSaisonnier.ElementAt(0).FASDebutDegel
                FAS_T(4) = .FacteurSaisonnier.ElementAt(0).FASFinDegel
                FAS_T(5) = .FacteurSaisonnier.ElementAt(0).FASEte
            Else
                FAS_T(1) = FAS_TDefaut(1)
                FAS_T(2) = FAS_TDefaut(2)
                FAS_T(3) = FAS_TDefaut(3)
                FAS_T(4) = FAS_TDefaut(4)
                FAS_T(5) = FAS_TDefaut(5)
            End If


            ' Soil factors are copied as they are: DrainingLayer is not consulted here.
            For k = 1 To 5
                FASTemporaire(i, k) = FAS_T(k)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Handles layers that are neither granular nor soil. Only the insulating type writes level,
    ''' sub-level and parameters, and every type gets unit seasonal factors.
    ''' </summary>
    Private Sub EnregistrerParametreAutreCouche(ByVal Tab As String, ByVal i As Integer)

        Dim CheckBoxT As CheckBox
        Dim GroupBoxT As GroupBox
        Dim TextBoxT As TextBox
        Dim RadioButtonT As RadioButton
        Dim TabPageT As TabPage

        '######################Type Couche
        TabPageT = TabCouche.Controls(Tab)
        GroupBoxT = TabPageT.Controls("GroupBoxTypeCoucheAutre" + Tab)
        ' An insulating layer is stored as level 1, sub-level 0. Parameter 1 holds the method
        ' number (1 or 2) and parameter 2 holds the text of TextBoxResistanceC.
        If CType(GroupBoxT.Controls("RadioButtonCoucheIsolante" + Tab), RadioButton).Checked Then
            NiveauCoucheTemporaire(i) = 1
            SousNiveauCoucheTemporaire(i) = 0
            GroupBoxT = TabPageT.Controls("GroupBoxProprieteCoucheAutre" + Tab)
            Dim RadioButtonIsolant1 As RadioButton = GroupBoxT.Controls("RadioButtonMethode1" + Tab)
            Dim RadioButtonIsolant2 As RadioButton = GroupBoxT.Controls("RadioButtonMethode2" + Tab)
            ' This sets the method flag on CalculSetup.Structureisolant, which is shared beyond
            ' this layer. The routine only sets such flags to True and never clears them.
            If RadioButtonIsolant1.Checked Then
                CalculSetup.Structureisolant.PresenceIsolantMethode1 = True
                ParametreTemporaire(i, 1) = 1
                TextBoxT = GroupBoxT.Controls("TextBoxResistanceC" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text ' La resistance thermique

            End If

            ' Checked after method 1, so if both buttons were checked, method 2's values would
            ' overwrite parameter 1 and both flags would be True.
            If RadioButtonIsolant2.Checked Then
                CalculSetup.Structureisolant.PresenceIsolantMethode2 = True
                ParametreTemporaire(i, 1) = 2
                TextBoxT = GroupBoxT.Controls("TextBoxResistanceC" + Tab)
                ParametreTemporaire(i, 2) = TextBoxT.Text ' La resistance thermique
            End If
        End If
        ' Pas de drainage
        For k = 1 To 5
            ' Every slot gets factor 1 whether or not the layer is insulating, so seasonal
            ' variation and drainage leave these layers unchanged.
            FASTemporaire(i, k) = 1
        Next
    End Sub
#End Region

End Class
