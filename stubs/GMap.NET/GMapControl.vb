' Stand-in for the GMap.NET.WindowsForms map control, written for FClimat. There are no tiles:
' the background is the empty-tile colour, and each visible marker is a dot placed by a plain
' (equirectangular) projection around Position, 256 * 2^Zoom pixels for 360 degrees. A click on
' a dot raises OnMarkerClick; the mouse over a dot shows its tooltip text.

Imports GMap.NET.MapProviders

Namespace Global.GMap.NET.WindowsForms

    Public Enum HelperLineOptions
        DontShow
    End Enum

    Public Enum ScaleModes
        Dynamic
    End Enum

    Public Class GMapControl
        Inherits UserControl

        Private Const DotRadius As Integer = 5

        Private _position As PointLatLng
        Private _zoom As Double
        Private _hover As GMapMarker

        ''' <summary>Raised when the user clicks a visible marker.</summary>
        Public Event OnMarkerClick(item As GMapMarker, e As MouseEventArgs)

        Public ReadOnly Property Overlays As New ObservableCollection(Of GMapOverlay)()

        ' Settings of tiles, routes, polygons and dragging: kept, with nothing to act on here.
        Public Property Bearing As Single
        Public Property CanDragMap As Boolean
        Public Property GrayScaleMode As Boolean
        Public Property HelperLineOption As HelperLineOptions
        Public Property LevelsKeepInMemmory As Integer
        Public Property MouseWheelZoomEnabled As Boolean
        Public Property MouseWheelZoomType As MouseWheelZoomType
        Public Property NegativeMode As Boolean
        Public Property PolygonsEnabled As Boolean
        Public Property RetryLoadTile As Integer
        Public Property RoutesEnabled As Boolean
        Public Property ScaleMode As ScaleModes
        Public Property SelectedAreaFillColor As Color
        Public Property ShowTileGridLines As Boolean
        Public Property MapProvider As GMapProvider
        Public Property MinZoom As Integer
        Public Property MaxZoom As Integer = 17

        ''' <summary>While True, changes to overlays and markers don't repaint the map.</summary>
        Public Property HoldInvalidation As Boolean

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            AddHandler Overlays.CollectionChanged, AddressOf OverlaysChanged
        End Sub

        Public ReadOnly Property Manager As GMaps
            Get
                Return Singleton(Of GMaps).Instance
            End Get
        End Property

        ''' <summary>Background colour where no tile is drawn (here, everywhere).</summary>
        Public Property EmptyTileColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Private _markersEnabled As Boolean = True
        Public Property MarkersEnabled As Boolean
            Get
                Return _markersEnabled
            End Get
            Set(value As Boolean)
                _markersEnabled = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Centre of the map.</summary>
        Public Property Position As PointLatLng
            Get
                Return _position
            End Get
            Set(value As PointLatLng)
                _position = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Zoom level, kept between MinZoom and MaxZoom.</summary>
        Public Property Zoom As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                _zoom = Math.Max(MinZoom, Math.Min(MaxZoom, value))
                Invalidate()
            End Set
        End Property

        Private Sub OverlaysChanged(sender As Object, e As System.Collections.Specialized.NotifyCollectionChangedEventArgs)
            For Each o In Overlays
                o.Control = Me
            Next
            Changed()
        End Sub

        Friend Sub Changed()
            If Not HoldInvalidation Then Invalidate()
        End Sub

        ''' <summary>Pixel position of a point in the control.</summary>
        Private Function ToLocal(p As PointLatLng) As PointF
            Dim perDegree As Double = 256 * Math.Pow(2, Zoom) / 360
            Return New PointF(CSng(Width / 2 + (p.Lng - _position.Lng) * perDegree),
                              CSng(Height / 2 - (p.Lat - _position.Lat) * perDegree))
        End Function

        ''' <summary>The markers drawn, in drawing order.</summary>
        Private Iterator Function ShownMarkers() As IEnumerable(Of GMapMarker)
            If Not MarkersEnabled Then Return
            For Each o In Overlays
                For Each m In o.Markers
                    If m.IsVisible Then Yield m
                Next
            Next
        End Function

        ''' <summary>The topmost marker whose dot holds the pixel, or Nothing.</summary>
        Private Function MarkerAt(x As Integer, y As Integer) As GMapMarker
            Dim found As GMapMarker = Nothing
            For Each m In ShownMarkers()
                Dim p = ToLocal(m.Position)
                If (p.X - x) ^ 2 + (p.Y - y) ^ 2 <= (DotRadius + 1) ^ 2 Then found = m
            Next
            Return found
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each m In ShownMarkers()
                Dim p = ToLocal(m.Position)
                Using b As New SolidBrush(m.DotColor())
                    g.FillEllipse(b, p.X - DotRadius, p.Y - DotRadius, 2 * DotRadius, 2 * DotRadius)
                End Using
                g.DrawEllipse(Pens.White, p.X - DotRadius, p.Y - DotRadius, 2 * DotRadius, 2 * DotRadius)
            Next
            If _hover IsNot Nothing AndAlso _hover.ToolTipMode = MarkerTooltipMode.OnMouseOver AndAlso
               Not String.IsNullOrEmpty(_hover.ToolTipText) Then
                Dim p = ToLocal(_hover.Position)
                Dim size = g.MeasureString(_hover.ToolTipText, _hover.ToolTip.Font)
                Dim box As New RectangleF(p.X + DotRadius + 2, p.Y - size.Height / 2, size.Width + 4, size.Height + 2)
                If box.Right > Width Then box.X = p.X - DotRadius - 2 - box.Width
                g.FillRectangle(Brushes.White, box)
                g.DrawRectangle(Pens.Black, box.X, box.Y, box.Width, box.Height)
                g.DrawString(_hover.ToolTipText, _hover.ToolTip.Font, Brushes.Black, box.X + 2, box.Y + 1)
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim m = MarkerAt(e.X, e.Y)
            If m IsNot _hover Then
                _hover = m
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim m = MarkerAt(e.X, e.Y)
            If m IsNot Nothing Then RaiseEvent OnMarkerClick(m, e)
        End Sub
    End Class

End Namespace
