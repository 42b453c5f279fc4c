Namespace GMap.NET
    Public Structure PointLatLng
    End Structure
    Public Structure GPoint
    End Structure
End Namespace
Namespace GMap.NET.WindowsForms
    Public Class GMapControl
        Inherits UserControl
        Public Event OnMarkerClick(item As GMapMarker, e As MouseEventArgs)
        Public Event OnEmptyTileError(zoom As Integer, pos As GMap.NET.GPoint)
    End Class
    Public Class GMapMarker
    End Class
    Public Class GMapOverlay
    End Class
    Public Class GMapPolygon
    End Class
End Namespace
Namespace GMap.NET.WindowsForms.Markers
    Public Class GMarkerGoogle
        Inherits GMap.NET.WindowsForms.GMapMarker
    End Class
End Namespace
Namespace GMap.NET.MapProviders
    Public Class GMapProviders
    End Class
End Namespace
Namespace GMap.NET.Internals
    Friend Class Unused
    End Class
End Namespace
