' Builds and refreshes the result displays of the results form and translates its captions.
' plot_3DPerezModel first has ActualizarPlotZ_PerezModel fill the shared plotZ_PerezModel grid
' from the evaluation-point results, then draws it as an OxyPlot heat map over the plotX and plotY
' extents. A group of input handlers recomputes the consumed ECAS, the probable transverse
' deformation and the normal-law chart, in that order, whenever a design input changes. Zr turns a
' reliability level into a factor by linear interpolation in a fixed table, and UpdateChartNormal
' uses it to draw two bounding lines beside the nominal line. language_Load sets every caption and
' refills the combo lists for French or English.
Imports OxyPlot

Partial Public Class frmResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' tipo selects the damage type (0 to 3) and pos selects a row in the depth-dependent result
    ''' arrays. Both are passed straight to ActualizarPlotZ_PerezModel, which runs first so that
    ''' plotZ_PerezModel is filled before the heat map takes it as its data.
    ''' </summary>
    Sub plot_3DPerezModel(pos As Integer, tipo As Integer)

        'Esta sub-Routine es el que dibuja el grafico 3d-top.

        ActualizarPlotZ_PerezModel(pos, tipo)

        ' Only tipo 2 shows the depth selector. Type 3 shows the deformation panel only when
        ' PerformanceModel_Soil_PermDef is set, and every other tipo hides all three controls.
        If tipo = 2 Then    'Si el grafico es debido a dano concentrado

            pnlDeformGranulares.Visible = True

            lblDepthDamage.Visible = True

            ComboBoxDepthDamageGranular.Visible = True

        ElseIf tipo = 3 Then    'Si el grafico en debido a deformacion del suelo

            If PerformanceModel_Soil_PermDef Then
                pnlDeformGranulares.Visible = True
            Else
                pnlDeformGranulares.Visible = False
            End If

            lblDepthDamage.Visible = False

            ComboBoxDepthDamageGranular.Visible = False

        Else                'En el resto de los casos

            pnlDeformGranulares.Visible = False

            lblDepthDamage.Visible = False

            ComboBoxDepthDamageGranular.Visible = False


        End If

        ' A new PlotModel is built on every call and replaces the previous model, so no series or
        ' axes carry over from an earlier draw.
        Dim PM As New PlotModel()
        PM.Title = Me.ComboBoxTypeDamage.Text
        PM.TitleFontSize = 14


        ' Values outside the color axis range are drawn gray when above it and black when below
        ' it. The Jet palette with 500 steps covers the values in between.
        Dim ColorAxisxr As New OxyPlot.Axes.LinearColorAxis
        ColorAxisxr.HighColor = OxyColors.Gray
        ColorAxisxr.LowColor = OxyColors.Black
        ColorAxisxr.Position = OxyPlot.Axes.AxisPosition.Right
        ColorAxisxr.Palette = OxyPalettes.Jet(500)

        ' No title is set for a tipo outside 0 to 3, and that axis then has no caption.
        If tipo = 0 Then

            ColorAxisxr.Title = "Nf (1E6)"

        ElseIf tipo = 1 Then

            ColorAxisxr.Title = "εp (με)"

        ElseIf tipo = 2 Then

            ColorAxisxr.Title = "εp rate (με)"

        ElseIf tipo = 3 Then

            ColorAxisxr.Title = "Nr (1E6)"

        End If

        PM.Axes.Add(ColorAxisxr)

        'Eje-x
        Dim Xaxis As New Axes.LinearAxis()
        Xaxis.Position = OxyPlot.Axes.AxisPosition.Bottom

        ' If neither French nor English is set, both distance axes are left without a title.
        If French Then
            Xaxis.Title = "Distance transversale (mm)"
        ElseIf English Then
            Xaxis.Title = "Transversal distance (mm)"
        End If

        Xaxis.MajorGridlineStyle = OxyPlot.LineStyle.Solid
        Xaxis.MinorGridlineStyle = OxyPlot.LineStyle.LongDash
        Xaxis.Position = OxyPlot.Axes.AxisPosition.Bottom
        PM.Axes.Add(Xaxis)

        'Eje-y
        Dim Yaxis As New Axes.LinearAxis()
        Yaxis.MajorGridlineStyle = OxyPlot.LineStyle.Solid
        Yaxis.MinorGridlineStyle = OxyPlot.LineStyle.LongDash

        If French Then
            Yaxis.Title = "Distance longitudinale (mm)"
        ElseIf English Then
            Yaxis.Title = "Longitudinal distance (mm)"
        End If

        PM.Axes.Add(Yaxis)

        'Grafico plot_3dom_EA
        PM.Background = OxyColors.White
        PM.PlotAreaBackground = OxyColors.White
        ' The heat map spans from the first to the last entry of plotX and plotY, so both arrays
        ' must be in ascending order for the image to be oriented correctly.
        Dim TopView As New Series.HeatMapSeries
        TopView.Y0 = plotY(0)
        TopView.Y1 = plotY(plotY.Length - 1)
        TopView.X0 = plotX(0)
        TopView.X1 = plotX(plotX.Length - 1)
        ' The first index of Data runs along X and the second along Y, which matches the ReDim of
        ' plotZ_PerezModel as (plotX count, plotY count).
        TopView.Data = plotZ_PerezModel
        PM.Series.Add(TopView)
        Me.Plot_Performance.Model = PM

    End Sub

    ''' <summary>
    ''' ReDim discards the previous grid and zero-fills a new one, so any cell no evaluation point
    ''' reaches stays 0, as does the whole grid for an unknown tipo.
    ''' </summary>
    Sub ActualizarPlotZ_PerezModel(pos As Integer, tipo As Integer)

        'Esta sub-rutina determina la matriz plotX y plotZ , los valores necesarios para dibujar
        'el grafico Top-View del daï¿½o equivalente

        ReDim plotZ_PerezModel(Val(plotX.Length) - 1, Val(plotY.Length) - 1)

        ' x_i and y_i walk the grid with Y varying fastest: with three plotY entries, j = 1..3
        ' fill (0,0), (0,1) and (0,2), and j = 4 moves on to (1,0). NEvalPoints must not exceed
        ' the number of grid cells, or the index leaves the array.
        Dim x_i As Integer = 0
        Dim y_i As Integer = 0

        ' Both branches are identical except that this one reads the _Reference arrays. A change
        ' to one branch has to be made in the other as well.
        If CheckBoxReferenceDamage.Checked Then  'camion de referencia

            For j = 1 To NEvalPoints

                If tipo = 0 Then    'daï¿½o por fatiga

                    ' A life above 1E8 or at or below zero is shown as 100, which is 1E8 expressed
                    ' in millions. The plotted value therefore never exceeds 100, and for example
                    ' 2.5E7 becomes 25.
                    If ((StrLoiEndommagement.DureedeVieFatigue_Reference(1, j) > 10 ^ 8) Or (0 >= StrLoiEndommagement.DureedeVieFatigue_Reference(1, j))) Then

                        plotZ_PerezModel(x_i, y_i) = 100

                    Else

                        plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieFatigue_Reference(1, j) / 10 ^ 6

                    End If

                ElseIf tipo = 1 Then    'deformacion del ac

                    ' The multiplication by 1E6 turns a strain into microstrain, the unit shown in
                    ' the color-axis title.
                    plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieACDeform_Reference(pos, j) * 1000000

                ElseIf tipo = 2 Then    'deformacion de las granulares

                    ' The granular result row is offset from pos by c_Granulares + 1, so pos
                    ' counts from the first granular row and not from the first result row.
                    plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieGranular_Reference(pos + c_Granulares + 1, j)

                ElseIf tipo = 3 Then    'deformacion del suelo

                    ' Only the repetition measure is capped at 100. The accumulated-damage branch
                    ' below divides without any cap.
                    If PerformanceModel_Soil_Nr Then    'medida en repeticiones de ejes para provocar el 0,5" de orniera

                        If ((StrLoiEndommagement.DureedeVieOrniere_Reference(1, j) > 10 ^ 8) Or (0 >= StrLoiEndommagement.DureedeVieOrniere_Reference(1, j))) Then

                            plotZ_PerezModel(x_i, y_i) = 100

                        Else

                            plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieOrniere_Reference(1, j) / 10 ^ 6

                        End If

                    Else    'medida en porcentaje de daï¿½o acumulado

                        plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieOrniere_Reference(1, j) / 10 ^ 6

                    End If

                End If

                ' When y_i reaches the last plotY index, it wraps to 0 and the column advances.
                If y_i = plotY.Length - 1 Then

                    y_i = 0
                    x_i = x_i + 1

                Else

                    y_i = y_i + 1

                End If

            Next

        Else    'camion de diseï¿½o

            For j = 1 To NEvalPoints

                If tipo = 0 Then    'daï¿½o por fatiga

                    If ((StrLoiEndommagement.DureedeVieFatigue(1, j) > 10 ^ 8) Or (0 >= StrLoiEndommagement.DureedeVieFatigue(1, j))) Then

                        plotZ_PerezModel(x_i, y_i) = 100

                    Else

                        plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieFatigue(1, j) / 10 ^ 6

                    End If

                ElseIf tipo = 1 Then    'deformacion del ac

                    plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieACDeform(pos, j) * 1000000

                ElseIf tipo = 2 Then    'deformacion de las granulares

                    plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieGranular(pos + c_Granulares + 1, j)

                ElseIf tipo = 3 Then    'deformacion del suelo

                    If PerformanceModel_Soil_Nr Then    'medida en repeticiones de ejes para provocar el 0,5" de orniera

                        If ((StrLoiEndommagement.DureedeVieOrniere(1, j) > 10 ^ 8) Or (0 >= StrLoiEndommagement.DureedeVieOrniere(1, j))) Then

                            plotZ_PerezModel(x_i, y_i) = 100

                        Else

                            plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieOrniere(1, j) / 10 ^ 6

                        End If

                    Else    'medida en porcentaje de daï¿½o acumulado

                        plotZ_PerezModel(x_i, y_i) = StrLoiEndommagement.DureedeVieOrniere(1, j) / 10 ^ 6

                    End If

                End If

                If y_i = plotY.Length - 1 Then  'plotY.Length - 1 son la cantidad de puntos en vertical

                    y_i = 0
                    x_i = x_i + 1

                Else

                    y_i = y_i + 1

                End If

            Next

        End If



    End Sub

    ''' <summary>
    ''' The depth, stress-type and reference-truck controls all redraw through plot3D with both
    ''' current selections, so a change in any one of them keeps the other selection.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxStressType.SelectedIndexChanged

        plot3D(ComboBoxDepth.SelectedIndex, ComboBoxStressType.SelectedIndex)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxDepth.SelectedIndexChanged

        plot3D(ComboBoxDepth.SelectedIndex, ComboBoxStressType.SelectedIndex)

    End Sub

    Private Sub ck_reference_CheckedChanged(sender As Object, e As EventArgs) Handles ck_reference.CheckedChanged

        plot3D(ComboBoxDepth.SelectedIndex, ComboBoxStressType.SelectedIndex)

    End Sub

    ''' <summary>
    ''' The meaning of each index depends on PerformanceModel_Granular_PermDef. With granular
    ''' deformation there are three views (total, granular, soil); without it, index 1 stands for
    ''' the soil view. An index with no branch leaves the visibility as it was.
    ''' </summary>
    Private Sub cb_CrossSection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_CrossSection.SelectedIndexChanged


        If PerformanceModel_Granular_PermDef Then

            If Me.cb_CrossSection.SelectedIndex = 0 Then
                Me.PlotDeformTransv_Total.Visible = True
                Me.PlotDeformTransv_Granular.Visible = False
                Me.PlotDeformTransv_Suelo.Visible = False
            ElseIf Me.cb_CrossSection.SelectedIndex = 1 Then
                Me.PlotDeformTransv_Total.Visible = False
                Me.PlotDeformTransv_Granular.Visible = True
                Me.PlotDeformTransv_Suelo.Visible = False
            ElseIf Me.cb_CrossSection.SelectedIndex = 2 Then
                Me.PlotDeformTransv_Total.Visible = False
                Me.PlotDeformTransv_Granular.Visible = False
                Me.PlotDeformTransv_Suelo.Visible = True
            End If

        Else

            If Me.cb_CrossSection.SelectedIndex = 0 Then
                Me.PlotDeformTransv_Total.Visible = True
                Me.PlotDeformTransv_Granular.Visible = False
                Me.PlotDeformTransv_Suelo.Visible = False
            ElseIf Me.cb_CrossSection.SelectedIndex = 1 Then
                Me.PlotDeformTransv_Total.Visible = False
                Me.PlotDeformTransv_Granular.Visible = False
                Me.PlotDeformTransv_Suelo.Visible = True

            End If

        End If

    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click

        ' Report generation is handed over to frmStart.Imprimir_PDF.
        Call frmStart.Imprimir_PDF()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub ContentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContentsToolStripMenuItem.Click

        '  Show the help contents page in the help file.    

        Dim strFileName As String

        ' Any state other than English, including neither flag set, opens the French help file.
        If English Then

            strFileName = IO.Path.Combine(Application.StartupPath, "renriLio_EN.chm")

        Else

            strFileName = IO.Path.Combine(Application.StartupPath, "renriLio_FR.chm")

        End If

        ' The help file is looked up next to the executable and opened at the ModuleResults.htm
        ' topic.
        Help.ShowHelp(Me.ParentForm, strFileName, HelpNavigator.Topic, "ModuleResults.htm")

    End Sub

    ''' <summary>
    ''' If neither language flag is set, no caption changes, but the language menu items on frmStart
    ''' are still disabled at the end.
    ''' </summary>
    Public Sub language_Load()

        If French Then

            Me.Text = "Synthèse des résultats"
            Me.FileToolStripMenuItem.Text = "Fichier"
            Me.PrintPreviewToolStripMenuItem.Text = "Télécharger le rapport (PDF)"
            Me.ExitToolStripMenuItem.Text = "Quitter"
            Me.HelpToolStripMenuItem.Text = "Aide"
            Me.ContentsToolStripMenuItem.Text = "Guide de l'utilisateur"
            Me.TabPage0.Text = "Impact du véhicule hors normes"
            Me.LabelEqDamage.Text = "Indicateurs de dommages équivalents"
            Me.LabelResponse.Text = "Évaluation de la réponse mécanique de la chaussée"
            Me.LabelStressType.Text = "Contrainte"
            Me.LabelDepth.Text = "Profondeur (mm)"
            Me.ck_reference.Text = "Camion de référence"
            Me.LabelCrossSection.Text = "Déformation permanente (section transversale)"

            With Me.DataGridView1
                .Columns(0).HeaderText = "Indicateur d'endommagement"
                .Columns(1).HeaderText = "Véhicule hors normes"
                .Columns(2).HeaderText = "Camion de référence"
                .Columns(3).HeaderText = "Dommages équivalents"
            End With

            With Me.tablePavement
                .Columns(0).HeaderText = "Id."
                .Columns(1).HeaderText = "Matériau"
                .Columns(2).HeaderText = "Profondeur" & vbCrLf & "(mm)"
                .Columns(3).HeaderText = "Épaisseur" & vbCrLf & "(mm)"
                .Columns(4).HeaderText = "Modulus" & vbCrLf & "(MPa)"
                .Columns(5).HeaderText = "μ"
                .Columns(6).HeaderText = "Déformation critique (με)"
                .Columns(7).HeaderText = "Interface"
            End With

            Me.TabPage2.Text = "Évaluation des performances"
            Me.CheckBoxReferenceDamage.Text = "Camion de référence"
            Me.LabelTypeDamage.Text = "Type de dommage"
            Me.lblDepthDamage.Text = "Profondeur (mm)"
            Me.LabelPBD.Text = "Déformation permanente (critère PBD)"

            With Me.ComboBoxStressType
                .Items.Clear()
                .Items.Add("Contrainte X")
                .Items.Add("Contrainte Y")
                .Items.Add("Contrainte Z")
                .Items.Add("Déformation X")
                .Items.Add("Déformation Y")
                .Items.Add("Déformation Z")
                .Items.Add("Contrainte principale 1")
                .Items.Add("Contrainte principale 3")
            End With

            ' The damage-type items are added in the order of the tipo codes 0 to 3 used by
            ' ActualizarPlotZ_PerezModel. Items.Clear drops the current selection of both combos,
            ' so the user must choose again after this runs.
            With Me.ComboBoxTypeDamage
                .Items.Clear()
                .Items.Add("Enrobé bitumineux (fatigue)")
                .Items.Add("Enrobé bitumineux (déformation permanente)")
                .Items.Add("Matériaux granulaires (déformation permanente)")
                .Items.Add("Sol (déformation permanente)")
            End With


        ElseIf English Then

            Me.Text = "Summary of results"
            Me.FileToolStripMenuItem.Text = "File"
            Me.PrintPreviewToolStripMenuItem.Text = "Download Report (PDF)"
            Me.ExitToolStripMenuItem.Text = "Exit"
            Me.HelpToolStripMenuItem.Text = "Help"
            Me.ContentsToolStripMenuItem.Text = "Contents"
            Me.TabPage0.Text = "Impact of non-standard vehicle"
            Me.LabelEqDamage.Text = "Equivalent damage indicators"
            Me.LabelResponse.Text = "Pavement mechanical response assessment"
            Me.LabelStressType.Text = "Stress"
            Me.LabelDepth.Text = "Depth (mm)"
            Me.ck_reference.Text = "Reference truck"
            Me.LabelCrossSection.Text = "Permanent deformation (cross section)"

            With Me.DataGridView1
                .Columns(0).HeaderText = "Damage indicator"
                .Columns(1).HeaderText = "JALVETRA Vehicle"
                .Columns(2).HeaderText = "Reference truck"
                .Columns(3).HeaderText = "Equivalent damage"
            End With

            With Me.tablePavement
                .Columns(0).HeaderText = "Id."
                .Columns(1).HeaderText = "Material"
                .Columns(2).HeaderText = "Depth" & vbCrLf & "(mm)"
                .Columns(3).HeaderText = "Thickness" & vbCrLf & "(mm)"
                .Columns(4).HeaderText = "Modulus" & vbCrLf & "(MPa)"
                .Columns(5).HeaderText = "μ"
                .Columns(6).HeaderText = "Critical strain (με)"
                .Columns(7).HeaderText = "Interface"
            End With

            Me.TabPage2.Text = "Performance evaluation"
            Me.CheckBoxReferenceDamage.Text = "Reference truck"
            Me.LabelTypeDamage.Text = "Type of damage"
            Me.lblDepthDamage.Text = "Depth (mm)"
            Me.LabelPBD.Text = "Permanent deformation (PBD criterion)"

            With Me.ComboBoxStressType
                .Items.Clear()
                .Items.Add("Stress X")
                .Items.Add("Stress Y")
                .Items.Add("Stress Z")
                .Items.Add("Strain X")
                .Items.Add("Strain Y")
                .Items.Add("Strain Z")
                .Items.Add("Principal Stress 1")
                .Items.Add("Principal Stress 3")
            End With

            With ComboBoxTypeDamage
                .Items.Clear()
                .Items.Add("Asphalt concrete (fatigue)")
                .Items.Add("Asphalt concrete (permanent deformation)")
                .Items.Add("Granular materials (permanent deformation)")
                .Items.Add("Subgrade soil (permanent deformation)")
            End With

        End If

        ' Both language items on frmStart are disabled whichever branch ran.
        frmStart.EnglishToolStripMenuItem2.Enabled = False
        frmStart.FrenchToolStripMenuItem2.Enabled = False

    End Sub

    ''' <summary>
    ''' Draws the deformation expected from the number of axles: a nominal line and two lines whose
    ''' ECAS is moved by St·S0, plus a single point for the entered critical case.
    ''' </summary>
    Private Sub UpdateChartNormal()

        Dim M_DeformSol As Double = Val(Me.DPadm.Text)

        ' Val returns a Double, and it is kept as a Double, so a fractional design ECAS is
        ' preserved here.
        Dim Nsh As Double = Val(Me.TextBoxECASconcep.Text)

        Dim S0 As Double = Val(Me.NumericUpDownS0.Text)
        ' Zr returns a negative value for any reliability above 50, so St·S0 is negative there and
        ' Nsh + St·S0 lies below Nsh.
        Dim St As Double = Zr(Me.NumericUpDownR.Value)

        Dim Nmin As Integer = Math.Round(Nsh - (St * S0), 0)
        Dim Nmax As Integer = Math.Round(Nsh + (St * S0), 0)

        Dim Nt As Integer = Val(frmLoad.NAxles.Text)

        ' Series 0 to 3 are addressed directly, so the chart must hold at least four series
        ' whenever it holds any.
        If Chart1.Series.Count <> 0 Then

            Chart1.Series(0).Points.Clear()
            Chart1.Series(1).Points.Clear()
            Chart1.Series(2).Points.Clear()
            Chart1.Series(3).Points.Clear()

            ' The axis titles are always set in French, whatever the language flags.
            Chart1.ChartAreas(0).AxisX.Minimum = 1
            Chart1.ChartAreas(0).AxisX.Maximum = 20
            Chart1.ChartAreas(0).AxisX.Title = "Nombre d'essieux"
            Chart1.ChartAreas(0).AxisY.Title = "Déformation permanente considérée" & vbCrLf & "dans la conception (en mm)"

            ' The loop reuses Nt as the axle counter from 0 to 20, which replaces the value read
            ' from frmLoad above.
            For Nt = 0 To 20

                ' Each line is linear in the number of axles. For example, with DPadm = 12.5 and
                ' Nsh = 5, the point at 20 axles is 12.5·20/5E6 = 5E-5.
                Chart1.Series(0).Points.AddXY(Nt, M_DeformSol * (Nt / (Nsh * 10 ^ 6)))
                ' With R = 90 (St = −1.282) and S0 = 0.45, St·S0 ≈ −0.577. Series 1 then divides
                ' by a smaller ECAS and rises faster than the nominal line, and series 2 rises
                ' more slowly.
                Chart1.Series(1).Points.AddXY(Nt, M_DeformSol * (Nt / ((Nsh + St * S0) * 10 ^ 6)))
                Chart1.Series(2).Points.AddXY(Nt, M_DeformSol * (Nt / ((Nsh - St * S0) * 10 ^ 6)))

            Next

            ' The marker point uses the axle count and the critical deformation typed by the user,
            ' and replaces the loop values.
            Nt = Val(TextBoxNess.Text)
            M_DeformSol = Val(TextBoxDPcrit.Text)

            Chart1.Series(3).Points.AddXY(Nt, M_DeformSol)

        End If

    End Sub

    ''' <summary>
    ''' Returns the normal density at x when cumulative is False. Otherwise it returns the
    ''' trapezoidal area under that density from 0 to x, using 100 equal steps. With mean 0,
    ''' standard deviation 1 and x = 1, the result is about 0.3413.
    ''' </summary>
    Private Function CDF(ByVal x As Double, ByVal mean As Double, ByVal standard_dev As Double, ByVal cumulative As Boolean)

        Dim result, a, b As Double

        a = 0
        b = x

        Dim dn As Double = 100

        Dim i As Double
        Dim sum As Double = 0

        For i = 1 To dn - 1

            sum = sum + f_func(a + i * (b - a) / dn, mean, standard_dev)

        Next

        ' Trapezoid rule: the two end points have half weight, the 99 inner points have full
        ' weight, and the sum is multiplied by the step width (b − a)/100.
        result = ((b - a) / dn) * ((f_func(a, mean, standard_dev) / 2) + sum + (f_func(b, mean, standard_dev) / 2))

        If cumulative = False Then
            CDF = f_func(x, mean, standard_dev)
        Else
            CDF = result
        End If

    End Function

    Private Function f_func(ByVal u As Double, ByVal mean As Double, ByVal standard_dev As Double)
        ' Normal probability density with the given mean and standard deviation.
        f_func = (1 / (standard_dev * Math.Sqrt(2 * Math.PI))) * (Math.Exp(-((u - mean) ^ 2) / (2 * standard_dev ^ 2)))
    End Function

    ''' <summary>
    ''' Linear interpolation between neighbouring rows of the reliability table. For R = 87.5 the
    ''' search stops at row 7 (90), and the value between rows 6 and 7 is −1.037 + (−0.245)(2.5/5) ≈
    ''' −1.160.
    ''' </summary>
    Private Function Zr(ByVal R As Double) As Double

        ' Row 0 is never filled or read. Column 0 holds the reliability level, and column 1 holds
        ' the factor returned for it.
        Dim TRP(18, 1) As Double    '18 filas de responsabilidad y 1 columnas de responsabilidad
        TRP(1, 0) = 50
        TRP(1, 1) = 0.0
        TRP(2, 0) = 60
        TRP(2, 1) = -0.25300000000000000
        TRP(3, 0) = 70
        TRP(3, 1) = -0.52400000000000000
        TRP(4, 0) = 75
        TRP(4, 1) = -0.67400000000000000
        TRP(5, 0) = 80
        TRP(5, 1) = -0.84100000000000000
        TRP(6, 0) = 85
        TRP(6, 1) = -1.03700000000000000
        TRP(7, 0) = 90
        TRP(7, 1) = -1.28200000000000000
        TRP(8, 0) = 91
        TRP(8, 1) = -1.34000000000000000
        TRP(9, 0) = 92
        TRP(9, 1) = -1.40500000000000000
        TRP(10, 0) = 93
        TRP(10, 1) = -1.47600000000000000
        TRP(11, 0) = 94
        TRP(11, 1) = -1.55500000000000000
        TRP(12, 0) = 95
        TRP(12, 1) = -1.64500000000000000
        TRP(13, 0) = 96
        TRP(13, 1) = -1.75400000000000000
        TRP(14, 0) = 97
        TRP(14, 1) = -1.88100000000000000
        TRP(15, 0) = 98
        TRP(15, 1) = -2.05400000000000000
        TRP(16, 0) = 99
        TRP(16, 1) = -2.32700000000000000
        TRP(17, 0) = 99.9
        TRP(17, 1) = -3.09000000000000000
        TRP(18, 0) = 99.99
        TRP(18, 1) = -3.75000000000000000


        Dim i As Integer = 2


        ' Stops at the first row, from row 2 on, whose reliability is not below R, and
        ' interpolates between it and the row before it. An exact table value therefore
        ' comes back unchanged: R = 90 stops at row 7 and returns -1.282, and R = 95 returns
        ' -1.645.
        Do While (TRP(i, 0) < R And i < 18)
            i = i + 1
        Loop

        ' R = 0 returns 0 directly. Any other R below 60 extrapolates from rows 1 and 2, so R = 40
        ' gives +0.253. Any R above 99.99 extrapolates from rows 17 and 18.
        Zr = 0

        If R <> 0 Then
            Zr = Interpolate(TRP(i - 1, 0), TRP(i - 1, 1), TRP(i, 0), TRP(i, 1), R, True)
        End If

    End Function

    ''' <summary>
    ''' Straight-line value at dblFindIndex through (dblIndex1, dblValue1) and (dblIndex2,
    ''' dblValue2). Outside that range it extends the same line.
    ''' </summary>
    Private Function Interpolate(dblIndex1 As Double, dblValue1 As Double, dblIndex2 As Double, dblValue2 As Double, dblFindIndex As Double, Optional boolExtrapolate As Boolean = True) As Double

        Dim dblDivider As Double
        Dim Zr As Double

        dblDivider = (dblIndex2 - dblIndex1)
        Zr = dblValue1 + ((dblValue2 - dblValue1) * (dblFindIndex - dblIndex1)) / (dblDivider)


        Interpolate = Zr

    End Function

    ''' <summary>
    ''' calcul_ECAScons runs first, so TextBoxECASconsom holds the new value before the other two
    ''' routines run. Because TextBoxECASconsom is also in the handler list, writing to it calls
    ''' this handler again. That nested call writes the same text, so no further TextChanged
    ''' follows.
    ''' </summary>
    Private Sub TextBoxECASconcep_TextChanged(sender As Object, e As EventArgs) Handles TextBoxECASconcep.TextChanged, TextBoxECASconsom.TextChanged, TextBoxTauxAccr.TextChanged, NumericUpDownR.ValueChanged, NumericUpDownAnneePass.TextChanged, NumericUpDownAnneeConstr.TextChanged, TextBoxDureeVie.TextChanged, TextBoxL.TextChanged, TextBoxDL.TextChanged, TextBoxNess.TextChanged, TextBoxDPcrit.TextChanged, DPadm.ValueChanged, NumericUpDownS0.ValueChanged, DPadm.TextChanged

        calcul_ECAScons()

        deformacion_transv_probable()

        UpdateChartNormal()

    End Sub

    ''' <summary>
    ''' Scales the design ECAS by the share of cumulative traffic reached at the passing year,
    ''' assuming traffic grows geometrically at the given rate.
    ''' </summary>
    Private Sub calcul_ECAScons()

        'Le calcul de ECASparcours est fait au niveau taux d'accroissement variable: Spread Sheet de FR

        Dim Nsh = Val(TextBoxECASconcep.Text)

        Dim ECASconstr As Double

        ' The rate is entered in percent, so 2 becomes 0.02.
        Dim i As Double = Val(TextBoxTauxAccr.Text) / 100 'le variable de rï¿½ponse du module--- taux d'accroissement en % transformï¿½ en fraction

        Dim Nconstr, Npassmi, Anneeconstr, Anneepassmi As Double

        Dim yx, yy As Double

        ' NumericUpDownAnneePass is only clamped when it changes itself. A later construction year
        ' can still make this difference negative.
        Anneepassmi = Val(NumericUpDownAnneePass.Value) - Val(NumericUpDownAnneeConstr.Value)

        Anneeconstr = Val(TextBoxDureeVie.Value)

        ' A growth rate of 0 uses the year counts directly, which gives the linear share.
        yx = ((1 + i) ^ Anneeconstr) - 1

        yy = (1 + i) ^ Anneepassmi - 1

        ' For i ≠ 0, N = ((1+i)^n − 1)/i is the sum of n years of traffic growing by i each year.
        If i = 0 Then
            Nconstr = Anneeconstr
            Npassmi = Anneepassmi
        Else
            Nconstr = yx / i
            Npassmi = yy / i
        End If

        ' Example: Nsh = 10, i = 0.02, a 20-year life and 5 years elapsed give Nconstr ≈ 24.297
        ' and Npassmi ≈ 5.204, so ECASconstr ≈ 10/24.297·5.204 ≈ 2.142.
        ECASconstr = (Nsh / Nconstr) * Npassmi

        ' The value is rounded to three decimals before it is written to the text box.
        TextBoxECASconsom.Text = Math.Round(ECASconstr, 3)

    End Sub

    ''' <summary>
    ''' Holds the passing year at or above the construction year. Setting Value raises ValueChanged
    ''' again, and that second call passes the test and stops.
    ''' </summary>
    Private Sub NumericUpDownAnneePass_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownAnneePass.ValueChanged

        If NumericUpDownAnneePass.Value < NumericUpDownAnneeConstr.Value Then
            NumericUpDownAnneePass.Value = NumericUpDownAnneeConstr.Value
        End If

    End Sub

End Class
