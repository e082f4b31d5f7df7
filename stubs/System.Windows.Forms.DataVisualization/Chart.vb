' Stand-in written for this project for the Chart control of System.Windows.Forms.DataVisualization.Charting.
' It keeps the series, areas, legends and titles the code gives it and draws them plainly: titles on top, a legend,
' and in each chart area a white plot with its axes, where each series is a polyline, markers or columns scaled to
' the axis range (automatic from the data where Minimum/Maximum are not set). No 3D, no smart label layout.

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' Draws a plain chart in place of the Windows Forms Chart control. OnPaint places the titles at
''' the top, lets each enabled legend take a strip of the space left, then splits the remaining
''' height among chart areas whose Position is Auto and hands each rectangle to DrawArea. DrawArea
''' first walks its series to find the X range and one Y range per axis, summing stacked columns per
''' X, and turns them into stepped ranges with RangeOf and NiceStep. It then draws the grid, tick
''' labels and axis titles, and walks the series a second time to draw columns, lines and markers.
''' Automatic positions are written back into Position and InnerPlotPosition as percentages.
''' </summary>
Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Private Shared ReadOnly PaletteColors As Color() = {Color.SteelBlue, Color.DarkOrange, Color.ForestGreen, Color.Firebrick,
        Color.MediumPurple, Color.SaddleBrown, Color.HotPink, Color.Gray, Color.Olive, Color.DarkCyan}

    Public ReadOnly Property Series As SeriesCollection
    Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
    Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
    Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
    ''' <summary>
    ''' BorderSkin is kept but never drawn here, unlike the real Chart, which draws the frame its
    ''' SkinStyle names.
    ''' </summary>
    Public ReadOnly Property BorderSkin As New BorderSkin()
    Public Property BorderlineColor As Color = Color.Black
    Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
    Public Property BorderlineWidth As Integer = 1
    ''' <summary>
    ''' Palette is kept but never read. Series without a colour take the fixed PaletteColors list by
    ''' their index, whereas the real Chart colours them from its palette, which is BrightPastel by
    ''' default.
    ''' </summary>
    Public Property Palette As ChartColorPalette = ChartColorPalette.None

    Public Sub New()
        Series = New SeriesCollection(Me)
        ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
        Legends = New ChartNamedElementCollection(Of Legend)(Me)
        Titles = New ChartNamedElementCollection(Of Title)(Me)
        BackColor = Color.White
        DoubleBuffered = True
        SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Invalidate()
    End Sub

    Private Function SeriesColor(s As Series) As Color
        If s.Color <> Color.Empty Then Return s.Color
        Return PaletteColors(Math.Max(0, Series.IndexOf(s)) Mod PaletteColors.Length)
    End Function

    Private Shared Function DashOf(style As ChartDashStyle) As DashStyle
        Select Case style
            Case ChartDashStyle.Dot : Return DashStyle.Dot
            Case ChartDashStyle.DashDot : Return DashStyle.DashDot
            ' Dash, DashDotDot and any other style fall back to a solid line here, whereas the
            ' real Chart draws each dash style as named.
            Case Else : Return DashStyle.Solid
        End Select
    End Function

    Private Shared Function Percent(r As RectangleF, p As ElementPosition) As RectangleF
        Return New RectangleF(r.Width * p.X / 100.0!, r.Height * p.Y / 100.0!, r.Width * p.Width / 100.0!, r.Height * p.Height / 100.0!)
    End Function

    Private Shared Sub SetPercent(p As ElementPosition, outer As RectangleF, r As RectangleF)
        p.X = (r.X - outer.X) / outer.Width * 100.0!
        p.Y = (r.Y - outer.Y) / outer.Height * 100.0!
        p.Width = r.Width / outer.Width * 100.0!
        p.Height = r.Height / outer.Height * 100.0!
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        Dim whole As New RectangleF(0, 0, Math.Max(1, Width), Math.Max(1, Height))
        Dim free As RectangleF = RectangleF.Inflate(whole, -4, -4)
        If BorderlineDashStyle <> ChartDashStyle.NotSet AndAlso BorderlineWidth > 0 Then
            Using pen As New Pen(BorderlineColor, BorderlineWidth) With {.DashStyle = DashOf(BorderlineDashStyle)}
                g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End If

        For Each t As Title In Titles
            If t.Text <> "" Then
                Dim sz As SizeF = g.MeasureString(t.Text, t.Font, CInt(free.Width))
                Using f As New StringFormat() With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, Brushes.Black, New RectangleF(free.X, free.Y, free.Width, sz.Height), f)
                End Using
                free.Y += sz.Height + 2 : free.Height -= sz.Height + 2
            End If
        Next

        For Each lg As Legend In Legends
            free = DrawLegend(g, lg, whole, free)
        Next

        For i As Integer = 0 To ChartAreas.Count - 1
            Dim area As ChartArea = ChartAreas(i)
            Dim r As RectangleF
            If area.Position.Auto Then
                Dim h As Single = free.Height / ChartAreas.Count
                r = New RectangleF(free.X, free.Y + i * h, free.Width, h)
                SetPercent(area.Position, whole, r)
            Else
                r = Percent(whole, area.Position)
            End If
            DrawArea(g, area, r)
        Next
    End Sub

    ''' <summary>The series drawn in an area or listed in a legend: those naming it, and those naming none that exists.</summary>
    Private Function SeriesOf(area As ChartArea) As List(Of Series)
        Dim list As New List(Of Series)
        For Each s As Series In Series
            Dim known As Boolean = False
            For Each a As ChartArea In ChartAreas
                If a.Name = s.ChartArea Then known = True
            Next
            If s.ChartArea = area.Name OrElse (Not known AndAlso area Is ChartAreas(0)) Then list.Add(s)
        Next
        Return list
    End Function

    Private Function DrawLegend(g As Graphics, lg As Legend, whole As RectangleF, free As RectangleF) As RectangleF
        If Not lg.Enabled Then Return free
        Dim items As New List(Of Series)
        For Each s As Series In Series
            Dim known As Boolean = False
            For Each l As Legend In Legends
                If l.Name = s.Legend Then known = True
            Next
            If s.IsVisibleInLegend AndAlso (s.Legend = lg.Name OrElse (Not known AndAlso lg Is Legends(0))) Then items.Add(s)
        Next
        If items.Count = 0 Then Return free
        If lg.LegendItemOrder = LegendItemOrder.ReversedSeriesOrder Then items.Reverse()

        Dim font As Font = Me.Font
        Dim lineH As Single = font.GetHeight(g) + 4
        Dim widths As New List(Of Single)
        For Each s As Series In items
            widths.Add(g.MeasureString(If(s.LegendText <> "", s.LegendText, s.Name), font).Width + 26)
        Next
        Dim totalW As Single = 0
        For Each w As Single In widths : totalW += w : Next
        Dim maxW As Single = 0
        For Each w As Single In widths : maxW = Math.Max(maxW, w) : Next

        Dim r As RectangleF
        Dim vertical As Boolean = (lg.Docking = Docking.Right)
        If Not lg.Position.Auto Then
            r = Percent(whole, lg.Position)
            vertical = vertical AndAlso r.Height > r.Width
        ElseIf vertical Then
            r = New RectangleF(free.Right - maxW - 4, free.Y, maxW + 4, Math.Min(free.Height, items.Count * lineH + 4))
            free.Width -= r.Width
        Else
            Dim rows As Integer = CInt(Math.Ceiling(totalW / Math.Max(1, free.Width)))
            Dim h As Single = Math.Max(1, rows) * lineH + 4
            r = New RectangleF(free.X, If(lg.Docking = Docking.Top, free.Y, free.Bottom - h), free.Width, h)
            If lg.Docking = Docking.Top Then free.Y += h
            free.Height -= h
        End If
        If lg.BackColor <> Color.Empty Then
            Using b As New SolidBrush(lg.BackColor) : g.FillRectangle(b, r) : End Using
        End If
        If lg.BorderColor <> Color.Empty Then
            Using p As New Pen(lg.BorderColor) : g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height) : End Using
        End If

        Dim x As Single = r.X + 2, y As Single = r.Y + 2
        If Not vertical AndAlso lg.Alignment = StringAlignment.Center AndAlso totalW < r.Width Then x = r.X + (r.Width - totalW) / 2
        For i As Integer = 0 To items.Count - 1
            Dim s As Series = items(i)
            If Not vertical AndAlso x + widths(i) > r.Right AndAlso x > r.X + 2 Then
                x = r.X + 2 : y += lineH
            End If
            Using b As New SolidBrush(SeriesColor(s))
                g.FillRectangle(b, x, y + lineH / 2 - 5, 18, 8)
            End Using
            g.DrawString(If(s.LegendText <> "", s.LegendText, s.Name), font, Brushes.Black, x + 22, y)
            If vertical Then y += lineH Else x += widths(i)
        Next
        Return free
    End Function

    ''' <summary>True when the series gives no X at all: its points then stand at their rank (1, 2, ...).</summary>
    Private Shared Function Indexed(s As Series) As Boolean
        For Each p As DataPoint In s.Points
            If p.XValue <> 0 Then Return False
        Next
        Return True
    End Function

    Private Shared Function Usable(v As Double) As Boolean
        Return Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v)
    End Function

    Private Shared Function NiceStep(span As Double) As Double
        If span <= 0 OrElse Not Usable(span) Then Return 1
        Dim raw As Double = span / 5
        Dim mag As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
        For Each m As Double In {1.0, 2.0, 5.0, 10.0}
            If raw <= m * mag Then Return m * mag
        Next
        Return 10 * mag
    End Function

    ''' <summary>The range shown on an axis: the set Minimum/Maximum, else the data rounded to a step
    ''' (from zero for value axes whose data keep one sign).</summary>
    Private Shared Function RangeOf(ax As Axis, lo As Double, hi As Double, fromZero As Boolean) As Double()
        If Not Usable(lo) Then lo = 0 : hi = 1
        If fromZero Then
            If lo > 0 Then lo = 0
            If hi < 0 Then hi = 0
        End If
        If Usable(ax.Minimum) Then lo = ax.Minimum
        If Usable(ax.Maximum) Then hi = ax.Maximum
        If hi <= lo Then hi = lo + 1
        Dim st As Double = NiceStep(hi - lo)
        If Not Usable(ax.Minimum) Then lo = Math.Floor(lo / st) * st
        If Not Usable(ax.Maximum) Then hi = Math.Ceiling(hi / st) * st
        If hi <= lo Then hi = lo + st
        Return {lo, hi}
    End Function

    Private Sub DrawArea(g As Graphics, area As ChartArea, r As RectangleF)
        Dim list As List(Of Series) = SeriesOf(area)
        Dim xLo As Double = Double.NaN, xHi As Double = Double.NaN
        Dim yLo(1) As Double, yHi(1) As Double
        yLo(0) = Double.NaN : yHi(0) = Double.NaN : yLo(1) = Double.NaN : yHi(1) = Double.NaN
        Dim stack As New Dictionary(Of Double, Double)
        Dim columns As New List(Of Series)
        Dim labels As New Dictionary(Of Double, String)
        Dim hasY2 As Boolean = False
        For Each s As Series In list
            Dim k As Integer = If(s.YAxisType = AxisType.Secondary, 1, 0)
            If k = 1 Then hasY2 = True
            If s.ChartType = SeriesChartType.Column Then columns.Add(s)
            Dim byRank As Boolean = Indexed(s)
            For i As Integer = 0 To s.Points.Count - 1
                Dim x As Double = If(byRank, i + 1, s.Points(i).XValue)
                Dim y As Double = s.Points(i).YValues(0)
                ' A point's Label is written under the X axis at its X, and it hides the numeric X
                ' labels. The real Chart draws Label beside the point itself and takes axis text
                ' from AxisLabel.
                If s.Points(i).Label IsNot Nothing Then labels(x) = s.Points(i).Label
                If s.ChartType = SeriesChartType.StackedColumn AndAlso Usable(y) Then
                    Dim below As Double = 0
                    stack.TryGetValue(x, below)
                    stack(x) = below + y
                    y = below + y
                End If
                If Usable(x) Then
                    If Not (xLo <= x) Then xLo = x
                    If Not (xHi >= x) Then xHi = x
                End If
                If Usable(y) Then
                    If Not (yLo(k) <= y) Then yLo(k) = y
                    If Not (yHi(k) >= y) Then yHi(k) = y
                End If
            Next
        Next
        Dim hasBars As Boolean = columns.Count > 0 OrElse stack.Count > 0
        If hasBars AndAlso Usable(xLo) Then xLo -= 0.5 : xHi += 0.5
        Dim xr As Double() = RangeOf(area.AxisX, xLo, xHi, False)
        If hasBars AndAlso Not Usable(area.AxisX.Minimum) Then xr(0) = xLo
        If hasBars AndAlso Not Usable(area.AxisX.Maximum) Then xr(1) = xHi
        Dim yr As Double() = RangeOf(area.AxisY, yLo(0), yHi(0), True)
        Dim y2r As Double() = RangeOf(area.AxisY2, yLo(1), yHi(1), True)

        ' Plot rectangle, leaving room for the tick labels and axis titles.
        Dim font As Font = Me.Font
        Dim th As Single = font.GetHeight(g)
        Dim left As Single = 44, right As Single = 12, bottom As Single = th + 6
        If area.AxisY.Title <> "" Then left += g.MeasureString(area.AxisY.Title, area.AxisY.TitleFont).Height + 2
        If hasY2 Then right = 44
        If area.AxisY2.Title <> "" Then right += g.MeasureString(area.AxisY2.Title, area.AxisY2.TitleFont).Height + 2
        If area.AxisX.Title <> "" Then bottom += g.MeasureString(area.AxisX.Title, area.AxisX.TitleFont).Height + 2
        Dim plot As New RectangleF(r.X + left, r.Y + th / 2 + 2, r.Width - left - right, r.Height - bottom - th / 2 - 2)
        If plot.Width < 4 OrElse plot.Height < 4 Then Return
        If area.InnerPlotPosition.Auto Then SetPercent(area.InnerPlotPosition, r, plot)
        g.FillRectangle(Brushes.White, plot)

        ' AxisX.IsReversed is not read here, so X always runs left to right, unlike the real
        ' Chart, which mirrors a reversed X axis.
        Dim px = Function(x As Double) CSng(plot.Left + (x - xr(0)) / (xr(1) - xr(0)) * plot.Width)
        Dim py = Function(y As Double, k As Integer)
                     Dim ax As Axis = If(k = 1, area.AxisY2, area.AxisY)
                     Dim rg As Double() = If(k = 1, y2r, yr)
                     Dim f As Double = (y - rg(0)) / (rg(1) - rg(0))
                     If ax.IsReversed Then f = 1 - f
                     Return CSng(plot.Bottom - f * plot.Height)
                 End Function

        ' Grid and tick labels.
        Using far As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center},
              mid As New StringFormat() With {.Alignment = StringAlignment.Center}
            For Each v As Double In Ticks(xr, If(hasBars, 1.0, 0.0))
                Dim x As Single = px(v)
                If area.AxisX.MajorGrid.Enabled Then
                    Using p As New Pen(area.AxisX.MajorGrid.LineColor) : g.DrawLine(p, x, plot.Top, x, plot.Bottom) : End Using
                End If
                If area.AxisX.LabelStyle.Enabled AndAlso labels.Count = 0 Then g.DrawString(Text_(v), font, Brushes.Black, x, plot.Bottom + 3, mid)
            Next
            If area.AxisX.LabelStyle.Enabled Then
                For Each kv As KeyValuePair(Of Double, String) In labels
                    If kv.Key >= xr(0) AndAlso kv.Key <= xr(1) Then g.DrawString(kv.Value, font, Brushes.Black, px(kv.Key), plot.Bottom + 3, mid)
                Next
            End If
            For k As Integer = 0 To If(hasY2, 1, 0)
                Dim ax As Axis = If(k = 1, area.AxisY2, area.AxisY)
                For Each v As Double In Ticks(If(k = 1, y2r, yr), 0)
                    Dim y As Single = py(v, k)
                    If ax.MajorGrid.Enabled Then
                        Using p As New Pen(ax.MajorGrid.LineColor) : g.DrawLine(p, plot.Left, y, plot.Right, y) : End Using
                    End If
                    If ax.LabelStyle.Enabled Then
                        If k = 0 Then
                            g.DrawString(Text_(v), font, Brushes.Black, New RectangleF(r.X, y - th, left - 3, 2 * th), far)
                        Else
                            g.DrawString(Text_(v), font, Brushes.Black, plot.Right + 3, y - th / 2)
                        End If
                    End If
                Next
            Next
        End Using
        ' Axis lines are always black and all take AxisX.LineWidth here, whereas the real Chart
        ' draws each axis with its own line colour and width.
        Using p As New Pen(Color.Black, Math.Max(1, area.AxisX.LineWidth))
            g.DrawLine(p, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            g.DrawLine(p, plot.Left, plot.Top, plot.Left, plot.Bottom)
            If hasY2 Then g.DrawLine(p, plot.Right, plot.Top, plot.Right, plot.Bottom)
            If area.BorderDashStyle <> ChartDashStyle.NotSet Then g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height)
        End Using

        ' Axis titles.
        If area.AxisX.Title <> "" Then
            Using b As New SolidBrush(area.AxisX.TitleForeColor), f As New StringFormat() With {.Alignment = StringAlignment.Center}
                g.DrawString(area.AxisX.Title, area.AxisX.TitleFont, b, New RectangleF(plot.X, plot.Bottom + th + 6, plot.Width, r.Bottom - plot.Bottom), f)
            End Using
        End If
        DrawSideTitle(g, area.AxisY, r.X + 1, plot, -90)
        DrawSideTitle(g, area.AxisY2, r.Right - g.MeasureString(area.AxisY2.Title, area.AxisY2.TitleFont).Height - 1, plot,
                      If(area.AxisY2.TextOrientation = TextOrientation.Rotated270, -90, 90))

        ' Series.
        Dim clip As Region = g.Clip
        g.SetClip(RectangleF.Inflate(plot, 1, 1))
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim base As New Dictionary(Of Double, Double)
        For Each s As Series In list
            Dim k As Integer = If(s.YAxisType = AxisType.Secondary, 1, 0)
            Dim c As Color = SeriesColor(s)
            Dim pts As New List(Of PointF)
            Dim byRank As Boolean = Indexed(s)
            For i As Integer = 0 To s.Points.Count - 1
                Dim x As Double = If(byRank, i + 1, s.Points(i).XValue), y As Double = s.Points(i).YValues(0)
                If Not Usable(x) OrElse Not Usable(y) Then Continue For
                Select Case s.ChartType
                    Case SeriesChartType.Column, SeriesChartType.StackedColumn
                        Dim w As Double = 0.8, x0 As Double = x - 0.4, y0 As Double = 0
                        If s.ChartType = SeriesChartType.Column Then
                            w = 0.8 / columns.Count : x0 += w * columns.IndexOf(s)
                        Else
                            base.TryGetValue(x, y0)
                            base(x) = y0 + y
                        End If
                        Dim a As Single = py(y0, k), b As Single = py(y0 + y, k)
                        Using br As New SolidBrush(c)
                            g.FillRectangle(br, px(x0), Math.Min(a, b), Math.Max(1, px(x0 + w) - px(x0)), Math.Abs(a - b))
                        End Using
                    Case Else
                        pts.Add(New PointF(px(x), py(y, k)))
                End Select
            Next
            ' Spline series are joined with straight segments here, where the real Chart draws a
            ' smooth curve.
            If (s.ChartType = SeriesChartType.Line OrElse s.ChartType = SeriesChartType.Spline) AndAlso pts.Count > 1 AndAlso s.BorderWidth > 0 Then
                Using p As New Pen(c, s.BorderWidth) With {.DashStyle = DashOf(s.BorderDashStyle)}
                    g.DrawLines(p, pts.ToArray())
                End Using
            End If
            Dim style As MarkerStyle = s.MarkerStyle
            If style = MarkerStyle.None AndAlso s.ChartType = SeriesChartType.Point Then style = MarkerStyle.Circle
            If style <> MarkerStyle.None AndAlso s.MarkerSize > 0 Then
                For Each pt As PointF In pts
                    DrawMarker(g, style, pt, s.MarkerSize, If(s.MarkerColor <> Color.Empty, s.MarkerColor, c), s.MarkerBorderColor)
                Next
            End If
        Next
        g.SmoothingMode = SmoothingMode.Default
        g.Clip = clip
    End Sub

    Private Shared Function Ticks(range As Double(), minStep As Double) As List(Of Double)
        Dim list As New List(Of Double)
        Dim st As Double = Math.Max(minStep, NiceStep(range(1) - range(0)))
        Dim v As Double = Math.Ceiling(range(0) / st - 0.000001) * st
        While v <= range(1) + st * 0.000001 AndAlso list.Count < 50
            list.Add(v)
            v += st
        End While
        Return list
    End Function

    Private Shared Function Text_(v As Double) As String
        Return Math.Round(v, 9).ToString("G6")
    End Function

    Private Shared Sub DrawSideTitle(g As Graphics, ax As Axis, x As Single, plot As RectangleF, angle As Single)
        If ax.Title = "" Then Return
        Dim sz As SizeF = g.MeasureString(ax.Title, ax.TitleFont)
        Dim state As GraphicsState = g.Save()
        g.TranslateTransform(x + sz.Height / 2, plot.Y + plot.Height / 2)
        g.RotateTransform(angle)
        Using b As New SolidBrush(ax.TitleForeColor), f As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            g.DrawString(ax.Title, ax.TitleFont, b, 0, 0, f)
        End Using
        g.Restore(state)
    End Sub

    Private Shared Sub DrawMarker(g As Graphics, style As MarkerStyle, pt As PointF, size As Integer, fill As Color, border As Color)
        Dim h As Single = size / 2.0!
        Using b As New SolidBrush(fill), p As New Pen(If(border <> Color.Empty, border, fill))
            Select Case style
                Case MarkerStyle.Circle
                    g.FillEllipse(b, pt.X - h, pt.Y - h, size, size)
                    g.DrawEllipse(p, pt.X - h, pt.Y - h, size, size)
                Case MarkerStyle.Cross
                    Using q As New Pen(fill, Math.Max(1.0!, size / 4.0!))
                        g.DrawLine(q, pt.X - h, pt.Y, pt.X + h, pt.Y)
                        g.DrawLine(q, pt.X, pt.Y - h, pt.X, pt.Y + h)
                    End Using
                ' Any style other than Circle, Cross and Diamond, Square and Star included, is
                ' drawn as a triangle here, unlike the real Chart.
                Case Else
                    Dim poly As PointF() = If(style = MarkerStyle.Diamond,
                        {New PointF(pt.X, pt.Y - h), New PointF(pt.X + h, pt.Y), New PointF(pt.X, pt.Y + h), New PointF(pt.X - h, pt.Y)},
                        {New PointF(pt.X, pt.Y - h), New PointF(pt.X + h, pt.Y + h), New PointF(pt.X - h, pt.Y + h)})
                    g.FillPolygon(b, poly)
                    g.DrawPolygon(p, poly)
            End Select
        End Using
    End Sub
End Class
