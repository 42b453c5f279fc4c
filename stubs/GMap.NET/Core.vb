' Stand-in for the core types of the GMap.NET map control library (namespace GMap.NET).
' The package registry reachable here serves no GMap.NET package and no map tile server can be
' reached, so the program gets this small library instead: only the types and members its
' callers use, written from those callers.
Namespace GMap.NET

    ''' <summary>A geographic point: latitude and longitude in degrees.</summary>
    Public Structure PointLatLng
        Public Property Lat As Double
        Public Property Lng As Double

        Public Sub New(lat As Double, lng As Double)
            Me.Lat = lat
            Me.Lng = lng
        End Sub
    End Structure

    ''' <summary>A tile position, as handed to GMapControl.OnEmptyTileError.</summary>
    Public Structure GPoint
        Public X As Long
        Public Y As Long
    End Structure

    ''' <summary>Where tiles would come from. No tiles are loaded here, so it changes nothing.</summary>
    Public Enum AccessMode
        ServerOnly
    End Enum

    ''' <summary>Mouse wheel zoom keeps the view centre (Position) where it is.</summary>
    Public Enum MouseWheelZoomType
        ViewCenter
    End Enum

    ''' <summary>One shared instance of T.</summary>
    Public Class Singleton(Of T As New)
        Public Shared ReadOnly Property Instance As T = New T()
    End Class

    ''' <summary>Library-wide settings; GMaps.Instance is Singleton(Of GMaps).Instance.</summary>
    Public Class GMaps
        Inherits Singleton(Of GMaps)

        Public Property Mode As AccessMode
    End Class

End Namespace
