' Simulates, step by step, how deep freezing advances into a layered soil and how much the surface
' heaves, driven by the Tp series, with the layer data read from the FGel form. inputDataSSR must
' run first to size the module arrays; calculate then loads the layer parameters through
' entree_donnees. For each day, calculate uses secantMethod to find the front advance dz, or the
' time dt needed to reach a layer boundary, that minimises the heat balance computed by
' BilanThermique. BilanThermique writes every intermediate value into an SSR_Results instance and
' into the module arrays at the shared cursor index, so calculate records whatever the last
' evaluation left there. When the front crosses a layer boundary the day is split into sub-steps,
' redimSSR grows every step array by one slot, and refresh_output appends each step whose balance
' is small enough to the output arrays and the form's grid.
Option Compare Text

Module SSR_zalbeTor
    Public trigger As Boolean = False, presence_isolement As Boolean = False

    ''' <summary>
    ''' index is the step cursor shared by calculate, BilanThermique, refresh_output and redimSSR;
    ''' it can run ahead of the day counter because one day may produce several sub-steps.
    ''' </summary>
    Public Tma, ng As Double, Nbintervals, NCouche, index As Integer
    ''' <summary>
    ''' Per-layer arrays are used 1-based, from 1 to NCouche, and slot 0 stays unused;
    ''' profondeur_isolement and epaisseur_isolement are in metres once entree_donnees has set them.
    ''' </summary>
    Public MVolsec(), SPo(), aSP(), Sw(), h(), Lf(), Kf(), Ku(), MV(), porosite_n(), profondeur_isolement, epaisseur_isolement As Double
    ''' <summary>
    ''' Zgel, Soulevement, frostHeave, dZo and Rfz are indexed by step, like the SSR_Results arrays,
    ''' and must keep the same length as them; ZgelTotal and SoulevementTotal hold running maxima.
    ''' </summary>
    Public dtTa(,), Resultados(,), Tp(), dZo(), Rfz(), Zgel(), Soulevement(), frostHeave(), ZgelTotal, SoulevementTotal As Double

    Public Sub inputDataSSR(Hrs As Double(), Tp_local As Double())
        Nbintervals = Hrs.Length
        ReDim dtTa(Nbintervals - 1, 2)
        ReDim Resultados(Nbintervals - 1, 6)
        ReDim Tp(Nbintervals - 1), dZo(Nbintervals - 1), Rfz(Nbintervals - 1), Zgel(Nbintervals - 1), Soulevement(Nbintervals - 1), frostHeave(Nbintervals - 1)

        ' The loop starts at 1, so element 0 of Tp and dtTa keeps its default zero; calculate
        ' treats step 0 as the initial state.
        For i = 1 To Nbintervals - 1
            dtTa(i, 1) = Hrs(i)
            dtTa(i, 2) = Tp_local(i) / ng
            Tp(i) = Tp_local(i)
        Next

        ' Arrays are sized NCouche + 1 so that layer numbers can index them directly.
        ReDim h(CalculSetup.StructureGel.NCouche), Kf(CalculSetup.StructureGel.NCouche), Ku(CalculSetup.StructureGel.NCouche), Lf(CalculSetup.StructureGel.NCouche), SPo(CalculSetup.StructureGel.NCouche), aSP(CalculSetup.StructureGel.NCouche), MVolsec(CalculSetup.StructureGel.NCouche), Sw(CalculSetup.StructureGel.NCouche), porosite_n(CalculSetup.StructureGel.NCouche)
    End Sub

    ''' <summary>
    ''' Returns 1 once every day has been processed, or -1 if any exception escapes. Each day starts
    ''' by assuming the front stays in its layer for the full 24 h. If the solve gives NaN or leaves
    ''' the layer, the day is split at the time the boundary is reached and the remainder is solved
    ''' in the new layer.
    ''' </summary>
    Function calculate()

        ZgelTotal = 0
        SoulevementTotal = 0
        frostHeave(0) = 0

        ReDim Tp_output(0)
        Dim SSR_res As New SSR_Results

        ' Each output array starts with a single slot because refresh_output writes into the last
        ' slot and then grows the array, which leaves one trailing zero slot.
        ReDim jour_output(0)
        ReDim Tp_output(0)
        ReDim dZo_output(0)
        ReDim Zgel_output(0)
        ReDim Soulev_output(0)

        'For all the Hrs, determination of Tp and Ta
        Try
            FGel.DataGridView1.Rows.Clear()

            ' Fills the layer arrays and Tma, which BilanThermique needs, and returns the last
            ' valid Tp index as the day count.
            Dim nbjours As Integer = entree_donnees()

            With SSR_res
                ' The size nbjours + 1 equals the length of the module step arrays set in
                ' inputDataSSR, so redimSSR can grow both sets in step using dZo's length.
                ReDim .dz(nbjours), .dt(nbjours), .Tp(nbjours), .jour(nbjours), .Condition(nbjours), .kfz(nbjours), .kuz(nbjours), .Sr(nbjours), .n(nbjours), .MVsec(nbjours), .SP0(nbjours), .aSP(nbjours), .Lz(nbjours), .Rfz(nbjours), .sigmaZ(nbjours), .Zeff(nbjours), .GradTmoins(nbjours), .GradTplus(nbjours), .qm(nbjours), .qp(nbjours), .qf(nbjours), .qs(nbjours), .Cq(nbjours), .ThBal(nbjours), .dVi(nbjours), .dho(nbjours), .SP(nbjours), .dhs(nbjours), .Z(nbjours), .h(nbjours), .dh(nbjours)
                .couche = 1
                .Zsup = 0.0
                ' Depths are kept as h / 1000; the last layer's h of 1000000 gives a bottom of
                ' 1000 that the front does not normally reach.
                .Zinf = h(1) / 1000.0

                ' Step 0 is seeded from layer 1 so that the recurrences in BilanThermique, which
                ' read index - 1, have a starting value.
                .kfz(0) = Kf(1)
                .kuz(0) = Ku(1)
                .Rfz(0) = 0
                .MVsec(0) = MVolsec(1)
                .SP0(0) = SPo(1)
                .aSP(0) = aSP(1)
                .Lz(0) = Lf(1)
                .Sr(0) = Sw(1)
                .n(0) = porosite_n(1)

                Dim Zth_sup As Double
                Dim MaxIter As Integer = 0
                index = 0
                ' Initial guesses for dz are Zth_sup and 10 * Zth_sup, i.e. 1e-6 and 1e-5; the
                ' same constant also replaces a zero dz.
                Zth_sup = 0.000001
                For i = 1 To nbjours - 1 'next Tp and Ta
                    index = index + 1

                    .Tp(index) = Tp(i)
                    .Condition(index) = "SameLayer"

                    ' The return value is ignored; the useful result is the state that
                    ' BilanThermique wrote at index during its last evaluation.
                    secantMethod(Function(x) BilanThermique(x, 24, SSR_res), Zth_sup, 10 * Zth_sup)

                    Dim Dt As Double = 0.5
                    MaxIter = 1
                    Dim stepRecorded As Boolean = False

                    ' Each pass inspects the front depth Z(index) left by the last solve: NaN,
                    ' below Zinf, above Zsup, or inside the current layer.
                    Do
                        ' After 20 counted passes the day is abandoned through Continue For, which
                        ' also skips the recording after the loop.
                        If MaxIter = 20 Then Continue For

                        ' A NaN depth means no usable solution for the full 24 h.
                        If Double.IsNaN(.Z(index)) = True Then
                            .dt(index) = 24
                            ' dt is shortened by 0.5 h each pass (23.5, 23.0, …) and dz re-solved.
                            ' VB gives And priority over Or, so the loop repeats while the front
                            ' is outside the layer with dt above 0.5 h, or while Z is NaN;
                            ' reaching dt <= 0 always ends it.
                            Do
                                .dt(index) = .dt(index) - Dt
                                If 0 >= .dt(index) Then
                                    Exit Do
                                End If
                                secantMethod(Function(x) BilanThermique(x, .dt(index), SSR_res), Zth_sup, 10 * Zth_sup)
                            Loop While (.Zsup > .Z(index) Or .Z(index) > .Zinf) And .dt(index) > Dt Or Double.IsNaN(.Z(index)) = True

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            ' Heave accumulates over steps from frostHeave(0) = 0, and the total
                            ' keeps the largest cumulative value reached.
                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index) ' frostheave

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)
                            'end of the previous heating phase

                            redimSSR(SSR_res)
                            ' redimSSR has just added one slot, so this new index is valid in
                            ' every step array.
                            index = index + 1

                            'compute the end of the day with a positive gradient
                            .Tp(index) = Tp(i)
                            .Condition(index) = "SameLayer"
                            ' Solves the rest of the day, 24 h minus the sub-step just recorded,
                            ' starting from the state left at index - 1.
                            secantMethod(Function(x) BilanThermique(x, 24 - .dt(index - 1), SSR_res), Zth_sup, 10 * Zth_sup)

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index)

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)

                            'end of the heating phase start front move 
                            MaxIter = MaxIter + 1
                            stepRecorded = True

                        ' The front has passed the bottom of the current layer.
                        ElseIf .Z(index) > .Zinf Then
                            Try
                                ' Fixes dz so the front ends exactly at Zinf; a zero advance
                                ' becomes Zth_sup so the step is not empty.
                                .dz(index) = .Zinf - .Z(index - 1)
                                If .dz(index) = 0 Then
                                    .dz(index) = Zth_sup
                                End If

                                ' Here the roles swap: dz stays fixed and the secant searches for
                                ' dt, starting from 1e-5 and 1e-4 hours.
                                secantMethod(Function(x) BilanThermique(.dz(index), x, SSR_res), 10 * Zth_sup, 100 * Zth_sup)
                            Catch ex As Exception
                                ' If the solve throws and leaves dt outside 0 to 24 h, the code
                                ' falls back to stepping dt down from 24 h with dz solved instead.
                                If .dt(index) > 24 Or 0 > .dt(index) Then
                                    .dz(index) = .Zinf - .Z(index - 1)
                                    If .dz(index) = 0 Then
                                        .dz(index) = -Zth_sup
                                    End If
                                    .dt(index) = 24
                                    Do
                                        .dt(index) = .dt(index) - Dt
                                        If 0 >= .dt(index) Then
                                            Exit Do
                                        End If
                                        secantMethod(Function(x) BilanThermique(x, .dt(index), SSR_res), Zth_sup, 10 * Zth_sup)
                                    Loop While (.Zsup > .Z(index) Or .Z(index) > .Zinf) And .dt(index) > Dt Or Double.IsNaN(.Z(index)) = True
                                End If

                            End Try


                            ' Reaching the boundary would take more than a day, so dt is brought
                            ' back under 24 h with the same 0.5 h stepping.
                            If .dt(index) > 24 Then
                                .dt(index) = 24
                                Do
                                    .dt(index) = .dt(index) - Dt
                                    If 0 >= .dt(index) Then
                                        Exit Do
                                    End If
                                    secantMethod(Function(x) BilanThermique(x, .dt(index), SSR_res), Zth_sup, 10 * Zth_sup)
                                Loop While (.Zsup > .Z(index) Or .Z(index) > .Zinf) And .dt(index) > Dt Or Double.IsNaN(.Z(index)) = True
                            End If

                            ' Moves to the next layer; its top is the old bottom and its thickness
                            ' comes from h.
                            .couche = .couche + 1
                            .Zsup = .Zinf
                            .Zinf = .Zinf + h(.couche) / 1000.0

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index)

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)

                            ' If the boundary step used the whole day, nothing is left to split
                            ' and the next day starts.
                            If .dt(index) = 24 Then
                                Continue For
                            End If

                            redimSSR(SSR_res)

                            'compute the end of day The next layer has the same operating mode

                            index += +1
                            ' The remaining part of the day keeps the same Tp but is marked as
                            ' starting at a layer interface.
                            .Tp(index) = .Tp(index - 1)
                            .Condition(index) = "Interface"

                            secantMethod(Function(x) BilanThermique(x, 24 - .dt(index - 1), SSR_res), Zth_sup, 10 * Zth_sup)

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index)

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)

                            ' Only the NaN branch and this branch increase MaxIter toward the cap
                            ' of 20.
                            MaxIter = MaxIter + 1 'op limited by global Maxiteration test
                            stepRecorded = True

                        ' The front has moved above the top of the current layer; this mirrors the
                        ' branch above, using Zsup as the target depth.
                        ElseIf .Zsup > .Z(index) Then
                            Try
                                .dz(index) = .Zsup - .Z(index - 1)
                                If .dz(index) = 0 Then
                                    .dz(index) = -Zth_sup
                                End If

                                secantMethod(Function(x) BilanThermique(.dz(index), x, SSR_res), 10 * Zth_sup, 100 * Zth_sup)
                            Catch ex As Exception
                                If .dt(index) > 24 Or 0 > .dt(index) Then
                                    .dz(index) = .Zsup - .Z(index - 1)
                                    If .dz(index) = 0 Then
                                        .dz(index) = -Zth_sup
                                    End If
                                    .dt(index) = 24

                                    Do
                                        .dt(index) = .dt(index) - Dt
                                        If 0 >= .dt(index) Then
                                            Exit Do
                                        End If
                                        secantMethod(Function(x) BilanThermique(x, .dt(index), SSR_res), Zth_sup, 10 * Zth_sup)
                                    Loop While (.Zsup > .Z(index) Or .Z(index) > .Zinf) And .dt(index) > Dt Or Double.IsNaN(.Z(index)) = True
                                End If

                            End Try

                            If .dt(index) > 24 Then
                                .dt(index) = 24

                                'test with .dz and test with .dt
                                Do
                                    .dt(index) = .dt(index) - Dt
                                    If 0 >= .dt(index) Then
                                        Exit Do
                                    End If
                                    secantMethod(Function(x) BilanThermique(x, .dt(index), SSR_res), Zth_sup, 10 * Zth_sup)
                                Loop While (.Zsup > .Z(index) Or .Z(index) > .Zinf) And .dt(index) > Dt Or Double.IsNaN(.Z(index)) = True

                            End If

                            ' The layer number never drops below 1, and when Zsup is 0 the front
                            ' is at the surface, so the bounds stay unchanged.
                            If .couche - 1 <> 0 Then .couche = .couche - 1
                            If .Zsup <> 0 Then
                                .Zinf = .Zsup
                                .Zsup = .Zsup - h(.couche) / 1000.0
                            End If

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index)

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)

                            If .dt(index) = 24 Then
                                Continue For
                            End If

                            redimSSR(SSR_res)

                            'compute the end of day The next layer has the same operating mode

                            index += +1
                            .Tp(index) = .Tp(index - 1)
                            .Condition(index) = "Interface"

                            secantMethod(Function(x) BilanThermique(x, 24 - .dt(index - 1), SSR_res), Zth_sup, 10 * Zth_sup)

                            If Zgel(index) > ZgelTotal Then
                                ZgelTotal = Zgel(index)
                            End If

                            frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                            .h(index) = frostHeave(index)

                            If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                            refresh_output(index, SSR_res)
                            stepRecorded = True

                        Else
                            ' The front is inside its layer. If sub-steps were already recorded,
                            ' the current index has been saved, so Continue For avoids recording
                            ' it twice.
                            If stepRecorded Then Continue For
                            Exit Do
                        End If

                    Loop

                    ' Recording for the normal case where the full-day solve stayed in the layer
                    ' on the first pass.
                    If Zgel(index) > ZgelTotal Then
                        ZgelTotal = Zgel(index)
                    End If

                    frostHeave(index) = frostHeave(index - 1) + Soulevement(index)
                    .h(index) = frostHeave(index)

                    If frostHeave(index) > SoulevementTotal Then SoulevementTotal = frostHeave(index)

                    refresh_output(index, SSR_res)

                Next i
            End With
            ' Any exception above, including form-control or array errors, is reported as -1
            ' rather than raised.
            Return 1

        Catch ex As Exception
            Return -1
        End Try

    End Function
    ''' <summary>
    ''' Only steps accepted by refresh_output reach these arrays; each array ends with one unused
    ''' zero slot.
    ''' </summary>
    Public jour_output(), Tp_output(), dZo_output(), Zgel_output(), Soulev_output() As Double
    ''' <summary>
    ''' Always called with i equal to the module index, so mixing i and index in the day sum reads
    ''' the same step.
    ''' </summary>
    Private Sub refresh_output(i As Integer, SSR As SSR_Results)


        ' Day position is cumulative: a previous 10.0 plus a 6 h step gives 10.25.
        SSR.jour(i) = SSR.jour(i - 1) + SSR.dt(index) / 24.0
        ' Only steps whose absolute heat balance is below 1 are published; the other steps stay in
        ' SSR but are not shown or exported.
        If Math.Abs(SSR.ThBal(i)) < 1 Then
            Dim j As Integer = jour_output.Length - 1
            ' With a length of 3, j = 2: the arrays grow to 4 and slot 2 gets the step, so slot 3
            ' stays as the spare.
            ReDim Preserve jour_output(j + 1), Tp_output(j + 1), dZo_output(j + 1), Zgel_output(j + 1), Soulev_output(j + 1)
            With SSR
                jour_output(j) = .jour(i)
                Tp_output(j) = .Tp(i)
                dZo_output(j) = .dz(i)
                Zgel_output(j) = .Z(i)
                Soulev_output(j) = .h(i)
            End With

            ' Grid columns hold day, Tp, front depth Z, cumulative heave h and the balance ThBal,
            ' in that order.
            With FGel.DataGridView1
                .Rows.Add()
                Dim mx As Integer = .Rows.Count
                .Rows(mx - 1).Cells(0).Value = (Format((SSR.jour(i)), "0.0"))
                .Rows(mx - 1).Cells(1).Value = (Format((SSR.Tp(i)), "0.000"))
                .Rows(mx - 1).Cells(2).Value = (Format((SSR.Z(i)), "0.000"))
                .Rows(mx - 1).Cells(3).Value = (Format((SSR.h(i)), "0.000"))
                .Rows(mx - 1).Cells(4).Value = (Format((SSR.ThBal(i)), "Scientific"))
            End With
        End If

    End Sub

    ''' <summary>
    ''' Adds one slot to every step array, in the module and in SSR_Results, without losing data;
    ''' calculate calls it before each extra sub-step.
    ''' </summary>
    Private Sub redimSSR(SSR_res As SSR_Results)

        ' dZo's length serves as the shared size, which relies on every step array having been
        ' grown together.
        Dim j As Integer = dZo.Length - 1

        ReDim Preserve dZo(j + 1), Rfz(j + 1), Zgel(j + 1), frostHeave(j + 1), Soulevement(j + 1)
        With SSR_res
            ReDim Preserve .dz(j + 1), .dt(j + 1), .Tp(j + 1), .jour(j + 1), .Condition(j + 1), .kfz(j + 1), .kuz(j + 1), .Sr(j + 1), .n(j + 1), .MVsec(j + 1), .SP0(j + 1), .aSP(j + 1), .Lz(j + 1), .Rfz(j + 1), .sigmaZ(j + 1), .Zeff(j + 1), .GradTmoins(j + 1), .GradTplus(j + 1), .qm(j + 1), .qp(j + 1), .qf(j + 1), .qs(j + 1), .Cq(j + 1), .ThBal(j + 1), .dVi(j + 1), .dho(j + 1), .SP(j + 1), .dhs(j + 1), .Z(j + 1), .h(j + 1), .dh(j + 1)
        End With
    End Sub

    ''' <summary>
    ''' Reads each layer's parameters from the form controls into the module arrays, records the
    ''' insulating layer, sets Tma, and returns Tp.Length - 1.
    ''' </summary>
    Function entree_donnees()
        Dim G_Param_Calcul As GroupBox = FGel.Controls("GroupBoxParametreCalculé")
        Dim HelpControl_Calcul As NumericUpDownNoArrow
        Dim ConeAVG_Calcul As NumericUpDownNoArrow
        Dim ConeF_Calcul As NumericUpDownNoArrow
        Dim ConeLf_Calcul As NumericUpDownNoArrow
        Dim ConeSr_Calcul As NumericUpDownNoArrow

        Dim G_Struct As GroupBox = FGel.Controls("GroupBoxStructure")
        Dim HelpControlCouche As TextBox
        Dim HelpControlEpaisseur As NumericUpDown
        Dim HelpControlEpaisseur2 As NumericUpDown
        Dim G_Geotech As GroupBox = FGel.Controls("GroupBoxParametreGeotechnique")
        Dim HelpControl_Geotech As NumericUpDownNoArrow
        For i = 1 To CalculSetup.StructureGel.NCouche
            HelpControlCouche = G_Struct.Controls("TextBoxCouche" & i)
            HelpControlEpaisseur = G_Struct.Controls("TextBoxEpaisseur" & i)

            ' A layer is treated as insulation when its name matches either the French or the
            ' English label; comparison ignores case because of Option Compare Text.
            If HelpControlCouche.Text = "Couche Isolante" Or HelpControlCouche.Text = "Insulating Layer" Then
                presence_isolement = True
                epaisseur_isolement = CDec(HelpControlEpaisseur.Value) / 1000

                ' The insulation depth is the summed thickness of all layers above it, converted
                ' by dividing by 1000.
                profondeur_isolement = 0.0
                For n = 1 To i - 1
                    HelpControlEpaisseur2 = G_Struct.Controls("TextBoxEpaisseur" & n)
                    profondeur_isolement = profondeur_isolement + CDec(HelpControlEpaisseur2.Value) / 1000
                Next

                HelpControl_Geotech = G_Geotech.Controls("NumericUpDownVolumique" & i)
                Dim HelpControl_Geotech3 As NumericUpDownNoArrow = G_Geotech.Controls("NumericUpDownVolumiqueS" & i)
                MVolsec(i) = CDbl(HelpControl_Geotech.Value)
                Dim MVolMAx As double = CDbl(HelpControl_Geotech3.Value)
                ' A zero value falls back to 1800, and a missing or zero second value falls back
                ' to the first, which gives a porosity of 0.
                If MVolsec(i) = 0 Then MVolsec(i) = 1800
                If Double.IsNaN(MVolMAx) Or MVolMAx = 0 Then MVolMAx = MVolsec(i)


                ' Simplifies to 1 - MVolsec / MVolMAx: for example 1800 and 2700 give 1 - 0.667 =
                ' 0.333.
                porosite_n(i) = (1 / MVolsec(i) - 1 / MVolMAx) / (1 / MVolsec(i))

                ConeAVG_Calcul = G_Param_Calcul.Controls("NumericUpDownKu" & i)
                'overall hydraulic conductivity value for unfrozen soil Ku] of a layer.

                ConeF_Calcul = G_Param_Calcul.Controls("NumericUpDownKf" & i)
                'overall hydraulic conductivity value for frozen soil  Kf] of a layer.

                ConeLf_Calcul = G_Param_Calcul.Controls("NumericUpDownLf" & i)
                'latent heat Lf]

                ConeSr_Calcul = G_Param_Calcul.Controls("NumericUpDownSr" & i)

                ' The last layer gets a very large thickness so the front always has a layer below
                ' it.
                If i = CalculSetup.StructureGel.NCouche Then
                    h(i) = 1000000 'Epaisseur couche en mètre 'EpaisseurCouche]
                Else
                    h(i) = CalculSetup.StructureGel.EpaisseurCouche(i)
                End If
                'Epaisseur dernière couche hlast = 1000000]

                'overall hydraulic conductivity value for frozen soil  Kf] of a layer.
                Kf(i) = CDbl(ConeF_Calcul.Value)
                'overall hydraulic conductivity value for unfrozen soil Ku] of a layer.
                Ku(i) = CDbl(ConeAVG_Calcul.Value)
                'latent heat Lf]
                Lf(i) = CDbl(ConeLf_Calcul.Value)
                'Osouresnejad soil suction parameter SP0]
                SPo(i) = CalculSetup.StructureGel.SP0(i)

                'Osouresnejad soil suction parameter a]
                aSP(i) = CalculSetup.StructureGel.a(i)

                'degree of saturation Sr
                Sw(i) = CDbl(ConeSr_Calcul.Value)
            Else
                HelpControl_Geotech = G_Geotech.Controls("NumericUpDownVolumique" & i)
                Dim HelpControl_Geotech2 As NumericUpDownNoArrow = G_Geotech.Controls("NumericUpDownVolumiqueS" & i)
                MVolsec(i) = CDbl(HelpControl_Geotech.Value)
                Dim MVolMAx As double = Val(HelpControl_Geotech2.Value)
                If MVolsec(i) = 0 Then MVolsec(i) = 1800
                If Double.IsNaN(MVolMAx) Or MVolMAx = 0 Then MVolMAx = MVolsec(i)


                porosite_n(i) = (1 / MVolsec(i) - 1 / MVolMAx) / (1 / MVolsec(i))

                ConeAVG_Calcul = G_Param_Calcul.Controls("NumericUpDownKu" & i)
                'overall hydraulic conductivity value for unfrozen soil Ku] of a layer.

                ConeF_Calcul = G_Param_Calcul.Controls("NumericUpDownKf" & i)
                'overall hydraulic conductivity value for frozen soil  Kf] of a layer.

                ConeLf_Calcul = G_Param_Calcul.Controls("NumericUpDownLf" & i)
                'latent heat Lf]

                ConeSr_Calcul = G_Param_Calcul.Controls("NumericUpDownSr" & i)

                If i = CalculSetup.StructureGel.NCouche Then
                    h(i) = 1000000 'Epaisseur couche en mètre 'EpaisseurCouche]
                Else
                    h(i) = CalculSetup.StructureGel.EpaisseurCouche(i)
                End If
                'Epaisseur dernière couche hlast = 1000000]

                'overall hydraulic conductivity value for frozen soil  Kf] of a layer.
                Kf(i) = CDbl(ConeF_Calcul.Value)
                'overall hydraulic conductivity value for unfrozen soil Ku] of a layer.
                Ku(i) = CDbl(ConeAVG_Calcul.Value)
                'latent heat Lf]
                Lf(i) = CDbl(ConeLf_Calcul.Value)
                'Osouresnejad soil suction parameter SP0]
                SPo(i) = CalculSetup.StructureGel.SP0(i)

                'Osouresnejad soil suction parameter a]
                aSP(i) = CalculSetup.StructureGel.a(i)

                'degree of saturation Sr
                Sw(i) = CDbl(ConeSr_Calcul.Value)
            End If
        Next i

        ' The count comes from Tp, which inputDataSSR sized from Hrs.
        Dim nbTp As Integer = Tp.Length - 1

        ReDim Resultados(nbTp, 16)

        ' When the third calculation tab is selected, Tma is forced to 0; otherwise it is read
        ' from NumericUpDownTma.
        If FGel.TabMethodeCalculGel.SelectedIndex = 2 Then
            Tma = 0.0
        Else
            Tma = CDbl(FGel.NumericUpDownTma.Value)
        End If

        Return nbTp

    End Function

    ''' <summary>
    ''' Computes the heat balance for a trial advance dz0 over dt hours. As a side effect it writes
    ''' all intermediate values at the module index and returns the absolute balance for
    ''' secantMethod to minimise.
    ''' </summary>
    Function BilanThermique(dz0 As Double, dt As Double, SSR As SSR_Results)

        Dim t As Integer, Cu, Cf, beta, offset As Double
        With SSR
            offset = 0.2    'sets the limit of settlement or upheaval on each iteration

            ' Limits each trial advance to ±0.2, so a wild secant guess of 1.5 is treated as 0.2.
            If dz0 > offset Then
                dz0 = offset
            ElseIf dz0 < -offset Then
                dz0 = -offset
            End If

            .Z(index) = .Z(index - 1) + dz0 + .dh(index - 1)

            ' If the front would go above the surface, dz0 is reset so that Z becomes exactly 0.
            If 0 > .Z(index) Then
                dz0 = -(.Z(index - 1) + .dh(index - 1))
            End If

            .dz(index) = dz0
            ' dt is rounded to 4 decimals unless that would give 0; keeping the tiny value avoids
            ' dividing by zero in qf.
            .dt(index) = If(Math.Round(dt, 4) = 0, dt, Math.Round(dt, 4))

            ' Assigning into the Integer t rounds the elapsed days to a whole number before qp
            ' uses it.
            t = .jour(index - 1) + dt / 24.0
            .Z(index) = .Z(index - 1) + dz0 + .dh(index - 1)
            ' Cu and Cf depend only on Tma, with separate coefficient sets with and without
            ' insulation; at Tma = 0 without insulation they are about 1.131 and 0.938.
            If presence_isolement = False Then
                .Cq(index) = 1.0
                Cu = 0.0000550249188721114 * Tma ^ 2 - 0.0159981013652812 * Tma + 1.13087796916378
                Cf = -0.00712383979261339 * Tma + 0.938204999880911
            Else
                If .Z(index) <= profondeur_isolement Then
                    ' Above the insulation depth, qp is reduced by Cq; a thickness of 0.05 m gives
                    ' 10^(-4.5 * 0.091), about 0.39.
                    .Cq(index) = 10 ^ (-4.5 * epaisseur_isolement ^ 0.8)
                Else
                    .Cq(index) = 1.0
                End If

                Cu = 0.000478207983541791 * Tma ^ 2 - 0.0570227283422507 * Tma + 1.29323384329494
                Cf = -0.00858390426698607 * Tma + 1.07045360902518
            End If

            .kfz(index) = Kf(.couche)
            .kuz(index) = Ku(.couche)
            .MVsec(index) = MVolsec(.couche)
            .SP0(index) = SPo(.couche)
            .aSP(index) = aSP(.couche)
            .Lz(index) = Lf(.couche) 'changes in Lf not only by unit volume but by unit mass in sensible heat
            .Sr(index) = Sw(.couche) / 100.0
            .n(index) = porosite_n(.couche)

            ' Rfz and sigmaZ accumulate from the previous step. In a single layer, kfz * Rfz
            ' equals the summed dz, so Zeff after a 0.10 advance followed by a 0.02 advance is
            ' 0.12 + 0.01 = 0.13.
            .Rfz(index) = .Rfz(index - 1) + .dz(index) / .kfz(index)
            .sigmaZ(index) = .sigmaZ(index - 1) + dz0 * .MVsec(index) * 0.00000981
            .Zeff(index) = .kfz(index) * .Rfz(index) + dz0 * 0.5
            ' The gradient goes from 0 at the front to Tp at the surface across Zeff, so a zero
            ' Zeff gives an infinite value or NaN.
            .GradTmoins(index) = (0 - .Tp(index)) / .Zeff(index)

            .SP(index) = .SP0(index) * Math.Exp(-.aSP(index) * .sigmaZ(index))

            ' beta is Tma clamped to the range 0.8 to 8 so the logarithms in qp stay bounded.
            If Tma < 0.8 Then
                beta = 0.8
            ElseIf Tma > 8 Then
                beta = 8
            Else
                beta = Tma
            End If

            .qm(index) = .kfz(index) * .GradTmoins(index) * Cu 'ref eqn 3b - 5

            ' At t = 0 with beta = 1, qp = (250 * 9.62 / 250 + 1.2) * Cq = 10.82 * Cq; at t = 250
            ' only 1.2 * Cq remains.
            .qp(index) = (((250 - t) * (9.62 + 1.44 * Math.Log(beta, Math.E)) / (250 + (5.78 - 1.62 * Math.Log(beta, Math.E)) * t) + 1.2)) * .Cq(index) 'ref FR.pdf
            .qf(index) = .Lz(index) * dz0 / .dt(index) 'eqn 3e - 3 KJ/m2
            .qs(index) = 0.092778 * .SP(index) * .GradTmoins(index) 'eqn 3d - 7
            ' A positive flux counts toward the balance and qm is subtracted; the secant drives
            ' the absolute value of this sum toward 0.
            .ThBal(index) = -.qm(index) + .qp(index) + .qf(index) + .qs(index)
            ' dVi is Sr minus 0.85, clamped to 0 to 0.09: Sr = 0.80 gives 0, 0.90 gives 0.05 and
            ' 0.95 gives 0.09.
            Dim seuilSr As Double = 0.85
            'Heave Calculation
            If .Sr(index) - seuilSr < 0 Then
                .dVi(index) = 0

            ElseIf 0.09 < .Sr(index) - seuilSr Then    'hysteresisivity open Mro0 = 0.09
                .dVi(index) = 0.09
            Else
                .dVi(index) = .Sr(index) - seuilSr 'seuilSr is supposed to be the beginning of hysteresisi but it's the end : thus eq. 9 should be not valid and substitued by a variable seuilSr which does not exist in ORNL reports
            End If

            .dho(index) = .dVi(index) * .Sr(index) * .n(index) * dz0 'eq. 9 open Sro = 0.85
            .dhs(index) = 0.0000000109 * 100.0 * .SP(index) * .GradTmoins(index) * .dt(index)

            ' Heave combines the part from dho, which depends on the advance, and the part from
            ' dhs, which depends on suction and time, scaled by Cf.
            .h(index) = (.dho(index) + .dhs(index)) * Cf 'Heave due to A15 (Heave = A14 + A15) utiliser un beta plutot que 3

            ' dh feeds into the next step, which adds this heave to Z(index - 1) when placing the
            ' front.
            .dh(index) = .h(index)
            dZo(index) = dz0
            Rfz(index) = .Rfz(index)
            Zgel(index) = .Z(index)
            Soulevement(index) = .h(index)

            ' Returning the absolute value means secantMethod treats a root as a minimum at 0
            ' rather than as a sign change.
            Return Math.Abs(.ThBal(index))
        End With
    End Function
    ''' <summary>
    ''' Secant iteration on f, limited to 50 steps. It returns the last iterate when it stops early,
    ''' or the best iterate seen when it runs to 50.
    ''' </summary>
    Public Function secantMethod(ByVal f As Func(Of Double, Double), ByVal x0 As Double, ByVal x1 As Double) As Double
        ' With equal guesses no secant line exists, so the method either accepts x0 as an exact
        ' root or throws.
        If x0 = x1 Then
            If f(x0) = 0 Then
                Return (x0)
            Else
                Throw New Exception("Secant method requires x0 <> x1")
            End If
        End If

        Dim a As Double = x0
        Dim b As Double = x1
        Dim fa As Double = f(a)
        Dim fb As Double = f(b)

        Dim result As Double = a
        Dim bestfx As Double = Double.PositiveInfinity
        Dim bestx As Double
        Dim fx As Double
        Dim n As Integer

        For n = 1 To 50
            ' Stops when the two points, or their f values, agree to 5 decimals, or when the
            ' iterate is NaN; if this happens before the first step, x0 is returned.
            If (Math.Round(b, 5) = Math.Round(a, 5) OrElse Math.Round(fb, 5) = Math.Round(fa, 5)) Or Double.IsNaN(result) = True Then Exit For

            ' Each step moves to the point where the line through (a, fa) and (b, fb) meets 0.
            result = b - fb * (b - a) / (fb - fa)
            fx = f(result)
            ' A NaN fx never compares as smaller, so bestx only ever holds a finite value.
            If fx < bestfx Then
                bestfx = fx
                bestx = result
            End If
            If fx = 0 Then Exit For

            a = b ' for the next iteration
            b = result
            fa = fb
            fb = fx
        Next
        ' After the loop completes, n is 51, and an exit in the 50th pass leaves n at 50; both
        ' cases return bestx.
        If n >= 50 Then result = bestx
        Return (result)
    End Function

    ''' <summary>
    ''' Per-step state of one run, with every array indexed by step; couche, Zsup and Zinf describe
    ''' the layer that currently holds the front.
    ''' </summary>
    Public Class SSR_Results
        Public couche As Integer
        Public jour(), Zsup, Zinf, dz(), dt(), Tp() As Double
        Public Condition() As String
        Public kfz(), kuz(), Sr(), n(), MVsec(), SP0(), aSP(), Lz(), Rfz(), sigmaZ(), Zeff(), GradTmoins(), GradTplus(), qm(), qp(), qf(), qs(), Cq(), ThBal(), dVi(), dho(), SP(), dhs(), Z(), h(), dh() As Double
    End Class
End Module
