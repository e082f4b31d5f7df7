' Stand-in written for this project: the enumerations of System.Windows.Forms.DataVisualization.Charting that the
' programs use (values named from their callers; the first of each is the default).

Public Enum SeriesChartType
    Column
    Point
    Line
    Spline
    StackedColumn
End Enum

Public Enum MarkerStyle
    None
    Circle
    Cross
    Diamond
    Triangle
End Enum

Public Enum ChartDashStyle
    NotSet
    Solid
    Dot
    DashDot
End Enum

Public Enum AxisType
    Primary
    Secondary
End Enum

Public Enum Docking
    Right
    Top
    Bottom
End Enum

Public Enum TextOrientation
    Auto
    Rotated270
End Enum

Public Enum ChartValueType
    Auto
    [Double]
End Enum

Public Enum LegendItemOrder
    Auto
    ReversedSeriesOrder
End Enum

Public Enum ChartColorPalette
    None
    Excel
End Enum
