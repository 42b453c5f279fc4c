' Stand-in for the map providers of the GMap.NET map control library (namespace
' GMap.NET.MapProviders). The package registry reachable here serves no GMap.NET package and no
' map tile server can be reached, so a provider is only a name, which GMapControl writes in a
' corner of the map.
Namespace GMap.NET.MapProviders

    Public Class GMapProvider
        Public ReadOnly Property Name As String

        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class GoogleMapProvider
        Inherits GMapProvider
        Public Shared ReadOnly Instance As New GoogleMapProvider()

        Private Sub New()
            MyBase.New("GoogleMap")
        End Sub
    End Class

    Public Class BingSatelliteMapProvider
        Inherits GMapProvider
        Public Shared ReadOnly Instance As New BingSatelliteMapProvider()

        Private Sub New()
            MyBase.New("BingSatelliteMap")
        End Sub
    End Class

    Public NotInheritable Class GMapProviders
        Public Shared ReadOnly OpenStreetMapQuestHybrid As GMapProvider = New GMapProvider("OpenStreetMapQuestHybrid")
        Public Shared ReadOnly GoogleTerrainMap As GMapProvider = New GMapProvider("GoogleTerrainMap")
        Public Shared ReadOnly GoogleSatelliteMap As GMapProvider = New GMapProvider("GoogleSatelliteMap")
        Public Shared ReadOnly OpenStreetMap As GMapProvider = New GMapProvider("OpenStreetMap")
        Public Shared ReadOnly WikiMapiaMap As GMapProvider = New GMapProvider("WikiMapiaMap")
        Public Shared ReadOnly BingMap As GMapProvider = New GMapProvider("BingMap")
        Public Shared ReadOnly BingHybridMap As GMapProvider = New GMapProvider("BingHybridMap")
        Public Shared ReadOnly BingSatelliteMap As GMapProvider = BingSatelliteMapProvider.Instance

        Private Sub New()
        End Sub
    End Class

End Namespace
