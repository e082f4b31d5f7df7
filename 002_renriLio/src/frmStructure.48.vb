' Validates the layer structure entered on the form and turns it into the shared pavement model.
' ValidarEstructura flags Poisson corrections, counts layers, hides the error labels, runs the
' layer checks and calculo_Hbb, asks the user to confirm a missing soil or asphalt layer, and then
' calls actualizar_estructura. actualizar_estructura copies the temporary layer arrays into
' StrChaussee, strips drainage layers through verificarCapaDrenante and removerCapa, and records
' the insulation layout in StructureIsolant. Layer arrays are indexed from 1, and a combo index
' gives the kind of layer: 0 counts as asphalt, 2 as soil, and 3 as a drainage or insulating layer
' picked by radio button. subdivide cuts one layer thickness into sublayers, and
' RecalculerTemperatureRevetement derives seasonal surface-layer temperatures from air
' temperatures.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when no error label is still visible after the checks and the user has
    ''' accepted any missing soil or asphalt layer. On success the structure is marked Valide = 1
    ''' and the form state is copied into StrChaussee.
    ''' </summary>
    Public Function ValidarEstructura() As Boolean
        Dim presenceSol As Boolean = False
        Dim presenceAsphalt As Boolean = False

        Dim VerificationComplete As Boolean = False
        ' PoissonCorregido is rebuilt on every call with slots 0..10 cleared. Slot i becomes 1
        ' only when layer i is of kind 0 and the Poisson box on tab i is checked.
        ReDim PoissonCorregido(10)
        If ComboBoxCouche1.SelectedIndex = 0 Then
            If CheckBoxPoissonTab1.Checked Then PoissonCorregido(1) = 1
        End If
        If ComboBoxCouche2.SelectedIndex = 0 Then
            If CheckBoxPoissonTab2.Checked Then PoissonCorregido(2) = 1
        End If
        If ComboBoxCouche3.SelectedIndex = 0 Then
            If CheckBoxPoissonTab3.Checked Then PoissonCorregido(3) = 1
        End If
        If ComboBoxCouche4.SelectedIndex = 0 Then
            If CheckBoxPoissonTab4.Checked Then PoissonCorregido(4) = 1
        End If
        If ComboBoxCouche5.SelectedIndex = 0 Then
            If CheckBoxPoissonTab5.Checked Then PoissonCorregido(5) = 1
        End If
        If ComboBoxCouche6.SelectedIndex = 0 Then
            If CheckBoxPoissonTab6.Checked Then PoissonCorregido(6) = 1
        End If
        If ComboBoxCouche7.SelectedIndex = 0 Then
            If CheckBoxPoissonTab7.Checked Then PoissonCorregido(7) = 1
        End If
        If ComboBoxCouche8.SelectedIndex = 0 Then
            If CheckBoxPoissonTab8.Checked Then PoissonCorregido(8) = 1
        End If
        If ComboBoxCouche9.SelectedIndex = 0 Then
            If CheckBoxPoissonTab9.Checked Then PoissonCorregido(9) = 1
        End If
        If ComboBoxCouche10.SelectedIndex = 0 Then
            If CheckBoxPoissonTab10.Checked Then PoissonCorregido(10) = 1
        End If

        'Nombre de couche
        Dim groupeBox = DirectCast(Me.Controls("GroupBoxMateriau"), GroupBox)

        ' Ncapas counts every combo that has a selection, so empty positions between used ones are
        ' skipped rather than ending the count. calculo_Hbb recounts it the same way.
        Ncapas = 0
        For i As Integer = 1 To 10
            Dim control As ComboBox = groupeBox.Controls("ComboBoxCouche" + CStr(i))
            If control.SelectedIndex <> -1 Then
                Ncapas = Ncapas + 1
            End If
        Next

        'Make all the label inivisible
        NumeroLabelErreur = 1
        ' LabelErreur and LabelErreur1..8 are hidden before the checks, so only errors found in
        ' this call stay visible. The visibility of LabelErreur is what decides success further
        ' down.
        For i As Integer = 1 To 8 Step 1
            Dim label As Label = DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" + CStr(i))
            LabelErreur.Visible = False
            label.Visible = False
        Next
        ' The checks run before any dialog. An invalid structure can still trigger the soil
        ' prompt, but it never reaches actualizar_estructura.
        Call VerifierEpaisseurCouche()
        Call VerifierCouche()
        Call calculo_Hbb()
        If ComboBoxCouche1.SelectedIndex = 2 Or ComboBoxCouche2.SelectedIndex = 2 Or ComboBoxCouche3.SelectedIndex = 2 Or ComboBoxCouche4.SelectedIndex = 2 Or ComboBoxCouche5.SelectedIndex = 2 Or ComboBoxCouche6.SelectedIndex = 2 Or ComboBoxCouche7.SelectedIndex = 2 Or ComboBoxCouche8.SelectedIndex = 2 Or ComboBoxCouche9.SelectedIndex = 2 Or ComboBoxCouche10.SelectedIndex = 2 Then
            presenceSol = True
        End If
        ' This is stored before the confirmation dialog, so verificationPresenceSol reflects
        ' whether a soil layer really exists, not the user's answer.
        StrChaussee.verificationPresenceSol = presenceSol

        If presenceSol = False Then
            Dim msg As String = ""
            Dim Title As String = ""
            If French Then
                msg = "Aucune couche de sol n'est présente dans la structure. Confirmez-vous cette structure de chaussée?"
                Title = "Confirmer la structure de chaussée"
            ElseIf English Then
                msg = "No soil layers are present in the structure. Do you confirm this pavement structure?"
                Title = "Confirm the pavement structure"
            End If

            ' Answering Yes only lets validation continue. Answering No leaves presenceSol False,
            ' so the block below is skipped and the function returns False.
            Dim result = MessageBox.Show(msg, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                presenceSol = True
            End If
        End If

        If LabelErreur.Visible = False And presenceSol = True Then
            ' Any layer of kind 0 makes the structure paved. Otherwise the user must confirm an
            ' unpaved analysis, and refusing restores the default cursor and aborts.
            If ComboBoxCouche1.SelectedIndex = 0 Or ComboBoxCouche2.SelectedIndex = 0 Or ComboBoxCouche3.SelectedIndex = 0 Or ComboBoxCouche4.SelectedIndex = 0 Or ComboBoxCouche5.SelectedIndex = 0 Or ComboBoxCouche6.SelectedIndex = 0 Or ComboBoxCouche7.SelectedIndex = 0 Or ComboBoxCouche8.SelectedIndex = 0 Or ComboBoxCouche9.SelectedIndex = 0 Or ComboBoxCouche10.SelectedIndex = 0 Then
                presenceAsphalt = True
                Unpaved = False
            Else
                If presenceAsphalt = False Then
                    Dim msg As MsgBoxResult
                    If French Then
                        msg = MsgBox("Aucune couche d'asphalte n'a été déclarée. L'analyse se poursuivra en tant que structure non revêtue." & vbCrLf & "Confirmez-vous cette structure de chaussée?", MsgBoxStyle.YesNo, "Confirmer la structure de la chaussée")
                    ElseIf English Then
                        msg = MsgBox("No asphalt layer has been declared. The analysis will continue as an unpaved structure." & vbCrLf & "Do you confirm this pavement structure?", MsgBoxStyle.YesNo, "Confirm the pavement structure")
                    End If
                    If msg = MsgBoxResult.Yes Then
                        Unpaved = True
                    Else
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                Else
                    Unpaved = False
                End If
            End If
            ' This runs only after the checks pass and both confirmations are settled. Unpaved is
            ' already set at this point, so code working on the copied structure sees the chosen
            ' mode.
            Call actualizar_estructura()
            StrChaussee.Valide = 1
            VerificationComplete = True
        End If
        Return VerificationComplete
    End Function
    ''' <summary>
    ''' Scans all ten form positions. It stores every thickness control in espesoresOriginal whether
    ''' or not the layer is used, and sums kind-0 thicknesses into IRI_Hbb. It keeps the soil text
    ''' and the drainage or insulating position of the last matching layer. Example: kinds 0, 0, 2
    ''' with thicknesses 5 and 8 on the first two give IRI_Hbb = 13.
    ''' </summary>
    Private Sub calculo_Hbb()
        Dim Hbb As Double = 0
        Dim groupeBox = DirectCast(Me.Controls("GroupBoxMateriau"), GroupBox)
        Dim nuDep As NumericUpDown
        ' -1 means no such layer; actualizar_estructura tests DrainingLayer against this value.
        InsulationLayer = -1
        DrainingLayer = -1
        Ncapas = 0
        For i As Integer = 1 To 10
            Dim controlCouche As ComboBox = groupeBox.Controls("ComboBoxCouche" + CStr(i))
            nuDep = groupeBox.Controls("NumericUpDownEpaisseur" + CStr(i))
            espesoresOriginal(i) = Val(nuDep.Value)
            If controlCouche.SelectedIndex <> -1 Then
                Ncapas = Ncapas + 1
            End If
            If controlCouche.SelectedIndex = 0 Then
                Hbb += nuDep.Value
            End If
            If controlCouche.SelectedIndex = 2 Then
                IRI_Suelo = DirectCast(DirectCast(DirectCast(TabCouche.Controls("Tab" + CStr(i)), TabPage).Controls("GroupBoxPropriétéSolTab" + CStr(i)), GroupBox).Controls("ComboBoxSolTab" + CStr(i)), ComboBox).Text
            End If
            If controlCouche.SelectedIndex = 3 Then
                Dim groupebox2 = DirectCast(DirectCast(TabCouche.Controls("Tab" + CStr(i)), TabPage).Controls("GroupBoxTypeCoucheAutreTab" + CStr(i)), GroupBox)
                If DirectCast(groupebox2.Controls("RadioButtonCoucheDrainanteTab" + CStr(i)), RadioButton).Checked = True Then
                    DrainingLayer = i
                End If
                If DirectCast(groupebox2.Controls("RadioButtonCoucheIsolanteTab" + CStr(i)), RadioButton).Checked = True Then
                    InsulationLayer = i
                End If
            End If
        Next
        IRI_Hbb = Hbb
    End Sub
    ''' <summary>
    ''' Deletes every layer whose material is the drainage layer in either language. After a
    ''' removal, i is stepped back so the layer shifted into position i is tested too. The For bound
    ''' is fixed at the starting NCouche, so later passes can index past the shortened arrays; any
    ''' exception there is caught and the loop moves on.
    ''' </summary>
    Private Sub verificarCapaDrenante()
        For i As Integer = 1 To StrChaussee.NCouche
            Try
                If StrChaussee.MateriauCouche(i) = "Couche drainante" Or StrChaussee.MateriauCouche(i) = "Draining layer" Then
                    Call removerCapa(i)
                    i -= 1
                End If
            Catch ex As Exception

            End Try
        Next i
    End Sub
    ''' <summary>
    ''' Removes layer i by shifting every later layer up one slot across the per-layer arrays, then
    ''' shrinks them to the new count. Example: with NCouche = 4 and i = 2, layers 3 and 4 move to
    ''' slots 2 and 3, the arrays end at bound 3, and NCouche becomes 3. FAS is shifted but keeps
    ''' its size.
    ''' </summary>
    Sub removerCapa(ByVal i As Integer)
        For j As Integer = i To StrChaussee.NCouche - 1
            StrChaussee.MateriauCouche(j) = StrChaussee.MateriauCouche(j + 1)
            StrChaussee.EpaisseurCouche(j) = StrChaussee.EpaisseurCouche(j + 1)
            StrChaussee.InterfaceCouche(j) = StrChaussee.InterfaceCouche(j + 1)
            StrChaussee.NiveauCouche(j) = StrChaussee.NiveauCouche(j + 1)
            StrChaussee.SousNiveauCouche(j) = StrChaussee.SousNiveauCouche(j + 1)
            StrChaussee.typeMaterial(j) = StrChaussee.typeMaterial(j + 1)
            NuevaCapa(j) = NuevaCapa(j + 1)
            For m As Integer = 0 To UBound(StrChaussee.FAS, 2)
                StrChaussee.FAS(j, m) = StrChaussee.FAS(j + 1, m)
            Next
            For m As Integer = 1 To 5
                StrChaussee.PoissonCouche(j, m) = StrChaussee.PoissonCouche(j + 1, m)
            Next
            For n = 0 To 12
                StrChaussee.Parametre(j, n) = StrChaussee.Parametre(j + 1, n)
            Next
        Next j
        Dim w = StrChaussee.NCouche
        ReDim Preserve StrChaussee.MateriauCouche(w - 1)
        ReDim Preserve StrChaussee.EpaisseurCouche(w - 1)
        ReDim Preserve StrChaussee.InterfaceCouche(w - 1)
        ReDim Preserve StrChaussee.EpaisseurCouche(w - 1)
        ReDim Preserve StrChaussee.NiveauCouche(w - 1)
        ReDim Preserve StrChaussee.SousNiveauCouche(w - 1)
        ReDim Preserve NuevaCapa(w - 1)
        ReDim Preserve StrChaussee.typeMaterial(w - 1)
        ' VB can ReDim Preserve only the last dimension, so the two-dimensional PoissonCouche and
        ' Parametre are copied through a temporary. Rows 1..w-1 are kept; row 0 is not copied.
        Dim t(,) As Double
        t = StrChaussee.PoissonCouche
        ReDim StrChaussee.PoissonCouche(w - 1, 5)
        For k = 1 To w - 1
            For kk = 1 To 5
                StrChaussee.PoissonCouche(k, kk) = t(k, kk)
            Next kk
        Next k

        Dim t2(,) As Double
        t2 = StrChaussee.Parametre
        ReDim StrChaussee.Parametre(w - 1, 12)
        For k = 1 To w - 1
            For kl = 0 To 12
                StrChaussee.Parametre(k, kl) = t2(k, kl)
            Next kl
        Next k

        ' The count is decremented last because the shrink bounds above use the old value.
        StrChaussee.NCouche = StrChaussee.NCouche - 1
    End Sub
    ''' <summary>
    ''' Copies the temporary per-layer arrays into StrChaussee. Arrays are reference types, so
    ''' StrChaussee shares them with the temporaries until removerCapa reallocates them. NuevaCapa
    ''' at the drainage position is zeroed before removal, so that layer cannot add to NbcoucheGel.
    ''' </summary>
    Sub actualizar_estructura()
        ' Mise à jours de la structure
        Call EnregistrerNiveauCouche()
        If DrainingLayer <> -1 Then
            NuevaCapa(DrainingLayer) = 0
        End If

        StrChaussee.NCouche = NBCouche
        StrChaussee.EpaisseurCouche = EpaisseurCoucheTemporaire
        StrChaussee.PoissonCouche = PoissonCoucheTemporaire
        StrChaussee.InterfaceCouche = InterfaceCoucheTemporaire
        StrChaussee.MateriauCouche = MateriauCoucheTemporaire
        StrChaussee.NiveauCouche = NiveauCoucheTemporaire
        StrChaussee.SousNiveauCouche = SousNiveauCoucheTemporaire
        StrChaussee.Parametre = ParametreTemporaire
        StrChaussee.typeMaterial = TypecoucheTemporaire
        StrChaussee.FAS = FASTemporaire
        verificarCapaDrenante()
        ' NBCouche is resynced after drainage layers are removed. ModuleE is then reallocated
        ' empty for that count, and NbcoucheGel sums the NuevaCapa flags of the remaining layers.
        NBCouche = StrChaussee.NCouche

        ReDim StrChaussee.ModuleE(NBCouche, 5, 0)
        EnregistrerStructurePourIsolant()
        NbcoucheGel = 0
        For i = 1 To NBCouche
            NbcoucheGel += NuevaCapa(i)
        Next
    End Sub
    ''' <summary>
    ''' Runs only when temperatures are valid and of type 1. Thickness is summed over the
    ''' consecutive top layers named Enrobé bitumineux, matching the French name only, and stops at
    ''' the first other material by forcing the loop index to its end.
    ''' </summary>
    Private Sub RecalculerTemperatureRevetement()
        'Mise à jour des paramétres Temperature
        Dim TemperatureChaussee As Double = 0
        If StrTemperature.Valide = 1 Then
            If StrTemperature.TypeTemperature = 1 Then
                For i As Double = 1 To StrChaussee.NCouche
                    If StrChaussee.MateriauCouche(i) = "Enrobé bitumineux" Then
                        TemperatureChaussee += StrChaussee.EpaisseurCouche(i)
                    Else
                        i = StrChaussee.NCouche
                    End If
                Next
                Dim Temperature() As Double
                Dim TopLayer() As Double
                ReDim Temperature(StrTemperature.NSaison)
                ReDim TopLayer(StrTemperature.NSaison)

                ' Example: 12 of asphalt gives hrev = 4. Air at 10 °C is 50 °F, so 50 × 1.125 −
                ' 34/8 + 6 = 58 °F, which converts back to 14.44 °C.
                Dim hrev As Double = TemperatureChaussee / 3

                'Calculation according to French guide Traitement des Chaussees Souple au Sel de Deverglacage ( CERTU 2004 )
                For saison As Double = 1 To StrTemperature.NSaison
                    TopLayer(saison) = StrTemperature.TemperatureAir(saison)
                    TopLayer(saison) = TopLayer(saison) * 9 / 5 + 32
                    Temperature(saison) = (TopLayer(saison) * (1 + 1 / (hrev + 4))) - (34 / (hrev + 4)) + 6
                    Temperature(saison) = (Temperature(saison) - 32) * 5 / 9  'Convertir en Celsius
                    Temperature(saison) = Math.Round(Temperature(saison), 2)
                Next saison
                ' The new array replaces StrTemperature.Temperature, with one entry per season
                ' starting at index 1.
                StrTemperature.Temperature = Temperature
            End If
        End If
    End Sub
    ''' <summary>
    ''' Apart from resetting NbCoucheGranulaire and valide and sizing the arrays to zero, this does
    ''' nothing unless PresenceIsolantMethode2 is set. The first pass counts granular layers above
    ''' the first insulating layer to size the arrays. The second pass fills them and stops at that
    ''' same layer.
    ''' </summary>
    Private Sub EnregistrerStructurePourIsolant()
        Dim nbCoucheGranulaire As Integer = 0

        Dim nbCoucheTotal As Integer = StrChaussee.NCouche
        Dim epaisseurTotal As Double
        StructureIsolant.NbCoucheGranulaire = 0
        StructureIsolant.valide = False
        Dim nomCouche As String

        For i As Integer = 1 To nbCoucheTotal
            nomCouche = StrChaussee.MateriauCouche(i)

            If StructureIsolant.PresenceIsolantMethode2 = True Then
                If nomCouche = "Matériaux granulaire" Or nomCouche = "Granular material" Then
                    nbCoucheGranulaire += 1
                    StructureIsolant.NbCoucheGranulaire = nbCoucheGranulaire
                End If
                If nomCouche = "Couche isolante" Or nomCouche = "Insulating Layer" Then
                    i = nbCoucheTotal
                End If

            End If

        Next

        ReDim StructureIsolant.EpaisseurGranulaire(nbCoucheGranulaire)
        ReDim StructureIsolant.NumeroCoucheGranulaire(nbCoucheGranulaire)
        ' ConductiviteThermique and TeneurEnEau are only sized here, with one slot per granular
        ' layer from index 1.
        ReDim StructureIsolant.ConductiviteThermique(nbCoucheGranulaire)
        ReDim StructureIsolant.TeneurEnEau(nbCoucheGranulaire)

        nbCoucheGranulaire = 0

        For i As Integer = 1 To nbCoucheTotal
            nomCouche = StrChaussee.MateriauCouche(i)
            If StructureIsolant.PresenceIsolantMethode2 = True Then

                If nomCouche = "Enrobé bitumineux" Or nomCouche = "Asphalt mixture" Then
                    epaisseurTotal = 0
                    ' epaisseurEnrobe is the total of every layer from the top down to this
                    ' asphalt layer, not only the asphalt ones, and a later asphalt layer
                    ' overwrites it. Example: asphalt 10, granular 20, granular 30, insulating 5
                    ' gives epaisseurEnrobe 10, EpaisseurGranulaire(1..2) = 20 and 30, and
                    ' EpaisseurIsolant 5.
                    For j = i To 1 Step -1
                        epaisseurTotal += StrChaussee.EpaisseurCouche(j)
                    Next
                    StructureIsolant.epaisseurEnrobe = epaisseurTotal

                ElseIf nomCouche = "Matériaux granulaire" Or nomCouche = "Granular material" Then
                    nbCoucheGranulaire += 1
                    StructureIsolant.EpaisseurGranulaire(nbCoucheGranulaire) = StrChaussee.EpaisseurCouche(i)
                    StructureIsolant.NumeroCoucheGranulaire(nbCoucheGranulaire) = nbCoucheGranulaire

                ElseIf nomCouche = "Couche isolante" Or nomCouche = "Insulating Layer" Then
                    StructureIsolant.EpaisseurIsolant = StrChaussee.EpaisseurCouche(i)
                    i = nbCoucheTotal

                End If

            End If

        Next

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Splits a layer of thickness h into sublayer thicknesses that add up to h, with the step
    ''' growing with depth. Any other material, or h ≤ 0, yields an empty array.
    ''' </summary>
    Public Function subdivide(ByVal h As Double, ByVal typemateriau As String) As Double()
        Dim epaisseurtot As Double = 0
        Dim Hcouche As Double = 0
        Dim hsubcouche(-1) As Double
        Dim nsousdivision As Integer = -1

        If typemateriau = "Enrobé bitumineux" Or typemateriau = "Asphalt mixture" Then
            Dim hmax As Double = 20
            Dim h1 As Double = 0.75 * hmax
            Dim h2 As Double = 1.75 * hmax
            Dim h3 As Double = 3 * hmax
            Dim h4 As Double = 5.5 * hmax
            Dim h5 As Double = 12 * hmax
            ' With hmax 20, the step is 15 until depth 15, then 20 until 35, 25 until 60, 50 until
            ' 110, 80 until 240, and the remainder beyond that. Example h = 50: steps of 15 and
            ' 20, then 25 clipped to 15.
            While (epaisseurtot < h)
                If epaisseurtot < h1 Then
                    Hcouche = h1
                ElseIf epaisseurtot < h2 Then
                    Hcouche = 1 * hmax
                ElseIf epaisseurtot < h3 Then
                    Hcouche = 1.25 * hmax
                ElseIf epaisseurtot < h4 Then
                    Hcouche = 2.5 * hmax
                ElseIf epaisseurtot < h5 Then
                    Hcouche = 4 * hmax
                Else
                    Hcouche = h - epaisseurtot
                End If

                If epaisseurtot + Hcouche <= h Then
                    epaisseurtot = epaisseurtot + Hcouche
                Else
                    Hcouche = h - epaisseurtot
                    epaisseurtot += Hcouche
                End If

                ' A step smaller than the previous sublayer is merged into it, so sublayers never
                ' get thinner with depth. For h = 50 the clipped 15 joins the 20, giving {15, 35}.
                nsousdivision = nsousdivision + 1
                If nsousdivision > 0 Then
                    If Hcouche >= hsubcouche(nsousdivision - 1) Then
                        ReDim Preserve hsubcouche(nsousdivision)
                        hsubcouche(nsousdivision) = Hcouche
                    Else
                        hsubcouche(nsousdivision - 1) += Hcouche
                        nsousdivision = nsousdivision - 1
                    End If
                Else
                    ReDim Preserve hsubcouche(nsousdivision)
                    hsubcouche(nsousdivision) = Hcouche
                End If
            End While
        ElseIf typemateriau = "Matériaux granulaire" Or typemateriau = "Sol" _
            Or typemateriau = "Granular material" Or typemateriau = "Soil" Then
            Dim hmax As Double = 30
            Dim h1 As Double = 2 * hmax
            Dim h2 As Double = 5 * hmax
            Dim h3 As Double = 9 * hmax
            Dim h4 As Double = 12 * hmax
            ' With hmax 30, the step is 60 until depth 60, 90 until 150, 120 until 270, and h/3
            ' rounded to tens until 360. From 360 on no branch matches, so the previous step is
            ' reused. Example h = 100: 60, then 90 clipped to 40, which merges into {100}.
            While (epaisseurtot < h)
                If epaisseurtot < h1 Then
                    Hcouche = h1
                ElseIf epaisseurtot < h2 Then
                    Hcouche = 3 * hmax
                ElseIf epaisseurtot < h3 Then
                    Hcouche = 4 * hmax
                ElseIf epaisseurtot < h4 Then
                    Hcouche = Math.Round(h / 3 / 10, 0) * 10
                End If

                If epaisseurtot + Hcouche <= h Then
                    epaisseurtot = epaisseurtot + Hcouche
                Else
                    Hcouche = h - epaisseurtot
                    epaisseurtot += Hcouche
                End If

                nsousdivision = nsousdivision + 1
                If nsousdivision > 0 Then
                    If Hcouche >= hsubcouche(nsousdivision - 1) Then
                        ReDim Preserve hsubcouche(nsousdivision)
                        hsubcouche(nsousdivision) = Hcouche
                    Else
                        hsubcouche(nsousdivision - 1) += Hcouche
                        nsousdivision = nsousdivision - 1
                    End If
                Else
                    ReDim Preserve hsubcouche(nsousdivision)
                    hsubcouche(nsousdivision) = Hcouche
                End If
            End While
        End If
        Return hsubcouche
    End Function

End Class
