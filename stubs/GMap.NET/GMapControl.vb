' Stand-in for the map control of the GMap.NET map control library (namespace
' GMap.NET.WindowsForms). The package registry reachable here serves no GMap.NET package and no
' map tile server can be reached, so this control draws no tiles: it paints a plain background and
' on it each overlay's polygons and markers where the Web-Mercator projection puts them for
' Position and Zoom. Only the members the program uses, written from its callers.
Imports System.Collections.ObjectModel
Imports GMap.NET
Imports GMap.NET.Internals
Imports GMap.NET.MapProviders

Namespace GMap.NET.WindowsForms

    ''' <summary>Helper lines are not drawn.</summary>
    Public Enum HelperLineOptions
        DontShow
    End Enum

    ''' <summary>Zoom levels are whole numbers.</summary>
    Public Enum ScaleModes
        [Integer]
    End Enum

    Public Class GMapControl
        Inherits UserControl

        ''' <summary>Raised when a marker is clicked (not at the end of a drag).</summary>
        Public Event OnMarkerClick(item As GMapMarker, e As MouseEventArgs)
        ''' <summary>Never raised: there are no tiles.</summary>
        Public Event OnEmptyTileError(zoom As Integer, pos As GPoint)

        Private Shared ReadOnly PlainBackground As Color = Color.FromArgb(238, 236, 228)

        Private _position As PointLatLng
        Private _zoom As Double = 2
        Private _mapProvider As GMapProvider
        Private _showCenter As Boolean = True

        ' Drag state: where the left button went down, the world pixel of Position then, and
        ' whether the map has moved since.
        Private _dragging As Boolean
        Private _dragMoved As Boolean
        Private _dragStart As Point
        Private _dragFromX As Double
        Private _dragFromY As Double

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            AddHandler Overlays.CollectionChanged, Sub(sender, e) Invalidate()
        End Sub

        Public ReadOnly Property Overlays As New ObservableCollection(Of GMapOverlay)

        ''' <summary>The point shown in the middle of the control.</summary>
        Public Property Position As PointLatLng
            Get
                Return _position
            End Get
            Set(value As PointLatLng)
                _position = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The zoom level, kept within MinZoom..MaxZoom.</summary>
        Public Property Zoom As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                _zoom = Math.Max(MinZoom, Math.Min(MaxZoom, value))
                Invalidate()
            End Set
        End Property

        Public Property MinZoom As Integer = 2
        Public Property MaxZoom As Integer = 24

        ''' <summary>Only a name here; it is written in the lower right corner.</summary>
        Public Property MapProvider As GMapProvider
            Get
                Return _mapProvider
            End Get
            Set(value As GMapProvider)
                _mapProvider = value
                Invalidate()
            End Set
        End Property

        ''' <summary>With the left mouse button held down, the mouse drags the map.</summary>
        Public Property CanDragMap As Boolean = True

        ''' <summary>Draws a small cross in the middle of the map.</summary>
        Public Property ShowCenter As Boolean
            Get
                Return _showCenter
            End Get
            Set(value As Boolean)
                _showCenter = value
                Invalidate()
            End Set
        End Property

        Public Property MarkersEnabled As Boolean = True
        Public Property PolygonsEnabled As Boolean = True

        ' Set by the designer; without tiles they change nothing.
        Public Property Bearing As Single
        Public Property EmptyTileColor As Color = Color.Navy
        Public Property GrayScaleMode As Boolean
        Public Property HelperLineOption As HelperLineOptions
        Public Property LevelsKeepInMemmory As Integer
        Public Property MouseWheelZoomType As Global.GMap.NET.MouseWheelZoomType
        Public Property NegativeMode As Boolean
        Public Property RetryLoadTile As Integer
        Public Property RoutesEnabled As Boolean
        Public Property ScaleMode As ScaleModes
        Public Property SelectedAreaFillColor As Color
        Public Property ShowTileGridLines As Boolean

        ''' <summary>There are no tiles to load again; the map is painted anew.</summary>
        Public Sub ReloadMap()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Looking a place up needs a geocoding server, which cannot be reached: nothing is found,
        ''' Position stays as it is and the result is False.
        ''' </summary>
        Public Function SetPositionByKeywords(keys As String) As Boolean
            Return False
        End Function

        ''' <summary>The pixel in the control where a geographic point falls.</summary>
        Private Function ToLocal(point As PointLatLng) As PointF
            Dim cx, cy, px, py As Double
            MercatorProjection.ToPixel(_position, _zoom, cx, cy)
            MercatorProjection.ToPixel(point, _zoom, px, py)
            Return New PointF(CSng(px - cx + ClientSize.Width / 2), CSng(py - cy + ClientSize.Height / 2))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(PlainBackground)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

            ' Far beyond the visible area a polygon is left out, so no huge coordinates reach
            ' the graphics library.
            Dim visible As RectangleF = ClientRectangle
            visible.Inflate(ClientSize.Width, ClientSize.Height)

            For Each overlay As GMapOverlay In Overlays
                If PolygonsEnabled Then
                    For Each polygon As GMapPolygon In overlay.Polygons
                        If polygon.Points.Count < 2 Then Continue For
                        Dim pixels(polygon.Points.Count - 1) As PointF
                        For i As Integer = 0 To pixels.Length - 1
                            pixels(i) = ToLocal(polygon.Points(i))
                        Next
                        If Not visible.IntersectsWith(BoundsOf(pixels)) Then Continue For
                        If polygon.Fill IsNot Nothing AndAlso pixels.Length > 2 Then g.FillPolygon(polygon.Fill, pixels)
                        If polygon.Stroke IsNot Nothing Then g.DrawPolygon(polygon.Stroke, pixels)
                    Next
                End If
                If MarkersEnabled Then
                    For Each marker As GMapMarker In overlay.Markers
                        Dim centre As PointF = ToLocal(marker.Position)
                        If visible.Contains(centre) Then marker.Paint(g, centre)
                    Next
                End If
            Next

            If ShowCenter Then
                Dim mx As Integer = ClientSize.Width \ 2
                Dim my As Integer = ClientSize.Height \ 2
                g.DrawLine(Pens.Red, mx - 5, my, mx + 5, my)
                g.DrawLine(Pens.Red, mx, my - 5, mx, my + 5)
            End If

            If _mapProvider IsNot Nothing Then
                Dim textSize As SizeF = g.MeasureString(_mapProvider.Name, Font)
                g.DrawString(_mapProvider.Name, Font, Brushes.DimGray,
                             ClientSize.Width - textSize.Width - 4, ClientSize.Height - textSize.Height - 4)
            End If

            MyBase.OnPaint(e)
        End Sub

        Private Shared Function BoundsOf(pixels As PointF()) As RectangleF
            Dim left As Single = pixels(0).X, right As Single = pixels(0).X
            Dim top As Single = pixels(0).Y, bottom As Single = pixels(0).Y
            For Each p As PointF In pixels
                left = Math.Min(left, p.X) : right = Math.Max(right, p.X)
                top = Math.Min(top, p.Y) : bottom = Math.Max(bottom, p.Y)
            Next
            Return RectangleF.FromLTRB(left, top, right + 1, bottom + 1)
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _dragMoved = False
            If CanDragMap AndAlso e.Button = MouseButtons.Left Then
                _dragging = True
                _dragStart = e.Location
                MercatorProjection.ToPixel(_position, _zoom, _dragFromX, _dragFromY)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            If _dragging Then
                Dim dx As Integer = e.X - _dragStart.X
                Dim dy As Integer = e.Y - _dragStart.Y
                If Math.Abs(dx) > 2 OrElse Math.Abs(dy) > 2 Then _dragMoved = True
                If _dragMoved Then Position = MercatorProjection.FromPixel(_dragFromX - dx, _dragFromY - dy, _zoom)
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _dragging = False
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            If MarkersEnabled AndAlso Not _dragMoved Then
                ' The marker drawn last lies on top, so it is tried first.
                For o As Integer = Overlays.Count - 1 To 0 Step -1
                    Dim markers As List(Of GMapMarker) = Overlays(o).Markers
                    For m As Integer = markers.Count - 1 To 0 Step -1
                        If markers(m).Bounds(ToLocal(markers(m).Position)).Contains(e.Location) Then
                            RaiseEvent OnMarkerClick(markers(m), e)
                            MyBase.OnMouseClick(e)
                            Return
                        End If
                    Next
                Next
            End If
            MyBase.OnMouseClick(e)
        End Sub

        ''' <summary>Each wheel step zooms one level in or out around the view centre.</summary>
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            If e.Delta > 0 Then
                Zoom = Math.Floor(_zoom) + 1
            ElseIf e.Delta < 0 Then
                Zoom = Math.Ceiling(_zoom) - 1
            End If
            MyBase.OnMouseWheel(e)
        End Sub

        ''' <summary>
        ''' When Dock goes back to None, Mono restores the bounds from before docking but leaves the
        ''' native window at its docked size and raises no Resize. A change of one pixel and back
        ''' makes the window (and the Resize handlers) follow the restored bounds.
        ''' </summary>
        Protected Overrides Sub OnDockChanged(e As EventArgs)
            MyBase.OnDockChanged(e)
            If Dock = DockStyle.None Then
                Width += 1
                Width -= 1
            End If
        End Sub

    End Class

End Namespace
