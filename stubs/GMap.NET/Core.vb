' Stand-in for part of GMap.NET.Core, written for FClimat: a point in degrees, the access mode
' setting and the provider singletons. No tiles are fetched; there is no map server behind it.

Namespace Global.GMap.NET

    ''' <summary>A point given by latitude and longitude, in degrees.</summary>
    Public Structure PointLatLng
        Public Property Lat As Double
        Public Property Lng As Double

        Public Sub New(lat As Double, lng As Double)
            Me.Lat = lat
            Me.Lng = lng
        End Sub

        ' Same form as the text FClimat writes itself in Label15 ("{Lat=..., Lng=...}").
        Public Overrides Function ToString() As String
            Return "{Lat=" & Lat & ", Lng=" & Lng & "}"
        End Function
    End Structure

    Public Enum AccessMode
        ServerOnly
        ServerAndCache
    End Enum

    Public Enum MouseWheelZoomType
        MousePositionAndCenter
    End Enum

    ''' <summary>One shared instance of T.</summary>
    Public Class Singleton(Of T As New)
        Private Shared ReadOnly _instance As New T()

        Public Shared ReadOnly Property Instance As T
            Get
                Return _instance
            End Get
        End Property
    End Class

    ''' <summary>Cache settings. With no map server, the mode is only kept.</summary>
    Public Class GMaps
        Public Property Mode As AccessMode = AccessMode.ServerAndCache
    End Class

End Namespace

Namespace Global.GMap.NET.MapProviders

    ''' <summary>A map source. The stand-in draws no tiles, whatever the provider.</summary>
    Public MustInherit Class GMapProvider
    End Class

    Public Class BingMapProvider
        Inherits GMapProvider

        Public Shared ReadOnly Instance As New BingMapProvider()
    End Class

End Namespace
