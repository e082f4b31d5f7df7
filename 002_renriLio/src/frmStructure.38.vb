' Collects the properties entered on one layer tab and writes them into the form's per-layer work
' arrays, indexed by the layer number i. Each routine handles one kind of layer. It finds the
' layer's TabPage inside TabCouche and reads the level check boxes and option radios to set
' NiveauCoucheTemporaire(i) and SousNiveauCoucheTemporaire(i). It then converts the matching text
' boxes into numbered slots of ParametreTemporaire(i, k). The granular and soil routines also
' resolve five seasonal factors through FacteurSaisonnierTableAdapter, falling back first to a
' default row and then to fixed values, while the other-layer routine writes 1 for each season;
' all three end by filling FASTemporaire(i, 1 to 5).
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------------------------------------------------
    'Déclaration des variables
    '------------------------------------------------------------------------------------------------------------

    '------------------------------------------------------------------------------------------------------------
    'Enregistre les paramètres d'une couche granulaire
    '   Entrée :    Tab                     Tab correspondant à la couche
    '               i                       Numéro de la couche
    '------------------------------------------------------------------------------------------------------------
    Private Sub EnregistrerParametreGranulaire(Tab As String, i As Integer)

        ' Stores level, sub-level and parameters for granular layer i, then its seasonal factors.
        ' The level check boxes are tested in the order 1, 2, 3, and each checked one overwrites
        ' NiveauCoucheTemporaire(i), so with several checked the last one wins for the level.
        ' Parameter slots written by an earlier block are not cleared. Only the slots of the
        ' chosen branch are written; every other slot of row i keeps whatever an earlier call left
        ' there.
        Dim GroupBox As GroupBox
        Dim TextBox As TextBox
        Dim RadioButton As RadioButton

        ' The group box is looked up by its string name on the tab page named Tab. The names of
        ' the controls in the designer must match these strings exactly apart from case, because
        ' ControlCollection key lookup ignores case.
        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau1Granulaire" & Tab), CheckBox).Checked = True Then

            ' Level 1 is always sub-level 1 here, with the three lab values K1, K2 and K3 stored
            ' in slots 1 to 3.
            NiveauCoucheTemporaire(i) = 1
            SousNiveauCoucheTemporaire(i) = 1

            TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1GranulaireK1Lab" & Tab), TextBox)
            ' CType from text to Double uses the current culture and throws InvalidCastException
            ' on empty or non-numeric text, so each field read this way must hold a number before
            ' saving.
            ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
            TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1GranulaireK2Lab" & Tab), TextBox)
            ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
            TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1GranulaireK3Lab" & Tab), TextBox)
            ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)

        End If

        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked = True Then

            RadioButton = CType(GroupBox.Controls.Item("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton)
            ' The level is first set to 2. It is set back to 1 just below when the data radio is
            ' chosen, so that option saves a level-1 layer with sub-level 2, read from the level-2
            ' panel.
            NiveauCoucheTemporaire(i) = 2

            If RadioButton.Checked = True Then

                NiveauCoucheTemporaire(i) = 1
                SousNiveauCoucheTemporaire(i) = 2

                ' These names are lowercase, but the case-insensitive key lookup still finds the
                ' controls named with capitals.
                TextBox = CType(GroupBox.Controls.Item("textboxniveau1granulairek1donnee" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("textboxniveau1granulairek2donnee" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("textboxniveau1granulairek3donnee" & Tab), TextBox)
                ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)

            Else

                ' When the data radio is not chosen, the layer stays at level 2 and the sub-level
                ' depends on which correlation radio is checked.
                NiveauCoucheTemporaire(i) = 2
                RadioButton = CType(GroupBox.Controls.Item("RadioButtonNiveau2MellizoGranulaire" & Tab), RadioButton)

                If RadioButton.Checked = True Then

                    ' Sub-level 1 reads nine values into slots 1 to 9 in this fixed order: Fine,
                    ' Cu, Wopt, Sat, W, Densite, DensiteGrain, DensiteSeche, Abs. The slot number
                    ' is the only thing that tells these values apart.
                    SousNiveauCoucheTemporaire(i) = 1

                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireFine" & Tab), TextBox)
                    ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireCu" & Tab), TextBox)
                    ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireWopt" & Tab), TextBox)
                    ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireSat" & Tab), TextBox)
                    ParametreTemporaire(i, 4) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireW" & Tab), TextBox)
                    ParametreTemporaire(i, 5) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireDensite" & Tab), TextBox)
                    ParametreTemporaire(i, 6) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireDensiteGrain" & Tab), TextBox)
                    ParametreTemporaire(i, 7) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireDensiteSeche" & Tab), TextBox)
                    ParametreTemporaire(i, 8) = CType(TextBox.Text, Double)
                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireAbs" & Tab), TextBox)
                    ParametreTemporaire(i, 9) = CType(TextBox.Text, Double)

                Else

                    NiveauCoucheTemporaire(i) = 2
                    RadioButton = CType(GroupBox.Controls.Item("RadioButtonNiveau2CBRGranulaire" & Tab), RadioButton)
                    ' Every case other than the Mellizo radio ends here, as sub-level 2 with the
                    ' single CBR value in slot 1. Slots 2 and above keep their previous contents.
                    SousNiveauCoucheTemporaire(i) = 2

                    TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2GranulaireCBR" & Tab), TextBox)
                    ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)

                End If

            End If

        End If

        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau3Granulaire" & Tab), CheckBox).Checked = True Then

            ' Level 3 stores sub-level 0 and reads no parameters. It overrides whatever level the
            ' two blocks above set.
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0

        End If
        '------------------------------------------------------------------------------------------------------------
        'Gestion des facteurs saisonniers
        '------------------------------------------------------------------------------------------------------------
        Dim ComboBox As ComboBox
        ' Both season tables use indices 1 to 5, and index 0 is unused. The indices follow the row
        ' fields copied into them: 1 FASAutomne, 2 FASHiver, 3 FASDebutDegel, 4 FASFinDegel, 5
        ' FASEte. The values are kept as strings.
        Dim TablSaison(5) As String
        Dim TablSaisonDefaut(5) As String
        Dim FASDefaut(5) As Double

        GroupBox = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
        ' The page that holds the combo box is found by the name "Tab" & i rather than through the
        ' Tab argument, so this part relies on the page of layer i carrying that name.
        Dim TabPage As TabPage = CType(TabCouche.Controls("Tab" & i), TabPage)
        '------------------------------------------------------------------------------------------------------------
        'Gestion du FAS par défaut
        '------------------------------------------------------------------------------------------------------------
        If Me.FacteurSaisonnierTableAdapter.FillByFAS(BD_renriLioDataSetFAS.FacteurSaisonnier, "Defaut Granulaire") = 1 Then
            ' This branch runs only when FillByFAS, which returns the number of rows loaded,
            ' loaded exactly one "Defaut Granulaire" row. Zero rows or several rows both fall
            ' through to the fixed values.
            TablSaisonDefaut(1) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASAutomne
            TablSaisonDefaut(2) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASHiver
            TablSaisonDefaut(3) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASDebutDegel
            TablSaisonDefaut(4) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASFinDegel
            TablSaisonDefaut(5) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASEte
        Else

            ' These are the fixed granular defaults. Format with "0.00" produces text in the
            ' current culture, so 1.17 becomes "1.17" and 1 becomes "1.00", with the culture's
            ' decimal separator.
            FASDefaut(1) = 1.17
            FASDefaut(2) = 2.52
            FASDefaut(3) = 0.35
            FASDefaut(4) = 0.82
            FASDefaut(5) = 1

            TablSaisonDefaut(1) = Format(FASDefaut(1), "0.00")
            TablSaisonDefaut(2) = Format(FASDefaut(2), "0.00")
            TablSaisonDefaut(3) = Format(FASDefaut(3), "0.00")
            TablSaisonDefaut(4) = Format(FASDefaut(4), "0.00")
            TablSaisonDefaut(5) = Format(FASDefaut(5), "0.00")

        End If
        '------------------------------------------------------------------------------------------------------------
        'Gestion du FAS seleectionné
        '------------------------------------------------------------------------------------------------------------
        ComboBox = CType(CType(TabPage.Controls("GroupBoxPropriétéGranulaireTab" & i), GroupBox).Controls("ComboBoxGranulaireTab" & i), ComboBox)

        ' This second FillByFAS reloads the same FacteurSaisonnier table using the combo box text,
        ' which replaces the default row. That is why the defaults were copied into
        ' TablSaisonDefaut before this call. An empty or unknown name, or one that matches several
        ' rows, falls back to those defaults.
        If Me.FacteurSaisonnierTableAdapter.FillByFAS(BD_renriLioDataSetFAS.FacteurSaisonnier, ComboBox.Text) = 1 Then
            TablSaison(1) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASAutomne
            TablSaison(2) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASHiver
            TablSaison(3) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASDebutDegel
            TablSaison(4) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASFinDegel
            TablSaison(5) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASEte
        Else

            TablSaison(1) = TablSaisonDefaut(1)
            TablSaison(2) = TablSaisonDefaut(2)
            TablSaison(3) = TablSaisonDefaut(3)
            TablSaison(4) = TablSaisonDefaut(4)
            TablSaison(5) = TablSaisonDefaut(5)

        End If
        '------------------------------------------------------------------------------------------------------------
        'Impact du drainage sur le FAS
        '------------------------------------------------------------------------------------------------------------
        If DrainingLayer <> -1 Then

            ' When DrainingLayer is not -1, the autumn, end-of-thaw and summer factors are
            ' multiplied by FAS_Drenaje(3), (1) and (2), and winter and start of thaw are left
            ' alone. The strings are converted to Double for the product and the result is stored
            ' back as text. For example, summer "1.00" with FAS_Drenaje(2) = 0.8 becomes "0.8".
            TablSaison(1) = TablSaison(1) * FAS_Drenaje(3)
            TablSaison(2) = TablSaison(2)
            TablSaison(3) = TablSaison(3)
            TablSaison(4) = TablSaison(4) * FAS_Drenaje(1)
            TablSaison(5) = TablSaison(5) * FAS_Drenaje(2)

        End If
        '------------------------------------------------------------------------------------------------------------
        'Enregistrement du FAS dans le tableau du programme principal
        '------------------------------------------------------------------------------------------------------------
        For j = 1 To 5

            ' Copies the five factors, drainage included, into row i of FASTemporaire in season
            ' order 1 to 5.
            FASTemporaire(i, j) = TablSaison(j)

        Next j

    End Sub

    '------------------------------------------------------------------------------------------------------------
    'Enregistre les paramètres d'une couche de sol fin
    '   Entrée :    Tab                     Tab correspondant à la couche
    '               i                       Numéro de la couche
    '------------------------------------------------------------------------------------------------------------
    Private Sub EnregistrerParametreSol(Tab As String, i As Integer)

        ' Follows the same flow as the granular routine for a fine-soil layer. It tests the level
        ' checks 1, 2 and 3 in order, with later checks overwriting the level, then resolves the
        ' seasonal factors from "Defaut Sol" and the combo box. Unlike the granular routine, it
        ' applies no drainage adjustment.
        Dim GroupBox As GroupBox
        Dim TextBox As TextBox
        Dim RadioButton As RadioButton

        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueSol" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau1Sol" & Tab), CheckBox).Checked = True Then

            RadioButton = CType(GroupBox.Controls.Item("RadioButtonNiveau1LabSol" & Tab), RadioButton)

            NiveauCoucheTemporaire(i) = 1

            ' At level 1, the lab radio gives sub-level 1 with K1, K2 and K3 in slots 1 to 3. Any
            ' other choice gives sub-level 2 with the single Terrain value in slot 1.
            If RadioButton.Checked = True Then

                SousNiveauCoucheTemporaire(i) = 1

                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1SolK1Lab" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1SolK2Lab" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1SolK3Lab" & Tab), TextBox)
                ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)

            Else

                SousNiveauCoucheTemporaire(i) = 2

                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau1SolTerrain" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)

            End If

        End If

        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueSol" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau2Sol" & Tab), CheckBox).Checked = True Then

            NiveauCoucheTemporaire(i) = 2
            ' The three correlation radios are tested in turn. If none is checked, the level is 2
            ' but the sub-level and all parameter slots keep their earlier values.
            RadioButton = CType(GroupBox.Controls.Item("RadioButtonNiveau2GeorgeSol" & Tab), RadioButton)

            If RadioButton.Checked = True Then

                ' The George option stores seven values in slots 1 to 7 in this order: Fine, Wopt,
                ' W, Cu, Rhodmax, Rhod, IL.
                SousNiveauCoucheTemporaire(i) = 1
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolFineGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolWoptGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolWGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolCuGeorge" & Tab), TextBox)
                ' Cu is optional. Empty text stores 0 instead of failing the conversion, but
                ' non-numeric text still throws.
                If TextBox.Text = "" Then
                    ParametreTemporaire(i, 4) = 0
                Else
                    ParametreTemporaire(i, 4) = CType(TextBox.Text, Double)
                End If
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolRhodmaxGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 5) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolRhodGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 6) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolILGeorge" & Tab), TextBox)
                ParametreTemporaire(i, 7) = CType(TextBox.Text, Double)

            ElseIf CType(GroupBox.Controls.Item("RadioButtonNiveau2SotoSol" & Tab), RadioButton).Checked = True Then

                ' The Soto option stores Fine, Sat and Module in slots 1 to 3, with the B
                ' parameter in slot 4.
                SousNiveauCoucheTemporaire(i) = 2
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolFineSoto" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolSatSoto" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolModuleSoto" & Tab), TextBox)
                ParametreTemporaire(i, 3) = CType(TextBox.Text, Double)
                TextBox = CType(GroupBox.Controls.Item("TextBoNiveau2SolParametreBSoto" & Tab), TextBox)
                ' The B parameter is handled like Cu above: empty text is stored as 0.
                If TextBox.Text = "" Then
                    ParametreTemporaire(i, 4) = 0
                Else
                    ParametreTemporaire(i, 4) = CType(TextBox.Text, Double)
                End If

            ElseIf CType(GroupBox.Controls.Item("RadioButtonNiveau2CBRSol" & Tab), RadioButton).Checked = True Then

                ' For soil, CBR is sub-level 3, while the granular CBR option uses sub-level 2.
                ' The same sub-level number can therefore mean different options depending on the
                ' layer kind.
                SousNiveauCoucheTemporaire(i) = 3
                TextBox = CType(GroupBox.Controls.Item("TextBoxNiveau2SolCBR" & Tab), TextBox)
                ParametreTemporaire(i, 1) = CType(TextBox.Text, Double)

            End If

        End If

        GroupBox = CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueSol" & Tab)

        If CType(GroupBox.Controls.Item("CheckBoxNiveau3Sol" & Tab), CheckBox).Checked = True Then

            ' Level 3 stores sub-level 0 and reads no parameters, overriding the levels set above.
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0

        End If
        '------------------------------------------------------------------------------------------------------------
        'Gestion des facteurs saisonniers
        '------------------------------------------------------------------------------------------------------------
        Dim ComboBox As ComboBox
        Dim TablSaison(5) As String
        Dim TablSaisonDefaut(5) As String
        Dim FASDefaut(5) As Double

        GroupBox = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
        Dim TabPage As TabPage = CType(TabCouche.Controls("Tab" & i), TabPage)
        '------------------------------------------------------------------------------------------------------------
        'Gestion du FAS par défaut
        '------------------------------------------------------------------------------------------------------------
        If Me.FacteurSaisonnierTableAdapter.FillByFAS(BD_renriLioDataSetFAS.FacteurSaisonnier, "Defaut Sol") = 1 Then
            ' This branch runs only when exactly one "Defaut Sol" row was loaded. Otherwise the
            ' fixed soil values below are used.
            TablSaisonDefaut(1) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASAutomne
            TablSaisonDefaut(2) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASHiver
            TablSaisonDefaut(3) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASDebutDegel
            TablSaisonDefaut(4) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASFinDegel
            TablSaisonDefaut(5) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASEte
        Else

            ' The soil fallback differs from the granular one for winter and start of thaw: 7 and
            ' 8 are formatted as "7.00" and "8.00".
            FASDefaut(1) = 1.17
            FASDefaut(2) = 7
            FASDefaut(3) = 8
            FASDefaut(4) = 0.82
            FASDefaut(5) = 1

            TablSaisonDefaut(1) = Format(FASDefaut(1), "0.00")
            TablSaisonDefaut(2) = Format(FASDefaut(2), "0.00")
            TablSaisonDefaut(3) = Format(FASDefaut(3), "0.00")
            TablSaisonDefaut(4) = Format(FASDefaut(4), "0.00")
            TablSaisonDefaut(5) = Format(FASDefaut(5), "0.00")

        End If
        '------------------------------------------------------------------------------------------------------------
        'Gestion du FAS seleectionné
        '------------------------------------------------------------------------------------------------------------
        ComboBox = CType(CType(TabPage.Controls("GroupBoxPropriétéSolTab" & i), GroupBox).Controls("ComboBoxSolTab" & i), ComboBox)

        ' This reloads the shared table with the combo box text, replacing the default row already
        ' copied above. A lookup that does not return exactly one row falls back to the defaults.
        If Me.FacteurSaisonnierTableAdapter.FillByFAS(BD_renriLioDataSetFAS.FacteurSaisonnier, ComboBox.Text) = 1 Then
            TablSaison(1) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASAutomne
            TablSaison(2) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASHiver
            TablSaison(3) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASDebutDegel
            TablSaison(4) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASFinDegel
            TablSaison(5) = Me.BD_renriLioDataSetFAS.FacteurSaisonnier.ElementAt(0).FASEte
        Else

            TablSaison(1) = TablSaisonDefaut(1)
            TablSaison(2) = TablSaisonDefaut(2)
            TablSaison(3) = TablSaisonDefaut(3)
            TablSaison(4) = TablSaisonDefaut(4)
            TablSaison(5) = TablSaisonDefaut(5)

        End If
        '------------------------------------------------------------------------------------------------------------
        'Enregistrement du FAS dans le tableau du programme principal
        '------------------------------------------------------------------------------------------------------------
        For j = 1 To 5

            ' The factors are copied unchanged into row i, since soil layers get no drainage
            ' adjustment.
            FASTemporaire(i, j) = TablSaison(j)

        Next j

    End Sub

    '------------------------------------------------------------------------------------------------------------
    'Enregistre les paramètres d'une couche autre
    '   Entrée :    Tab                     Tab correspondant à la couche
    '               i                       Numéro de la couche
    '------------------------------------------------------------------------------------------------------------
    Private Sub EnregistrerParametreAutreCouche(Tab As String, i As Integer)

        ' For the other layer kind, only the insulating option writes the level (1), the sub-level
        ' (0) and the parameters. Any other choice in GroupBoxTypeCoucheAutre leaves level,
        ' sub-level and parameters of row i as they were. The seasonal factors are set to 1 in
        ' every case.
        Dim GroupBoxTypeCoucheAutre As GroupBox
        Dim GroupBoxProprieteCoucheAutre As GroupBox
        Dim TextBox As TextBox
        Dim RadioButtonMethode1 As RadioButton
        Dim RadioButtonMethode2 As RadioButton

        Dim TabPage As TabPage = CType(TabCouche.Controls(Tab), TabPage)
        GroupBoxTypeCoucheAutre = CType(TabPage.Controls("GroupBoxTypeCoucheAutre" & Tab), GroupBox)

        If CType(GroupBoxTypeCoucheAutre.Controls.Item("RadioButtonCoucheIsolante" & Tab), RadioButton).Checked = True Then

            NiveauCoucheTemporaire(i) = 1
            SousNiveauCoucheTemporaire(i) = 0

            GroupBoxProprieteCoucheAutre = CType(TabPage.Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox)
            RadioButtonMethode1 = CType(GroupBoxProprieteCoucheAutre.Controls.Item("RadioButtonMethode1" & Tab), RadioButton)
            RadioButtonMethode2 = CType(GroupBoxProprieteCoucheAutre.Controls.Item("RadioButtonMethode2" & Tab), RadioButton)

            ' Slot 1 holds the method number (1 or 2) and slot 2 the value of TextBoxResistanceC.
            ' The StructureIsolant flags are only ever set to True in this routine, never cleared.
            If RadioButtonMethode1.Checked = True Then

                StructureIsolant.PresenceIsolantMethode1 = True
                ParametreTemporaire(i, 1) = 1
                TextBox = CType(GroupBoxProprieteCoucheAutre.Controls.Item("TextBoxResistanceC" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)

            End If

            ' This test is separate from the method 1 test rather than an Else. If both radios
            ' read as checked, both flags are raised and method 2's values overwrite slot 1.
            If RadioButtonMethode2.Checked = True Then

                StructureIsolant.PresenceIsolantMethode2 = True
                ParametreTemporaire(i, 1) = 2
                TextBox = CType(GroupBoxProprieteCoucheAutre.Controls.Item("TextBoxResistanceC" & Tab), TextBox)
                ParametreTemporaire(i, 2) = CType(TextBox.Text, Double)

            End If

        End If
        '------------------------------------------------------------------------------------------------------------
        'Enregistrement du FAS dans le tableau du programme principal
        '------------------------------------------------------------------------------------------------------------
        For j = 1 To 5

            ' Each of the five seasons gets a factor of 1 for this layer kind, whichever option is
            ' chosen.
            FASTemporaire(i, j) = 1

        Next j

    End Sub

End Class
