Option Compare Text

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the layers, and when they are correct stores the structure (actualizar_estructura) and
    ''' marks it valid. Returns False while an error label is shown or when the user refuses a
    ''' structure without soil or without asphalt.
    ''' </summary>
    Public Function ValidarEstructura() As Boolean
        ' presenceSol and presenceAsphalt start False and are set True only by the tests below.
        ' VerificationComplete stays False unless the final success block runs, so every early
        ' exit or skipped block returns False.
        Dim presenceSol As Boolean = False
        Dim presenceAsphalt As Boolean = False
        Dim VerificationComplete As Boolean = False

        ' ReDim without Preserve gives a new zero-filled array with indices 0 to 10, so flags from
        ' an earlier validation are cleared. Only indices 1 to 10 are set below, one for each form
        ' row.
        ReDim PoissonCorregido(10)
        ' Combo index 0 is the asphalt entry: abrir_estructura_Zalreno maps "Enrobé bitumineux" to
        ' 0, granular to 1, soil to 2, and insulating or draining to 3. The Poisson check box of a
        ' tab is read only for an asphalt row, so a box left checked on a tab whose row is now
        ' granular or soil leaves that flag at 0.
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
        ' Counts the rows whose combo has a selection (SelectedIndex -1 means empty). Rows need
        ' not be contiguous: with rows 1, 2 and 5 filled, Ncapas = 3. calculo_Hbb recounts Ncapas
        ' the same way after the checks.
        Ncapas = 0
        For i As Integer = 1 To 10
            ' The rows are looked up by name, "ComboBoxCouche1" to "ComboBoxCouche10", inside
            ' GroupBoxMateriau. With Option Strict off, the returned Control is narrowed to
            ' ComboBox implicitly.
            Dim control As ComboBox = groupeBox.Controls("ComboBoxCouche" + CStr(i))
            If control.SelectedIndex <> -1 Then
                Ncapas = Ncapas + 1
            End If
        Next

        'Rendre invisible les etiquettes d'erreur
        NumeroLabelErreur = 1
        ' The eight error labels of GroupBoxInformation and the form's LabelErreur are hidden
        ' before the checks run. The later LabelErreur.Visible test therefore only reacts to
        ' errors raised during this validation.
        For i As Integer = 1 To 8 Step 1
            Dim label As Label = DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" + CStr(i))
            LabelErreur.Visible = False
            label.Visible = False
        Next
        ' The two checks and calculo_Hbb run after the labels are hidden. calculo_Hbb sets
        ' DrainingLayer and InsulationLayer, which actualizar_estructura reads in the success
        ' block, so it must run before that block.
        Call VerifierEpaisseurCouche()
        Call VerifierCouche()
        Call calculo_Hbb()
        ' Soil is combo index 2, and a single soil row among the ten is enough.
        If ComboBoxCouche1.SelectedIndex = 2 Or ComboBoxCouche2.SelectedIndex = 2 Or ComboBoxCouche3.SelectedIndex = 2 Or ComboBoxCouche4.SelectedIndex = 2 Or ComboBoxCouche5.SelectedIndex = 2 Or ComboBoxCouche6.SelectedIndex = 2 Or ComboBoxCouche7.SelectedIndex = 2 Or ComboBoxCouche8.SelectedIndex = 2 Or ComboBoxCouche9.SelectedIndex = 2 Or ComboBoxCouche10.SelectedIndex = 2 Then
            presenceSol = True
        End If
        ' The stored flag records whether soil is really present, before the question below. The
        ' local presenceSol may later become True only because the user confirmed a structure
        ' without soil.
        CalculSetup.StructureChaussee.verificationPresenceSol = presenceSol

        If presenceSol = False Then
            Dim msg As String
            Dim Title As String
            If FHome.ChangeToFrancais.Checked Then
                msg = "Aucune couche de sol n'est présente dans la structure. Confirmez-vous cette structure de chaussée?"
                Title = "Confirmer la structure de chaussée"
            Else
                msg = "No soil layers are present in the structure. Do you confirm this pavement structure?"
                Title = "Confirm the pavement structure"
            End If
            ' Yes lets validation continue as if soil were present. No leaves presenceSol False,
            ' so the success block is skipped and the method returns False without touching
            ' StructureChaussee. The button handler shows its error message only when an error
            ' label is visible, so a refusal brings no second message.
            If MessageBox.Show(msg, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                presenceSol = True
            End If
        End If

        ' Both conditions must hold: the checks left LabelErreur hidden, and soil is present or
        ' accepted. When an error is shown, the soil question has already been asked but the
        ' result is still False.
        If LabelErreur.Visible = False And presenceSol = True Then
            ' Any asphalt row (index 0) makes the structure paved and clears Unpaved. Otherwise
            ' the user chooses between an unpaved analysis and going back to the form.
            If ComboBoxCouche1.SelectedIndex = 0 Or ComboBoxCouche2.SelectedIndex = 0 Or ComboBoxCouche3.SelectedIndex = 0 Or ComboBoxCouche4.SelectedIndex = 0 Or ComboBoxCouche5.SelectedIndex = 0 Or ComboBoxCouche6.SelectedIndex = 0 Or ComboBoxCouche7.SelectedIndex = 0 Or ComboBoxCouche8.SelectedIndex = 0 Or ComboBoxCouche9.SelectedIndex = 0 Or ComboBoxCouche10.SelectedIndex = 0 Then
                presenceAsphalt = True
                Unpaved = False
            Else
                Dim msg As MsgBoxResult
                If FHome.ChangeToFrancais.Checked Then
                    msg = MsgBox("Aucune couche d'asphalte n'a été déclarée. L'analyse se poursuivra en tant que structure non revêtue." & vbCrLf & "Confirmez-vous cette structure de chaussée?", MsgBoxStyle.YesNo, "Confirmer la structure de la chaussée")
                Else
                    msg = MsgBox("No asphalt layer has been declared. The analysis will continue as an unpaved structure." & vbCrLf & "Do you confirm this pavement structure?", MsgBoxStyle.YesNo, "Confirm the pavement structure")
                End If
                If msg = MsgBoxResult.Yes Then
                    Unpaved = True
                Else
                    ' Refusing returns at once. actualizar_estructura is skipped, Valide is left
                    ' as it was, and Unpaved keeps its previous value.
                    Me.Cursor = Cursors.Default
                    Return False
                End If
            End If
            ' This is reached only with no visible error label and with soil present or accepted.
            ' The structure is stored before Valide is set to 1, so Valide = 1 follows a completed
            ' actualizar_estructura.
            Call actualizar_estructura()
            CalculSetup.StructureChaussee.Valide = 1
            VerificationComplete = True
        End If
        Return VerificationComplete
    End Function

    ''' <summary>
    ''' Counts the layers, sums the asphalt thickness (IRI_Hbb) and finds the draining and
    ''' insulating layers (-1 when there is none; the last one found wins).
    ''' </summary>
    Private Sub calculo_Hbb()
        ' Hbb accumulates as a Double. The NumericUpDown values are Decimal and are converted on
        ' each addition.
        Dim Hbb As Double = 0
        Dim groupeBox = DirectCast(Me.Controls("GroupBoxMateriau"), GroupBox)
        Dim nuDep As NumericUpDown
        ' -1 means "no such layer". Both values are reset on every call, so a row changed on the
        ' form since the last validation no longer counts.
        InsulationLayer = -1
        DrainingLayer = -1
        Ncapas = 0
        For i As Integer = 1 To 10
            Dim controlCouche As ComboBox = groupeBox.Controls("ComboBoxCouche" + CStr(i))
            nuDep = groupeBox.Controls("NumericUpDownEpaisseur" + CStr(i))
            If controlCouche.SelectedIndex <> -1 Then
                Ncapas = Ncapas + 1
            End If
            ' Only asphalt rows (index 0) add their thickness, whatever their position. For
            ' example, asphalt 5 and asphalt 7 above granular 20 give IRI_Hbb = 12.
            If controlCouche.SelectedIndex = 0 Then
                Hbb += nuDep.Value
            End If
            ' For an index 3 row, the layer type is read from the two radio buttons on that row's
            ' tab. The loop runs from row 1 to 10, so with draining rows 4 and 7, DrainingLayer
            ' ends at 7. The values are form row numbers.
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
    ''' Removes the draining layers from StructureChaussee: they only change the seasonal factors
    ''' of the granular layers and take no part in the calculation.
    ''' </summary>
    Private Sub verificarCapaDrenante()
        ' The loop runs from the last layer to the first because removerCapa shifts every later
        ' layer up one place. Going downward, a shift only moves layers that were already tested,
        ' so none is skipped. With draining layers 2 and 3 out of 5, layer 3 is removed first,
        ' then layer 2.
        For i As Integer = CalculSetup.StructureChaussee.NCouche To 1 Step -1
            ' An exception raised while testing or removing one layer is ignored, and the loop
            ' continues with the layer above.
            Try
                ' Option Compare Text makes these comparisons case-insensitive. Both the French
                ' and the English name are tested because either can be stored in MateriauCouche.
                If CalculSetup.StructureChaussee.MateriauCouche(i) = "Couche drainante" Or CalculSetup.StructureChaussee.MateriauCouche(i) = "Draining layer" Then
                    Call removerCapa(i)
                End If
            Catch ex As Exception

            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Deletes layer i (1-based) from every per-layer array of StructureChaussee and from
    ''' NuevaCapa, keeping the other layers in order. For example, with NCouche = 5 and i = 2,
    ''' layers 3, 4 and 5 move to 2, 3 and 4. The arrays are then cut to upper bound 4, and NCouche
    ''' becomes 4.
    ''' </summary>
    Private Sub removerCapa(ByVal i As Integer)
        With CalculSetup.StructureChaussee
            ' When i is the last layer, this loop runs zero times, and only the shrinking below
            ' removes the layer.
            For j As Integer = i To .NCouche - 1
                .MateriauCouche(j) = .MateriauCouche(j + 1)
                .EpaisseurCouche(j) = .EpaisseurCouche(j + 1)
                .InterfaceCouche(j) = .InterfaceCouche(j + 1)
                .NiveauCouche(j) = .NiveauCouche(j + 1)
                .SousNiveauCouche(j) = .SousNiveauCouche(j + 1)
                NuevaCapa(j) = NuevaCapa(j + 1)
                ' Poisson columns 1 to 5 and parameter columns 0 to 12 of each row move up with
                ' their layer.
                For m As Integer = 1 To 5
                    .PoissonCouche(j, m) = .PoissonCouche(j + 1, m)
                Next
                For n = 0 To 12
                    .Parametre(j, n) = .Parametre(j + 1, n)
                Next
            Next j
            ' w is read before NCouche is decremented. Upper bound w - 1 therefore keeps exactly
            ' the indices 0 to NCouche - 1 left after the removal.
            Dim w = .NCouche
            ' ReDim Preserve allocates a new array and copies the kept elements. The last slot is
            ' dropped; after the shift it held a duplicate of the layer now one place above.
            ReDim Preserve .MateriauCouche(w - 1)
            ReDim Preserve .EpaisseurCouche(w - 1)
            ReDim Preserve .InterfaceCouche(w - 1)
            ReDim Preserve .NiveauCouche(w - 1)
            ReDim Preserve .SousNiveauCouche(w - 1)
            ReDim Preserve NuevaCapa(w - 1)
            ' ReDim Preserve only resizes the last dimension, so the two-dimensional arrays are copied.
            Dim t(,) As Double = .PoissonCouche
            ReDim .PoissonCouche(w - 1, 5)
            For k = 1 To w - 1
                For kk = 1 To 5
                    .PoissonCouche(k, kk) = t(k, kk)
                Next kk
            Next k
            ' The same copy is done for Parametre: a new zero-filled array with bounds (w - 1,
            ' 12), refilled for rows 1 to w - 1 and columns 1 to 12.
            Dim t2(,) As Double = .Parametre
            ReDim .Parametre(w - 1, 12)
            For k = 1 To w - 1
                For kl = 1 To 12
                    .Parametre(k, kl) = t2(k, kl)
                Next kl
            Next k
            ' The count is lowered last, because the shift loop above had to use the old count.
            .NCouche = .NCouche - 1
        End With
    End Sub

    ''' <summary>
    ''' Stores the layers of the form (after subdivision) in StructureChaussee, without the
    ''' draining layers, and counts the layers for the frost module (NbcoucheGel).
    ''' </summary>
    Public Sub actualizar_estructura()
        ' EnregistrerNiveauCouche runs before anything below reads NBCouche, NuevaCapa or the
        ' *Temporaire arrays.
        Call EnregistrerNiveauCouche()
        ' DrainingLayer comes from calculo_Hbb, called earlier by ValidarEstructura, and -1 means
        ' there is none. Zeroing NuevaCapa at that index keeps it from adding to NbcoucheGel at
        ' the end.
        If DrainingLayer <> -1 Then
            NuevaCapa(DrainingLayer) = 0
        End If

        ' Array assignment copies the reference. Until removerCapa reallocates them, these fields
        ' and the *Temporaire arrays are the same objects.
        With CalculSetup.StructureChaussee
            .NCouche = NBCouche
            .EpaisseurCouche = EpaisseurCoucheTemporaire
            .PoissonCouche = PoissonCoucheTemporaire
            .InterfaceCouche = InterfaceCoucheTemporaire
            .MateriauCouche = MateriauCoucheTemporaire
            .NiveauCouche = NiveauCoucheTemporaire
            .SousNiveauCouche = SousNiveauCoucheTemporaire
            .Parametre = ParametreTemporaire
        End With
        ' Draining layers are removed only after the whole structure is stored, so NCouche and
        ' every array shrink together. NBCouche is then read back from NCouche, so the later loops
        ' use the count without those layers.
        verificarCapaDrenante()
        NBCouche = CalculSetup.StructureChaussee.NCouche
        ' The seasonal factors are copied only after the draining layers have been removed.
        CalculSetup.StructureChaussee.FAS = FASTemporaire

        ' ModuleE is reallocated zero-filled with bounds (NBCouche, 5, 0). It is sized to the
        ' remaining layers, and any values from an earlier structure are dropped.
        ReDim CalculSetup.StructureChaussee.ModuleE(NBCouche, 5, 0)
        ' This step needs the final layer list, so it must run after verificarCapaDrenante.
        EnregistrerStructurePourIsolant()
        ' NbcoucheGel is the sum of NuevaCapa over layers 1 to NBCouche. For example, entries 1,
        ' 1, 0, 1 give 3.
        NbcoucheGel = 0
        For i = 1 To NBCouche
            NbcoucheGel += NuevaCapa(i)
        Next
    End Sub

    ''' <summary>
    ''' For insulation method 2: thickness of the asphalt above, of each granular layer above the
    ''' insulating layer, and of the insulating layer.
    ''' </summary>
    Private Sub EnregistrerStructurePourIsolant()
        Dim nbCoucheGranulaire As Integer = 0
        Dim nbCoucheTotal As Integer = CalculSetup.StructureChaussee.NCouche
        Dim epaisseurTotal As Double
        Dim nomCouche As String
        ' These resets leave NbCoucheGranulaire = 0 and valide False whenever method 2 is not in
        ' use.
        CalculSetup.Structureisolant.NbCoucheGranulaire = 0
        CalculSetup.Structureisolant.valide = False

        ' The first pass only counts the granular layers above the first insulating layer, so that
        ' the arrays can be sized. Nothing is counted when PresenceIsolantMethode2 is False.
        For i As Integer = 1 To nbCoucheTotal
            nomCouche = CalculSetup.StructureChaussee.MateriauCouche(i)
            If CalculSetup.Structureisolant.PresenceIsolantMethode2 = True Then
                If nomCouche = "Matériaux granulaire" Or nomCouche = "Granular material" Then
                    nbCoucheGranulaire += 1
                    CalculSetup.Structureisolant.NbCoucheGranulaire = nbCoucheGranulaire
                End If
                ' Under Option Compare Text this test ignores case, so "Insulating layer" matches
                ' as well as "Insulating Layer".
                If nomCouche = "Couche isolante" Or nomCouche = "Insulating Layer" Then
                    ' Giving the loop variable its upper bound ends the For loop after this pass:
                    ' Next adds 1 and the limit test fails. Layers below the first insulating
                    ' layer are never examined.
                    i = nbCoucheTotal
                End If
            End If
        Next

        ' Each array gets bounds 0 to the count, and entries are used from 1. With no granular
        ' layer, each array holds only slot 0. ConductiviteThermique and TeneurEnEau are only
        ' sized here.
        ReDim CalculSetup.Structureisolant.EpaisseurGranulaire(nbCoucheGranulaire)
        ReDim CalculSetup.Structureisolant.NumeroCoucheGranulaire(nbCoucheGranulaire)
        ReDim CalculSetup.Structureisolant.ConductiviteThermique(nbCoucheGranulaire)
        ReDim CalculSetup.Structureisolant.TeneurEnEau(nbCoucheGranulaire)

        ' The second pass numbers the granular layers 1, 2, and so on, in the same order and with
        ' the same stop as the first pass, so the arrays are filled exactly up to their bound.
        nbCoucheGranulaire = 0
        For i As Integer = 1 To nbCoucheTotal
            nomCouche = CalculSetup.StructureChaussee.MateriauCouche(i)
            If CalculSetup.Structureisolant.PresenceIsolantMethode2 = True Then
                ' For each asphalt layer, the sum covers every layer from 1 down to it, whatever
                ' the material, so the last asphalt layer above the insulating layer sets
                ' epaisseurEnrobe. For asphalt 5, asphalt 7, granular 20 and insulating 5, the
                ' value becomes 5, then 12.
                If nomCouche = "Enrobé bitumineux" Or nomCouche = "Asphalt mixture" Then
                    epaisseurTotal = 0
                    For j = i To 1 Step -1
                        epaisseurTotal += CalculSetup.StructureChaussee.EpaisseurCouche(j)
                    Next
                    CalculSetup.Structureisolant.epaisseurEnrobe = epaisseurTotal
                ElseIf nomCouche = "Matériaux granulaire" Or nomCouche = "Granular material" Then
                    nbCoucheGranulaire += 1
                    ' In that example, EpaisseurGranulaire(1) = 20 and NumeroCoucheGranulaire(1) =
                    ' 1. The number is the rank among the granular layers, not the layer index.
                    CalculSetup.Structureisolant.EpaisseurGranulaire(nbCoucheGranulaire) = CalculSetup.StructureChaussee.EpaisseurCouche(i)
                    CalculSetup.Structureisolant.NumeroCoucheGranulaire(nbCoucheGranulaire) = nbCoucheGranulaire
                ElseIf nomCouche = "Couche isolante" Or nomCouche = "Insulating Layer" Then
                    ' In the example, EpaisseurIsolant = 5, and the loop then ends just as in the
                    ' first pass.
                    CalculSetup.Structureisolant.EpaisseurIsolant = CalculSetup.StructureChaussee.EpaisseurCouche(i)
                    i = nbCoucheTotal
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Splits a layer of thickness h into sub-layers that never get thinner going down (asphalt and
    ''' granular or soil have their own steps). Zero-based; empty for any other material.
    ''' </summary>
    Public Function subdivide(ByVal h As Double, ByVal typemateriau As String) As Double()
        ' epaisseurtot is the thickness already placed, and Hcouche is the current step.
        ' hsubcouche starts empty (upper bound -1), so an h of 0 or less, or any other material,
        ' returns a zero-length array. nsousdivision is the last index used.
        Dim epaisseurtot As Double = 0
        Dim Hcouche As Double = 0
        Dim hsubcouche(-1) As Double
        Dim nsousdivision As Integer = -1

        ' For asphalt, the steps are 15 up to a depth of 15, 20 up to 35, 25 up to 60, 50 up to
        ' 110 and 80 up to 240. Beyond that, everything left forms one piece.
        If typemateriau = "Enrobé bitumineux" Or typemateriau = "Asphalt mixture" Then
            Dim hmax As Double = 20
            Dim h1 As Double = 0.75 * hmax
            Dim h2 As Double = 1.75 * hmax
            Dim h3 As Double = 3 * hmax
            Dim h4 As Double = 5.5 * hmax
            Dim h5 As Double = 12 * hmax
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

                ' The last step is clipped so that the pieces add up to h. For h = 100, the pieces
                ' are 15, 20, 25, then 50 clipped to 40, giving {15, 20, 25, 40}.
                If epaisseurtot + Hcouche <= h Then
                    epaisseurtot = epaisseurtot + Hcouche
                Else
                    Hcouche = h - epaisseurtot
                    epaisseurtot += Hcouche
                End If

                ' A new piece is kept only if it is at least as thick as the previous one. A
                ' thinner piece, such as a clipped remainder, is merged into the previous piece
                ' and the index steps back. For h = 40: 15, then 20, then 25 clipped to 5, which
                ' joins the 20 to give {15, 25}.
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
                    ' The first piece is always kept, since there is no earlier piece to compare
                    ' with.
                    ReDim Preserve hsubcouche(nsousdivision)
                    hsubcouche(nsousdivision) = Hcouche
                End If
            End While
        ElseIf typemateriau = "Matériaux granulaire" Or typemateriau = "Sol" _
            Or typemateriau = "Granular material" Or typemateriau = "Soil" Then
            ' For granular material or soil, the steps are 60 up to a depth of 60, 90 up to 150,
            ' 120 up to 270, and then Math.Round(h / 3 / 10) × 10 up to 360. Math.Round without a
            ' mode rounds halves to even. For h = 400, h / 30 = 13.33 gives 130, so the result is
            ' {60, 90, 120, 130}.
            Dim hmax As Double = 30
            Dim h1 As Double = 2 * hmax
            Dim h2 As Double = 5 * hmax
            Dim h3 As Double = 9 * hmax
            Dim h4 As Double = 12 * hmax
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

                ' Clipping and merging work as in the asphalt branch. For h = 200: 60, 90, then
                ' 120 clipped to 50, which merges into the 90 to give {60, 140}.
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
        ' The pieces are zero-based, listed from the top down, and add up to h.
        Return hsubcouche
    End Function

    Private Sub BoutonValiderStructure_Click(sender As Object, e As EventArgs) Handles BoutonValiderStructure.Click
        ' A wait cursor is shown while validating. Each branch below, and the refusal path in
        ' ValidarEstructura, sets the default cursor back.
        Me.Cursor = Cursors.WaitCursor
        If ValidarEstructura() Then
            ' Texts written by the project save (EcritureStructure) and shown on the results sheet.
            SauvegarderTexteEcritureStructure_Zalreno()
            ' These texts are rebuilt only on this success path, right after actualizar_estructura
            ' has stored the structure.
            SauvegarderTexteEcritureStructureFeuilleResultat_Zalreno()
            ' The green light and the frost and damage modules and menus are enabled only after
            ' Valide has been set to 1.
            FHome.PictureBoxFeuxStructure.Image = My.Resources.FeuVert
            FHome.PictureBoxModuleGel.Enabled = True
            FHome.PictureBoxModuleEndommagement.Enabled = True
            FHome.ModèlesDendommagementToolStripMenuItem.Enabled = True
            FHome.VérificationAuGelToolStripMenuItem.Enabled = True
            Me.Cursor = Cursors.Default
            ' The form is hidden rather than closed, so it keeps its entries for the next time it
            ' is shown.
            Me.Hide()
        Else
            ' The yellow light is shown on every failure, including a refusal by the user. The
            ' critical message appears only when an error label is visible.
            FHome.PictureBoxFeuxStructure.Image = My.Resources.FeuJaune
            Me.Cursor = Cursors.Default
            If LabelErreur.Visible Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MsgBox("Corriger l'ensemble des erreurs avant de valider ", MsgBoxStyle.Critical, "Erreur lors de la validation")
                Else
                    MsgBox("Correct all errors before validating ", MsgBoxStyle.Critical, "Error during validation")
                End If
            End If
        End If
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QuitterToolStripMenuItem.Click
        ' Closes the structure form.
        Me.Close()
    End Sub

    Private Sub AproposdeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AproposdeToolStripMenuItem.Click
        ' The help file is chosen by the interface language and looked up in the application's
        ' start-up folder. It is opened at the module 5 topic, with the parent form as owner.
        Dim helpFile As String
        If FHome.ChangeToFrancais.Checked Then
            helpFile = IO.Path.Combine(Application.StartupPath, "zalbetor_ME_FR.chm")
        Else
            helpFile = IO.Path.Combine(Application.StartupPath, "zalbetor_ME_EN.chm")
        End If
        Help.ShowHelp(Me.ParentForm, helpFile, HelpNavigator.Topic, "MODULE5Structuredechaussee.htm")
    End Sub

    ''' <summary>
    ''' Fills the form from the lines written by SauvegarderTexteEcritureStructure_Zalreno (a
    ''' .zalbetorM5 file or the module 5 part of a project): header, layer count, then per layer the
    ''' material, thickness, Poisson ratio, interface, "level sub-level" and the material lines.
    ''' Layer i goes to tab i. A layer that cannot be read is skipped up to the next material line.
    ''' </summary>
    Public Sub abrir_estructura_Zalreno(lignes As List(Of String))

        ' nbCouche receives the number of lines, not the number of layers.
        Dim nbCouche As Integer
        Dim cComboBox As ComboBox
        Dim cTextBox As TextBox
        Dim cTabPage As TabPage
        Dim cGroupBox As GroupBox
        Dim type As Double
        Dim Compteur As Integer
        Dim Increment As Double
        Dim StrSplit() As String = New String(2) {}
        Dim Niveau As Double()
        Dim sNiveau As Double()
        Dim NomFicStr As String = ""
        Dim sTitre As String = " Fichier non valide"
        Dim i As Integer = 0

        ' Layout is suspended while many controls change, and it is resumed at the end of the
        ' method.
        Me.SuspendLayout()

        ' These arrays are indexed by layer, 1 to 10; slot 0 is unused.
        ReDim Niveau(10)
        ReDim sNiveau(10)

        nbCouche = lignes.Count

        If nbCouche > 0 Then

            ' Under Option Compare Text, the header comparison ignores case.
            If lignes(0) = "Module 5_Structure de chaussee" Then

                ' If there is only the header line, type stays 0 and no layer is read. If the
                ' count line is not a number, 10 layers are read.
                If 1 < nbCouche Then
                    Try
                        type = Convert.ToDouble(lignes(1))
                    Catch ex As Exception
                        type = 10 ' nombre de couche par defaut: 10
                        NomFicStr += "Le nombre de couche n'a pu être déterminé" + vbNewLine
                    End Try
                End If

                ' Compteur is the index of the current layer's material line. The first layer
                ' starts right after the header and count lines.
                Compteur = 2

                ' Each pass reads one layer block: material, thickness, Poisson ratio, interface,
                ' "level sub-level", then material-specific lines from +5. Increment is set to the
                ' block's line count and added at the end of the pass, so Compteur lands on the
                ' next layer's material line.
                For i = 1 To type Step 1
                    Try
                        ' Once the list is exhausted, nothing is set for the remaining layers.
                        If Compteur < nbCouche Then

                            cTabPage = TabCouche.Controls.Item("Tab" & CStr(i))
                            cGroupBox = Me.Controls.Item("GroupBoxMateriau")
                            cComboBox = cGroupBox.Controls.Item("ComboBoxCouche" & CStr(i))

                            ' The material name picks the row's combo index, which is the same
                            ' index that ValidarEstructura and calculo_Hbb test.
                            If lignes(Compteur) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(Compteur) = "Asphalt mixture" Then
                                cComboBox.SelectedIndex = 0
                            ElseIf lignes(Compteur) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(Compteur) = "Granular material" Then
                                cComboBox.SelectedIndex = 1
                            ElseIf lignes(Compteur) = "Sol" Or lignes(Compteur) = "Soil" Then
                                cComboBox.SelectedIndex = 2
                            ElseIf lignes(Compteur) = "Couche isolante" Or lignes(Compteur) = "Insulating layer" _
                                Or lignes(Compteur) = "Couche drainante" Or lignes(Compteur) = "Draining layer" Then
                                cComboBox.SelectedIndex = 3
                            End If

                            Dim cNumericUpDown As NumericUpDown
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownEpaisseur" & CStr(i))
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 1))
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownPoisson" & CStr(i))
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 2))
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownInterface" & CStr(i))
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 3))

                            ' The level line holds two numbers separated by a space: "1 2" gives
                            ' Niveau 1 and sNiveau 2, converted implicitly from String to Double.
                            ' A line without a space leaves no StrSplit(1), which throws and goes
                            ' to the Catch.
                            StrSplit = lignes(Compteur + 4).Split(New [Char]() {" "c})
                            Niveau(i) = StrSplit(0)
                            sNiveau(i) = StrSplit(1)

                            If lignes(Compteur) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(Compteur) = "Asphalt mixture" Then

                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Tab" & CStr(i))
                                cComboBox = cGroupBox.Controls.Item("ComboBoxEnrob" + ChrW(233) + "Tab" & CStr(i))
                                cComboBox.Text = lignes(Compteur + 5)
                                cComboBox = cGroupBox.Controls.Item("ComboBoxBitume" & "Tab" & CStr(i))
                                cComboBox.Text = lignes(Compteur + 6)

                                ' For asphalt level 1, the mix and the binder are followed by six
                                ' values for sub-level 1 (13 lines) or eight values for sub-level
                                ' 2 (15 lines).
                                If Niveau(i) = 1 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Wit" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Delta" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Alpha" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Beta" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 9)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Gamma" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 10)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa1" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 11)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa2" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 12)

                                        Increment = 13
                                    ElseIf sNiveau(i) = 2 Then

                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1HS" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1EoHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1EinfHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1DeltaHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 9)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1kHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 10)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1hHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 11)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1TauHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 12)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa1HS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 13)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa2HS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 14)

                                        Increment = 15

                                    End If

                                ElseIf Niveau(i) = 2 Then

                                    ' Level 2 reads one mix name at +7, and the sub-level only
                                    ' selects a radio button (8 lines). Level 3 has no extra line
                                    ' (7 lines).
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2NomEnrobe" + "Tab" & CStr(i))
                                    cComboBox.Text = lignes(Compteur + 7)

                                    If sNiveau(i) = 1 Then

                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2Wit" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                    ElseIf sNiveau(i) = 2 Then

                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2HS" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If
                                    Increment = 8
                                ElseIf Niveau(i) = 3 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True
                                    Increment = 7

                                End If

                            ElseIf lignes(Compteur) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(Compteur) = "Granular material" Then

                                ' For granular material, the material name sits at +5 and the
                                ' level data start at +6.
                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Granulaire" + "Tab" & CStr(i))
                                cComboBox = cGroupBox.Controls.Item("ComboBoxGranulaire" & "Tab" & CStr(i))
                                cComboBox.Text = lignes(Compteur + 5)

                                If Niveau(i) = 1 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        ' Level 1 of a granular layer has only the laboratory values (no choice button).
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K1Lab" & "Tab" & CStr(i))
                                        ' Three laboratory values follow, so the block has 9
                                        ' lines.
                                        cTextBox.Text = lignes(Compteur + 6)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K2Lab" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K3Lab" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)

                                        Increment = 9

                                    ElseIf sNiveau(i) = 2 Then

                                        ' For level 1, sub-level 2, the Niveau2 box and the Donnee
                                        ' radio button are ticked, and one name is read at +6 (7
                                        ' lines).
                                        cCheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" + "Granulaire" & "Tab" & CStr(i))
                                        cCheckBox.Checked = True

                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Donnee" + "Granulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "Granulaire" & "Tab" & CStr(i))
                                        cComboBox.Text = lignes(Compteur + 6)

                                        Increment = 7
                                    End If

                                ElseIf Niveau(i) = 2 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBox" + "Niveau2" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2Mellizo" + "Granulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' The "Base de Donnees" marker means a database entry
                                        ' whose name follows at +7 (8 lines). Otherwise, +6 holds
                                        ' the first of nine typed values (15 lines).
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2Granulaire" + "Donnee" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2Granulaire" + "Donnee" & "Tab" & CStr(i))
                                            ' The database combo is emptied, so no entry is shown
                                            ' next to the typed values.
                                            cComboBox.SelectedIndex = -1
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Fine" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Cu" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Wopt" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Sat" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 9)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "W" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 10)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Densite" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 11)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "DensiteGrain" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 12)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "DensiteSeche" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 13)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Abs" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 14)

                                            Increment = 15

                                        End If

                                    ElseIf sNiveau(i) = 2 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "CBRGranulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "Granulaire" + "CBR" & "Tab" & CStr(i))
                                        ' For CBR, a single value follows (7 lines).
                                        cTextBox.Text = lignes(Compteur + 6)

                                        Increment = 7

                                    End If

                                ElseIf Niveau(i) = 3 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownNiveau3" + "Granulaire" & "Tab" & CStr(i))
                                    ' The line is assigned to the Decimal Value property through
                                    ' an implicit conversion from String.
                                    cNumericUpDown.Value = lignes(Compteur + 6)

                                    Increment = 7

                                End If

                            ElseIf lignes(Compteur) = "Sol" Or lignes(Compteur) = "Soil" Then

                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Sol" + "Tab" & CStr(i))
                                cComboBox = cGroupBox.Controls.Item("ComboBoxSol" & "Tab" & CStr(i))
                                ' For soil, the soil name sits at +5, and the level data start at
                                ' +6.
                                cComboBox.Text = lignes(Compteur + 5)

                                If Niveau(i) = 1 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Lab" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Laboratory data: a database entry takes 8 lines, and
                                        ' three typed K values take 9.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then

                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "Sol" + "Lab" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K1Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K2Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K3Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            Increment = 9
                                        End If

                                    ElseIf sNiveau(i) = 2 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Terrain" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Field data: a database entry takes 8 lines, and a single
                                        ' typed value takes 7.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "SolTerrain" + "Donnee" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "SolTerrain" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            Increment = 7
                                        End If
                                    End If

                                ElseIf Niveau(i) = 2 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "George" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' A database entry takes 8 lines. Otherwise, seven typed
                                        ' values take 13.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2" + "SolGeorge" + "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolFine" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)

                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolWopt" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolW" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolCu" & "George" & "Tab" & CStr(i))
                                            ' A stored "0" for Cu is shown as an empty box.
                                            If lignes(Compteur + 9) = "0" Then
                                                cTextBox.Text = ""
                                            Else
                                                cTextBox.Text = lignes(Compteur + 9)
                                            End If
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolRhodmax" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 10)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolRhod" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 11)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolIL" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 12)

                                            Increment = 13

                                        End If
                                    ElseIf sNiveau(i) = 2 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "Soto" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolFine" + "Soto" & "Tab" & CStr(i))
                                        ' Four values follow (10 lines). A stored "0" for
                                        ' parameter B is shown as an empty box.
                                        cTextBox.Text = lignes(Compteur + 6)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolSat" + "Soto" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolModule" + "Soto" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)

                                        cTextBox = cGroupBox.Controls.Item("TextBo" + "Niveau2" + "SolParametreBSoto" & "Tab" & CStr(i))
                                        If lignes(Compteur + 9) = "0" Then
                                            cTextBox.Text = ""
                                        Else
                                            cTextBox.Text = lignes(Compteur + 9)
                                        End If

                                        Increment = 10

                                    ElseIf sNiveau(i) = 3 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "CBR" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "Sol" + "CBR" & "Tab" & CStr(i))
                                        ' For CBR, a single value follows (7 lines).
                                        cTextBox.Text = lignes(Compteur + 6)

                                        Increment = 7

                                    End If

                                ElseIf Niveau(i) = 3 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownNiveau3" + "SolModule" & "Tab" & CStr(i))
                                    ' Level 3 reads one modulus (7 lines).
                                    cNumericUpDown.Value = Convert.ToDouble(lignes(Compteur + 6))
                                    Increment = 7
                                End If

                            ElseIf lignes(Compteur) = "Couche isolante" Or lignes(Compteur) = "Insulating layer" Then
                                ' An insulating layer is read only when its level line is "1 0".
                                ' The material name sits at +5 and the method at +6 (7 lines).
                                If Niveau(i) = 1 AndAlso sNiveau(i) = 0 Then

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxTypeCoucheAutre" + "Tab" & CStr(i))
                                    Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonCoucheIsolante" + "Tab" & CStr(i))
                                    cRadioButton.Checked = True

                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteCoucheAutre" + "Tab" & CStr(i))
                                    cComboBox = cGroupBox.Controls.Item("ComboBoxAutreMateriau" + "Tab" & CStr(i))
                                    cComboBox.Text = lignes(Compteur + 5)

                                    ' A String compared with an Integer is converted to a number,
                                    ' and a non-numeric line throws and goes to the Catch. A 1
                                    ' selects method 1 and a 2 selects method 2; any other value
                                    ' leaves both radio buttons unchanged.
                                    If lignes(Compteur + 6) = 1 Then
                                        cRadioButton = cGroupBox.Controls.Item("RadioButtonMethode1" + "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If

                                    If lignes(Compteur + 6) = 2 Then
                                        cRadioButton = cGroupBox.Controls.Item("RadioButtonMethode2" + "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If

                                    Increment = 7

                                End If
                            ElseIf lignes(Compteur) = "Couche drainante" Or lignes(Compteur) = "Draining layer" Then
                                ' The five lines after the common ones only describe the drainage factors.
                                cGroupBox = cTabPage.Controls.Item("GroupBoxTypeCoucheAutre" + "Tab" & CStr(i))
                                Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonCoucheDrainante" + "Tab" & CStr(i))
                                cRadioButton.Checked = True
                                Increment = 10
                            End If

                        End If
                    Catch ex As Exception
                        ' After an error, the reader searches forward for the next asphalt,
                        ' granular or soil name. It puts Compteur on that line with Increment 0,
                        ' so the next layer, i + 1, starts reading there. Insulating and draining
                        ' names are not searched for, and the controls already filled for layer i
                        ' are kept.
                        For h As Integer = Compteur + 1 To nbCouche - 1
                            If lignes(h) = "Sol" Or lignes(h) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(h) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(h) = "Soil" Or lignes(h) = "Granular material" Or lignes(h) = "Asphalt mixture" Then
                                Compteur = h
                                Increment = 0
                                Exit For
                            End If
                        Next
                    End Try
                    ' Moves Compteur past the current block to the next material line.
                    Compteur += Increment
                Next

            Else
                ' With a wrong header, nothing is loaded and only this message is shown. The title
                ' stays " Fichier non valide" in French and becomes " Invalid file" in English.
                If FHome.ChangeToFrancais.Checked Then
                    NomFicStr = "Le fichier doit commencer par la ligne: Module 5_Structure de chaussee"
                Else
                    NomFicStr = "The file must begin with the line: Module 5_Structure de chaussee"
                    sTitre = " Invalid file"
                End If
                MsgBox(NomFicStr, MsgBoxStyle.Exclamation, sTitre)
            End If
        End If
        ' Layout resumes once all controls have been set.
        Me.ResumeLayout()
    End Sub

End Class
