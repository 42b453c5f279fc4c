' Stand-in for the internals of the GMap.NET map control library (namespace GMap.NET.Internals).
' The package registry reachable here serves no GMap.NET package and no map tile server can be
' reached. The program imports this namespace but calls nothing in it; it holds the Web-Mercator
' projection that GMapControl draws with, and is public only so that the Imports resolve.
Namespace GMap.NET.Internals

    ''' <summary>Web-Mercator projection between latitude/longitude and world pixels.</summary>
    Public NotInheritable Class MercatorProjection
        Private Const TileSize As Double = 256
        Private Const MaxLatitude As Double = 85.05112878

        Private Sub New()
        End Sub

        ''' <summary>Width and height of the whole world in pixels at this zoom.</summary>
        Friend Shared Function WorldSize(zoom As Double) As Double
            Return TileSize * Math.Pow(2, zoom)
        End Function

        Friend Shared Sub ToPixel(point As PointLatLng, zoom As Double, ByRef x As Double, ByRef y As Double)
            Dim size As Double = WorldSize(zoom)
            Dim lat As Double = Math.Max(-MaxLatitude, Math.Min(MaxLatitude, point.Lat))
            Dim sinLat As Double = Math.Sin(lat * Math.PI / 180)
            x = (point.Lng + 180) / 360 * size
            y = (0.5 - Math.Log((1 + sinLat) / (1 - sinLat)) / (4 * Math.PI)) * size
        End Sub

        Friend Shared Function FromPixel(x As Double, y As Double, zoom As Double) As PointLatLng
            Dim size As Double = WorldSize(zoom)
            Dim lng As Double = x / size * 360 - 180
            Dim lat As Double = 90 - 360 * Math.Atan(Math.Exp((y / size - 0.5) * 2 * Math.PI)) / Math.PI
            Return New PointLatLng(Math.Max(-MaxLatitude, Math.Min(MaxLatitude, lat)), lng)
        End Function
    End Class

End Namespace
