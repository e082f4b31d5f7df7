' Stand-in written for this project: the chart elements (series, points, areas, axes, legends, titles) that the
' programs set and read back. They only hold values; Chart.vb draws them.

''' <summary>Base of the named elements; tells its chart to repaint when its content changes.</summary>
Public MustInherit Class ChartNamedElement
    Public Property Name As String = ""
    Friend Chart As Chart

    Friend Sub Changed()
        If Chart IsNot Nothing Then Chart.Invalidate()
    End Sub
End Class

''' <summary>A list of elements also reachable by name, e.g. Series("Objectif").</summary>
Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
    Inherits Collection(Of T)

    Private ReadOnly _owner As Chart

    Friend Sub New(owner As Chart)
        _owner = owner
    End Sub

    Default Public Overloads Property Item(name As String) As T
        Get
            For Each e As T In Me
                If e.Name = name Then Return e
            Next
            Throw New ArgumentException("Chart element '" & name & "' not found.")
        End Get
        Set(value As T)
            Me(IndexOf(Me(name))) = value
        End Set
    End Property

    ''' <summary>
    ''' The name is not checked, so two elements may share one, and Item(name) then finds only the
    ''' first; the library's collection throws an ArgumentException when the name is already in use.
    ''' </summary>
    Protected Overrides Sub InsertItem(index As Integer, item As T)
        item.Chart = _owner
        MyBase.InsertItem(index, item)
        item.Changed()
    End Sub

    Protected Overrides Sub SetItem(index As Integer, item As T)
        item.Chart = _owner
        MyBase.SetItem(index, item)
        item.Changed()
    End Sub

    Protected Overrides Sub RemoveItem(index As Integer)
        MyBase.RemoveItem(index)
        If _owner IsNot Nothing Then _owner.Invalidate()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        If _owner IsNot Nothing Then _owner.Invalidate()
    End Sub
End Class

Public Class SeriesCollection
    Inherits ChartNamedElementCollection(Of Series)

    Friend Sub New(owner As Chart)
        MyBase.New(owner)
    End Sub

    ''' <summary>Adds a new series of that name and returns it.</summary>
    Public Overloads Function Add(name As String) As Series
        Dim s As New Series(name)
        Add(s)
        Return s
    End Function
End Class

Public Class DataPoint
    Public Property XValue As Double
    Public Property YValues As Double() = {0.0}
    ''' <summary>Text of a point added with a non-numeric X (drawn under the axis).</summary>
    Friend Label As String

    Public Sub New()
    End Sub

    Public Sub New(xValue As Double, yValue As Double)
        Me.XValue = xValue
        YValues = {yValue}
    End Sub
End Class

Public Class DataPointCollection
    Inherits Collection(Of DataPoint)

    Private ReadOnly _series As Series

    Friend Sub New(series As Series)
        _series = series
    End Sub

    ''' <summary>Adds a point; a text X is kept as the point's label with X = 0. Returns its index.</summary>
    Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
        Dim p As New DataPoint()
        If TypeOf xValue Is String AndAlso Not IsNumeric(xValue) Then
            p.Label = CStr(xValue)
        Else
            p.XValue = ToDouble(xValue)
        End If
        p.YValues = Array.ConvertAll(yValue, AddressOf ToDouble)
        Add(p)
        Return Count - 1
    End Function

    ''' <summary>Adds a point with X = 0 (drawn at its index). Returns its index.</summary>
    Public Function AddY(ParamArray yValue As Object()) As Integer
        Dim p As New DataPoint()
        p.YValues = Array.ConvertAll(yValue, AddressOf ToDouble)
        Add(p)
        Return Count - 1
    End Function

    Private Shared Function ToDouble(v As Object) As Double
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Double.NaN
        If TypeOf v Is Date Then Return CDate(v).ToOADate()
        Return Convert.ToDouble(v)
    End Function

    Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
        MyBase.InsertItem(index, item)
        _series.Changed()
    End Sub

    Protected Overrides Sub RemoveItem(index As Integer)
        MyBase.RemoveItem(index)
        _series.Changed()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        _series.Changed()
    End Sub
