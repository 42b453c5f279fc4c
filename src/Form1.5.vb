' Turns the comma-separated rows held in LogZeilen into GMap.NET overlays: a path through the
' logged positions plus image markers for the start, the end and chosen events, drawn either on
' Form10's map or on this form's GMap1. Both drawing routines first clear the map's overlays and
' then scan the rows from index 1. They build a path overlay and a marker overlay and add them in
' that order. GarverixSetzeOverlays sets the shared PolygoneAktiv flag, which SetzeOverlays reads
' later. Both routines end by stepping the scrollbar up and back, which fires its ValueChanged
' event while leaving the position unchanged. The remaining handlers store the serial number text
' and apply the zoom control.
Imports System.Windows.Forms.DataVisualization.Charting
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports AxWMPLib
Imports WMPLib


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the track on Form10's map from rows whose position sits in fields 3 (latitude) and 2
    ''' (longitude), a different field layout from the one SetzeOverlays reads. The row range for
    ''' the path comes from Form10's HScrollBar1.Maximum, but the end marker's row comes from
    ''' Label138.
    ''' </summary>
    Private Sub GarverixSetzeOverlays()
        Try
            ' Setzt Overlays will Start-Position, Max-Höhe, Max-Distanz, Max-Speed und auch die ab bestimmten Marker des Curoserpfades wie Rotes Blinklicht

            Dim LogLine As String = ""
            Dim LogSplits() As String
            Dim LogZeile As String = ""
            Dim MaxAlt As Integer = 0
            Dim MaxAltZeile As Integer = 0
            Dim LogZeilenNummer As Long = 1
            Dim MaxStrom As Integer = 0
            Dim MaxStromZeile As Integer = 0

            With Form10

                ' erst alle Overlays löschen
                .GMap1.Overlays.Clear()

                ' the area
                Dim GarverixMarkers As New GMapOverlay("markers")
                Dim GarverixPfad As New GMapOverlay("polygons")
                Dim points As New List(Of PointLatLng)

                ' Forced on here, so this routine and any later SetzeOverlays call both build the
                ' path.
                PolygoneAktiv = True


                If .HScrollBar1.Maximum > 1 Then
                    MaxAltZeile = 1
                    MaxAlt = 0
                    MaxStromZeile = .HScrollBar1.Maximum - 1

                    ' With Maximum = 100, MaxStromZeile is 99 and the loop reads rows 1 to 98; row
                    ' 0 never becomes part of the path.
                    For LogZeilenNummer = 1 To MaxStromZeile - 1
                        LogZeile = LogZeilen(LogZeilenNummer)
                        ReDim LogSplits(78)
                        If LogZeile <> "" Then
                            LogSplits = Split(LogZeile, ",")

                            If PolygoneAktiv Then
                                ' Both coordinates must exceed 1. Rows with blank or zero
                                ' positions (Val gives 0) are dropped this way, and so are
                                ' positions with a negative latitude or longitude.
                                If Val(LogSplits(3)) > 1 And Val(LogSplits(2)) > 1 Then
                                    points.Add(New PointLatLng(Val(LogSplits(3)), Val(LogSplits(2))))
                                End If
                            End If
                        End If
                    Next LogZeilenNummer

                    'die Punkte verbinden
                    If PolygoneAktiv Then
                        ' The points become one GMapPolygon. Its fill colour gets alpha 0, so the
                        ' fill is fully transparent and only the stroke in var_PenFarbe at width
                        ' var_PfadBreite shows.
                        Dim myPolygon = New GMapPolygon(points, "mypolygon")
                        myPolygon.Fill = New SolidBrush(Color.FromArgb(0, var_PenFarbe))
                        myPolygon.Stroke = New Pen(var_PenFarbe, var_PfadBreite)
                        GarverixPfad.Polygons.Add(myPolygon)

                        .GMap1.Overlays.Add(GarverixPfad)
                    End If

                    ' Ausgabe aller zugehörigen Logzeilen
                    LogZeile = LogZeilen(1)

                    ReDim LogSplits(78)
                    LogSplits = Split(LogZeile, ",")

                    ' Start marker at row 1. Its image is copied from this form's PictureBox20
                    ' into a new Bitmap.
                    Dim MyMarker1 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng((Val(LogSplits(3))), (Val(LogSplits(2)))), New Bitmap(PictureBox20.BackgroundImage))
                    GarverixMarkers.Markers.Add(MyMarker1)

                    'die Letzte Position holen
                    MaxAltZeile = Val(.Label138.Text) - 1
                    ' The end row is one below the count shown in Label138; for example, a label
                    ' of 250 gives row 249.
                    LogZeile = LogZeilen(MaxAltZeile)
                    ReDim LogSplits(78)
                    LogSplits = Split(LogZeile, ",")
                    Dim MyMarker2 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng((Val(LogSplits(3))), (Val(LogSplits(2)))), New Bitmap(PictureBox19.BackgroundImage))
                    GarverixMarkers.Markers.Add(MyMarker2)

                    'overlays
                    .GMap1.Overlays.Add(GarverixMarkers)

                    ' Raising and then lowering Value fires ValueChanged twice and leaves the
                    ' scrollbar where it was, so code that reacts to the position runs again
                    ' against the fresh overlays. The guard skips this when Value already reaches
                    ' the Label138 count.
                    If .HScrollBar1.Value < Val(.Label138.Text) Then
                        .HScrollBar1.Value = .HScrollBar1.Value + 1
                        .HScrollBar1.Value = .HScrollBar1.Value - 1
                    End If
                End If
            End With


        Catch ex As Exception
            ' Any exception is shown in full and ends the routine, possibly after the overlays
            ' were cleared and only some were added back.
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Builds this form's map from rows whose fields 0 and 1 are latitude and longitude, with
    ''' Label57 giving the row count. One pass collects the path points and the threshold markers.
    ''' Separate passes then find the rows with the largest value in field 2 (altitude), field 5
    ''' (distance) and field 4 (speed), each only when its Marker_ setting is "TRUE".
    ''' </summary>
    Private Sub SetzeOverlays()
        Try
            ' Setzt Overlays will Start-Position, Max-Höhe, Max-Distanz, Max-Speed und auch die ab bestimmten Marker des Curoserpfades wie Rotes Blinklicht


            Dim LogLine As String = ""
            Dim LogSplits() As String
            Dim LogZeile As String = ""
            Dim MaxAlt As Integer = 0
            Dim MaxAltZeile As Integer = 0
            Dim LogZeilenNummer As Long = 1
            Dim MaxStromZeile As Integer = 0
            Dim LogZeilenCounter As Long = 0
            Dim FotoCount As Integer = 0


            ' erst alle Overlays löschen
            GMap1.Overlays.Clear()

            ' the area
            Dim GarverixMarkers As New GMapOverlay("markers")
            Dim GarverixPfad As New GMapOverlay("polygons")
            Dim points As New List(Of PointLatLng)

            ' With a count of 0 or 1 nothing is drawn, but the crosshair colours at the end are
            ' still set.
            If Val(Label57.Text) > 1 Then
                MaxAltZeile = 1
                MaxAlt = 0
                MaxStromZeile = Val(Label57.Text)

                For LogZeilenNummer = 1 To MaxStromZeile
                    LogZeile = LogZeilen(LogZeilenNummer)
                    ' For an empty line, Split is skipped and the array stays at MaxSplits + 1
                    ' elements of Nothing. For a filled line, Split's field count decides which
                    ' indexes exist; the marker checks past field 27 test that count first.
                    ReDim LogSplits(MaxSplits)
                    ' LogZeilenCounter runs from 1 to 35 and wraps, counting every row including
                    ' empty ones. The signal, voltage and temperature markers are placed only when
                    ' it is 1, i.e. on rows 1, 36, 71 and so on, which thins them out along long
                    ' logs.
                    LogZeilenCounter = LogZeilenCounter + 1
                    If LogZeilenCounter > 35 Then LogZeilenCounter = 1


                    If LogZeile <> "" Then
                        LogSplits = Split(LogZeile, ",")

                        If PolygoneAktiv Then
                            ' Fields of 12 or more characters are skipped. Then only values beyond
                            ' +-1 are kept, which drops blank fields that Val reads as 0.
                            If Len(LogSplits(0)) < 12 And Len(LogSplits(1)) < 12 Then
                                If Math.Abs(Val(LogSplits(0))) > 1 And Math.Abs(Val(LogSplits(1))) > 1 Then
                                    points.Add(New PointLatLng(Val(LogSplits(0)), Val(LogSplits(1))))
                                End If
                            End If
                        End If
                    End If

                    'Die Marker werden von der äußeren Schleife beeinflußt
                    If MaxSplits >= 27 Then

                        ' Photo marker: FotoCount alternates between 1 and 0 across rows whose
                        ' field 27 is above 0. So the 1st, 3rd, 5th such row get a marker and the
                        ' rows between them do not.
                        If Val(LogSplits(27)) > 0 And (UCase(Marker_Foto) = "TRUE") Then
                            FotoCount = FotoCount + 1
                            If FotoCount = 1 Then
                                LogZeile = LogZeilen(LogZeilenNummer)
                                Dim MyMarker8 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox11.BackgroundImage))
                                GarverixMarkers.Markers.Add(MyMarker8)
                            Else
                                FotoCount = 0
                            End If
                        End If

                        ' Both "LOST" and "SIGNAL" entries place a marker only when
                        ' Marker_SignalVerlust is "TRUE".
                        If UBound(LogSplits) >= 35 AndAlso ((InStr(LogSplits(35), "LOST") > 0 Or InStr(LogSplits(35), "SIGNAL") > 0) And (UCase(Marker_SignalVerlust) = "TRUE")) Then
                            If LogZeilenCounter = 1 Then
                                LogZeile = LogZeilen(MaxAltZeile)
                                ' Signal markers use the built-in red dot instead of a picture box
                                ' image; the position comes from the current row's fields.
                                Dim MyMarker6 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), GMarkerGoogleType.red_dot)
                                GarverixMarkers.Markers.Add(MyMarker6)
                            End If
                        End If

                        ' Voltage in field 28 is compared with Limits_CriticalBatteryLevel, both
                        ' read with Val. A blank field reads as 0, so it counts as below any
                        ' positive limit.
                        If UBound(LogSplits) >= 28 AndAlso (Val(LogSplits(28)) < Val(Limits_CriticalBatteryLevel) And (UCase(Marker_AkkuSpannung) = "TRUE")) Then
                            If LogZeilenCounter = 1 Then
                                LogZeile = LogZeilen(LogZeilenNummer)
                                Dim MyMarker3 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox15.BackgroundImage))
                                GarverixMarkers.Markers.Add(MyMarker3)
                            End If
                        End If

                        ' Field 33 is divided by 100 before the compare; for example, 4550 becomes
                        ' 45.5, which exceeds a limit of 45 and places a marker.
                        If UBound(LogSplits) >= 33 AndAlso ((Val(LogSplits(33)) / 100) > Val(Limits_CriticalBatteryTemperatur) And (UCase(Marker_AkkuTemp) = "TRUE")) Then
                            If LogZeilenCounter = 1 Then
                                LogZeile = LogZeilen(LogZeilenNummer)
                                Dim MyMarker9 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox13.BackgroundImage))
                                GarverixMarkers.Markers.Add(MyMarker9)
                            End If
                        End If

                    End If

                Next LogZeilenNummer

                'die Punkte verbinden
                If PolygoneAktiv Then
                    Dim myPolygon = New GMapPolygon(points, "mypolygon")
                    myPolygon.Fill = New SolidBrush(Color.FromArgb(0, var_PenFarbe))
                    myPolygon.Stroke = New Pen(var_PenFarbe, var_PfadBreite)
                    GarverixPfad.Polygons.Add(myPolygon)

                    ' The path overlay is added before the marker overlay that follows at the end,
                    ' so the line is drawn beneath the markers.
                    GMap1.Overlays.Add(GarverixPfad)
                End If

                ' Ausgabe aller zugehörigen Logzeilen
                MaxAltZeile = 1
                LogZeile = LogZeilen(MaxAltZeile)
                ReDim LogSplits(MaxSplits)
                LogSplits = Split(LogZeile, ",")

                ' Start marker from row 1, using the same image source as in
                ' GarverixSetzeOverlays.
                Dim MyMarker1 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng((Val(LogSplits(0))), (Val(LogSplits(1)))), New Bitmap(PictureBox20.BackgroundImage))
                GarverixMarkers.Markers.Add(MyMarker1)

                'die Letzte Position holen
                MaxAltZeile = Val(Label57.Text) - 1
                ' End marker from the row one below Label57's count, while the path loop above ran
                ' up to the count itself.
                LogZeile = LogZeilen(MaxAltZeile)
                ReDim LogSplits(MaxSplits)
                LogSplits = Split(LogZeile, ",")
                Dim MyMarker2 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox19.BackgroundImage))
                GarverixMarkers.Markers.Add(MyMarker2)


                'die maximale Höhe anzeigen
                If UCase(Marker_HoechsteHoehe) = "TRUE" Then
                    ' The running maximum starts at 0 on row 1. If no row's field 2 exceeds 0, the
                    ' marker lands on row 1, and on ties the earliest row keeps it.
                    MaxAltZeile = 1
                    MaxAlt = 0
                    MaxStromZeile = Val(Label57.Text)

                    For LogZeilenNummer = 1 To MaxStromZeile
                        LogZeile = LogZeilen(LogZeilenNummer)
                        ReDim LogSplits(MaxSplits)

                        If LogZeile <> "" Then
                            LogSplits = Split(LogZeile, ",")
                            If Val(LogSplits(2)) > MaxAlt Then
                                MaxAlt = Val(LogSplits(2))
                                MaxAltZeile = LogZeilenNummer
                            End If
                        End If
                    Next LogZeilenNummer
                    ' The winning row is split again because LogSplits still holds the last row
                    ' scanned.
                    LogZeile = LogZeilen(MaxAltZeile)
                    LogSplits = Split(LogZeile, ",")
                    Dim MyMarker5 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox18.BackgroundImage))
                    GarverixMarkers.Markers.Add(MyMarker5)
                End If

                'die maximale Entfernung anzeigen
                If UCase(Marker_WeitesteEntf) = "TRUE" Then
                    ' Same scan as for altitude, reusing MaxAlt and MaxAltZeile for field 5.
                    MaxAltZeile = 1
                    MaxAlt = 0
                    MaxStromZeile = Val(Label57.Text)

                    For LogZeilenNummer = 1 To MaxStromZeile
                        LogZeile = LogZeilen(LogZeilenNummer)
                        ReDim LogSplits(MaxSplits)

                        If LogZeile <> "" Then
                            LogSplits = Split(LogZeile, ",")
                            If Val(LogSplits(5)) > MaxAlt Then
                                MaxAlt = Val(LogSplits(5))
                                MaxAltZeile = LogZeilenNummer
                            End If
                        End If
                    Next LogZeilenNummer
                    LogZeile = LogZeilen(MaxAltZeile)
                    LogSplits = Split(LogZeile, ",")
                    Dim MyMarker7 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox17.BackgroundImage))
                    GarverixMarkers.Markers.Add(MyMarker7)
                End If

                'maximale Geschwindigkeit
                If UCase(Marker_SchnellsteSpeed) = "TRUE" Then
                    ' Same scan again, this time on field 4.
                    MaxAltZeile = 1
                    MaxAlt = 0
                    MaxStromZeile = Val(Label57.Text)

                    For LogZeilenNummer = 1 To MaxStromZeile
                        LogZeile = LogZeilen(LogZeilenNummer)
                        ReDim LogSplits(MaxSplits)

                        If LogZeile <> "" Then
                            LogSplits = Split(LogZeile, ",")
                            If Val(LogSplits(4)) > MaxAlt Then
                                MaxAlt = Val(LogSplits(4))
                                MaxAltZeile = LogZeilenNummer
                            End If
                        End If

                    Next LogZeilenNummer
                    LogZeile = LogZeilen(MaxAltZeile)
                    LogSplits = Split(LogZeile, ",")
                    Dim MyMarker4 As New GMap.NET.WindowsForms.Markers.GMarkerGoogle(New GMap.NET.PointLatLng(Val(LogSplits(0)), (Val(LogSplits(1)))), New Bitmap(PictureBox16.BackgroundImage))
                    GarverixMarkers.Markers.Add(MyMarker4)
                End If

                'overlays
                GMap1.Overlays.Add(GarverixMarkers)

                ' Same up-and-back nudge as in GarverixSetzeOverlays, guarded here by Label57's
                ' count.
                If HScrollBar1.Value < Val(Label57.Text) Then
                    HScrollBar1.Value = HScrollBar1.Value + 1
                    HScrollBar1.Value = HScrollBar1.Value - 1
                End If
            End If

            ' Applied on every successful call, even when no log rows were drawn.
            Label465.BackColor = var_KreuzFarbe
            Label466.BackColor = var_KreuzFarbe
            Fadenkreuz_h.BackColor = var_KreuzFarbe
            Fadenkreuz_v.BackColor = var_KreuzFarbe

        Catch ex As Exception
            ' Reports the full exception text; overlays cleared earlier may stay partly rebuilt.
            MsgBox(ex.ToString)
        End Try

    End Sub


    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Akku_Volt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Akku_Nenn_Spannung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Akku_Max_Voll_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox14_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Leave

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ' Copies the text into Modell_SNr on every change, so the value follows each keystroke;
        ' the Leave handler above does nothing.
        Modell_SNr = TextBox14.Text
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Kartenzoom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kartenzoom.ValueChanged
        ' The zoom is kept converted to Integer in KartenZoomWert, while the map receives the
        ' control's value as a Double.
        KartenZoomWert = Convert.ToInt32(Kartenzoom.Value)
        GMap1.Zoom = Convert.ToDouble(Kartenzoom.Value)
        ' The guard keeps Value + 1 within Maximum. The up-and-back step fires ValueChanged twice,
        ' so handlers tied to the scrollbar run again at the new zoom while the slider ends where
        ' it started.
        If HScrollBar1.Maximum > HScrollBar1.Value + 1 Then
            HScrollBar1.Value = HScrollBar1.Value + 1
            HScrollBar1.Value = HScrollBar1.Value - 1
        End If
    End Sub

End Class
