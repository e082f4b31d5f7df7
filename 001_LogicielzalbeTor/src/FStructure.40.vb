' Copies the layered structure set up on FStructure into the StructureGel arrays and into the
' per-slot controls of FGel. The method first resizes the arrays to NbCouche and hides all ten
' FGel slots. It then walks the layers of StructureChaussee, keeping only those whose NuevaCapa
' flag is 1, and picks one of four material branches from each layer's ComboBoxCouche. Each branch
' writes codes into StructureGel, reads defaults from the Donnee_logicielDataSetGEL tables and
' sets each control's range, value and enabled state. A shared tail then shows the slot again and
' stores its thickness. Option Compare Text makes the one string test, on Type_Cheminement, ignore
' case.
Option Compare Text

Imports System.Math
Imports CalculLineaireClassLib

Partial Friend Class FStructure
    Inherits Form

    ''' <summary>
    ''' Cette méthode enregistre tous les éléments de la structure de l'onglet FStructure dans le module gel pour bien faire les calculs.
    ''' </summary>
    Public Sub EnregistrerStructureDansModuleGel(NbCouche As Integer)
        ' NCouche takes the caller's count, but the layer loop further down counts layers with
        ' StructureChaussee.NCouche instead. The caller must keep the two consistent, or the
        ' writes into these arrays can run past their upper bound.
        CalculSetup.StructureGel.NCouche = NbCouche
        ' ReDim without Preserve throws away the previous contents. Every element comes back as 0,
        ' or as Nothing for string arrays, so a slot this method does not write keeps that blank
        ' value. ReDim a(NbCouche) gives indexes 0 to NbCouche. The method only writes from index
        ' 1 up, so element 0 always stays blank.
        ReDim CalculSetup.StructureGel.a(NbCouche)
        ReDim CalculSetup.StructureGel.EpaisseurCouche(NbCouche)
        ReDim CalculSetup.StructureGel.MasseVolumique(NbCouche)
        ReDim CalculSetup.StructureGel.TeneurEnEau(NbCouche)
        ReDim CalculSetup.StructureGel.MateriauCouche(NbCouche)
        ReDim CalculSetup.StructureGel.PourcentageFine(NbCouche)
        ReDim CalculSetup.StructureGel.SP0(NbCouche)
        ReDim CalculSetup.StructureGel.Sr(NbCouche)
        ReDim CalculSetup.StructureGel.Ku(NbCouche)
        ReDim CalculSetup.StructureGel.Kf(NbCouche)
        ReDim CalculSetup.StructureGel.Lf(NbCouche)
        ReDim CalculSetup.StructureGel.TypeSol(NbCouche)
        ReDim CalculSetup.StructureGel.OptKf(NbCouche)
        ReDim CalculSetup.StructureGel.OptKu(NbCouche)
        ReDim CalculSetup.StructureGel.RhoS(NbCouche)
        ReDim CalculSetup.StructureGel.SSSol(NbCouche)
        ReDim CalculSetup.StructureGel.Ks(NbCouche)
        ReDim CalculSetup.StructureGel.Chi(NbCouche)
        ReDim CalculSetup.StructureGel.Eta(NbCouche)
        ReDim CalculSetup.StructureGel.Kappau(NbCouche)
        ReDim CalculSetup.StructureGel.Kappuf(NbCouche)
        ' Of these arrays, the loop below writes only MateriauCouche, TypeSol, ModeleAUtiliser,
        ' OptKf, OptKu and EpaisseurCouche. The remaining arrays leave this method as freshly
        ' cleared arrays of length NbCouche + 1.
        ReDim CalculSetup.StructureGel.ModeleAUtiliser(NbCouche)

        Dim MatPanel As GroupBox
        Dim StructureGroupBox As GroupBox
        Dim StructureTextBox As TextBox
        Dim TabStructure As TabPage
        Dim Propriété As GroupBox
        Dim ComboBoxGranulaire As ComboBox
        Dim ComboBoxGranulaireDonnee As ComboBox
        Dim ComboBoxEnrobe As ComboBox
        Dim ComboBoxSol As ComboBox
        Dim ComboBoxSolLab As ComboBox
        Dim ComboBoxSolDonnee As ComboBox
        Dim ComboBoxAutre As ComboBox
        Dim NumericUpDownEpaisseur As NumericUpDown
        Dim NumericUpDownNoArrowVoid As NumericUpDownNoArrow
        Dim ParametreGroupBox As GroupBox
        Dim DataSetGel As donnee_logicielDataSet
        Dim NomMGRAC, NomMGRC As String
        Dim IDGel As String
        ' First pass: hide every one of the ten FGel slots, so that only the slots filled by the
        ' layer loop become visible again. Controls(name) returns Nothing when no child has that
        ' name, and nothing here is inside a Try. All suffixes 1 to 10 must therefore exist in
        ' each group box, or the .Visible access throws and the method stops.
        For i As Integer = 1 To 10
            MatPanel = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
            ' ParametreGroupBox is reset to GroupBoxStructure at the top of each pass. Later lines
            ' in the same pass point it at the geotechnical, thermal and computed group boxes, so
            ' without this reset the TextBoxCouche and TextBoxEpaisseur lookups would search the
            ' wrong box on the second pass.
            ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)
            ComboBoxEnrobe = CType(MatPanel.Controls("ComboBoxCouche" & i), ComboBox)
            TabStructure = CType(TabCouche.Controls("Tab" & i), TabPage)
            StructureTextBox = CType(ParametreGroupBox.Controls("TextBoxCouche" & i), TextBox)
            StructureTextBox.Visible = False
            CType(ParametreGroupBox.Controls("LabelCouche" & i), Label).Visible = False
            ' The thickness control on FGel is cast to a plain NumericUpDown, unlike the parameter
            ' controls below, which are NumericUpDownNoArrow.
            NumericUpDownEpaisseur = CType(ParametreGroupBox.Controls("TextBoxEpaisseur" & i), NumericUpDown)
            NumericUpDownEpaisseur.Visible = False
            ' From here on the same variable is reused for the group box that holds the four
            ' geotechnical controls of slot i.
            ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreGeotechnique"), GroupBox)
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumiqueS" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSS" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            ' Thermal group: NumericUpDownKs, NumericUpDownChi, NumericUpDownNu,
            ' NumericUpDownKappaU, NumericUpDownKappaF, NumericUpDownA and NumericUpDownSPo of
            ' slot i.
            ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreThermique"), GroupBox)
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKs" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownChi" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownNu" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaU" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaF" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownA" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSPo" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False

            ' GroupBoxParametreCalculé holds NumericUpDownSr, NumericUpDownLf, NumericUpDownKu,
            ' NumericUpDownKf and CheckBoxManuel. The tail of the layer loop makes exactly these
            ' visible again for each filled slot, whatever material branch ran.
            ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreCalculé"), GroupBox)
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSr" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownLf" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKu" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKf" & i), NumericUpDownNoArrow)
            NumericUpDownNoArrowVoid.Visible = False
            CType(ParametreGroupBox.Controls("CheckBoxManuel" & i), CheckBox).Visible = False

        Next

        ' The loop bound comes from StructureChaussee, not from the NbCouche argument. Each kept
        ' layer uses cmptCoucheMateriau as an index into the StructureGel arrays, so that counter
        ' must never exceed NbCouche. Both counters must also stay at or below 10, the number of
        ' control slots hidden above.
        Dim NbCoucheTrouve As Integer = StructureChaussee.NCouche
        ' cmptCoucheVisible follows the tab and ComboBoxCouche slot on FStructure.
        ' cmptCoucheMateriau follows the FGel slot and the StructureGel index. They move together
        ' except at the draining layer, which uses up a visible slot without taking a material
        ' slot.
        Dim cmptCoucheVisible As Integer = 0
        Dim cmptCoucheMateriau As Integer = 0
        For CRHL5 = 1 To NbCoucheTrouve
            ' Example with four layers, DrainingLayer = 3 and every NuevaCapa = 1. Layer 1 gives
            ' visible 1 and material 1. Layer 2 gives 2 and 2. At layer 3 this block first sets
            ' visible to 3 and material to 2, then the block below raises them to 4 and 3. Layer 4
            ' gives 5 and 4. From the draining layer on, FStructure slot n therefore feeds FGel
            ' slot n-1.
            If CRHL5 = DrainingLayer Then
                cmptCoucheVisible = cmptCoucheVisible + 1
                cmptCoucheMateriau = cmptCoucheVisible - 1
            End If
            ' Layers whose NuevaCapa value is not 1 move neither counter and leave no trace in
            ' FGel or StructureGel. The exception is the draining layer, whose visible slot was
            ' already counted just above.
            If NuevaCapa(CRHL5) = 1 Then
                cmptCoucheVisible = cmptCoucheVisible + 1
                cmptCoucheMateriau = cmptCoucheMateriau + 1


                ' This assignment to ParametreGroupBox matters later. The soil branch looks up
                ' TextBoxCouche in ParametreGroupBox without resetting it, and relies on it still
                ' being GroupBoxStructure from this line.
                MatPanel = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
                ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)

                ' The SelectedIndex of this combo picks the branch: 0 enrobé (asphalt mixture), 1
                ' granular, 2 soil, 3 other material. Any other value, including -1 for no
                ' selection, runs no branch. Such a slot gets only the thickness and visibility
                ' handling of the shared tail, and its StructureGel entries keep their cleared
                ' values.
                ComboBoxEnrobe = CType(MatPanel.Controls("ComboBoxCouche" & cmptCoucheVisible), ComboBox)

                TabStructure = CType(TabCouche.Controls("Tab" & cmptCoucheVisible), TabPage)

                ' Index 0: the layer text depends on FHome.ChangeToFrancais, and most FGel
                ' parameters for this slot are fixed, disabled values. Only NumericUpDownVolumique
                ' takes a value from the database.
                If ComboBoxEnrobe.SelectedIndex = 0 Then
                    If FHome.ChangeToFrancais.Checked = True Then
                        StructureGel.MateriauCouche(cmptCoucheMateriau) = "Enrobé Bitumineux"
                    Else
                        StructureGel.MateriauCouche(cmptCoucheMateriau) = "Asphalt mixture"
                    End If

                    ' This branch stores codes 3, 0, 0 and 0 in TypeSol, ModeleAUtiliser, OptKf
                    ' and OptKu. Every branch writes its own set of codes, so the downstream
                    ' calculation can tell the branches apart only through these arrays.
                    StructureGel.TypeSol(cmptCoucheMateriau) = 3
                    StructureGel.ModeleAUtiliser(cmptCoucheMateriau) = 0
                    StructureGel.OptKf(cmptCoucheMateriau) = 0
                    StructureGel.OptKu(cmptCoucheMateriau) = 0

                    ' 0 means no density was found. The code then falls back to 2350 instead of
                    ' using a looked-up value.
                    Dim rhoFromCateg As Integer = 0
                    ' One Try covers the text box update and all three lookups. If any step
                    ' throws, the rest is skipped silently and rhoFromCateg stays 0. For example,
                    ' ElementAt(0) throws when the query returns no row, or a control name is
                    ' missing. In that case StructureTextBox may also be left hidden.
                    Try
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)
                        ' The text box is chosen by the material slot, while the tab and combos
                        ' below are chosen by the visible slot. This is the same split that the
                        ' counters keep above.
                        StructureTextBox = CType(ParametreGroupBox.Controls("TextBoxCouche" & cmptCoucheMateriau), TextBox)
                        If FHome.ChangeToFrancais.Checked = True Then
                            StructureTextBox.Text = "Enrobé Bitumineux"
                        Else
                            StructureTextBox.Text = "Asphalt mixture"
                        End If
                        StructureTextBox.Visible = True
                        ' Level 1 looks up the Enrobe row by the mix name and bitumen name chosen
                        ' on the tab, with the default flag set to 1. Only Rho is taken from the
                        ' first row returned.
                        If NiveauCoucheTemporaire(CRHL5) = 1 Then
                            TabStructure = CType(TabCouche.Controls("Tab" & cmptCoucheVisible), TabPage)
                            Propriété = CType(TabStructure.Controls("GroupBoxPropriétéTab" & cmptCoucheVisible), GroupBox)
                            NomMGRAC = CType(Propriété.Controls("ComboBoxEnrobéTab" & cmptCoucheVisible), ComboBox).Text
                            NomMGRC = CType(Propriété.Controls("ComboBoxBitumeTab" & cmptCoucheVisible), ComboBox).Text

                            DataSetGel = Donnee_logicielDataSetGEL

                            EnrobeTableAdapter.FillByNomEtTypeEtDefautGel(DataSetGel.Enrobe, NomMGRAC, NomMGRC, 1)
                            rhoFromCateg = DataSetGel.Enrobe.ElementAt(0).Rho
                        ElseIf NiveauCoucheTemporaire(CRHL5) = 2 Then
                            TabStructure = CType(TabCouche.Controls("Tab" & cmptCoucheVisible), TabPage)
                            IDGel = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau2NomEnrobeTab" & cmptCoucheVisible), ComboBox).Text
                            DataSetGel = Donnee_logicielDataSetGEL

                            EnrobeTableAdapter.FillByNomCompletEnrobeGel(DataSetGel.Enrobe, IDGel)
                            rhoFromCateg = DataSetGel.Enrobe.ElementAt(0).Rho
                        ElseIf NiveauCoucheTemporaire(CRHL5) = 3 Then

                            ' Level 3 repeats the level 1 query with the same controls and flag.
                            ' Any other level value leaves rhoFromCateg at 0.
                            TabStructure = CType(TabCouche.Controls("Tab" & cmptCoucheVisible), TabPage)

                            Propriété = CType(TabStructure.Controls("GroupBoxPropriétéTab" & cmptCoucheVisible), GroupBox)
                            NomMGRAC = CType(Propriété.Controls("ComboBoxEnrobéTab" & cmptCoucheVisible), ComboBox).Text
                            NomMGRC = CType(Propriété.Controls("ComboBoxBitumeTab" & cmptCoucheVisible), ComboBox).Text
                            DataSetGel = Donnee_logicielDataSetGEL

                            EnrobeTableAdapter.FillByNomEtTypeEtDefautGel(DataSetGel.Enrobe, NomMGRAC, NomMGRC, 1)
                            rhoFromCateg = DataSetGel.Enrobe.ElementAt(0).Rho
                        End If
                    Catch ex As Exception

                    End Try

                    ' From here to the end of this branch nothing is inside a Try. A missing
                    ' control in either group box therefore throws out of the whole method.
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreGeotechnique"), GroupBox)
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumique" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    ' Minimum and Maximum are set before Value in every block of this method. A
                    ' value valid only in the new range, such as 2350 here, would otherwise be
                    ' checked against whatever range the control had before.
                    NumericUpDownNoArrowVoid.Minimum = 1800
                    NumericUpDownNoArrowVoid.Maximum = 3000
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Increment = 10
                    NumericUpDownNoArrowVoid.Enabled = True
                    ' Example: if no row was found, the control shows 2350. If the row gave a Rho
                    ' of 2400, the control shows 2400.
                    If rhoFromCateg = 0 Then
                        NumericUpDownNoArrowVoid.Value = 2350
                    Else
                        Try
                            ' If the assignment raises, for instance because the looked-up Rho
                            ' lies outside 1800 to 3000, the Catch leaves the control with
                            ' whatever value it held after the new range was applied.
                            NumericUpDownNoArrowVoid.Value = rhoFromCateg
                        Catch ex As Exception

                        End Try
                    End If

                    ' NumericUpDownVolumiqueS gets a fixed 2650 in this branch. No lookup feeds
                    ' it, unlike the granular and soil branches.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumiqueS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 2000
                    NumericUpDownNoArrowVoid.Maximum = 3000
                    NumericUpDownNoArrowVoid.Value = 2650

                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Increment = 10
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True


                    ' NumericUpDownTeneurEau is limited to 0 to 5 in one-decimal steps of 0.1 and
                    ' starts at 0 for this material.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownTeneurEau" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 5

                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True

                    ' NumericUpDownSS is shown but disabled at 0, so the user sees the slot
                    ' without being able to change it. NumericUpDownChi, NumericUpDownNu,
                    ' NumericUpDownKappaU, NumericUpDownKappaF and NumericUpDownSPo get the same
                    ' treatment below.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 1
                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False

                    ' NumericUpDownKs is the only thermal control left enabled in this branch:
                    ' range 1.5 to 5, step 0.1, starting at 2.5.
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreThermique"), GroupBox)
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKs" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Minimum = 1.5
                    NumericUpDownNoArrowVoid.Maximum = 5
                    NumericUpDownNoArrowVoid.Value = 2.5
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownChi" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 1

                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownNu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 1
                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaU" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 1
                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False
                    ' NumericUpDownKappaF gets no Minimum or Maximum here and keeps the range it
                    ' already had, so writing 0 to it depends on that earlier range including 0.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaF" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False
                    ' NumericUpDownA shows a fixed, disabled 15 in the range 0 to 21. With
                    ' DecimalPlaces 0 the 0.1 increment is not visible in the display.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownA" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 21
                    NumericUpDownNoArrowVoid.Value = 15
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSPo" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 1

                    NumericUpDownNoArrowVoid.Value = 0
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = False

                ElseIf ComboBoxEnrobe.SelectedIndex = 1 Then

                    ' Index 1, granular: TabStructure still refers to the tab of the visible slot
                    ' set just before the branch. The class chosen in ComboBoxGranulaireTab names
                    ' the layer.
                    ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxPropriétéGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxGranulaireTab" & cmptCoucheVisible), ComboBox)
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)
                    StructureTextBox = CType(ParametreGroupBox.Controls("TextBoxCouche" & cmptCoucheMateriau), TextBox)
                    StructureTextBox.Text = ComboBoxGranulaire.Text
                    ' Unlike the soil branch, the raw combo text is stored here with no language
                    ' prefix, so MateriauCouche matches StructureTextBox exactly.
                    StructureGel.MateriauCouche(cmptCoucheMateriau) = ComboBoxGranulaire.Text
                    StructureTextBox.Visible = True
                    ' Granular layers store ModeleAUtiliser 1, TypeSol 3 and OptKf and OptKu 2.
                    StructureGel.ModeleAUtiliser(cmptCoucheMateriau) = 1
                    StructureGel.TypeSol(cmptCoucheMateriau) = 3
                    StructureGel.OptKf(cmptCoucheMateriau) = 2
                    StructureGel.OptKu(cmptCoucheMateriau) = 2
                    ' These locals are sentinels that later decide between a looked-up value and a
                    ' fixed default. Those starting at 0 treat a looked-up 0 as not found. Those
                    ' starting at -1 (wFromClass, WillieFromClass, SPoFromClass) accept a
                    ' looked-up 0. For example, a Gelw of 0 yields 0, while a Ks of 0 yields the
                    ' default 2.5.
                    Dim mvSecheFromClass As Double = 0
                    Dim mvSolideFromClass As Double = 0
                    Dim wFromClass As Double = -1
                    Dim SSSolFromClass As Double = 0
                    Dim KsFromClass As Double = 0
                    Dim ChiFromClass As Double = 0
                    Dim EtaFromClass As Double = 0
                    Dim KappaKUFromClass As Double = 0
                    Dim KappaKFFromClass As Double = 0
                    Dim WillieFromClass As Double = -1
                    Dim SPoFromClass As Double = -1

                    ' The level and sub-level of the layer choose both the query and the combo
                    ' that supplies its key. Whatever path runs, it only overwrites the eleven
                    ' locals above.
                    If NiveauCoucheTemporaire(CRHL5) = 1 Then
                        If SousNiveauCoucheTemporaire(CRHL5) = 1 Then
                            Try
                                ' Level 1, sub-level 1: query by class with the default flag 1.
                                ' Values are read in order from the first row. If a read fails
                                ' part-way, for example a typed column holding DBNull, the fields
                                ' already read keep their values and the rest keep their
                                ' sentinels.
                                ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxPropriétéGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxGranulaireTab" & cmptCoucheVisible), ComboBox)
                                DataSetGel = Donnee_logicielDataSetGEL
                                MateriauxGranulaireTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxGranulaire, 1, ComboBoxGranulaire.Text)
                                mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                            Catch ex As Exception

                            End Try
                        End If
                        ' This is a separate If rather than an ElseIf. Only one sub-level value
                        ' can hold at a time, though, so at most one of the two lookups runs.
                        If SousNiveauCoucheTemporaire(CRHL5) = 2 Then
                            Try
                                ' Level 1, sub-level 2: the key is the complete material name from
                                ' ComboBoxNiveau1GranulaireTab, queried with FillByNomCompletGel.
                                ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1GranulaireTab" & cmptCoucheVisible), ComboBox)
                                DataSetGel = Donnee_logicielDataSetGEL
                                MateriauxGranulaireTableAdapter.FillByNomCompletGel(DataSetGel.MateriauxGranulaire, ComboBoxGranulaire.Text)
                                mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                            Catch ex As Exception

                            End Try
                        End If
                    ElseIf NiveauCoucheTemporaire(CRHL5) = 2 Then
                        ' The two lookups of this sub-level are inside a Try. A name or class with
                        ' no matching row in MateriauxGranulaire leaves the fixed defaults in use.
                        If SousNiveauCoucheTemporaire(CRHL5) = 1 Then
                            Try
                            ' When nothing is selected in ComboBoxNiveau2GranulaireDonneeTab, the
                            ' class default is used. Otherwise the query uses the complete name of
                            ' the selected entry.
                            ComboBoxGranulaireDonnee = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau2GranulaireDonneeTab" & cmptCoucheVisible), ComboBox)
                            If ComboBoxGranulaireDonnee.SelectedIndex = -1 Then
                                ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxPropriétéGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxGranulaireTab" & cmptCoucheVisible), ComboBox)
                                DataSetGel = Donnee_logicielDataSetGEL

                                MateriauxGranulaireTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxGranulaire, 1, ComboBoxGranulaire.Text)
                                mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                            Else
                                ComboBoxGranulaireDonnee = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau2GranulaireDonneeTab" & cmptCoucheVisible), ComboBox)
                                DataSetGel = Donnee_logicielDataSetGEL

                                MateriauxGranulaireTableAdapter.FillByNomCompletGel(DataSetGel.MateriauxGranulaire, ComboBoxGranulaireDonnee.Text)
                                mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                            End If
                            Catch ex As Exception

                            End Try
                        ElseIf SousNiveauCoucheTemporaire(CRHL5) = 2 Then
                            Try
                                ' Level 2, sub-level 2 and level 3 below both fall back to the
                                ' class default query, keyed on ComboBoxGranulaireTab.
                                ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxPropriétéGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxGranulaireTab" & cmptCoucheVisible), ComboBox)

                                DataSetGel = Donnee_logicielDataSetGEL
                                MateriauxGranulaireTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxGranulaire, 1, ComboBoxGranulaire.Text)
                                mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                            Catch ex As Exception

                            End Try
                        End If
                    ElseIf NiveauCoucheTemporaire(CRHL5) = 3 Then
                        Try
                            ComboBoxGranulaire = CType(CType(TabStructure.Controls("GroupBoxPropriétéGranulaireTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxGranulaireTab" & cmptCoucheVisible), ComboBox)

                            DataSetGel = Donnee_logicielDataSetGEL
                            MateriauxGranulaireTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxGranulaire, 1, ComboBoxGranulaire.Text)
                            mvSecheFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSeche
                            mvSolideFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelMvSolide
                            wFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Gelw
                            SSSolFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).SSSol
                            KsFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Ks
                            ChiFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Chi
                            EtaFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).Eta
                            KappaKUFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKu
                            KappaKFFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).KappaKf
                            WillieFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelaSP
                            SPoFromClass = DataSetGel.MateriauxGranulaire.ElementAt(0).GelSPo
                        Catch ex As Exception

                        End Try

                    End If

                    ' The granular ranges are set here. Each control is then given the looked-up
                    ' value or, when the sentinel shows none was found, a fixed default.
                    ' NumericUpDownNu receives the Eta column and NumericUpDownA receives the
                    ' GelaSP column.
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreGeotechnique"), GroupBox)
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumique" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 1500
                    NumericUpDownNoArrowVoid.Maximum = 2800
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Increment = 10
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True

                    ' Example: a class row with GelMvSeche 2100 shows 2100. No row, or a stored 0,
                    ' shows 2200. A stored 2900 lies above the 2800 maximum; if that assignment
                    ' raises, the Catch keeps the earlier value.
                    If mvSecheFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 2200
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = mvSecheFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' The NumericUpDownVolumiqueS range of 2400 to 3000 contains the 2650 default,
                    ' so the fallback assignment cannot fall outside it.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumiqueS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 2400
                    NumericUpDownNoArrowVoid.Maximum = 3000
                    NumericUpDownNoArrowVoid.DecimalPlaces = 0
                    NumericUpDownNoArrowVoid.Increment = 10
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If mvSolideFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 2650

                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = mvSolideFromClass
                        Catch ex As Exception

                        End Try
                    End If

                    ' wFromClass uses -1 as its sentinel, so a row with Gelw 0 shows 0, while a
                    ' missing row shows 4. A value above 20 is caught and does not change the
                    ' control.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownTeneurEau" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 20


                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.5
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True

                    If wFromClass = -1 Then
                        NumericUpDownNoArrowVoid.Value = 4
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = wFromClass
                        Catch ex As Exception

                        End Try

                    End If


                    ' NumericUpDownSS starts its range at 0.1, so a looked-up 0 could not be shown
                    ' anyway. Here 0 is the not-found case and falls back to 0.5.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0.1
                    NumericUpDownNoArrowVoid.Maximum = 8
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If SSSolFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 0.5

                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = SSSolFromClass
                        Catch ex As Exception

                        End Try
                    End If



                    ' Granular NumericUpDownKs allows 1 to 7, wider than the index-0 branch's 1.5
                    ' to 5, with the same 2.5 fallback.
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreThermique"), GroupBox)
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKs" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 1
                    NumericUpDownNoArrowVoid.Maximum = 7
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If KsFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 2.5
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = KsFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' NumericUpDownChi is enabled here, unlike in the index-0 branch, and falls
                    ' back to 1.7 when the class row gives 0 or nothing.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownChi" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 2
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True

                    If ChiFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 1.7
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = ChiFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' NumericUpDownNu is filled from EtaFromClass, the Eta column of the row, with
                    ' 1.8 as its fallback.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownNu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 3
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If EtaFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 1.8
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = EtaFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' NumericUpDownKappaU takes the KappaKu column and falls back to 4.6 for
                    ' granular layers. The soil branch uses a 1.9 fallback for the same control.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaU" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 7
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True

                    If KappaKUFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 4.6
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = KappaKUFromClass
                        Catch ex As Exception

                        End Try
                    End If

                    ' NumericUpDownKappaF takes the KappaKf column, with range 0 to 3 and fallback
                    ' 1.7.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaF" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 3
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If KappaKFFromClass = 0 Then
                        NumericUpDownNoArrowVoid.Value = 1.7
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = KappaKFFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' NumericUpDownA takes the GelaSP column. Its minimum of 8 means a looked-up
                    ' value below 8, even though the -1 sentinel accepts it, raises inside the Try
                    ' and leaves the control unchanged.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownA" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 8
                    NumericUpDownNoArrowVoid.Maximum = 21
                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If WillieFromClass = -1 Then
                        NumericUpDownNoArrowVoid.Value = 15
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = WillieFromClass
                        Catch ex As Exception

                        End Try
                    End If


                    ' NumericUpDownSPo accepts 0 to 8. A missing GelSPo (sentinel -1) shows 0, the
                    ' same as a stored 0.
                    NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSPo" & cmptCoucheMateriau), NumericUpDownNoArrow)
                    NumericUpDownNoArrowVoid.Minimum = 0
                    NumericUpDownNoArrowVoid.Maximum = 8

                    NumericUpDownNoArrowVoid.DecimalPlaces = 1
                    NumericUpDownNoArrowVoid.Increment = 0.1
                    NumericUpDownNoArrowVoid.Visible = True
                    NumericUpDownNoArrowVoid.Enabled = True
                    If SPoFromClass = -1 Then
                        NumericUpDownNoArrowVoid.Value = 0
                    Else
                        Try
                            NumericUpDownNoArrowVoid.Value = SPoFromClass
                        Catch ex As Exception

                        End Try
                    End If

                ElseIf ComboBoxEnrobe.SelectedIndex = 2 Then
                    ' Index 2, soil: the layer is named after ComboBoxSolTab. The text box gets
                    ' the bare text, while StructureGel gets it with a language prefix.
                    ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                    ' ParametreGroupBox is not reassigned in this branch. It still refers to
                    ' GroupBoxStructure from the lookup made just before the branch, which is
                    ' where TextBoxCouche lives.
                    StructureTextBox = CType(ParametreGroupBox.Controls("TextBoxCouche" & cmptCoucheMateriau), TextBox)
                    ' Example: with the French option and "Argile" selected, MateriauCouche holds
                    ' "Sol : Argile" and the text box shows "Argile".
                    If FHome.ChangeToFrancais.Checked = True Then
                        StructureGel.MateriauCouche(cmptCoucheMateriau) = "Sol : " & ComboBoxSol.Text
                    Else
                        StructureGel.MateriauCouche(cmptCoucheMateriau) = "Soil : " & ComboBoxSol.Text
                    End If

                    StructureTextBox.Text = ComboBoxSol.Text
                    StructureTextBox.Visible = True

                    ' With no soil selected, the rest of the branch is skipped. TypeSol, OptKf,
                    ' OptKu and ModeleAUtiliser keep their cleared 0, and the FGel parameter
                    ' controls of this slot stay hidden from the first pass. The shared tail still
                    ' shows the thickness and the computed controls.
                    If ComboBoxSol.SelectedIndex <> -1 Then

                        DataSetGel = Donnee_logicielDataSetGEL

                        ' This query and the Type_Cheminement read below are outside any Try. A
                        ' soil name with no row in MateriauxSol makes ElementAt(0) throw out of
                        ' the method.
                        MateriauxSolTableAdapter.FillByTypeCheminement(DataSetGel.MateriauxSol, ComboBoxSol.Text)

                        ' Because of Option Compare Text this test ignores case, so "sol fin" also
                        ' selects codes 1, 1, 1. Every other value selects 2, 2, 2.
                        If DataSetGel.MateriauxSol.ElementAt(0).Type_Cheminement = "Sol Fin" Then
                            StructureGel.TypeSol(cmptCoucheMateriau) = 1
                            StructureGel.OptKf(cmptCoucheMateriau) = 1
                            StructureGel.OptKu(cmptCoucheMateriau) = 1
                        Else
                            StructureGel.TypeSol(cmptCoucheMateriau) = 2
                            StructureGel.OptKf(cmptCoucheMateriau) = 2
                            StructureGel.OptKu(cmptCoucheMateriau) = 2
                        End If

                        ' Both soil kinds store ModeleAUtiliser 1, the same code as granular
                        ' layers. They differ only in the TypeSol and Opt codes set just above.
                        StructureGel.ModeleAUtiliser(cmptCoucheMateriau) = 1
                        Dim mvSecheFromClass As Double = 0
                        Dim mvSolideFromClass As Double = 0
                        Dim wFromClass As Double = -1
                        Dim SSSolFromClass As Double = 0
                        Dim KsFromClass As Double = 0
                        Dim ChiFromClass As Double = 0
                        Dim EtaFromClass As Double = 0
                        Dim KappaKUFromClass As Double = 0
                        Dim KappaKFFromClass As Double = 0
                        Dim WillieFromClass As Double = -1
                        Dim SPoFromClass As Double = -1

                        ' The soil paths follow the granular pattern. A specific entry chosen in a
                        ' level or sub-level combo is queried by complete name. With no choice,
                        ' the class default for ComboBoxSolTab is used.
                        If NiveauCoucheTemporaire(CRHL5) = 1 Then
                            If SousNiveauCoucheTemporaire(CRHL5) = 1 Then
                                ' Level 1, sub-level 1 keys on ComboBoxNiveau1SolLabTab.
                                ' SelectedIndex -1 means no entry was picked.
                                ComboBoxSolLab = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & cmptCoucheVisible), ComboBox)

                                If ComboBoxSolLab.SelectedIndex = -1 Then
                                    Try
                                        ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                        DataSetGel = Donnee_logicielDataSetGEL
                                        ' The arguments of FillByClasseEtDefautGel come in the
                                        ' order name then flag here. The MateriauxGranulaire
                                        ' adapter used above takes them as flag then name.
                                        MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo

                                    Catch ex As Exception

                                    End Try
                                Else
                                    Try
                                        ComboBoxSolLab = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & cmptCoucheVisible), ComboBox)

                                        DataSetGel = Donnee_logicielDataSetGEL
                                        MateriauxSolTableAdapter.FillByNomCompletGel(DataSetGel.MateriauxSol, ComboBoxSolLab.Text)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                                    Catch ex As Exception

                                    End Try
                                End If

                            End If
                            If SousNiveauCoucheTemporaire(CRHL5) = 2 Then
                                ' Level 1, sub-level 2 keys on ComboBoxNiveau1SolTerrainDonneeTab
                                ' instead of the lab combo.
                                ComboBoxSolDonnee = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & cmptCoucheVisible), ComboBox)
                                If ComboBoxSolDonnee.SelectedIndex = -1 Then
                                    Try
                                        ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                        DataSetGel = Donnee_logicielDataSetGEL
                                        MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo

                                    Catch ex As Exception

                                    End Try
                                Else
                                    Try
                                        ComboBoxSolLab = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & cmptCoucheVisible), ComboBox)

                                        DataSetGel = Donnee_logicielDataSetGEL
                                        ' The query uses the text of ComboBoxSolDonnee, the
                                        ' terrain combo fetched before the If. The lab combo
                                        ' assigned just above plays no part in the key.
                                        MateriauxSolTableAdapter.FillByNomCompletGel(DataSetGel.MateriauxSol, ComboBoxSolDonnee.Text)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                                    Catch ex As Exception

                                    End Try
                                End If
                            End If
                        ElseIf NiveauCoucheTemporaire(CRHL5) = 2 Then
                            If SousNiveauCoucheTemporaire(CRHL5) = 1 Then

                                ' Level 2, sub-level 1 keys on ComboBoxNiveau2SolGeorgeTab and
                                ' falls back to the class default when nothing is selected there.
                                ComboBoxSolDonnee = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau2SolGeorgeTab" & cmptCoucheVisible), ComboBox)
                                If ComboBoxSolDonnee.SelectedIndex = -1 Then
                                    Try
                                        ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                        DataSetGel = Donnee_logicielDataSetGEL
                                        MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo

                                    Catch ex As Exception

                                    End Try
                                Else
                                    Try
                                        ComboBoxSolLab = CType(CType(TabStructure.Controls("GroupBoxProprieteMecaniqueSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & cmptCoucheVisible), ComboBox)

                                        DataSetGel = Donnee_logicielDataSetGEL
                                        ' The complete name comes from the
                                        ' ComboBoxNiveau2SolGeorgeTab entry held in
                                        ' ComboBoxSolDonnee.
                                        MateriauxSolTableAdapter.FillByNomCompletGel(DataSetGel.MateriauxSol, ComboBoxSolDonnee.Text)
                                        mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                        mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                        wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                        SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                        KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                        ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                        EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                        KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                        KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                        WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                        SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                                    Catch ex As Exception

                                    End Try
                                End If
                            End If
                            ' Level 2 sub-levels 2 and 3 run the same class default query, and a
                            ' sub-level outside 1 to 3 leaves every sentinel in place.
                            If SousNiveauCoucheTemporaire(CRHL5) = 2 Then
                                Try
                                    ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                    DataSetGel = Donnee_logicielDataSetGEL
                                    MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                    mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                    mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                    wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                    SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                    KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                    ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                    EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                    KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                    KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                    WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                    SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                                Catch ex As Exception

                                End Try
                            End If
                            If SousNiveauCoucheTemporaire(CRHL5) = 3 Then
                                Try
                                    ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                    DataSetGel = Donnee_logicielDataSetGEL
                                    MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                    mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                    mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                    wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                    SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                    KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                    ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                    EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                    KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                    KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                    WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                    SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                        ' Level 3 uses the class default query. A level outside 1 to 3 leaves
                        ' every sentinel in place, so each control below gets its fixed fallback.
                        If NiveauCoucheTemporaire(CRHL5) = 3 Then
                            Try
                                ComboBoxSol = CType(CType(TabStructure.Controls("GroupBoxPropriétéSolTab" & cmptCoucheVisible), GroupBox).Controls("ComboBoxSolTab" & cmptCoucheVisible), ComboBox)
                                DataSetGel = Donnee_logicielDataSetGEL
                                MateriauxSolTableAdapter.FillByClasseEtDefautGel(DataSetGel.MateriauxSol, ComboBoxSol.Text, 1)
                                mvSecheFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSeche
                                mvSolideFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelMvSolide
                                wFromClass = DataSetGel.MateriauxSol.ElementAt(0).Gelw
                                SSSolFromClass = DataSetGel.MateriauxSol.ElementAt(0).SSSol
                                KsFromClass = DataSetGel.MateriauxSol.ElementAt(0).Ks
                                ChiFromClass = DataSetGel.MateriauxSol.ElementAt(0).Chi
                                EtaFromClass = DataSetGel.MateriauxSol.ElementAt(0).Eta
                                KappaKUFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKu
                                KappaKFFromClass = DataSetGel.MateriauxSol.ElementAt(0).KappaKf
                                WillieFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelaSP
                                SPoFromClass = DataSetGel.MateriauxSol.ElementAt(0).GelSPo
                            Catch ex As Exception

                            End Try
                        End If

                        ' Soil ranges differ from granular ones: NumericUpDownVolumique runs from
                        ' 1000 to 2200 with an 1800 fallback. NumericUpDownVolumiqueS runs from
                        ' 2500 to 3000 with a 2650 fallback.
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreGeotechnique"), GroupBox)
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumique" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 1000
                        NumericUpDownNoArrowVoid.Maximum = 2200
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 10
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True

                        If mvSecheFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 1800
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = mvSecheFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumiqueS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 2500
                        NumericUpDownNoArrowVoid.Maximum = 3000
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 10
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If mvSolideFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 2650
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = mvSolideFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        ' Soil allows NumericUpDownTeneurEau up to 60, against 20 for granular
                        ' layers. The -1 sentinel still gives 4 when nothing was read.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownTeneurEau" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 60


                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.5
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If wFromClass = -1 Then
                            NumericUpDownNoArrowVoid.Value = 4
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = wFromClass
                            Catch ex As Exception

                            End Try

                        End If


                        ' NumericUpDownSS allows 0.1 to 200 in whole-unit steps, shown with one
                        ' decimal, and falls back to 40.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0.1
                        NumericUpDownNoArrowVoid.Maximum = 200
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If SSSolFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 40
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = SSSolFromClass
                            Catch ex As Exception

                            End Try
                        End If

                        ' The soil NumericUpDownKs fallback is 2.9 within 1 to 5.
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreThermique"), GroupBox)
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKs" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 1
                        NumericUpDownNoArrowVoid.Maximum = 5
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If KsFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 2.9
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = KsFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownChi" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 2
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        ' The NumericUpDownChi and NumericUpDownNu fallbacks, 1.7 and 1.8, are the
                        ' same as in the granular branch.
                        If ChiFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 1.7

                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = ChiFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownNu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 3
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If EtaFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 1.8
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = EtaFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        ' The soil fallbacks for NumericUpDownKappaU and NumericUpDownKappaF are
                        ' 1.9 and 0.9.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaU" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 7
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If KappaKUFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 1.9
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = KappaKUFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaF" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 3
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If KappaKFFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 0.9
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = KappaKFFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        ' The soil NumericUpDownA minimum is 4, lower than the granular minimum of
                        ' 8. The fallback is still 15.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownA" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 4
                        NumericUpDownNoArrowVoid.Maximum = 21
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If WillieFromClass = -1 Then
                            NumericUpDownNoArrowVoid.Value = 15
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = WillieFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        ' NumericUpDownSPo allows up to 30 for soil. A missing GelSPo shows 2,
                        ' while a stored 0 shows 0.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSPo" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 30
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If SPoFromClass = -1 Then
                            NumericUpDownNoArrowVoid.Value = 2
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = SPoFromClass
                            Catch ex As Exception

                            End Try
                        End If

                    End If

                ElseIf ComboBoxEnrobe.SelectedIndex = 3 Then

                    ' Index 3: these lookups fetch the same controls as the start of the layer, so
                    ' the variables still point to the current visible slot.
                    MatPanel = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
                    ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)
                    ComboBoxEnrobe = CType(MatPanel.Controls("ComboBoxCouche" & cmptCoucheVisible), ComboBox)
                    TabStructure = CType(TabCouche.Controls("Tab" & cmptCoucheVisible), TabPage)

                    ' Only the insulating option is handled. If RadioButtonCoucheIsolanteTab is
                    ' not checked, the layer gets no StructureGel codes and no parameter setup:
                    ' MateriauCouche stays Nothing, and only the shared tail runs.
                    If CType(CType(TabStructure.Controls("GroupBoxTypeCoucheAutreTab" & cmptCoucheVisible), GroupBox).Controls("RadioButtonCoucheIsolanteTab" & cmptCoucheVisible), RadioButton).Checked = True Then
                        'couche isolante

                        Dim Couche_AutreGroupBox As GroupBox = CType(TabStructure.Controls("GroupBoxProprieteCoucheAutreTab" & cmptCoucheVisible), GroupBox)
                        ' StructureGel always receives the French label, whatever the language
                        ' option. Only the text box follows ChangeToFrancais.
                        StructureGel.MateriauCouche(cmptCoucheMateriau) = "Couche Isolante"
                        StructureTextBox = CType(ParametreGroupBox.Controls("TextBoxCouche" & cmptCoucheMateriau), TextBox)
                        If FHome.ChangeToFrancais.Checked = True Then
                            StructureTextBox.Text = "Couche Isolante"
                        Else
                            StructureTextBox.Text = "Insulating Layer"
                        End If

                        StructureTextBox.Visible = True
                        ' This branch sets OptKf and OptKu to 0 and ModeleAUtiliser to 3. It
                        ' leaves TypeSol at the cleared 0.
                        StructureGel.OptKf(cmptCoucheMateriau) = 0
                        StructureGel.OptKu(cmptCoucheMateriau) = 0
                        StructureGel.ModeleAUtiliser(cmptCoucheMateriau) = 3
                        Dim mvSecheFromClass As Double = 0
                        Dim mvSolideFromClass As Double = 0
                        Dim wFromClass As Double = -1
                        Dim SSSolFromClass As Double = 0
                        Dim KsFromClass As Double = 0
                        Dim ChiFromClass As Double = 0
                        Dim EtaFromClass As Double = 0
                        Dim KappaKUFromClass As Double = 0
                        Dim KappaKFFromClass As Double = 0
                        Dim WillieFromClass As Double = -1
                        Dim SPoFromClass As Double = -1
                        ' Only the insulating layer reads GelKu and GelKf from its row. They feed
                        ' the NumericUpDownKu and NumericUpDownKf controls, which no other branch
                        ' sets.
                        Dim kuFromClas As Double = 0
                        Dim kfFromClas As Double = 0
                        ' The row is found by name in AutreMateriau through
                        ' ComboBoxAutreMateriauTab. Only seven columns are read. The Chi, Eta and
                        ' Kappa locals keep their sentinels, because the matching controls below
                        ' are fixed at 0.
                        Try

                            ComboBoxAutre = CType(Couche_AutreGroupBox.Controls("ComboBoxAutreMateriauTab" & cmptCoucheVisible), ComboBox)
                            DataSetGel = Donnee_logicielDataSetGEL
                            AutreMateriauTableAdapter.FillByNomGel(DataSetGel.AutreMateriau, ComboBoxAutre.Text)
                            mvSecheFromClass = DataSetGel.AutreMateriau.ElementAt(0).GelMvSeche
                            mvSolideFromClass = DataSetGel.AutreMateriau.ElementAt(0).GelMvSolide
                            wFromClass = DataSetGel.AutreMateriau.ElementAt(0).Gelw

                            KsFromClass = DataSetGel.AutreMateriau.ElementAt(0).Ks

                            SPoFromClass = DataSetGel.AutreMateriau.ElementAt(0).GelSPo
                            kuFromClas = DataSetGel.AutreMateriau.ElementAt(0).GelKu
                            kfFromClas = DataSetGel.AutreMateriau.ElementAt(0).GelKf
                        Catch ex As Exception

                        End Try
                        ' Insulating ranges are far lower than the others: NumericUpDownVolumique
                        ' runs 20 to 400 with a 50 fallback, and NumericUpDownVolumiqueS runs 200
                        ' to 600 with a 300 fallback.
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreGeotechnique"), GroupBox)
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumique" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 20
                        NumericUpDownNoArrowVoid.Maximum = 400
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 10
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If mvSecheFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 50
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = mvSecheFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownVolumiqueS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 200
                        NumericUpDownNoArrowVoid.Maximum = 600
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 10
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If mvSolideFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 300
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = mvSolideFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownTeneurEau" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 60


                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.5
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        ' A missing Gelw (sentinel -1) gives 14 here, within the 0 to 60 range.
                        If wFromClass = -1 Then
                            NumericUpDownNoArrowVoid.Value = 14
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = wFromClass
                            Catch ex As Exception

                            End Try
                        End If


                        ' NumericUpDownSS is disabled and forced to 0. Here Value is set after
                        ' Enabled, which makes no difference to the value written.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSS" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 200
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreThermique"), GroupBox)
                        ' The NumericUpDownKs fallback of 0.1 equals its minimum, so the looked-up
                        ' value is the only way to get anything higher.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKs" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0.1
                        NumericUpDownNoArrowVoid.Maximum = 5
                        NumericUpDownNoArrowVoid.DecimalPlaces = 1
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = True
                        If KsFromClass = 0 Then
                            NumericUpDownNoArrowVoid.Value = 0.1
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = KsFromClass
                            Catch ex As Exception

                            End Try
                        End If

                        ' NumericUpDownChi, NumericUpDownNu, NumericUpDownKappaU,
                        ' NumericUpDownKappaF and NumericUpDownA are all shown, disabled, at 0.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownChi" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 2
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownNu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 3
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaU" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 7
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKappaF" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 3
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0

                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownA" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 21
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        NumericUpDownNoArrowVoid.Value = 0

                        ' NumericUpDownSPo is disabled yet still shows the looked-up GelSPo when
                        ' one was read, and 0 otherwise.
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSPo" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 25
                        NumericUpDownNoArrowVoid.DecimalPlaces = 0
                        NumericUpDownNoArrowVoid.Increment = 0.1
                        NumericUpDownNoArrowVoid.Visible = True
                        NumericUpDownNoArrowVoid.Enabled = False
                        If SPoFromClass = -1 Then
                            NumericUpDownNoArrowVoid.Value = 0
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = SPoFromClass
                            Catch ex As Exception

                            End Try
                        End If

                        ' These two controls sit in GroupBoxParametreCalculé and are set only in
                        ' this branch. In every other branch they keep whatever value they last
                        ' held.
                        ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreCalculé"), GroupBox)
                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 2000


                        NumericUpDownNoArrowVoid.DecimalPlaces = 2
                        NumericUpDownNoArrowVoid.Increment = 0.01
                        ' A missing or zero GelKu gives 0.03, shown with two decimals. A value
                        ' above 2000 is caught and leaves the control unchanged. The same holds
                        ' for NumericUpDownKf below.
                        If kuFromClas = 0 Then
                            NumericUpDownNoArrowVoid.Value = 0.03
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = kuFromClas
                            Catch ex As Exception

                            End Try
                        End If

                        NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKf" & cmptCoucheMateriau), NumericUpDownNoArrow)
                        NumericUpDownNoArrowVoid.Minimum = 0
                        NumericUpDownNoArrowVoid.Maximum = 2000


                        NumericUpDownNoArrowVoid.DecimalPlaces = 2
                        NumericUpDownNoArrowVoid.Increment = 0.01
                        If kfFromClas = 0 Then
                            NumericUpDownNoArrowVoid.Value = 0.03
                        Else
                            Try
                                NumericUpDownNoArrowVoid.Value = kfFromClas
                            Catch ex As Exception

                            End Try
                        End If

                    End If

                End If


                ' Every branch may have pointed ParametreGroupBox at a parameter group, and the
                ' soil branch relies on GroupBoxStructure only up to its text box. So the tail
                ' resets it before looking up TextBoxEpaisseur.
                ParametreGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)

                NumericUpDownEpaisseur = CType(ParametreGroupBox.Controls("TextBoxEpaisseur" & cmptCoucheMateriau), NumericUpDown)

                ' The thickness is read from FStructure's NumericUpDownEpaisseur at the visible
                ' slot and written to FGel's TextBoxEpaisseur at the material slot, as its Value
                ' (under Mono a Text set leaves Value unchanged, and FGel's VALIDATE reads Value).
                Dim NumericUpDownEpaisseurHome As System.Windows.Forms.NumericUpDown = CType(CType(Me.Controls("GroupBoxMateriau"), System.Windows.Forms.GroupBox).Controls("NumericUpDownEpaisseur" & cmptCoucheVisible), System.Windows.Forms.NumericUpDown)
                NumericUpDownEpaisseur.Value = NumericUpDownEpaisseurHome.Value
                NumericUpDownEpaisseur.Visible = True

                ' The last layer of StructureChaussee gets thickness 0 in both StructureGel and
                ' the FGel control, overriding the value just copied. The test uses CRHL5, so if
                ' that last layer is skipped by NuevaCapa, no slot gets 0.
                If CRHL5 = NbCoucheTrouve Then
                    CalculSetup.StructureGel.EpaisseurCouche(cmptCoucheMateriau) = 0
                    NumericUpDownEpaisseur.Value = 0
                Else
                    CalculSetup.StructureGel.EpaisseurCouche(cmptCoucheMateriau) = Convert.ToDouble(NumericUpDownEpaisseurHome.Value)
                End If
                NumericUpDownEpaisseur.Visible = True
                ' The shared tail runs for every kept layer, whatever its material. It makes the
                ' slot's checkbox, label and computed controls visible again after the first pass
                ' hid them.
                ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreCalculé"), GroupBox)
                CType(ParametreGroupBox.Controls("CheckBoxManuel" & cmptCoucheMateriau), CheckBox).Visible = True


                StructureGroupBox = CType(FGel.Controls("GroupBoxStructure"), GroupBox)
                ' LabelCouche is looked up in GroupBoxStructure through a separate variable, so
                ' the reuse of ParametreGroupBox for the computed group box does not affect it.
                CType(StructureGroupBox.Controls("LabelCouche" & cmptCoucheMateriau), Label).Visible = True
                ParametreGroupBox = CType(FGel.Controls("GroupBoxParametreCalculé"), GroupBox)
                ' NumericUpDownSr and NumericUpDownLf get no value in this method. They only
                ' become visible here, showing whatever they last held.
                NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownSr" & cmptCoucheMateriau), NumericUpDownNoArrow)
                NumericUpDownNoArrowVoid.Visible = True
                NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownLf" & cmptCoucheMateriau), NumericUpDownNoArrow)
                NumericUpDownNoArrowVoid.Visible = True
                NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKu" & cmptCoucheMateriau), NumericUpDownNoArrow)
                NumericUpDownNoArrowVoid.Visible = True
                NumericUpDownNoArrowVoid = CType(ParametreGroupBox.Controls("NumericUpDownKf" & cmptCoucheMateriau), NumericUpDownNoArrow)
                NumericUpDownNoArrowVoid.Visible = True
                CType(ParametreGroupBox.Controls("CheckBoxManuel" & cmptCoucheMateriau), CheckBox).Visible = True
            End If

        Next
    End Sub
End Class
