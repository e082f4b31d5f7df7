' Builds and shows four OxyPlot charts for one selected position. The first is a p–q limit-state
' chart on PlotLimitState. The other three are time histories on Plot_q_t, Plot_s3_t and
' Plot_ep_t: deviatoric stress q, confining stress σ3, and accumulated plastic strain εp. The p–q
' chart always carries a fixed dash-dot q = 3p line, then gets a limit-state curve and a stress
' path read from FinalResp or FinalResp_Reference, chosen by tipo and by CheckBoxReferenceDamage.
' The time axis of the histories is built by accumulating steps between successive Truck.disDy
' magnitudes, scaled by StructureModule3.FrequenceSollicitation. Truck.disDy and the stress-path
' arrays must therefore be filled before the call. Chart and series titles follow the French and
' English flags shared with the rest of the form.
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series

Partial Public Class frmResults
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every call creates new PlotModel objects, and each of the four branches assigns all four
    ''' plot controls, so one call replaces what the results view showed. pos is turned into the row
    ''' pos + 1 of the two-dimensional arrays. Any tipo other than 2 takes the geotechnical path.
    ''' </summary>
    Public Sub Plot_LimitState_PerezModel(pos As Integer, tipo As Integer)

        ' One PlotModel serves the p–q chart in all four branches. The fixed axes and the q = 3p
        ' line are set here, and each branch appends its own two series before handing the model
        ' to PlotLimitState.
        Dim model As New PlotModel()

        ' A title is set only when French or English is true. With both false the title keeps the
        ' PlotModel default; with both true French wins, because it is tested first.
        If French Then
            model.Title = "Limite de service"
        ElseIf English Then
            model.Title = "Serviceability limit"
        End If

        Dim xAxis As LinearAxis = New LinearAxis()
        xAxis.Position = AxisPosition.Bottom
        xAxis.Title = "p (kPa)"
        xAxis.MajorGridlineStyle = OxyPlot.LineStyle.Solid
        xAxis.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
        ' Both p and q axes are pinned to 0–300 kPa, so any point beyond 300 kPa lies outside the
        ' fixed window.
        xAxis.Minimum = 0
        ' A MinorStep of 100 on the 0–300 range puts minor ticks at 0, 100, 200 and 300; the major
        ' step is left to OxyPlot.
        xAxis.MinorStep = 100
        xAxis.Maximum = 300
        xAxis.Position = AxisPosition.Bottom

        model.Axes.Add(xAxis)

        ' No Position is set, so this axis takes the LinearAxis default of Left and becomes the
        ' vertical q axis; the same holds for every y axis below.
        Dim yAxis As LinearAxis = New LinearAxis()
        yAxis.Title = "q (kPa)"
        yAxis.MajorGridlineStyle = OxyPlot.LineStyle.Solid
        yAxis.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
        yAxis.Minimum = 0
        yAxis.MinorStep = 100
        yAxis.Maximum = 300
        model.Axes.Add(yAxis)
        model.Background = OxyColors.White
        model.PlotAreaBackground = OxyColors.White

        ' Draws the reference line q = 3p, sampled at p = 0, 100, 200 and 300, which gives the
        ' points (0,0), (100,300), (200,600) and (300,900). With the q axis capped at 300, only
        ' the segment up to p = 100 lies inside the fixed window.
        Dim serieLine_PBD As New LineSeries()
        ' i is declared Double, so 3 * i is computed in floating point. A For loop to 300 Step 100
        ' includes 300, which gives four points.
        Dim i As Double = 0

        For i = 0 To 300 Step 100
            serieLine_PBD.Points.Add(New DataPoint(i, 3 * i))
        Next

        ' The data series below set no colour or line style, so they take OxyPlot's automatic
        ' palette while this line stays black dash-dot.
        serieLine_PBD.LineStyle = OxyPlot.LineStyle.DashDot
        serieLine_PBD.Color = OxyColors.Black
        If French Then
            serieLine_PBD.Title = "Limite supérieure (modèle PBD)"
        ElseIf English Then
            serieLine_PBD.Title = "Upper limit (PBD model)"
        End If
        model.Series.Add(serieLine_PBD)

        ' tipo = 2 reads two-dimensional arrays indexed (pos + 1, j). Every other tipo reads the
        ' one-dimensional _Soil arrays, where pos appears only in the bounds checks.
        If tipo = 2 Then

            ' With the reference box checked, the limit curve still comes from FinalResp, while
            ' the stress path and all three time histories come from FinalResp_Reference.
            If CheckBoxReferenceDamage.Checked = True Then
                Dim serieLine_Reference_Civil As New LineSeries()

                ' The guard accepts pos + 1 from 0 up to GetLength(0) - 2, so the last row is
                ' never used; with 5 rows, for example, pos may be -1 to 2. When the guard fails,
                ' the series is still titled and added, but with no points.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    ' Exactly 11 points are drawn, j = 0 to 10, so row pos + 1 of p_limite and
                    ' q_limite needs at least 11 columns or the read throws
                    ' IndexOutOfRangeException.
                    For j As Integer = 0 To 10
                        ' Each point pairs p_limite and q_limite at the same (row, column), which
                        ' traces the limit-state curve in p–q space.
                        serieLine_Reference_Civil.Points.Add(New DataPoint(FinalResp.p_limite(pos + 1, j), FinalResp.q_limite(pos + 1, j)))
                    Next
                End If

                If French Then
                    serieLine_Reference_Civil.Title = "État limite (0,225 µε/cycle)"
                ElseIf English Then
                    serieLine_Reference_Civil.Title = "Limit state (0.225 µε/cycle)"
                End If
                model.Series.Add(serieLine_Reference_Civil)

                Dim serieLine_ReferenceStressPath_Civil As New LineSeries()

                ' This guard measures FinalResp_Reference.q_limite, while the loop reads
                ' StressPath_p and StressPath_q, so those arrays must also contain row pos + 1.
                If pos + 1 >= 0 And pos + 1 < FinalResp_Reference.q_limite.GetLength(0) - 1 Then
                    ' The number of stress-path points is the second dimension of StressPath_q,
                    ' and StressPath_p is read over that same column range.
                    For j As Integer = 0 To FinalResp_Reference.StressPath_q.GetLength(1) - 1
                        serieLine_ReferenceStressPath_Civil.Points.Add(New DataPoint(FinalResp_Reference.StressPath_p(pos + 1, j), FinalResp_Reference.StressPath_q(pos + 1, j)))
                    Next
                End If

                If French Then
                    serieLine_ReferenceStressPath_Civil.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_ReferenceStressPath_Civil.Title = "Stress path"
                End If
                model.Series.Add(serieLine_ReferenceStressPath_Civil)

                ' The p–q model is handed over before the time histories are built. If a later
                ' step throws, the limit-state chart is already updated while the other three
                ' plots keep their previous models.
                PlotLimitState.Model = model

                'Plotting time distribution along the red blade distance

                Dim V As Double = StructureModule3.FrequenceSollicitation / 0.46
                ' V, computed just above as FrequenceSollicitation / 0.46, divides every time
                ' step. With FrequenceSollicitation = 0, a step where the magnitude changes gives
                ' +Infinity, and a step with no change gives NaN (0 / 0).
                Dim Time_array() As Double = Nothing
                ' Time_array holds one time per entry of Truck.disDy. disDy must hold at least one
                ' value: an empty array gives an empty Time_array, and the write to index 0 then
                ' throws.
                ReDim Time_array(Truck.disDy.Length - 1)
                ' The first position is taken as time zero, so every history starts at t = 0 s.
                Time_array(0) = 0

                For j As Integer = 1 To Truck.disDy.Length - 1
                    ' Each step adds the change in |disDy|, times 1e-6, divided by V and
                    ' multiplied by 3600. For example, with V = 10 and |disDy| going from 2000 to
                    ' 1000, the step adds 1000 × 1e-6 / 10 × 3600 = 0.36 s. Only magnitudes are
                    ' compared, so a move from -500 to +500 adds 0, and the times never decrease
                    ' while V is positive.
                    Time_array(j) = Time_array(j - 1) + Math.Abs((Math.Abs(Truck.disDy(j - 1))) - (Math.Abs(Truck.disDy(j)))) * 0.000001 / V * 3600
                Next

                'Deviatoric stress
                Dim model_q_t = New PlotModel()

                If French Then
                    model_q_t.Title = "Contrainte déviatorique"
                ElseIf English Then
                    model_q_t.Title = "Deviatoric stress"
                End If

                ' The time axes set no Minimum or Maximum, so OxyPlot fits them to the data,
                ' unlike the fixed 0–300 kPa window of the p–q chart.
                Dim xAxis_q_t As LinearAxis = New LinearAxis()
                xAxis_q_t.Position = AxisPosition.Bottom
                xAxis_q_t.Title = "t (s)"
                xAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_q_t.Position = AxisPosition.Bottom

                Dim yAxis_q_t As LinearAxis = New LinearAxis()
                yAxis_q_t.Title = "q (kPa)"
                yAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_q_t.Axes.Add(xAxis_q_t)
                model_q_t.Axes.Add(yAxis_q_t)
                model_q_t.Background = OxyColors.White
                model_q_t.PlotAreaBackground = OxyColors.White

                ' Plots the q history of reference row pos + 1 against Time_array. The j index is
                ' shared with Truck.disDy, so FinalResp_Reference.StressPath_q needs at least
                ' disDy.Length columns in that row.
                Dim serieLine_Reference_q_t As New LineSeries()

                ' The row bound here comes from FinalResp.q_limite even though the values come
                ' from FinalResp_Reference, so row pos + 1 must exist in both.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        serieLine_Reference_q_t.Points.Add(New DataPoint(Time_array(j), FinalResp_Reference.StressPath_q(pos + 1, j)))
                    Next
                End If
                ' CanonicalSpline draws a smoothed curve through the points instead of straight
                ' segments; the stored points themselves are unchanged.
                serieLine_Reference_q_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_Reference_q_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_Reference_q_t.Title = "Stress path (wheel path)"
                End If
                model_q_t.Series.Add(serieLine_Reference_q_t)

                ' This time-history chart and the two below take their x values from the same
                ' Time_array, so the three histories line up point for point.
                Plot_q_t.Model = model_q_t

                'Confinement stress
                Dim model_s3_t = New PlotModel()

                If French Then
                    model_s3_t.Title = "Contrainte de confinement"
                ElseIf English Then
                    model_s3_t.Title = "Confinement stress"
                End If

                Dim xAxis_s3_t As LinearAxis = New LinearAxis()
                xAxis_s3_t.Position = AxisPosition.Bottom
                xAxis_s3_t.Title = "t (s)"
                xAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_s3_t.Position = AxisPosition.Bottom

                Dim yAxis_s3_t As LinearAxis = New LinearAxis()
                yAxis_s3_t.Title = "σ3 (kPa)"
                yAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_s3_t.Axes.Add(xAxis_s3_t)
                model_s3_t.Axes.Add(yAxis_s3_t)
                model_s3_t.Background = OxyColors.White
                model_s3_t.PlotAreaBackground = OxyColors.White

                ' The σ3 history uses the same reference row and the same time points as q above,
                ' so StressPath_s3 also needs at least disDy.Length columns in row pos + 1.
                Dim serieLine_Reference_s3_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        serieLine_Reference_s3_t.Points.Add(New DataPoint(Time_array(j), FinalResp_Reference.StressPath_s3(pos + 1, j)))
                    Next
                End If
                serieLine_Reference_s3_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_Reference_s3_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_Reference_s3_t.Title = "Stress path (wheel path)"
                End If

                model_s3_t.Series.Add(serieLine_Reference_s3_t)
                Plot_s3_t.Model = model_s3_t

                'Accumulated plastic strain
                Dim model_ep_t = New PlotModel()

                If French Then
                    model_ep_t.Title = "Déformation plastique accumulée"
                ElseIf English Then
                    model_ep_t.Title = "Accumulated plastic strain"
                End If

                Dim xAxis_ep_t As LinearAxis = New LinearAxis()
                xAxis_ep_t.Position = AxisPosition.Bottom
                xAxis_ep_t.Title = "t (s)"
                xAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_ep_t.Position = AxisPosition.Bottom

                ' The strain axis carries no fixed range, so the larger post-compaction curve sets
                ' the scale and the shakedown curve sits below it.
                Dim yAxis_ep_t As LinearAxis = New LinearAxis()
                yAxis_ep_t.Title = "εp (με)"
                yAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_ep_t.Axes.Add(xAxis_ep_t)
                model_ep_t.Axes.Add(yAxis_ep_t)
                model_ep_t.Background = OxyColors.White
                model_ep_t.PlotAreaBackground = OxyColors.White

                ' The post-compaction curve is a running sum of only the positive StressPath_ep
                ' entries, so it never decreases. For example, increments 2, -1, 3 give 2, 2, 5.
                Dim serieLine_Reference_Post_Compaction_ep_t As New LineSeries()
                ' ep_dummy is a local total starting at 0, so nothing carries over from earlier
                ' calls or other rows.
                Dim ep_dummy As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' A zero or negative entry adds nothing to the total.
                        If FinalResp_Reference.StressPath_ep(pos + 1, j) > 0 Then
                            ep_dummy = ep_dummy + FinalResp_Reference.StressPath_ep(pos + 1, j)
                        Else
                            ep_dummy = ep_dummy
                        End If
                        ' A point is added for every j, whether or not the total changed, so the
                        ' curve keeps one point per Time_array entry and runs flat where entries
                        ' are not positive.
                        serieLine_Reference_Post_Compaction_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy))
                    Next
                End If
                serieLine_Reference_Post_Compaction_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                ' This title and the shakedown title are set directly, not through the
                ' French/English switch, so they read the same in both languages.
                serieLine_Reference_Post_Compaction_ep_t.Title = "Post-compaction"
                model_ep_t.Series.Add(serieLine_Reference_Post_Compaction_ep_t)


                ' The shakedown curve applies the same positive-only filter but scales each
                ' increment by 0.14, so at every point it equals 0.14 times the post-compaction
                ' total. The increments 2, -1, 3 give 0.28, 0.28, 0.70.
                Dim serieLine_Reference_Shakedown_ep_t As New LineSeries()
                Dim ep_dummy_Shakedown As Double = 0


                ' The guard repeats the one used for the post-compaction loop, so both strain
                ' curves either both have points or are both empty.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        If FinalResp_Reference.StressPath_ep(pos + 1, j) > 0 Then
                            ep_dummy_Shakedown = ep_dummy_Shakedown + FinalResp_Reference.StressPath_ep(pos + 1, j) * 0.14
                        Else
                            ep_dummy_Shakedown = ep_dummy_Shakedown
                        End If
                        serieLine_Reference_Shakedown_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy_Shakedown))
                    Next
                End If
                serieLine_Reference_Shakedown_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Reference_Shakedown_ep_t.Title = "Shakedown state"
                model_ep_t.Series.Add(serieLine_Reference_Shakedown_ep_t)


                ' This is the last of the four assignments in this branch; Plot_ep_t receives both
                ' strain curves on one model.
                Plot_ep_t.Model = model_ep_t

            Else

                ' This branch draws the same four charts as the reference branch, but every series
                ' reads row pos + 1 of FinalResp. Every guard here measures FinalResp.q_limite, so
                ' that one row bound covers all array reads in the branch.
                Dim serieLine_Civil As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    ' The limit curve again has 11 points; if the row holds more than 11 columns,
                    ' only the first 11 are drawn.
                    For j As Integer = 0 To 10
                        serieLine_Civil.Points.Add(New DataPoint(FinalResp.p_limite(pos + 1, j), FinalResp.q_limite(pos + 1, j)))
                    Next
                End If

                If French Then
                    serieLine_Civil.Title = "État limite (0,225 µε/cycle)"
                ElseIf English Then
                    serieLine_Civil.Title = "Limit state (0.225 µε/cycle)"
                End If
                model.Series.Add(serieLine_Civil)

                Dim serieLine_StressPath As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    ' The stress-path length is the column count of StressPath_q, independent of
                    ' the 11-point limit curve and of Truck.disDy.
                    For j As Integer = 0 To FinalResp.StressPath_q.GetLength(1) - 1
                        serieLine_StressPath.Points.Add(New DataPoint(FinalResp.StressPath_p(pos + 1, j), FinalResp.StressPath_q(pos + 1, j)))
                    Next
                End If

                If French Then
                    serieLine_StressPath.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_StressPath.Title = "Stress path"
                End If
                model.Series.Add(serieLine_StressPath)

                PlotLimitState.Model = model

                'Plotting time distribution along the red blade distance

                Dim V As Double = StructureModule3.FrequenceSollicitation / 0.46
                Dim Time_array() As Double = Nothing
                ReDim Time_array(Truck.disDy.Length - 1)
                Time_array(0) = 0

                For j As Integer = 1 To Truck.disDy.Length - 1
                    ' The time construction is the same as in the reference branch. With V = 5 and
                    ' |disDy| values 3000, 2500, 2500, 1000, the times are 0, 0.36, 0.36, 1.44 s.
                    ' A step with no change in magnitude repeats the previous time, giving two
                    ' points at the same x.
                    Time_array(j) = Time_array(j - 1) + Math.Abs((Math.Abs(Truck.disDy(j - 1))) - (Math.Abs(Truck.disDy(j)))) * 0.000001 / V * 3600
                Next

                'Deviatoric stress
                Dim model_q_t = New PlotModel()

                If French Then
                    model_q_t.Title = "Contrainte déviatorique"
                ElseIf English Then
                    model_q_t.Title = "Deviatoric stress"
                End If

                Dim xAxis_q_t As LinearAxis = New LinearAxis()
                xAxis_q_t.Position = AxisPosition.Bottom
                xAxis_q_t.Title = "t (s)"
                xAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_q_t.Position = AxisPosition.Bottom

                Dim yAxis_q_t As LinearAxis = New LinearAxis()
                yAxis_q_t.Title = "q (kPa)"
                yAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_q_t.Axes.Add(xAxis_q_t)
                model_q_t.Axes.Add(yAxis_q_t)
                model_q_t.Background = OxyColors.White
                model_q_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_q_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' StressPath_q is read at columns 0 to disDy.Length - 1, so FinalResp
                        ' needs at least that many columns. Any extra columns appear on the p–q
                        ' chart but not on this history.
                        serieLine_q_t.Points.Add(New DataPoint(Time_array(j), FinalResp.StressPath_q(pos + 1, j)))
                    Next
                End If
                serieLine_q_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_q_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_q_t.Title = "Stress path (wheel path)"
                End If
                model_q_t.Series.Add(serieLine_q_t)

                Plot_q_t.Model = model_q_t

                'Confinement stress
                Dim model_s3_t = New PlotModel()

                If French Then
                    model_s3_t.Title = "Contrainte de confinement"
                ElseIf English Then
                    model_s3_t.Title = "Confinement stress"
                End If

                Dim xAxis_s3_t As LinearAxis = New LinearAxis()
                xAxis_s3_t.Position = AxisPosition.Bottom
                xAxis_s3_t.Title = "t (s)"
                xAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_s3_t.Position = AxisPosition.Bottom

                Dim yAxis_s3_t As LinearAxis = New LinearAxis()
                yAxis_s3_t.Title = "σ3 (kPa)"
                yAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_s3_t.Axes.Add(xAxis_s3_t)
                model_s3_t.Axes.Add(yAxis_s3_t)
                model_s3_t.Background = OxyColors.White
                model_s3_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_s3_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' The confining stress comes from FinalResp.StressPath_s3 on the same row
                        ' and time points as the q history above.
                        serieLine_s3_t.Points.Add(New DataPoint(Time_array(j), FinalResp.StressPath_s3(pos + 1, j)))
                    Next
                End If
                serieLine_s3_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_s3_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_s3_t.Title = "Stress path (wheel path)"
                End If

                model_s3_t.Series.Add(serieLine_s3_t)
                Plot_s3_t.Model = model_s3_t

                'Accumulated plastic strain
                Dim model_ep_t = New PlotModel()

                If French Then
                    model_ep_t.Title = "Déformation plastique accumulée"
                ElseIf English Then
                    model_ep_t.Title = "Accumulated plastic strain"
                End If

                Dim xAxis_ep_t As LinearAxis = New LinearAxis()
                xAxis_ep_t.Position = AxisPosition.Bottom
                xAxis_ep_t.Title = "t (s)"
                xAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_ep_t.Position = AxisPosition.Bottom

                Dim yAxis_ep_t As LinearAxis = New LinearAxis()
                yAxis_ep_t.Title = "εp (με)"
                yAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_ep_t.Axes.Add(xAxis_ep_t)
                model_ep_t.Axes.Add(yAxis_ep_t)
                model_ep_t.Background = OxyColors.White
                model_ep_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_Post_Compaction_ep_t As New LineSeries()
                ' ep_dummy and ep_dummy_Shakedown are new locals in this branch, starting at 0 on
                ' every call.
                Dim ep_dummy As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' Only positive entries of FinalResp.StressPath_ep add to the total. For
                        ' example, 4, 0, -2, 1 give 4, 4, 4, 5.
                        If FinalResp.StressPath_ep(pos + 1, j) > 0 Then
                            ep_dummy = ep_dummy + FinalResp.StressPath_ep(pos + 1, j)
                        Else
                            ep_dummy = ep_dummy
                        End If
                        serieLine_Post_Compaction_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy))
                    Next
                End If
                serieLine_Post_Compaction_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Post_Compaction_ep_t.Title = "Post-compaction"
                model_ep_t.Series.Add(serieLine_Post_Compaction_ep_t)


                Dim serieLine_Shakedown_ep_t As New LineSeries()
                Dim ep_dummy_Shakedown As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        If FinalResp.StressPath_ep(pos + 1, j) > 0 Then
                            ' The same positive-only rule is applied, scaled by 0.14, so 4, 0, -2,
                            ' 1 give 0.56, 0.56, 0.56, 0.70.
                            ep_dummy_Shakedown = ep_dummy_Shakedown + FinalResp.StressPath_ep(pos + 1, j) * 0.14
                        Else
                            ep_dummy_Shakedown = ep_dummy_Shakedown
                        End If
                        serieLine_Shakedown_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy_Shakedown))
                    Next
                End If
                serieLine_Shakedown_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Shakedown_ep_t.Title = "Shakedown state"
                model_ep_t.Series.Add(serieLine_Shakedown_ep_t)


                ' After this assignment, all four plot controls hold models built during this
                ' call.
                Plot_ep_t.Model = model_ep_t

            End If

        Else
            'Geotechnical Part
            If CheckBoxReferenceDamage.Checked = True Then
                ' In the geotechnical case, p_limite_Soil, q_limite_Soil and the StressPath_*_Soil
                ' arrays are indexed by j alone. pos therefore feeds only the guards, and the same
                ' curves are drawn for any pos that passes them.
                Dim serieLine_Reference_Civil As New LineSeries()

                ' The guard compares pos + 1 with the length of q_limite_Soil, so only pos from -1
                ' to Length - 3 yields points. With 11 entries, for example, pos may be -1 to 8.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To 10
                        ' Draws eleven points from the one-dimensional limit arrays, so both need
                        ' at least 11 entries.
                        serieLine_Reference_Civil.Points.Add(New DataPoint(FinalResp.p_limite_Soil(j), FinalResp.q_limite_Soil(j)))
                    Next
                End If

                If French Then
                    serieLine_Reference_Civil.Title = "État limite (0,225 µε/cycle)"
                ElseIf English Then
                    serieLine_Reference_Civil.Title = "Limit state (0.225 µε/cycle)"
                End If
                model.Series.Add(serieLine_Reference_Civil)

                ' The reference stress path takes p and q from FinalResp_Reference's _Soil arrays,
                ' while the limit curve above stays on FinalResp.
                Dim serieLine_ReferenceStressPath_Civil As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp_Reference.q_limite_Soil.GetLength(0) - 1 Then
                    ' The count follows StressPath_q_Soil's own length, so StressPath_p_Soil
                    ' must be at least as long.
                    For j As Integer = 0 To FinalResp_Reference.StressPath_q_Soil.GetLength(0) - 1
                        serieLine_ReferenceStressPath_Civil.Points.Add(New DataPoint(FinalResp_Reference.StressPath_p_Soil(j), FinalResp_Reference.StressPath_q_Soil(j)))
                    Next
                End If

                If French Then
                    serieLine_ReferenceStressPath_Civil.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_ReferenceStressPath_Civil.Title = "Stress path"
                End If
                model.Series.Add(serieLine_ReferenceStressPath_Civil)

                PlotLimitState.Model = model

                'Plotting time distribution along the red blade distance

                Dim V As Double = StructureModule3.FrequenceSollicitation / 0.46
                Dim Time_array() As Double = Nothing
                ReDim Time_array(Truck.disDy.Length - 1)
                Time_array(0) = 0

                For j As Integer = 1 To Truck.disDy.Length - 1
                    ' Time_array depends only on Truck.disDy and V, never on tipo or the checkbox,
                    ' so all four branches produce the same time axis for the same truck data.
                    Time_array(j) = Time_array(j - 1) + Math.Abs((Math.Abs(Truck.disDy(j - 1))) - (Math.Abs(Truck.disDy(j)))) * 0.000001 / V * 3600
                Next

                'Deviatoric stress
                Dim model_q_t = New PlotModel()

                If French Then
                    model_q_t.Title = "Contrainte déviatorique"
                ElseIf English Then
                    model_q_t.Title = "Deviatoric stress"
                End If

                Dim xAxis_q_t As LinearAxis = New LinearAxis()
                xAxis_q_t.Position = AxisPosition.Bottom
                xAxis_q_t.Title = "t (s)"
                xAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_q_t.Position = AxisPosition.Bottom

                Dim yAxis_q_t As LinearAxis = New LinearAxis()
                yAxis_q_t.Title = "q (kPa)"
                yAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_q_t.Axes.Add(xAxis_q_t)
                model_q_t.Axes.Add(yAxis_q_t)
                model_q_t.Background = OxyColors.White
                model_q_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_Reference_q_t As New LineSeries()

                ' This guard measures FinalResp.q_limite, the two-dimensional array of the tipo =
                ' 2 data, while the values come from one-dimensional _Soil arrays. That array must
                ' exist and satisfy the row bound for any of these three histories to get points.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' StressPath_q_Soil is read at j = 0 to disDy.Length - 1, so
                        ' FinalResp_Reference must hold at least as many entries as Truck.disDy.
                        serieLine_Reference_q_t.Points.Add(New DataPoint(Time_array(j), FinalResp_Reference.StressPath_q_Soil(j)))
                    Next
                End If
                serieLine_Reference_q_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_Reference_q_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_Reference_q_t.Title = "Stress path (wheel path)"
                End If
                model_q_t.Series.Add(serieLine_Reference_q_t)

                Plot_q_t.Model = model_q_t

                'Confinement stress
                Dim model_s3_t = New PlotModel()

                If French Then
                    model_s3_t.Title = "Contrainte de confinement"
                ElseIf English Then
                    model_s3_t.Title = "Confinement stress"
                End If

                Dim xAxis_s3_t As LinearAxis = New LinearAxis()
                xAxis_s3_t.Position = AxisPosition.Bottom
                xAxis_s3_t.Title = "t (s)"
                xAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_s3_t.Position = AxisPosition.Bottom

                Dim yAxis_s3_t As LinearAxis = New LinearAxis()
                yAxis_s3_t.Title = "σ3 (kPa)"
                yAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_s3_t.Axes.Add(xAxis_s3_t)
                model_s3_t.Axes.Add(yAxis_s3_t)
                model_s3_t.Background = OxyColors.White
                model_s3_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_Reference_s3_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' σ3 comes from the reference StressPath_s3_Soil, with the same length
                        ' requirement as q above.
                        serieLine_Reference_s3_t.Points.Add(New DataPoint(Time_array(j), FinalResp_Reference.StressPath_s3_Soil(j)))
                    Next
                End If
                serieLine_Reference_s3_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_Reference_s3_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_Reference_s3_t.Title = "Stress path (wheel path)"
                End If

                model_s3_t.Series.Add(serieLine_Reference_s3_t)
                Plot_s3_t.Model = model_s3_t

                'Accumulated plastic strain
                Dim model_ep_t = New PlotModel()

                If French Then
                    model_ep_t.Title = "Déformation plastique accumulée"
                ElseIf English Then
                    model_ep_t.Title = "Accumulated plastic strain"
                End If

                Dim xAxis_ep_t As LinearAxis = New LinearAxis()
                xAxis_ep_t.Position = AxisPosition.Bottom
                xAxis_ep_t.Title = "t (s)"
                xAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_ep_t.Position = AxisPosition.Bottom

                Dim yAxis_ep_t As LinearAxis = New LinearAxis()
                yAxis_ep_t.Title = "εp (με)"
                yAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_ep_t.Axes.Add(xAxis_ep_t)
                model_ep_t.Axes.Add(yAxis_ep_t)
                model_ep_t.Background = OxyColors.White
                model_ep_t.PlotAreaBackground = OxyColors.White

                ' This is the reference post-compaction total. For example, positive-only summing
                ' of 0.5, 0.5, -0.1 gives 0.5, 1.0, 1.0.
                Dim serieLine_Reference_Post_Compaction_ep_t As New LineSeries()
                Dim ep_dummy As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        If FinalResp_Reference.StressPath_ep_Soil(j) > 0 Then
                            ep_dummy = ep_dummy + FinalResp_Reference.StressPath_ep_Soil(j)
                        Else
                            ep_dummy = ep_dummy
                        End If
                        serieLine_Reference_Post_Compaction_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy))
                    Next
                End If
                serieLine_Reference_Post_Compaction_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Reference_Post_Compaction_ep_t.Title = "Post-compaction"
                model_ep_t.Series.Add(serieLine_Reference_Post_Compaction_ep_t)


                Dim serieLine_Reference_Shakedown_ep_t As New LineSeries()
                Dim ep_dummy_Shakedown As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        If FinalResp_Reference.StressPath_ep_Soil(j) > 0 Then
                            ' Shakedown keeps 14 % of each positive increment, so 0.5, 0.5, -0.1
                            ' give 0.07, 0.14, 0.14.
                            ep_dummy_Shakedown = ep_dummy_Shakedown + FinalResp_Reference.StressPath_ep_Soil(j) * 0.14
                        Else
                            ep_dummy_Shakedown = ep_dummy_Shakedown
                        End If
                        serieLine_Reference_Shakedown_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy_Shakedown))
                    Next
                End If
                serieLine_Reference_Shakedown_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Reference_Shakedown_ep_t.Title = "Shakedown state"
                model_ep_t.Series.Add(serieLine_Reference_Shakedown_ep_t)


                ' The strain chart for the geotechnical reference case replaces Plot_ep_t,
                ' completing the four assignments of this branch.
                Plot_ep_t.Model = model_ep_t
            Else
                'Geotechnical Part

                Dim serieLine_Civil As New LineSeries()

                ' In the plain geotechnical case, every series reads FinalResp's _Soil arrays and
                ' every guard measures FinalResp.q_limite_Soil. The one condition, pos from -1 to
                ' Length - 3, therefore controls all six series.
                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To 10
                        serieLine_Civil.Points.Add(New DataPoint(FinalResp.p_limite_Soil(j), FinalResp.q_limite_Soil(j)))
                    Next
                End If

                If French Then
                    serieLine_Civil.Title = "État limite (0,225 µε/cycle)"
                ElseIf English Then
                    serieLine_Civil.Title = "Limit state (0.225 µε/cycle)"
                End If
                model.Series.Add(serieLine_Civil)

                Dim serieLine_StressPath As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    ' The p–q stress path uses every entry of StressPath_q_Soil, while the time
                    ' histories below stop at index Truck.disDy.Length - 1.
                    For j As Integer = 0 To FinalResp.StressPath_q_Soil.GetLength(0) - 1
                        serieLine_StressPath.Points.Add(New DataPoint(FinalResp.StressPath_p_Soil(j), FinalResp.StressPath_q_Soil(j)))
                    Next
                End If

                If French Then
                    serieLine_StressPath.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_StressPath.Title = "Stress path"
                End If
                model.Series.Add(serieLine_StressPath)

                PlotLimitState.Model = model

                'Plotting time distribution along the red blade distance

                Dim V As Double = StructureModule3.FrequenceSollicitation / 0.46
                Dim Time_array() As Double = Nothing
                ReDim Time_array(Truck.disDy.Length - 1)
                Time_array(0) = 0

                For j As Integer = 1 To Truck.disDy.Length - 1
                    ' For example, with V = 20 and |disDy| going from 0 to 4000, the step adds
                    ' 4000 × 1e-6 / 20 × 3600 = 0.72 s.
                    Time_array(j) = Time_array(j - 1) + Math.Abs((Math.Abs(Truck.disDy(j - 1))) - (Math.Abs(Truck.disDy(j)))) * 0.000001 / V * 3600
                Next

                'Deviatoric stress
                Dim model_q_t = New PlotModel()

                If French Then
                    model_q_t.Title = "Contrainte déviatorique"
                ElseIf English Then
                    model_q_t.Title = "Deviatoric stress"
                End If

                Dim xAxis_q_t As LinearAxis = New LinearAxis()
                xAxis_q_t.Position = AxisPosition.Bottom
                xAxis_q_t.Title = "t (s)"
                xAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_q_t.Position = AxisPosition.Bottom

                Dim yAxis_q_t As LinearAxis = New LinearAxis()
                yAxis_q_t.Title = "q (kPa)"
                yAxis_q_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_q_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_q_t.Axes.Add(xAxis_q_t)
                model_q_t.Axes.Add(yAxis_q_t)
                model_q_t.Background = OxyColors.White
                model_q_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_q_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' The q history pairs Time_array(j) with FinalResp.StressPath_q_Soil(j),
                        ' so that array needs at least disDy.Length entries.
                        serieLine_q_t.Points.Add(New DataPoint(Time_array(j), FinalResp.StressPath_q_Soil(j)))
                    Next
                End If
                serieLine_q_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_q_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_q_t.Title = "Stress path (wheel path)"
                End If
                model_q_t.Series.Add(serieLine_q_t)

                Plot_q_t.Model = model_q_t

                'Confinement stress
                Dim model_s3_t = New PlotModel()

                If French Then
                    model_s3_t.Title = "Contrainte de confinement"
                ElseIf English Then
                    model_s3_t.Title = "Confinement stress"
                End If

                Dim xAxis_s3_t As LinearAxis = New LinearAxis()
                xAxis_s3_t.Position = AxisPosition.Bottom
                xAxis_s3_t.Title = "t (s)"
                xAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_s3_t.Position = AxisPosition.Bottom

                Dim yAxis_s3_t As LinearAxis = New LinearAxis()
                yAxis_s3_t.Title = "σ3 (kPa)"
                yAxis_s3_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_s3_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_s3_t.Axes.Add(xAxis_s3_t)
                model_s3_t.Axes.Add(yAxis_s3_t)
                model_s3_t.Background = OxyColors.White
                model_s3_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_s3_t As New LineSeries()

                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' The σ3 history reads FinalResp.StressPath_s3_Soil over the same index
                        ' range as q.
                        serieLine_s3_t.Points.Add(New DataPoint(Time_array(j), FinalResp.StressPath_s3_Soil(j)))
                    Next
                End If
                serieLine_s3_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline

                If French Then
                    serieLine_s3_t.Title = "Chemin de contrainte"
                ElseIf English Then
                    serieLine_s3_t.Title = "Stress path (wheel path)"
                End If

                model_s3_t.Series.Add(serieLine_s3_t)
                Plot_s3_t.Model = model_s3_t

                'Accumulated plastic strain
                Dim model_ep_t = New PlotModel()

                If French Then
                    model_ep_t.Title = "Déformation plastique accumulée"
                ElseIf English Then
                    model_ep_t.Title = "Accumulated plastic strain"
                End If

                Dim xAxis_ep_t As LinearAxis = New LinearAxis()
                xAxis_ep_t.Position = AxisPosition.Bottom
                xAxis_ep_t.Title = "t (s)"
                xAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                xAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
                xAxis_ep_t.Position = AxisPosition.Bottom

                Dim yAxis_ep_t As LinearAxis = New LinearAxis()
                yAxis_ep_t.Title = "εp (με)"
                yAxis_ep_t.MajorGridlineStyle = OxyPlot.LineStyle.Solid
                yAxis_ep_t.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

                model_ep_t.Axes.Add(xAxis_ep_t)
                model_ep_t.Axes.Add(yAxis_ep_t)
                model_ep_t.Background = OxyColors.White
                model_ep_t.PlotAreaBackground = OxyColors.White

                Dim serieLine_Post_Compaction_ep_t As New LineSeries()
                Dim ep_dummy As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        ' If StressPath_ep_Soil is shorter than Truck.disDy, this read throws
                        ' IndexOutOfRangeException. The q and σ3 charts have already been replaced
                        ' by then, but Plot_ep_t keeps its previous model.
                        If FinalResp.StressPath_ep_Soil(j) > 0 Then
                            ep_dummy = ep_dummy + FinalResp.StressPath_ep_Soil(j)
                        Else
                            ep_dummy = ep_dummy
                        End If
                        serieLine_Post_Compaction_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy))
                    Next
                End If
                serieLine_Post_Compaction_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Post_Compaction_ep_t.Title = "Post-compaction"
                model_ep_t.Series.Add(serieLine_Post_Compaction_ep_t)


                Dim serieLine_Shakedown_ep_t As New LineSeries()
                Dim ep_dummy_Shakedown As Double = 0


                If pos + 1 >= 0 And pos + 1 < FinalResp.q_limite_Soil.GetLength(0) - 1 Then
                    For j As Integer = 0 To Truck.disDy.Length - 1
                        If FinalResp.StressPath_ep_Soil(j) > 0 Then
                            ' Applying 0.14 to each positive increment gives the same result as
                            ' scaling the final post-compaction total by 0.14 at every point.
                            ep_dummy_Shakedown = ep_dummy_Shakedown + FinalResp.StressPath_ep_Soil(j) * 0.14
                        Else
                            ep_dummy_Shakedown = ep_dummy_Shakedown
                        End If
                        serieLine_Shakedown_ep_t.Points.Add(New DataPoint(Time_array(j), ep_dummy_Shakedown))
                    Next
                End If
                serieLine_Shakedown_ep_t.InterpolationAlgorithm = OxyPlot.InterpolationAlgorithms.CanonicalSpline
                serieLine_Shakedown_ep_t.Title = "Shakedown state"
                model_ep_t.Series.Add(serieLine_Shakedown_ep_t)


                ' This is the final assignment of the plain geotechnical branch; the strain chart
                ' shows both curves with auto-scaled axes.
                Plot_ep_t.Model = model_ep_t
            End If

        End If

    End Sub


End Class
