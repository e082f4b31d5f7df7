' Builds OxyPlot charts and grid tables of transverse permanent-deformation profiles, with each
' point taken relative to the first transverse station. deformacion_transv_granulares sums
' per-layer strain times layer thickness into a granular profile and adds an optional soil
' profile. It then plots their total, stores the deepest values in General and fills
' DataGridXYZ_Granular and DataGridXYZ_Suelo. deformacion_transv_probable reads
' General.max_def_JALVETRA and those grids, weights each total by a logistic shakedown
' probability, and puts its own chart in PlotViewDP_Prob. Each vertical axis is sized by the same
' search for a step near a quarter of the deepest point.
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series
Imports OxyPlot.Annotations


Partial Public Class frmResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles each station in a fixed order: granular sum, soil sum when enabled, combined total
    ''' in sum(), then the deformation ratio. Each charted value is S(0) − S(i), so the first
    ''' station plots at 0, and a station that settles more than the first plots below zero.
    ''' General.Truck.disDx, both FinalResp sets and the layer thicknesses must be filled before
    ''' this runs.
    ''' </summary>
    Sub deformacion_transv_granulares()

        ' Running total per station: the granular relative value, plus the soil one when that
        ' section runs. The combined charts, the probable curve and defExt_defInt all read it.
        Dim sum(General.Truck.disDx.Length - 1) As Object
        For i = 0 To General.Truck.disDx.Length - 1
            sum(i) = 0
        Next

        Dim PlotModel1 As New OxyPlot.PlotModel
        Dim DataFileCompacted As New Axes.LinearAxis
        Dim Defo_Compacted As New Axes.LinearAxis

        DataFileCompacted.Position = AxisPosition.Bottom
        If General.French Then
            DataFileCompacted.Title = "Distance transversale(mm)"
        ElseIf General.English Then
            DataFileCompacted.Title = "Transversal distance (mm)"
        End If
        DataFileCompacted.MajorGridlineStyle = LineStyle.Solid
        DataFileCompacted.MinorGridlineStyle = LineStyle.LongDash
        DataFileCompacted.Position = AxisPosition.Bottom

        Defo_Compacted.Title = "δ (mm)"
        Defo_Compacted.MajorGridlineStyle = LineStyle.Solid
        Defo_Compacted.MinorGridlineStyle = LineStyle.LongDash

        Dim ResponseSAC = New LineSeries
        ' Per-station accumulators for the computed response and the reference response; the
        ' reference sums feed only the max_def_Reference minima.
        Dim ScompactedLoaded(General.Truck.disDx.Length - 1) As Object
        Dim SCompactedLoaded_Referencia(General.Truck.disDx.Length - 1) As Object
        ' 999 is a start value above anything the loop below can produce. Because j = 0 always
        ' gives a difference of 0, both minima end at 0 or below.
        General.max_def_JALVETRA = 999
        General.max_def_Reference = 999
        For i = 0 To General.Truck.disDx.Length - 1
            ' k covers only the layers from index c_Granulares to the last. Strain row k of
            ' Transversal_ep pairs with thickness index k + c_Granulares, and the product is
            ' scaled by 1e-6, so a strain of 500 in a layer of 250 adds 0.125.
            For k = 0 To CalculSetup.StrChaussee.EpaisseurCouche.Length - 1 - General.c_Granulares 'Capas granulares del pavimento
                ScompactedLoaded(i) += General.FinalResp.Transversal_ep(k, i) * CalculSetup.StrChaussee.EpaisseurCouche(k + General.c_Granulares) * 1.0E-6
                SCompactedLoaded_Referencia(i) += General.FinalResp_Reference.Transversal_ep(k, i) * CalculSetup.StrChaussee.EpaisseurCouche(k + General.c_Granulares) * 1.0E-6
            Next
        Next
        ' Finds the most negative relative value S(0) − S(j) for each response. For sums of 0.2,
        ' 0.3 and 0.57 the differences are 0, −0.1 and −0.37, so the minimum is −0.37.
        For j = 0 To General.Truck.disDx.Length - 1
            Dim Dif As Double = ScompactedLoaded(0) - ScompactedLoaded(j)
            If General.max_def_JALVETRA > Dif Then General.max_def_JALVETRA = Dif
            Dim Dif_ref As Double = SCompactedLoaded_Referencia(0) - SCompactedLoaded_Referencia(j)
            If General.max_def_Reference > Dif_ref Then General.max_def_Reference = Dif_ref
        Next

        Dim max01 As Double = 0
        Dim aux As Double = 100
        Dim valor As Integer = 0
        ' Picks the tick step from the deepest point. aux grows by tens from 1000 until a quarter
        ' of max_def_JALVETRA × aux rounds to a nonzero Integer, then step = |valor| / aux. For −0.37,
        ' aux = 1000 gives −92.5, which rounds to −92, so the step is 0.092. The 1e10 cap ends the
        ' search when the profile is flat.
        Do While valor = 0 And aux <= 10000000000.0
            aux *= 10
            valor = (General.max_def_JALVETRA * aux) / 4
        Loop
        Dim factor_multiplicar = Math.Abs(valor) / aux
        ' Walks down in whole steps until at or below the deepest point. For −0.37 with step 0.092
        ' the minimum is −0.46, so the axis spans −0.46 to 0.184. A step of 0 (a profile flat to
        ' 1e-11) leaves the minimum at 0.
        Do While max01 > General.max_def_JALVETRA And factor_multiplicar > 0
            max01 = max01 - factor_multiplicar
        Loop
        Defo_Compacted.Maximum = 2 * factor_multiplicar
        Defo_Compacted.MajorStep = factor_multiplicar
        Defo_Compacted.Minimum = max01
        PlotModel1.Axes.Add(DataFileCompacted)
        PlotModel1.Axes.Add(Defo_Compacted)
        PlotModel1.Background = OxyColors.White
        PlotModel1.PlotAreaBackground = OxyColors.White

        ' cont is the index of the row just appended, and it starts at 0.
        Dim cont As Integer = 0
        For i = 0 To General.Truck.disDx.Length - 1
            ResponseSAC.Points.Add(New DataPoint(General.Truck.disDx(i), (ScompactedLoaded(0) - ScompactedLoaded(i) _
                                                                          )))
            ' Adds the granular relative value to the running total; the soil section adds its own
            ' value later.
            sum(i) = sum(i) + ScompactedLoaded(0) - ScompactedLoaded(i)
            DataGridXYZ_Granular.Rows.Add()
            ' Columns are 0 station position, 1 post-compaction relative value, and 2 that value
            ' times 0.175. deformacion_transv_probable reads columns 0 and 1 back by row index.
            DataGridXYZ_Granular.Rows(cont).Cells(0).Value = General.Truck.disDx(i)
            DataGridXYZ_Granular.Rows(cont).Cells(1).Value = ScompactedLoaded(0) - ScompactedLoaded(i)
            DataGridXYZ_Granular.Rows(cont).Cells(2).Value = (ScompactedLoaded(0) - ScompactedLoaded(i)) * 0.175   ' apalancamiento
            cont += 1
        Next
        ResponseSAC.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseSAC.Title = "Post-compaction"
        PlotModel1.Series.Add(ResponseSAC)

        Dim ResponseDS = New LineSeries
        For i = 0 To General.Truck.disDx.Length - 1
            ' The shakedown curve is the post-compaction curve scaled by 0.175, written as a
            ' difference of scaled values, so −0.37 becomes −0.06475.
            ResponseDS.Points.Add(New DataPoint(General.Truck.disDx(i), (ScompactedLoaded(0) * 0.175) - (ScompactedLoaded(i) * 0.175)))
        Next
        ResponseDS.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDS.Title = "Shakedown state"
        PlotModel1.Series.Add(ResponseDS)
        PlotDeformTransv_Granular.Model = PlotModel1

        '-------------------------------------------------------------MUESTRA GRÁFICA DEL SUELO
        If (General.PerformanceModel_Soil_PermDef = True) Then
            ' This block runs only when the soil permanent-deformation model is on. Otherwise sum
            ' holds the granular profile alone and the soil grid is left as it was.
            Dim PlotModel2 As New OxyPlot.PlotModel
            Dim DataFileCompacted_Suelo As New Axes.LinearAxis
            Dim Defo_Compacted_Suelo As New Axes.LinearAxis

            DataFileCompacted_Suelo.Position = AxisPosition.Bottom
            If General.French Then
                DataFileCompacted_Suelo.Title = "Distance transversale (mm)"
            ElseIf General.English Then
                DataFileCompacted_Suelo.Title = "Transversal distance (mm)"
            End If
            DataFileCompacted_Suelo.MajorGridlineStyle = LineStyle.Solid
            DataFileCompacted_Suelo.MinorGridlineStyle = LineStyle.LongDash
            DataFileCompacted_Suelo.Position = AxisPosition.Bottom

            Defo_Compacted_Suelo.Title = "δ (μm)"
            Defo_Compacted_Suelo.MajorGridlineStyle = LineStyle.Solid
            Defo_Compacted_Suelo.MinorGridlineStyle = LineStyle.LongDash

            Dim ResponseSAC_Suelo = New LineSeries
            Dim ScompactedLoaded_Suelo(General.Truck.disDx.Length - 1) As Object
            Dim SCompactedLoaded_Referencia_Soil(General.Truck.disDx.Length - 1) As Object
            Dim factor_soil As Double = 100
            For i = 0 To General.Truck.disDx.Length - 1
                ' The soil response has one value per station and is scaled by factor_soil (100)
                ' and 1e-6 instead of by a layer thickness, so 500 becomes 0.05.
                ScompactedLoaded_Suelo(i) = General.FinalResp.Transversal_ep_Soil(i) * factor_soil * 1.0E-6
                SCompactedLoaded_Referencia_Soil(i) = General.FinalResp_Reference.Transversal_ep_Soil(i) * factor_soil * 1.0E-6
            Next
            ' Same minimum search as for the granular profile, stored in the soil fields of
            ' General.
            General.max_def_JALVETRA_Soil = 999
            General.max_def_Reference_Soil = 999
            For j = 0 To General.Truck.disDx.Length - 1
                Dim Dif_suelo As Double = ScompactedLoaded_Suelo(0) - ScompactedLoaded_Suelo(j)
                If General.max_def_JALVETRA_Soil > Dif_suelo Then General.max_def_JALVETRA_Soil = Dif_suelo
                Dim Dif_suelo_ref As Double = SCompactedLoaded_Referencia_Soil(0) - SCompactedLoaded_Referencia_Soil(j)
                If General.max_def_Reference_Soil > Dif_suelo_ref Then General.max_def_Reference_Soil = Dif_suelo_ref
            Next

            Dim max01_suelo As Double = 0
            Dim aux_suelo As Double = 100
            Dim valor_suelo As Integer = 0
            ' This step loop has no cap on aux_suelo, so a minimum within about 5e-8 of zero is
            ' first forced to −1e-7. Then aux_suelo = 1e8 gives −2.5, which rounds to −2, so the
            ' step is 2e-8 and the minimum ends near −1e-7.
            If CInt(General.max_def_JALVETRA_Soil * (1 * 10 ^ 7)) = 0 Then
                General.max_def_JALVETRA_Soil = -0.0000001
            End If
            Do While valor_suelo = 0
                aux_suelo *= 10
                valor_suelo = (General.max_def_JALVETRA_Soil * aux_suelo) / 4
            Loop
            Dim factor_multiplicar_Soil = Math.Abs(valor_suelo) / aux_suelo
            Do While max01_suelo > General.max_def_JALVETRA_Soil
                max01_suelo = max01_suelo - factor_multiplicar_Soil
            Loop
            Defo_Compacted_Suelo.Maximum = 2 * factor_multiplicar_Soil
            Defo_Compacted_Suelo.MajorStep = factor_multiplicar_Soil
            Defo_Compacted_Suelo.Minimum = max01_suelo
            PlotModel2.Axes.Add(DataFileCompacted_Suelo)
            PlotModel2.Axes.Add(Defo_Compacted_Suelo)
            PlotModel2.Background = OxyColors.White
            PlotModel2.PlotAreaBackground = OxyColors.White

            Dim cont_suelo As Integer = 0
            ' Clearing first keeps cont_suelo equal to the index of the row just appended on every
            ' run.
            DataGridXYZ_Suelo.Rows.Clear()

            For i = 0 To General.Truck.disDx.Length - 1
                ResponseSAC_Suelo.Points.Add(New DataPoint(General.Truck.disDx(i), (ScompactedLoaded_Suelo(0) - ScompactedLoaded_Suelo(i) _
                                                                              )))
                ' Adds the soil relative value to sum, which makes sum the granular plus soil
                ' total.
                sum(i) = sum(i) + ScompactedLoaded_Suelo(0) - ScompactedLoaded_Suelo(i)
                DataGridXYZ_Suelo.Rows.Add()
                DataGridXYZ_Suelo.Rows(cont_suelo).Cells(0).Value = General.Truck.disDx(i)
                DataGridXYZ_Suelo.Rows(cont_suelo).Cells(1).Value = ScompactedLoaded_Suelo(0) - ScompactedLoaded_Suelo(i)
                DataGridXYZ_Suelo.Rows(cont_suelo).Cells(2).Value = (ScompactedLoaded_Suelo(0) - ScompactedLoaded_Suelo(i)) * 0.175   ' apalancamiento

                cont_suelo += 1
            Next
            ResponseSAC_Suelo.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
            ResponseSAC_Suelo.Title = "Post-compaction"
            PlotModel2.Series.Add(ResponseSAC_Suelo)

            Dim ResponseDS_Soil = New LineSeries
            For i = 0 To General.Truck.disDx.Length - 1
                ResponseDS_Soil.Points.Add(New DataPoint(General.Truck.disDx(i), (ScompactedLoaded_Suelo(0) * 0.175) - (ScompactedLoaded_Suelo(i) * 0.175)))
            Next
            ResponseDS_Soil.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
            ResponseDS_Soil.Title = "Shakedown state"
            PlotModel2.Series.Add(ResponseDS_Soil)
            PlotDeformTransv_Suelo.Model = PlotModel2
        End If


        '-------------------------------------------------------------------------DEFORMACION ENTRE CAPAS

        Dim PlotModel3 As New OxyPlot.PlotModel
        ' PlotModel3 and PlotModel4 get the same axes and the same two curves of sum; only
        ' PlotModel4 also receives the probable curve.
        Dim PlotModel4 As New OxyPlot.PlotModel
        Dim data_P3 As New Axes.LinearAxis
        Dim defo_granular_P3 As New Axes.LinearAxis
        Dim data_P4 As New Axes.LinearAxis
        Dim defo_granular_P4 As New Axes.LinearAxis

        data_P3.Position = AxisPosition.Bottom
        If General.French Then
            data_P3.Title = "Distance transversale (mm)"
        ElseIf General.English Then
            data_P3.Title = "Transversal distance (mm)"
        End If
        data_P3.MajorGridlineStyle = LineStyle.Solid
        data_P3.MinorGridlineStyle = LineStyle.LongDash
        data_P3.Position = AxisPosition.Bottom

        defo_granular_P3.Title = "δ (mm)"
        defo_granular_P3.MajorGridlineStyle = LineStyle.Solid
        defo_granular_P3.MinorGridlineStyle = LineStyle.LongDash

        data_P4.Position = AxisPosition.Bottom
        If General.French Then
            data_P4.Title = "Distance transversale (mm)"
        ElseIf General.English Then
            data_P4.Title = "Transversal distance (mm)"
        End If
        data_P4.MajorGridlineStyle = LineStyle.Solid
        data_P4.MinorGridlineStyle = LineStyle.LongDash
        data_P4.Position = AxisPosition.Bottom

        defo_granular_P4.Title = "δ (mm)"
        defo_granular_P4.MajorGridlineStyle = LineStyle.Solid
        defo_granular_P4.MinorGridlineStyle = LineStyle.LongDash

        Dim ResponseDifDef = New LineSeries
        Dim ResponseDifDef_ref = New LineSeries

        ' max_def_JALVETRA is not reset here, so it becomes the deeper of the granular profile and the
        ' combined profile. The ratio at the end of this sub and the axis in
        ' deformacion_transv_probable both read this value.
        For j = 0 To General.Truck.disDx.Length - 1
            Dim Dif As Double = sum(j)
            If General.max_def_JALVETRA > Dif Then General.max_def_JALVETRA = Dif
        Next

        Dim max02 As Double = 0
        Dim aux_ As Double = 100
        Dim valor_ As Integer = 0
        ' Same tick-step search as for the granular chart, now run on the deeper of the granular
        ' and combined minima; both charts below share its result.
        Do While valor_ = 0 And aux_ < 10000000000.0
            aux_ *= 10
            valor_ = (General.max_def_JALVETRA * aux_) / 4
        Loop
        Dim factor_multiplicar_ As Double = Math.Abs(valor_) / aux_
        Do While max02 > General.max_def_JALVETRA And factor_multiplicar_ > 0
            max02 = max02 - factor_multiplicar_
        Loop
        defo_granular_P3.Maximum = 2 * factor_multiplicar_
        defo_granular_P3.MajorStep = factor_multiplicar_
        defo_granular_P3.Minimum = max02
        PlotModel3.Axes.Add(data_P3)
        PlotModel3.Axes.Add(defo_granular_P3)

        PlotModel3.Background = OxyColors.White
        PlotModel3.PlotAreaBackground = OxyColors.White

        defo_granular_P4.Maximum = 2 * factor_multiplicar_
        defo_granular_P4.MajorStep = factor_multiplicar_
        defo_granular_P4.Minimum = max02
        PlotModel4.Axes.Add(data_P4)
        PlotModel4.Axes.Add(defo_granular_P4)

        PlotModel4.Background = OxyColors.White
        PlotModel4.PlotAreaBackground = OxyColors.White

        Dim cont_P3 As Integer = 0
        For i = 0 To General.Truck.disDx.Length - 1
            ResponseDifDef.Points.Add(New DataPoint(General.Truck.disDx(i), (sum(i))))
            ResponseDifDef_ref.Points.Add(New DataPoint(General.Truck.disDx(i), (sum(i))))
        Next
        ResponseDifDef.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDifDef.Title = "Post-compaction"
        PlotModel3.Series.Add(ResponseDifDef)
        ResponseDifDef_ref.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDifDef_ref.Title = "Post-compaction"
        PlotModel4.Series.Add(ResponseDifDef_ref)

        Dim ResponseDS_IntExt = New LineSeries
        Dim ResponseDS_IntExt_ref = New LineSeries
        For i = 0 To General.Truck.disDx.Length - 1
            ResponseDS_IntExt.Points.Add(New DataPoint(General.Truck.disDx(i), (sum(i) * 0.175)))
            ResponseDS_IntExt_ref.Points.Add(New DataPoint(General.Truck.disDx(i), (sum(i) * 0.175)))
        Next
        ResponseDS_IntExt.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDS_IntExt.Title = "Shakedown state"
        PlotModel3.Series.Add(ResponseDS_IntExt)
        ResponseDS_IntExt_ref.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDS_IntExt_ref.Title = "Shakedown state"
        PlotModel4.Series.Add(ResponseDS_IntExt_ref)

        Dim ResponseDS_probable = New LineSeries
        Dim ECAS_Sub_Conc As Double
        Dim ECAS_Sub_Conc_def_constr As Double
        Dim def_horiz_constr As Double
        Dim defor_plus_prob As Double
        Dim deflex_plus_prob As Double
        Dim beta0 As Double
        Dim beta1_DL As Double
        Dim beta2_I As Double
        Dim beta3_NT As Double
        ' The shakedown probability is p = e^z / (1 + e^z). Here z uses consumed ECAS as read (not
        ' scaled by 10^6), a design term fixed at 0, and the load per axle above 80.
        ECAS_Sub_Conc = Val(TextBoxECASconsom.Text)
        ECAS_Sub_Conc_def_constr = 0
        beta0 = 0.000239
        beta1_DL = 0.0000477
        beta2_I = 0.00064
        beta3_NT = 0
        Dim GVW = Val(frmMain.txtGVW.Text)
        Dim NumeroEjes = CInt(frmLoad.NAxles.Text)
        Dim GVWT = GVW / NumeroEjes
        ' For GVW 400 over 4 axles, GVWT is 100 and axle_load is 20. With ECAS 0, z = 0.00064 × 20
        ' = 0.0128, so p ≈ 0.5032.
        Dim axle_load = GVWT - 80
        deflex_plus_prob = (Math.Exp((beta0 * ECAS_Sub_Conc) + (beta1_DL * ECAS_Sub_Conc_def_constr) + (beta2_I * axle_load)) / (1 + Math.Exp((beta0 * ECAS_Sub_Conc) + (beta1_DL * ECAS_Sub_Conc_def_constr) + (beta2_I * axle_load))))
        For i = 0 To General.Truck.disDx.Length - 1
            def_horiz_constr = sum(i)
            ' Blends the shakedown value (0.175 × total) with the full total, weighted by p. With
            ' p = 0.5032 and a total of −1, the point is about −0.585.
            defor_plus_prob = (deflex_plus_prob * (def_horiz_constr * 0.175)) + ((1 - deflex_plus_prob) * def_horiz_constr)
            ResponseDS_probable.Points.Add(New DataPoint(General.Truck.disDx(i), defor_plus_prob))
        Next
        ResponseDS_probable.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDS_probable.Title = "Plus probable"
        PlotModel4.Series.Add(ResponseDS_probable)
        PlotDeformTransv_Total.Model = PlotModel3
        ' deformacion_transv_probable later sets its own model on PlotViewDP_Prob, which replaces
        ' this one.
        PlotViewDP_Prob.Model = PlotModel4

        ' Ratio of the deepest value (granular or combined) to the mean total at stations 5 and 6,
        ' so at least seven stations are needed. A deepest value of −0.37 against a mean of −0.2
        ' gives 1.85.
        General.defExt_defInt = Math.Abs(General.max_def_JALVETRA / ((sum(5) + sum(6)) / 2))

    End Sub

    ''' <summary>
    ''' Must run after deformacion_transv_granulares, because it takes its axis range from
    ''' max_def_JALVETRA and its profiles from the two grids that sub fills.
    ''' </summary>
    Sub deformacion_transv_probable()
        Dim PlotModel2 As New OxyPlot.PlotModel
        Dim data_P2 As New Axes.LinearAxis
        Dim defo_granular_P2 As New Axes.LinearAxis

        data_P2.Position = AxisPosition.Bottom
        If General.French Then
            data_P2.Title = "Distance transversale (mm)"
        ElseIf General.English Then
            data_P2.Title = "Transversal distance (mm)"
        End If
        data_P2.MajorGridlineStyle = LineStyle.Solid
        data_P2.MinorGridlineStyle = LineStyle.LongDash
        data_P2.Position = AxisPosition.Bottom

        defo_granular_P2.Title = "δ (mm)"
        defo_granular_P2.MajorGridlineStyle = LineStyle.Solid
        defo_granular_P2.MinorGridlineStyle = LineStyle.LongDash

        Dim ResponseDS_sls = New LineSeries

        ' Same tick-step search as in deformacion_transv_granulares, so this axis matches the
        ' combined chart there when max_def_JALVETRA has not changed since.
        Dim max01 As Double = 0
        Dim aux As Double = 100
        Dim valor As Integer = 0
        Do While valor = 0 And aux < 10000000000.0
            aux *= 10
            valor = (General.max_def_JALVETRA * aux) / 4
        Loop
        Dim factor_multiplicar = Math.Abs(valor) / aux
        Do While max01 > General.max_def_JALVETRA And factor_multiplicar > 0
            max01 = max01 - factor_multiplicar
        Loop
        defo_granular_P2.Maximum = 2 * factor_multiplicar
        defo_granular_P2.MajorStep = factor_multiplicar
        defo_granular_P2.Minimum = max01
        PlotModel2.Axes.Add(data_P2)
        PlotModel2.Axes.Add(defo_granular_P2)

        PlotModel2.Background = OxyColors.White
        PlotModel2.PlotAreaBackground = OxyColors.White

        Dim ResponseDS_probable = New LineSeries
        Dim ECAS_Sub_Conc As Double
        Dim ECAS_Sub_Conc_def_constr As Double
        Dim def_horiz_constr As Double
        Dim defor_plus_prob As Double
        Dim deflex_plus_prob As Double
        Dim beta0 As Double
        Dim beta1_DL As Double
        Dim beta2_I As Double
        Dim beta3_NT As Double
        ' Both ECAS values are scaled by 10^6, so the common factor cancels in the ratio taken
        ' below.
        ECAS_Sub_Conc = Val(TextBoxECASconsom.Text) * (1 * 10 ^ 6)
        ECAS_Sub_Conc_def_constr = Val(TextBoxECASconcep.Text) * (1 * 10 ^ 6)
        ' A design ECAS of zero or below (an empty box reads 0) becomes 1e-6 before it divides the
        ' consumed ECAS in the ratio below, so nothing consumed gives a ratio of 0, not 0 / 0.
        If ECAS_Sub_Conc_def_constr <= 0 Then ECAS_Sub_Conc_def_constr = 0.000001
        Dim NT As Double = 0
        Dim L As Double
        Dim Nb As Integer
        L = Val(TextBoxL.Text)
        Nb = Val(TextBoxNess.Text)
        Dim DL As Double
        ' DL is L per Nb above 80, rounded to a whole number and echoed to TextBoxDL. L 400 with
        ' Nb 4 gives 20.
        DL = L / Nb - 80
        DL = Math.Round((DL), 0)
        TextBoxDL.Text = DL
        beta0 = -0.0021
        beta1_DL = 0.458
        beta2_I = 0.000255
        beta3_NT = -2.25
        ' z = beta0·DL + beta1·(consumed / design × 100) + beta2·NT + beta3, with NT fixed at 0.
        ' For DL 20 and a 1% ratio, z = −0.042 + 0.458 − 2.25 = −1.834, so p ≈ 0.1378 and the
        ' label shows 13.78 %.
        deflex_plus_prob = (Math.Exp((beta0 * DL) + (beta1_DL * ((ECAS_Sub_Conc / ECAS_Sub_Conc_def_constr) * 100)) + (beta2_I * NT) + beta3_NT) / (1 + Math.Exp((beta0 * DL) + (beta1_DL * ((ECAS_Sub_Conc / ECAS_Sub_Conc_def_constr) * 100)) + (beta2_I * NT) + beta3_NT)))
        ' Any language other than French gets the English label.
        If General.French Then
            Label_pss.Text = "Probabilité de l'état de shakedown : " & Math.Round(deflex_plus_prob * 100, 2) & " %"
        Else
            Label_pss.Text = "Probability of shakedown state : " & Math.Round(deflex_plus_prob * 100, 2) & " %"
        End If
        ' A row count of 1 counts as an empty grid here; the curve is built only when at least one
        ' grid has more rows than that.
        Dim cnt_X_G As Integer = DataGridXYZ_Granular.Rows.Count
        Dim cnt_X_S As Integer = DataGridXYZ_Suelo.Rows.Count

        Dim Posicion_x As Double
        Dim defo_total As Double
        Dim defo_total_SLS As Double
        Dim defo_total_SLS_prob As Double

        ' 9999 is the start of the running minimum of the probable curve.
        defor_plus_prob = 9999
        If cnt_X_G <> 1 Or cnt_X_S <> 1 Then
            If cnt_X_G = 1 Then
                cnt_X_G = cnt_X_S
            End If
            ' The loop stops at Count − 2, so the last grid row is never read. Rows of the two
            ' grids are paired by index, so the soil grid must hold at least as many rows as the
            ' loop reads.
            For i = 0 To cnt_X_G - 2
                def_horiz_constr = 0
                If cnt_X_G <> 1 Then
                    def_horiz_constr = DataGridXYZ_Granular.Rows(i).Cells(1).Value
                    Posicion_x = DataGridXYZ_Granular.Rows(i).Cells(0).Value
                End If
                ' The total per row is granular plus soil, the same total that sum held in
                ' deformacion_transv_granulares.
                If cnt_X_S <> 1 Then def_horiz_constr += DataGridXYZ_Suelo.Rows(i).Cells(1).Value
                defo_total = def_horiz_constr * 0.175
                ' Same blend as the probable curve in deformacion_transv_granulares, but with this
                ' sub's p. With p = 0.1378 and a total of −1, the point is −0.1378 × 0.175 −
                ' 0.8622 ≈ −0.886.
                defo_total_SLS = (deflex_plus_prob * (defo_total)) + ((1 - deflex_plus_prob) * def_horiz_constr)
                defo_total_SLS_prob = defo_total_SLS
                If (defo_total_SLS_prob < defor_plus_prob) Then
                    defor_plus_prob = defo_total_SLS_prob
                End If
                ResponseDS_probable.Points.Add(New DataPoint(Posicion_x, defo_total_SLS_prob))
            Next
            ' Shows the deepest probable value with its sign flipped, in scientific format, so
            ' −0.886 appears as 8.86E-1. When both grids are empty this box keeps its old text.
            TextBoxDPcrit.Text = Format(-defor_plus_prob, "0.00E0")
        End If

        ResponseDS_probable.InterpolationAlgorithm = InterpolationAlgorithms.CanonicalSpline
        ResponseDS_probable.Title = "Plus probable"
        PlotModel2.Series.Add(ResponseDS_probable)
        PlotViewDP_Prob.Model = PlotModel2

    End Sub

End Class
