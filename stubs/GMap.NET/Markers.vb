' Stand-in for the GMap.NET.WindowsForms overlays and markers, written for FClimat: an overlay
' holds markers; a marker has a position, a tooltip and a tag, and is drawn as a coloured dot.

Namespace Global.GMap.NET.WindowsForms

    Public Enum MarkerTooltipMode
        OnMouseOver
    End Enum

    ''' <summary>How a marker's tooltip is drawn.</summary>
    Public Class GMapToolTip
        Public Property Font As Font = New Font("Arial", 8, FontStyle.Regular)
    End Class

    ''' <summary>A point on the map.</summary>
    Public Class GMapMarker
        Public Property Position As PointLatLng
        Public Property IsVisible As Boolean = True
        Public Property ToolTipText As String = ""
        Public Property ToolTip As New GMapToolTip()
        Public Property ToolTipMode As MarkerTooltipMode = MarkerTooltipMode.OnMouseOver
        Public Property Tag As Object

        Public Sub New(position As PointLatLng)
            Me.Position = position
        End Sub

        ' Colour of the dot the control draws for this marker.
        Friend Overridable Function DotColor() As Color
            Return Color.Gray
        End Function
    End Class

    ''' <summary>A layer of markers on the control. A change to its markers repaints the control.</summary>
    Public Class GMapOverlay
        Public ReadOnly Property Markers As New ObservableCollection(Of GMapMarker)()
        Friend Control As GMapControl

        Public Sub New()
            AddHandler Markers.CollectionChanged, Sub(s, e) If Control IsNot Nothing Then Control.Changed()
        End Sub

        ''' <summary>Removes all markers of the overlay.</summary>
        Public Sub Clear()
            Markers.Clear()
        End Sub
    End Class

End Namespace

Namespace Global.GMap.NET.WindowsForms.Markers

    Public Enum GMarkerGoogleType
        blue
        red_dot
    End Enum

    ''' <summary>A marker drawn in the colour its type names.</summary>
    Public Class GMarkerGoogle
        Inherits GMapMarker

        Public ReadOnly Property Type As GMarkerGoogleType

        Public Sub New(p As PointLatLng, type As GMarkerGoogleType)
            MyBase.New(p)
            Me.Type = type
        End Sub

        Friend Overrides Function DotColor() As Color
            Select Case Type
                Case GMarkerGoogleType.blue : Return Color.DodgerBlue
                Case Else : Return Color.Red
            End Select
        End Function
    End Class

End Namespace
