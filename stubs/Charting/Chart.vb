' Stand-in for the MS chart control (System.Windows.Forms.DataVisualization.Charting), which Mono
' only ships as a skeleton that throws. The Chart control: it keeps its areas, series, titles and
' legends and paints them plainly - titles on top, legends docked right or top, the areas one
' below the other with axes scaled to the data, labels, grid lines and each series as a line.

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ' Colours for series that set none, by their place in Chart.Series.
        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.OrangeRed, Color.ForestGreen, Color.DarkOrchid, Color.DarkCyan, Color.SaddleBrown}
        Private Shared ReadOnly TextFont As New Font("Microsoft Sans Serif", 8.0!)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartElementCollection(Of ChartArea)(Me)
            Series = New ChartElementCollection(Of Series)(Me)
            Titles = New ChartElementCollection(Of Title)(Me)
            Legends = New ChartElementCollection(Of Legend)(Me)
        End Sub

        Public ReadOnly Property ChartAreas As ChartElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartElementCollection(Of Series)
        Public ReadOnly Property Titles As ChartElementCollection(Of Title)
        Public ReadOnly Property Legends As ChartElementCollection(Of Legend)
        ''' <summary>Stored only; the background is painted plain in BackColor.</summary>
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageWrapMode As ChartImageWrapMode
        ''' <summary>Stored only; the stand-in draws no border.</summary>
        Public Property BorderlineColor As Color = Color.Empty

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Private Function ColorOf(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            ' A series without its own colour gets one of these six fixed colours by its index,
            ' not a colour from the real control's default palette.
            Return Palette(Math.Max(0, Series.IndexOf(s)) Mod Palette.Length)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim r = ClientRectangle
            r.Inflate(-3, -3)

            For Each t In Titles
                Dim h = CInt(Math.Ceiling(g.MeasureString(If(t.Text = "", " ", t.Text), t.Font, r.Width).Height)) + 2
                Dim band As New Rectangle(r.Left, r.Top, r.Width, h)
                If Not t.BackColor.IsEmpty Then
                    Using b As New SolidBrush(t.BackColor)
                        g.FillRectangle(b, band)
                    End Using
                End If
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, Brushes.Black, band, sf)
                End Using
                r = New Rectangle(r.Left, r.Top + h, r.Width, r.Height - h)
            Next

            For Each lg In Legends
                If lg.Enabled Then r = PaintLegend(g, lg, r)
            Next

            Dim n = ChartAreas.Count
            For i = 0 To n - 1
                Dim h = r.Height \ n
                PaintArea(g, ChartAreas(i), New Rectangle(r.Left, r.Top + i * h, r.Width, h))
            Next
        End Sub

        ' Draws the legend at the side it is docked to within r and returns what is left of r.
        Private Function PaintLegend(g As Graphics, lg As Legend, r As Rectangle) As Rectangle
            Dim items = Series.Where(Function(s) s.Legend = lg.Name).ToList()
            If items.Count = 0 Then Return r
            Const Stroke = 22
            Dim itemH = TextFont.Height + 4
            Dim widths = items.Select(Function(s) Stroke + 6 + CInt(Math.Ceiling(g.MeasureString(s.Name, TextFont).Width)) + 6).ToList()
            Dim box As Rectangle
            ' Only Docking.Top is handled separately; every other docking, Left and Bottom
            ' included, is drawn on the right, whereas the real control docks the legend to the
            ' side it names.
            Dim top = lg.Docking = Docking.Top
            If top Then
                box.Size = New Size(Math.Min(r.Width, widths.Sum() + 4), itemH + 4)
                box.Location = New Point(r.Left + Offset(lg.Alignment, r.Width - box.Width), r.Top)
                r = New Rectangle(r.Left, box.Bottom + 2, r.Width, r.Height - box.Height - 2)
            Else
                box.Size = New Size(widths.Max() + 4, Math.Min(r.Height, items.Count * itemH + 4))
                box.Location = New Point(r.Right - box.Width, r.Top + Offset(lg.Alignment, r.Height - box.Height))
                r = New Rectangle(r.Left, r.Top, r.Width - box.Width - 2, r.Height)
            End If
            If Not lg.BackColor.IsEmpty Then
                Using b As New SolidBrush(lg.BackColor)
                    g.FillRectangle(b, box)
                End Using
            End If
            Dim x = box.Left + 2, y = box.Top + 2
            For i = 0 To items.Count - 1
                Dim mid = y + itemH \ 2
                Using p As New Pen(ColorOf(items(i)), Math.Min(Math.Max(items(i).BorderWidth, 2), 5))
                    g.DrawLine(p, x + 3, mid, x + 3 + Stroke, mid)
                End Using
                g.DrawString(items(i).Name, TextFont, Brushes.Black, x + Stroke + 6, y + 2)
                If top Then x += widths(i) Else y += itemH
            Next
            Return r
        End Function

        Private Shared Function Offset(a As StringAlignment, room As Integer) As Integer
            If a = StringAlignment.Center Then Return Math.Max(0, room \ 2)
            If a = StringAlignment.Far Then Return Math.Max(0, room)
            Return 0
        End Function

        ' A step of 1, 2 or 5 times a power of ten that splits span into at most about count parts.
        Private Shared Function NiceStep(span As Double, count As Integer) As Double
            Dim raw = span / Math.Max(1, count)
            If raw <= 0 OrElse Double.IsNaN(raw) OrElse Double.IsInfinity(raw) Then Return 1
            Dim p = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m In {1.0, 2.0, 5.0}
                If m * p >= raw * 0.999999 Then Return m * p
            Next
            Return 10 * p
        End Function

        Private Shared Function NumberText(v As Double, stepSize As Double) As String
            Dim digits = Math.Max(0, Math.Min(10, -CInt(Math.Floor(Math.Log10(stepSize)))))
            Return Math.Round(v, digits).ToString()
        End Function

        Private Sub PaintArea(g As Graphics, a As ChartArea, r As Rectangle)
            Dim list = Series.Where(Function(s) s.ChartArea = a.Name).ToList()
            ' The points of a series sit at X = 1, 2, 3 ... with their texts under the axis.
            Dim xMax = 0, yMin = 0.0, yMax = 0.0
            For Each s In list
                xMax = Math.Max(xMax, s.Points.Count)
                For Each p In s.Points
                    yMin = Math.Min(yMin, p.YValues(0)) : yMax = Math.Max(yMax, p.YValues(0))
                Next
            Next
            Dim fh = TextFont.Height
            If xMax = 0 Then
                ' No points yet: only the axis lines.
                Dim empty As New Rectangle(r.Left + 10, r.Top + 6, r.Width - 20, r.Height - fh - 14)
                g.DrawLine(Pens.Black, empty.Left, empty.Top, empty.Left, empty.Bottom)
                g.DrawLine(Pens.Black, empty.Left, empty.Bottom, empty.Right, empty.Bottom)
                Return
            End If
            Dim xMin = If(xMax = 1, 0, 1)
            If xMax = 1 Then xMax = 2
            If yMax = yMin Then yMax = yMin + 1

            ' Y: intervals about 40 pixels apart, the range widened to whole intervals.
            Dim yStep = NiceStep(yMax - yMin, (r.Height - fh - 14) \ 40)
            yMin = Math.Floor(yMin / yStep + 0.000001) * yStep
            yMax = Math.Ceiling(yMax / yStep - 0.000001) * yStep
            Dim yLabels As New List(Of Double)
            For k = 0 To CInt(Math.Round((yMax - yMin) / yStep))
                yLabels.Add(yMin + k * yStep)
            Next
            Dim left = CInt(yLabels.Max(Function(v) g.MeasureString(NumberText(v, yStep), TextFont).Width)) + 8

            ' X: the labels of the longest series; the longest text decides how many fit.
            Dim labels = list.OrderByDescending(Function(s) s.Points.Count).First().Points
            Dim longest = labels.Select(Function(p) If(p.AxisLabel, "")).OrderByDescending(Function(t) t.Length).First()
            Dim labelW = CInt(g.MeasureString(longest & "0", TextFont).Width)
            Dim plot As New Rectangle(r.Left + left, r.Top + fh \ 2 + 2, r.Width - left - labelW \ 2 - 4, r.Height - fh - fh \ 2 - 12)
            ' A flat area (e.g. Form10's 48-pixel height chart) has no room for the X texts: the
            ' curve then takes the whole height.
            Dim ohneXText = plot.Height < 10
            If ohneXText Then plot = New Rectangle(plot.Left, r.Top + 1, plot.Width, r.Height - 2)
            If plot.Width < 10 OrElse plot.Height < 2 Then Return
            Dim xStep = CInt(Math.Max(1, NiceStep(xMax - xMin, plot.Width \ (labelW + 10))))
            Dim xs As New List(Of Integer)
            For x = xMin To xMax Step xStep
                xs.Add(x)
            Next

            Dim px = Function(x As Double) CSng(plot.Left + (x - xMin) / (xMax - xMin) * plot.Width)
            Dim py = Function(y As Double) CSng(plot.Bottom - (y - yMin) / (yMax - yMin) * plot.Height)

            If Not a.BackColor.IsEmpty Then
                Using b As New SolidBrush(a.BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If
            ' Only the X axis minor grid is drawn; AxisY.MinorGrid is never read here, whereas the
            ' real control also draws a Y minor grid when it is enabled.
            Dim minor = a.AxisX.MinorGrid
            If minor.Enabled Then
                Using p As New Pen(minor.LineColor)
                    ' Only DashDotDot is applied; every other dash style is drawn solid, unlike
                    ' the real control, which draws each ChartDashStyle.
                    If minor.LineDashStyle = ChartDashStyle.DashDotDot Then p.DashStyle = DashStyle.DashDotDot
                    Dim ms = xStep / 5
                    If ms >= 1 Then
                        For x = xMin + ms To xMax - 0.5 Step ms
                            g.DrawLine(p, px(x), plot.Top, px(x), plot.Bottom)
                        Next
                    End If
                End Using
            End If
            Using sf As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
                For Each v In yLabels
                    g.DrawLine(Pens.Black, plot.Left, py(v), plot.Right, py(v))
                    g.DrawLine(Pens.Black, plot.Left - 4, py(v), plot.Left, py(v))
                    g.DrawString(NumberText(v, yStep), TextFont, Brushes.Black, plot.Left - 4, py(v), sf)
                Next
            End Using
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center}
                For Each v In xs
                    g.DrawLine(Pens.Black, px(v), plot.Top, px(v), plot.Bottom + 4)
                    If Not ohneXText AndAlso v >= 1 AndAlso v <= labels.Count Then g.DrawString(labels(v - 1).AxisLabel, TextFont, Brushes.Black, px(v), plot.Bottom + 5, sf)
                Next
            End Using

            g.SetClip(plot)
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' Every chart type except StepLine is drawn as a plain line here; the real control
            ' draws columns, bars, points and the like according to ChartType.
            For Each s In list
                Dim pts As New List(Of PointF)
                For i = 0 To s.Points.Count - 1
                    Dim p = New PointF(px(i + 1), py(s.Points(i).YValues(0)))
                    If s.ChartType = SeriesChartType.StepLine AndAlso pts.Count > 0 Then pts.Add(New PointF(p.X, pts(pts.Count - 1).Y))
                    pts.Add(p)
                Next
                If pts.Count = 0 Then Continue For
                Using pen As New Pen(ColorOf(s), Math.Max(1, s.BorderWidth)) With {.LineJoin = LineJoin.Round}
                    If pts.Count = 1 Then
                        g.DrawEllipse(pen, pts(0).X - 1, pts(0).Y - 1, 2, 2)
                    Else
                        g.DrawLines(pen, pts.ToArray())
                    End If
                End Using
            Next
            g.SmoothingMode = SmoothingMode.Default
            g.ResetClip()
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
        End Sub

    End Class

End Namespace