End Class

Public Class Series
    Inherits ChartNamedElement

    Public ReadOnly Property Points As DataPointCollection
    Public Property ChartArea As String = ""
    Public Property Legend As String = ""
    Public Property LegendText As String = ""
    Public Property IsVisibleInLegend As Boolean = True
    Public Property ChartType As SeriesChartType = SeriesChartType.Column
    Public Property YAxisType As AxisType = AxisType.Primary
    Public Property XValueType As ChartValueType = ChartValueType.Auto
    Public Property Color As Color = Color.Empty
    Public Property BorderColor As Color = Color.Empty
    Public Property BorderWidth As Integer = 1
    Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
    Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
    Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
    Public Property MarkerSize As Integer = 5
    Public Property MarkerColor As Color = Color.Empty
    Public Property MarkerBorderColor As Color = Color.Empty
    Public Property ToolTip As String = ""

    Public Sub New()
        Points = New DataPointCollection(Me)
    End Sub

    Public Sub New(name As String)
        Me.New()
        Me.Name = name
    End Sub
End Class

''' <summary>Position of an element in percent of the chart (of its chart area for InnerPlotPosition).
''' While Auto, the chart writes there the place it drew the element.</summary>
Public Class ElementPosition
    Public Property Auto As Boolean = True
    Public Property X As Single
    Public Property Y As Single
    Public Property Width As Single
    Public Property Height As Single
End Class

Public Class Grid
    Public Property Enabled As Boolean
    Public Property LineColor As Color = Color.LightGray

    Public Sub New()
        Enabled = True
    End Sub
End Class

Public Class TickMark
    Inherits Grid
End Class

Public Class LabelStyle
    Public Property Enabled As Boolean = True
End Class

''' <summary>An axis; Minimum and Maximum stay NaN (automatic, from the data) until set.</summary>
Public Class Axis
    Public Property Minimum As Double = Double.NaN
    Public Property Maximum As Double = Double.NaN
    Public Property IsReversed As Boolean
    Public Property Title As String = ""
    Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8.0!)
    Public Property TitleForeColor As Color = Color.Black
    Public Property TextOrientation As TextOrientation = TextOrientation.Auto
    Public Property LineWidth As Integer = 1
    Public Property MajorGrid As New Grid()
    Public Property MinorGrid As New Grid() With {.Enabled = False}
    Public Property MajorTickMark As New TickMark()
    Public Property MinorTickMark As New TickMark() With {.Enabled = False}
    Public Property LabelStyle As New LabelStyle()
End Class

Public Class ChartArea
    Inherits ChartNamedElement

    Public Property AxisX As New Axis()
    Public Property AxisY As New Axis()
    Public Property AxisY2 As New Axis()
    Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.NotSet
    Public Property Position As New ElementPosition()
    Public Property InnerPlotPosition As New ElementPosition()
End Class

Public Class Legend
    Inherits ChartNamedElement

    Public Property Enabled As Boolean = True
    Public Property Docking As Docking = Docking.Right
    Public Property Alignment As StringAlignment = StringAlignment.Near
    Public Property DockedToChartArea As String = "NotSet"
    Public Property LegendItemOrder As LegendItemOrder = LegendItemOrder.Auto
    Public Property AutoFitMinFontSize As Integer = 7
    Public Property BackColor As Color = Color.Empty
    Public Property BorderColor As Color = Color.Empty
    Public Property Position As New ElementPosition()
End Class

Public Class Title
    Inherits ChartNamedElement

    Public Property Text As String = ""
    Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
    Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
End Class

Public Class BorderSkin
    Public Property BackColor As Color = Color.Gray
    Public Property PageColor As Color = Color.White
    Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.NotSet
End Class
