' Stand-in for the overlays, markers and polygons of the GMap.NET map control library (namespaces
' GMap.NET.WindowsForms and GMap.NET.WindowsForms.Markers). The package registry reachable here
' serves no GMap.NET package and no map tile server can be reached, so these are written from the
' program's callers; GMapControl draws them.
Imports GMap.NET

Namespace GMap.NET.WindowsForms

    ''' <summary>A layer of polygons and markers drawn by GMapControl, polygons first.</summary>
    Public Class GMapOverlay
        Public ReadOnly Property Id As String
        Public ReadOnly Property Markers As New List(Of GMapMarker)
        Public ReadOnly Property Polygons As New List(Of GMapPolygon)

        Public Sub New(id As String)
            Me.Id = id
        End Sub
    End Class

    ''' <summary>A closed polygon through the points, outlined with Stroke and filled with Fill.</summary>
    Public Class GMapPolygon
        Public ReadOnly Property Name As String
        Public ReadOnly Property Points As List(Of PointLatLng)
        Public Property Fill As Brush
        Public Property Stroke As Pen

        Public Sub New(points As List(Of PointLatLng), name As String)
            Me.Points = New List(Of PointLatLng)(points)
            Me.Name = name
        End Sub
    End Class

    ''' <summary>A marker standing centred on its Position.</summary>
    Public MustInherit Class GMapMarker
        Public ReadOnly Property Position As PointLatLng

        Protected Sub New(position As PointLatLng)
            Me.Position = position
        End Sub

        ''' <summary>Size of the marker in pixels.</summary>
        Friend MustOverride ReadOnly Property Size As Size

        ''' <summary>Draws the marker centred on the pixel where its Position falls.</summary>
        Friend MustOverride Sub Paint(g As Graphics, centre As PointF)

        Friend Function Bounds(centre As PointF) As RectangleF
            Return New RectangleF(centre.X - Size.Width / 2.0F, centre.Y - Size.Height / 2.0F, Size.Width, Size.Height)
        End Function
    End Class

End Namespace

Namespace GMap.NET.WindowsForms.Markers

    Public Enum GMarkerGoogleType
        red_dot
    End Enum

    ''' <summary>A marker shown as the given bitmap or as a red dot.</summary>
    Public Class GMarkerGoogle
        Inherits GMapMarker

        Private Const DotSize As Integer = 12
        Private ReadOnly _bitmap As Bitmap

        Public Sub New(p As PointLatLng, bitmap As Bitmap)
            MyBase.New(p)
            _bitmap = bitmap
        End Sub

        Public Sub New(p As PointLatLng, type As GMarkerGoogleType)
            MyBase.New(p)
        End Sub

        Friend Overrides ReadOnly Property Size As Size
            Get
                If _bitmap Is Nothing Then Return New Size(DotSize, DotSize)
                Return _bitmap.Size
            End Get
        End Property

        Friend Overrides Sub Paint(g As Graphics, centre As PointF)
            Dim area As RectangleF = Bounds(centre)
            If _bitmap Is Nothing Then
                g.FillEllipse(Brushes.Red, area)
                g.DrawEllipse(Pens.DarkRed, area)
            Else
                g.DrawImage(_bitmap, area)
            End If
        End Sub
    End Class

End Namespace
