' Turns the comma-separated flight log lines in LogZeilen into a GPX track or a KML gx:Track
' document, writes it to a fixed file name under KMLGPXpfad, and can copy that file to a place the
' user picks. Each export handler builds the whole document as one string and writes it once. It
' then shows the text in TextBox1 and stores the format it made in ZeigeGPX.Tag. Button5_Click and
' ZeigeGPX_Click read that tag to pick the file, the dialog texts and the label, so they depend on
' an export having run first. The export handlers enable Button5, and a successful copy disables
' it again.
Imports System.IO
Imports System.Console
Imports System.Text
Imports System.Math
Imports System.Globalization


Public Class GPSAnzeige
     
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide keeps the form instance alive, so the generated text and the button states are
        ' still there when the form is shown again. Shown modal (Klartext Logdatei zeigen), the
        ' DialogResult ends ShowDialog first; under Mono, Hide alone leaves Form1 disabled.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Neue GPX Datei erstellen
        Dim a As String = ""
        Dim Zeile() As String
        Dim i As Integer
        Dim Wegpunkte As Integer
        Dim Lattitude As String
        Dim Longitude As String
        Dim Altitude As String
        Dim Zeit As String
        Dim Speed As String
        Dim Staus As String


        Dim strExeFilePath As String = System.AppDomain.CurrentDomain.BaseDirectory

        ProgressBar3.Visible = False

        ProgressBar1.Maximum = 0
        ' The loop's largest index is WegPoints - 1, so setting this as the maximum keeps
        ' ProgressBar2.Value = i in range on the last point.
        ProgressBar2.Maximum = WegPoints - 1

        Panel2.Visible = True
        Panel2.Update()

        ProgressBar1.Value = 0
        ' Button5_Click compares this tag to pick the .gpx file, dialog title and filter, and
        ' ZeigeGPX_Click copies it into Label3.
        ZeigeGPX.Tag = "GPX" 'Mehrfachnutzung der Kontrollvariable
        ' The document is built fully in memory and written to disk only after the loop, so a
        ' failure partway through writes nothing.
        a += "<?xml version=" & """" & "1.0" & """" & " ?>" & vbNewLine
        a += "<gpx creator=" & """" & "GPS LogAnalyzer http://www.gpstools.example/" & """" & " version=" & """" & "1.0" & """" & " xmlns=" & """" & "http://www.topografix.com/GPX/1/0" & """"
        a += " xmlns:xsi=" & """" & "http://www.w3.org/2001/XMLSchema-instance" & """" & " xsi:schemaLocation=" & """" & "http://www.topografix.com/GPX/1/0 http://www.topografix.com/GPX/1/0/gpx.xsd" & """" & ">" & vbNewLine

        ' Split replaces this array with a new one for each line, so this size puts no limit on
        ' the number of fields.
        ReDim Zeile(30) ' Inhalt der Log-Datei
        Wegpunkte = WegPoints
        ProgressBar1.Maximum = WegPoints

        For i = 1 To WegPoints - 1 'Ausgehend von 1 ersten Zeile wird übersprungen
            Zeile = Split(LogZeilen(i), ",", -1) ' Neue Zeile einlesen
            Lattitude = Zeile(0)
            Longitude = Zeile(1)
            ' Val always reads '.' as the decimal point, and the invariant culture writes '.' as
            ' well. For example, 12.345 * 1 gives "12.35" whatever the regional settings.
            Altitude = (Val(Zeile(2)) * Val(feet_faktor)).ToString("###0.0#", CultureInfo.InvariantCulture)
            Zeit = Zeile(11)
            Speed = Zeile(17)
            Staus = Zeile(18)
            Label4.Text = Format(i, "####0") ' Punkt
            ProgressBar1.Value = i ' Update Progress bar
            ProgressBar2.Value = i
            ' The track and segment open on the first point only. When WegPoints is 1 or less the
            ' loop does not run, the check after the loop skips the closing tags, and the file
            ' holds just the gpx root.
            If i = 1 Then
                a += "<trk>" & vbNewLine
                a += "<name>GPS Flugdaten</name>" & vbNewLine
                a += "<trkseg>" & vbNewLine

            End If
            Debug.WriteLine((Zeile(11)))
            a += "<trkpt lat=" & """" & Lattitude & """" & " lon=" & """" & Longitude & """" & ">" & vbNewLine
            a += "<ele>" & Altitude & "</ele>" & vbNewLine
            ' Val reads the leading number of field 4 and scales it by mph_faktor. For example, 10
            ' * 1 formats to "10.0", and at most two decimals are kept.
            a += "<speed>" & (Val(Zeile(4)) * Val(mph_faktor)).ToString("#0.0#", CultureInfo.InvariantCulture) & "</speed>" & vbNewLine
            ' A timestamp laid out as "YYYY-MM-DD hh:mm:ss..." becomes "YYYY-MM-DDThh:mm:ssZ".
            ' Left takes the 10 date characters, and Mid takes 8 characters from position 12,
            ' skipping the separator at 11. No time zone conversion is done.
            a += "<time>" & Microsoft.VisualBasic.Left(Zeile(11), 10) & "T" & Mid(Zeile(11), 12, 8) & "Z</time>" & vbNewLine
            a += "<sat>" & Zeile(13) & "</sat>" & vbNewLine
            a += "</trkpt>" & vbNewLine

        Next i

        ' Pairs with the opening written at i = 1, so the tags match for any WegPoints.
        If WegPoints > 1 Then
            a += "</trkseg>" & vbNewLine
            a += "</trk>" & vbNewLine
        End If
        a += "</gpx>"
        Debug.WriteLine(KMLGPXpfad + "DJILogAnalyzer.gpx")
        ' FileMode.Create replaces any earlier export of the same name, so only the latest GPX is
        ' kept at this path.
        Dim fs As FileStream = New FileStream(KMLGPXpfad + "DJILogAnalyzer.gpx", FileMode.Create)

        '' Die Datei sollte nur angelegt werden, wenn keine Fehler aufgetreten sind
        ' Write data to the file
        Dim w As StreamWriter = New StreamWriter(fs)
        ' WriteLine appends a line break after the closing gpx tag. StreamWriter(Stream) encodes
        ' as UTF-8.
        w.WriteLine(a)

        ' Close the file
        w.Close()

        TextBox1.Text = a
        If a <> "" Then
            ZeigeGPX.Enabled = True
        End If

        Dim Antwort = MsgBox("GPX-Datei wurde erfolgreich erstellt", MsgBoxStyle.OkOnly, " Erzeuge GPX-Datei")

        ' Button5 copies the file written above; it is enabled only after this file exists.
        Button5.Enabled = True
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        Panel2.Visible = False
        ProgressBar3.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the text panel and puts the last exported format, "GPX" or "KML", from Tag into
    ''' Label3.
    ''' </summary>
    Private Sub ZeigeGPX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeigeGPX.Click
        ' Anzeige der GPX Datei
        Panel1.Visible = True
        ZeigeGPX.Text = "Einblenden KML/GPX-Ansicht"

        Label3.Text = ZeigeGPX.Tag
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Neue KML Datei erstellen
        Dim strExeFilePath As String = System.AppDomain.CurrentDomain.BaseDirectory
        Dim a As String = ""
        Dim Zeile() As String
        ' The file is created and emptied here, before KMLTyp is checked, so a KMLTyp other than 1
        ' still leaves an existing file holding only a line break.
        Dim fs As FileStream = New FileStream(KMLGPXpfad + "DJILogAnalyzer.kml", FileMode.Create)
        Dim w As StreamWriter = New StreamWriter(fs)

        Dim i As Integer = 0
        Dim Wegpunkte As Integer
        Dim Lattitude As String
        Dim Longitude As String
        Dim Altitude As String
        Dim Zeit As String
        Dim Speed As String
        Dim Staus As String

        Dim Antwort As MsgBoxResult

        Dim old_altitude As Integer = 0 ' Initiallisieren
        Dim old_speed As Integer = 0 ' Initiallisieren
        ' With no Catch, an exception, such as a line with too few fields, still propagates after
        ' Finally closes the writer. TextBox1, the message and the panel reset further down are
        ' then not reached.
        Try

        ProgressBar1.Maximum = 0
        ' ProgressBar2 counts the six phases set through Value = 1 to 6. ProgressBar3 counts
        ' points inside each pass.
        ProgressBar2.Maximum = 6

        Panel2.Visible = True
        Panel2.Update()
        ZeigeGPX.Tag = "KML" 'Mehrfachnutzung der Kontrollvariable
        ReDim Zeile(40) ' Inhalt der Log-Datei
        Wegpunkte = WegPoints
        ProgressBar1.Maximum = WegPoints
        ProgressBar2.Value = 1
        ProgressBar3.Maximum = Wegpunkte - 1
        Zeile = Split(LogZeilen(1), ",", -1) 'Neue Zeile einlesen
        Lattitude = Zeile(0)
        Longitude = Zeile(1)
        Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
        Zeit = Zeile(11)
        Speed = Zeile(17)
        Staus = Zeile(18)


        ' Only KMLTyp = 1 fills the string. For any other value, a stays empty, TextBox1 is
        ' cleared and ZeigeGPX is not enabled.
        If KMLTyp = 1 Then
            a += "<?xml version=" & """" & "1.0" & """" & " encoding=" & """" & "UTF-8" & """" & "?>" & vbNewLine
            a += "<kml xmlns=" & """" & "http://www.opengis.net/kml/2.2" & """" & " xmlns:gx=" & """" & "http://www.google.com/kml/ext/2.2" & """" & ">" & vbNewLine
            a += "<Document>" & vbNewLine
            a += "<name>GPS LogAnalyzer</name>" & vbNewLine
            a += "<Snippet>Created " & Microsoft.VisualBasic.Left(Zeit, 10) & " " & Mid(Zeit, 12, 8) & "</Snippet>" & vbNewLine
            a += "<!-- Normal track style -->" & vbNewLine
            a += "<LookAt>" & vbNewLine
            a += "<gx:TimeSpan>" & vbNewLine
            a += "<begin>" & Microsoft.VisualBasic.Left((Zeit), 10) & "T" & Mid(Zeit, 12, 8) & "Z</begin>" & vbNewLine
            Zeile = Split(LogZeilen(Wegpunkte - 1), ",", -1) ' Neue Zeile einlesen
            Lattitude = Zeile(0)
            Longitude = Zeile(1)
            Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
            Zeit = Zeile(11)
            Speed = Zeile(17)
            Staus = Zeile(18)
            a += "<end>" & Microsoft.VisualBasic.Left((Zeit), 10) & "T" & Mid(Zeit, 12, 8) & "Z</end>" & vbNewLine
            a += "</gx:TimeSpan>" & vbNewLine
            a += "<longitude>" & Staus & "</longitude>" & vbNewLine
            a += "<latitude>" & Speed & "</latitude>" & vbNewLine
            a += "<range>500</range>" & vbNewLine
            a += "</LookAt>" & vbNewLine
            ' Each style ending in _n or _h is joined by a StyleMap as its normal and highlight
            ' style. The Placemark uses the #multiTrack map.
            a += "<Style id=" & """" & "track_n" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<scale>1.5</scale>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & "http://earth.google.com/images/kml-icons/track-directional/track-none.png" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "<LabelStyle>" & vbNewLine
            a += "<scale>1.5</scale>" & vbNewLine
            a += "</LabelStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<!-- Highlighted track style -->" & vbNewLine
            a += "<Style id=" & """" & "track_h" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<scale>1.2</scale>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & """" & "http://earth.google.com/images/kml-icons/track-directional/track-none.png" & """" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<StyleMap id=" & """" & "track" & """" & ">" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>normal</key>" & vbNewLine
            a += "<styleUrl>#track_n</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>highlight</key>" & vbNewLine
            a += "<styleUrl>#track_h</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "</StyleMap>" & vbNewLine
            a += "<!-- Normal multiTrack style -->" & vbNewLine
            a += "<Style id=" & """" & "multiTrack_n" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & """" & "http://earth.google.com/images/kml-icons/track-directional/track-0.png" & """" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "<LineStyle>" & vbNewLine
            a += "<color>99ffac59</color>" & vbNewLine
            a += "<width>4</width>" & vbNewLine
            a += "</LineStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<!-- Highlighted multiTrack style -->" & vbNewLine
            a += "<Style id=" & """" & "multiTrack_h" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<scale>1.2</scale>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & """" & "http://earth.google.com/images/kml-icons/track-directional/track-0.png" & """" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "<LineStyle>" & vbNewLine
            a += "<color>99ffac59</color>" & vbNewLine
            a += "<width>8</width>" & vbNewLine
            a += "</LineStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<StyleMap id=" & """" & "multiTrack" & """" & ">" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>normal</key>" & vbNewLine
            a += "<styleUrl>#multiTrack_n</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>highlight</key>" & vbNewLine
            a += "<styleUrl>#multiTrack_h</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "</StyleMap>" & vbNewLine
            a += "<!-- Normal waypoint style -->" & vbNewLine
            a += "<Style id=" & """" & "waypoint_n" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & """" & "http://maps.google.com/mapfiles/kml/pal4/icon61.png" & """" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<!-- Highlighted waypoint style -->" & vbNewLine
            a += "<Style id=" & """" & "waypoint_h" & """" & ">" & vbNewLine
            a += "<IconStyle>" & vbNewLine
            a += "<scale>1.2</scale>" & vbNewLine
            a += "<Icon>" & vbNewLine
            a += "<href>" & """" & "http://maps.google.com/mapfiles/kml/pal4/icon61.png" & """" & "</href>" & vbNewLine
            a += "</Icon>" & vbNewLine
            a += "</IconStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            a += "<StyleMap id=" & """" & "waypoint" & """>" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>normal</key>" & vbNewLine
            a += "<styleUrl>#waypoint_n</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "<Pair>" & vbNewLine
            a += "<key>highlight</key>" & vbNewLine
            a += "<styleUrl>#waypoint_h</styleUrl>" & vbNewLine
            a += "</Pair>" & vbNewLine
            a += "</StyleMap>" & vbNewLine
            a += "<Style id=" & """" & "lineStyle" & """" & ">" & vbNewLine
            a += "<LineStyle>" & vbNewLine
            a += "<color>99ffac59</color>" & vbNewLine
            a += "<width>6</width>" & vbNewLine
            a += "</LineStyle>" & vbNewLine
            a += "</Style>" & vbNewLine
            ' Declares the typed arrays that SimpleArrayData fills below. They are matched by
            ' name, so the data blocks may come in a different order than these fields.
            a += "<Schema id=" & """" & "schema" & """" & ">" & vbNewLine
            a += "<gx:SimpleArrayField name=" & """" & "Satelliten" & """" & " type=" & """" & "int" & """" & ">" & vbNewLine
            a += "<displayName>Satelliten</displayName>" & vbNewLine
            a += "</gx:SimpleArrayField>" & vbNewLine ' Satelliten >=5
            a += "<gx:SimpleArrayField name=" & """" & "Spannung" & """" & " type=" & """" & "float" & """" & ">" & vbNewLine
            a += "<displayName>Spannung</displayName>" & vbNewLine
            a += "</gx:SimpleArrayField>" & vbNewLine ' 3800
            a += "<gx:SimpleArrayField name=" & """" & "Speed" & """" & " type=" & """" & "float" & """" & ">" & vbNewLine
            a += "<displayName>Speed</displayName>" & vbNewLine
            a += "</gx:SimpleArrayField>" & vbNewLine ' Speed > 0
            a += "</Schema>" & vbNewLine

            a += "<Folder>" & vbNewLine
            a += "<name>Tracks</name>" & vbNewLine


            a += "<Placemark>" & vbNewLine
            a += "<name>Kopter</name>" & vbNewLine
            a += "<styleUrl>#multiTrack</styleUrl>" & vbNewLine
            a += "<gx:Track>" & vbNewLine
            ProgressBar2.Value = 2
            ' One when per line, in line order, formatted like the GPX time.
            For i = 1 To Wegpunkte - 1

                ProgressBar3.Value = i
                Zeile = Split(LogZeilen(i), ",", -1) 'Neue Zeile einlesen
                Lattitude = Zeile(0)
                Longitude = Zeile(1)
                Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
                Zeit = Zeile(11)
                Speed = Zeile(17)
                Staus = Zeile(18)
                a += "<when>" & Microsoft.VisualBasic.Left((Zeit), 10) & "T" & Mid(Zeit, 12, 8) & "Z</when>" & vbNewLine

            Next i
            ProgressBar2.Value = 3
            ' gx:coord takes longitude, latitude and altitude separated by spaces, in the same
            ' line order as the when entries.
            For i = 1 To Wegpunkte - 1

                ProgressBar3.Value = i
                Zeile = Split(LogZeilen(i), ",", -1) 'Neue Zeile einlesen
                Lattitude = Zeile(0)
                Longitude = Zeile(1)
                ' Only this pass writes Altitude into the file, so it uses the invariant culture
                ' to get '.' decimals. The Format calls in the other passes use the current
                ' culture.
                Altitude = (Val(Zeile(2)) * Val(feet_faktor)).ToString("###0.0#", CultureInfo.InvariantCulture)
                Zeit = Zeile(11)
                Speed = Zeile(17)
                Staus = Zeile(18)

                ' The first altitude is always accepted. After it, an altitude more than 100
                ' above the last accepted value is replaced by that value, and old_altitude is
                ' not updated. For example, with old_altitude = 50, a
                ' reading of 180.5 writes 50; a following reading of 120 is accepted. Drops in
                ' altitude are always accepted.
                If i > 1 AndAlso Val(Altitude) > old_altitude + 100 Then
                    a += "<gx:coord>" & Longitude & " " & Lattitude & " " & old_altitude.ToString & "</gx:coord>" & vbNewLine
                Else
                    ' old_altitude is an Integer, so the stored value is rounded, for example 52.5
                    ' to 52 under banker's rounding, and replaced points are written without
                    ' decimals.
                    old_altitude = Val(Altitude)
                    a += "<gx:coord>" & Longitude & " " & Lattitude & " " & Altitude & "</gx:coord>" & vbNewLine
                End If

            Next i
            a += "<ExtendedData>" & vbNewLine
            a += "<SchemaData schemaUrl=" & """" & "#schema" & """" & ">" & vbNewLine

            ' Field 13 is copied as is, one value per line, to match the coord count.
            a += "<gx:SimpleArrayData name=" & """" & "Satelliten" & """" & ">" & vbNewLine
            ProgressBar2.Value = 4
            For i = 1 To Wegpunkte - 1

                ProgressBar3.Value = i
                Zeile = Split(LogZeilen(i), ",", -1) 'Neue Zeile einlesen
                Lattitude = Zeile(0)
                Longitude = Zeile(1)
                Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
                Zeit = Zeile(11)
                Speed = Zeile(17)
                Staus = Zeile(18)
                a += "<gx:value>" & Zeile(13) & "</gx:value>" & vbNewLine
            Next i
            a += "</gx:SimpleArrayData>" & vbNewLine

            a += "<gx:SimpleArrayData name=" & """" & "Speed" & """" & ">" & vbNewLine
            ProgressBar2.Value = 5
            For i = 1 To Wegpunkte - 1

                ProgressBar3.Value = i
                Zeile = Split(LogZeilen(i), ",", -1) 'Neue Zeile einlesen
                Lattitude = Zeile(0)
                Longitude = Zeile(1)
                Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
                Zeit = Zeile(11)
                Speed = Zeile(17)
                Staus = Zeile(18)

                ' A scaled speed above 100 is replaced by old_speed + 1, and old_speed stays
                ' unchanged, so a run of such readings all write the same value. Example: a last
                ' accepted 12.3 is stored as 12 in the Integer, and a later 150 writes "13.0". If
                ' the first reading is above 100, "1.0" is written.
                If Val(Zeile(4)) * Val(mph_faktor) > 100 Then
                    a += "<gx:value>" & (old_speed + 1).ToString("#0.0#", CultureInfo.InvariantCulture) & "</gx:value>" & vbNewLine
                Else
                    old_speed = Val(Zeile(4)) * Val(mph_faktor)
                    a += "<gx:value>" & (Val(Zeile(4)) * Val(mph_faktor)).ToString("#0.0#", CultureInfo.InvariantCulture) & "</gx:value>" & vbNewLine
                End If

            Next i
            a += "</gx:SimpleArrayData>" & vbNewLine

            a += "<gx:SimpleArrayData name=" & """" & "Spannung" & """" & ">" & vbNewLine
            ProgressBar2.Value = 6
            For i = 1 To Wegpunkte - 1

                ProgressBar3.Value = i
                Zeile = Split(LogZeilen(i), ",", -1) 'Neue Zeile einlesen
                Lattitude = Zeile(0)
                Longitude = Zeile(1)
                Altitude = Format(Val(Zeile(2)) * Val(feet_faktor), "###0.0#")
                Zeit = Zeile(11)
                Speed = Zeile(17)
                Staus = Zeile(18)
                ' Label4 and ProgressBar1 advance only in this last pass.
                Label4.Text = Format(i, "####0") ' Punkt
                ProgressBar1.Value = i ' Update Progress bar
                ' Below 32 splits the value comes from field 16, otherwise from field 32. Dividing
                ' by 1000 turns 3850 into "3.85".
                If MaxSplits < 32 Then
                    a += "<gx:value>" & (Val(Zeile(16)) / 1000).ToString("#0.0#", CultureInfo.InvariantCulture) & "</gx:value>" & vbNewLine
                Else
                    a += "<gx:value>" & (Val(Zeile(32)) / 1000).ToString("#0.0#", CultureInfo.InvariantCulture) & "</gx:value>" & vbNewLine
                End If

            Next i
            a += "</gx:SimpleArrayData>" & vbNewLine

            a += "</SchemaData>" & vbNewLine
            a += "</ExtendedData>" & vbNewLine

            a += "</gx:Track>" & vbNewLine
            a += "</Placemark>" & vbNewLine
            a += "</Folder>" & vbNewLine
            a += "</Document>" & vbNewLine

            a += "</kml>"

            Panel2.Visible = False
        Else

        End If

        ' One write of the whole document; Close in the Finally block flushes it to disk.
        w.WriteLine(a)

        Finally
        ' Close the file
        w.Close()
        End Try

        TextBox1.Text = a
        If a <> "" Then
            ZeigeGPX.Enabled = True
        End If
        ' The extended-file message shows for every KMLTyp other than 0, which includes the value
        ' 1 that builds content above.
        If KMLTyp = 0 Then


            Antwort = MsgBox("KML-Datei wurde erfolgreich erstellt", MsgBoxStyle.OkOnly, " Erzeuge KML-Datei")

        Else
            Antwort = MsgBox("Erweiterte KML-Datei wurde erfolgreich erstellt", MsgBoxStyle.OkOnly, " Erzeuge KML-Datei")

        End If
        Button5.Enabled = True
        ProgressBar1.Value = 0
        Panel2.Visible = False

    End Sub


    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

    End Sub
    ''' <summary>
    ''' Places Panel1 at fixed coordinates and shows WegPoints padded to five digits, for example 42
    ''' as "00042".
    ''' </summary>
    Private Sub GPSAnzeige_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Position der Klartext-Anzeige
        Panel1.Top = 2
        Panel1.Left = 164

        ' Takes the icon from the default instance of Form1.
        Me.Icon = Form1.Icon
        Label4.Text = Format(WegPoints, "0000#")


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub S_DateiPfad_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub S_DateiPfad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub S_DateiName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub S_DateiName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

    ''' <summary>
    ''' Copies the fixed-name export file chosen by ZeigeGPX.Tag to a path the user picks in a save
    ''' dialog that opens in the Documents folder.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        Dim saveFileDialog As New SaveFileDialog()
        Dim strExeFilePath As String = System.AppDomain.CurrentDomain.BaseDirectory
        Dim aktuelleDatei As String = ""

        ' Is compares references, not text. These checks match because Tag is set from the same
        ' "GPX" and "KML" literals in the export handlers, and the runtime interns literals. A Tag
        ' set from a built string would match neither check.
        If ZeigeGPX.Tag Is "GPX" Then
            aktuelleDatei = KMLGPXpfad + "DJILogAnalyzer.gpx"

            ' This filter is replaced inside the With block below, so only the later filter
            ' reaches the dialog.
            saveFileDialog.Filter = "GPX files (*.gpx)|*.txt|All files (*.*)|*.*"
        End If

        If ZeigeGPX.Tag Is "KML" Then
            aktuelleDatei = KMLGPXpfad + "DJILogAnalyzer.kml"

            saveFileDialog.Filter = "KML files (*.kml)|*.txt|All files (*.*)|*.*"
        End If

        With saveFileDialog
            If ZeigeGPX.Tag Is "GPX" Then
                .Title = "Eine GPX-Datei speichern..."
            End If
            If ZeigeGPX.Tag Is "KML" Then
                .Title = "Eine KML-Datei speichern..."
            End If

            .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            If ZeigeGPX.Tag Is "KML" Then
                ' Drops the last four characters of SaveFileName and appends the extension, so
                ' "flight.csv" becomes "flight.kml". SaveFileName needs at least four characters,
                ' or Left gets a negative length and throws.
                .FileName = Microsoft.VisualBasic.Left(SaveFileName, Len(SaveFileName) - 4) & ".kml"

            End If

            If ZeigeGPX.Tag Is "GPX" Then
                .FileName = Microsoft.VisualBasic.Left(SaveFileName, Len(SaveFileName) - 4) & ".gpx"
            End If

            If ZeigeGPX.Tag Is "GPX" Then
                .Filter = "GPX-Dateien|*.gpx"
            End If
            If ZeigeGPX.Tag Is "KML" Then
                .Filter = "KML-Dateien|*.kml"
            End If

            .RestoreDirectory = True
            .CreatePrompt = False
            ' OverwritePrompt makes the dialog ask before an existing target is chosen.
            ' CreatePrompt = False chooses a new name without asking.
            .OverwritePrompt = True
            .ValidateNames = True

        End With


        If saveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            FileCopy(aktuelleDatei, saveFileDialog.FileName)

            MessageBox.Show("Datei wird gespeichert in " + saveFileDialog.FileName)
            ' After a copy, Button5 stays disabled until the next GPX or KML export enables it.
            Button5.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' Hides the text panel again, the opposite of ZeigeGPX_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Panel1.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GPSOriginal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GPSOriginal.TextChanged

    End Sub

    
End Class
