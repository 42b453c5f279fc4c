' Event handlers for a log-viewer window that keep its labels, buttons, lists and panels in step
' with the values shown. Most handlers react when a label's text or colour changes. They recolour
' the label against a limit, copy its colours onto linked labels, or derive a second label's text
' from it. Button15 hides or restores the position and serial-number labels using the Merk_
' fields. Button3 opens the Konvertiere panel, and Button17 then writes every tenth row of
' LogZeilen, up to WegPoints, as a KML track with time, position and three value arrays. The
' Panel16 handlers show ListView2 or ListView3 together with its item count in Label347.
Imports System.Math
Imports System.Text
Imports System.IO
Imports System.Xml

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles a mask over the coordinate and battery-serial labels. Label84 alone decides the
    ''' direction: InStr returns 0 when its text holds no '#', so that click writes hash runs over
    ''' all four labels and sets Merk_Privatschutz. When Label84 already holds a '#', the click
    ''' restores the labels from the Merk_ fields and clears the flag.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        If InStr(Label84.Text, "#") = 0 Then
            Merk_Privatschutz = True
            Label84.Text = "##############"
            Label83.Text = "##############"
            Label25.Text = "#########"
            Label154.Text = "#########"
        Else
            Merk_Privatschutz = False
            Label84.Text = Merk_Longitude
            Label83.Text = Merk_Latitude
            ' Label25 and Label154 both get the same Merk_BattSerNr value on restore, just as both
            ' got the shorter hash run on masking.
            Label25.Text = Merk_BattSerNr
            Label154.Text = Merk_BattSerNr
        End If

    End Sub

    Private Sub Button16_Click(sender As Object, e As System.EventArgs)
        P3Hilfe.Visible = True
    End Sub

    Private Sub Label113_Click(sender As System.Object, e As System.EventArgs) Handles Label113.Click

    End Sub

    ''' <summary>
    ''' Copies Label113's back and fore colours onto Label235, Label212 and Label279 so they show
    ''' the same state colour. Only a back-colour change triggers this, so a fore-colour change
    ''' alone is not copied until the next back-colour change.
    ''' </summary>
    Private Sub Label113_BackColorChanged(sender As Object, e As System.EventArgs) Handles Label113.BackColorChanged

        Label235.BackColor = Label113.BackColor
        Label235.ForeColor = Label113.ForeColor
        Label212.BackColor = Label113.BackColor
        Label212.ForeColor = Label113.ForeColor
        ' Label279 is also written by the Label51, Label43 and Label118 handlers, so it ends up
        ' with the colours of whichever of the four sources changed last.
        Label279.BackColor = Label113.BackColor
        Label279.ForeColor = Label113.ForeColor
    End Sub


    Private Sub Label51_Click(sender As System.Object, e As System.EventArgs) Handles Label51.Click

    End Sub

    ''' <summary>
    ''' Same colour mirroring as for Label113, here from Label51 onto Label216, Label234 and the
    ''' shared Label279.
    ''' </summary>
    Private Sub Label51_BackColorChanged(sender As Object, e As System.EventArgs) Handles Label51.BackColorChanged

        Label216.BackColor = Label51.BackColor
        Label216.ForeColor = Label51.ForeColor
        Label234.BackColor = Label51.BackColor
        Label234.ForeColor = Label51.ForeColor
        Label279.BackColor = Label51.BackColor
        Label279.ForeColor = Label51.ForeColor
    End Sub


    ''' <summary>
    ''' Same colour mirroring, from Label43 onto Label233, Label220 and the shared Label279.
    ''' </summary>
    Private Sub Label43_BackColorChanged(sender As Object, e As System.EventArgs) Handles Label43.BackColorChanged

        Label233.BackColor = Label43.BackColor
        Label233.ForeColor = Label43.ForeColor
        Label220.BackColor = Label43.BackColor
        Label220.ForeColor = Label43.ForeColor
        Label279.BackColor = Label43.BackColor
        Label279.ForeColor = Label43.ForeColor
    End Sub

    Private Sub Label118_Click(sender As System.Object, e As System.EventArgs) Handles Label118.Click

    End Sub

    ''' <summary>
    ''' Same colour mirroring from Label118, here onto three partner labels (Label232, Label214,
    ''' Label134) plus the shared Label279.
    ''' </summary>
    Private Sub Label118_BackColorChanged(sender As Object, e As System.EventArgs) Handles Label118.BackColorChanged

        Label232.BackColor = Label118.BackColor
        Label232.ForeColor = Label118.ForeColor
        Label214.BackColor = Label118.BackColor
        Label214.ForeColor = Label118.ForeColor
        Label134.BackColor = Label118.BackColor
        Label134.ForeColor = Label118.ForeColor
        Label279.BackColor = Label118.BackColor
        Label279.ForeColor = Label118.ForeColor
    End Sub


    Private Sub Label337_Click(sender As System.Object, e As System.EventArgs) Handles Label337.Click

    End Sub

    Private Sub Label337_TextChanged(sender As Object, e As System.EventArgs) Handles Label337.TextChanged
        ' Val reads the leading number of the text and yields 0 for empty or non-numeric text, so
        ' a blank label also counts as below 6 and turns orange. For example, '5' gives orange and
        ' '6' gives dark goldenrod.
        If Val(Label337.Text) < 6 Then
            Label337.ForeColor = Color.Black
            Label337.BackColor = Color.Orange
        Else
            Label337.ForeColor = Color.Black
            Label337.BackColor = Color.DarkGoldenrod
        End If
    End Sub

    Private Sub Label334_TextChanged(sender As Object, e As System.EventArgs) Handles Label334.TextChanged

        ' Both sides go through Val, so a limit held as text is compared as a number. A value
        ' equal to Limits_maxHöhe stays dark goldenrod; only a value strictly above it turns
        ' orange.
        If Val(Label334.Text) > Val(Limits_maxHöhe) Then
            Label334.ForeColor = Color.Black
            Label334.BackColor = Color.Orange
        Else
            Label334.ForeColor = Color.Black
            Label334.BackColor = Color.DarkGoldenrod
        End If
        ' ProgressBar3's range follows the label with 20 units of headroom, and Label416 shows the
        ' new maximum. For example, text '85' gives Maximum 105 and Label416 '105'. Val returns a
        ' Double, so fractional text is rounded on the implicit conversion to the Integer
        ' property.
        ProgressBar3.Maximum = Val(Label334.Text) + 20
        Label416.Text = Format(ProgressBar3.Maximum, "###0")
    End Sub

    Private Sub Label339_TextChanged(sender As Object, e As System.EventArgs) Handles Label339.TextChanged

        ' Strictly greater than Limits_maxRadius turns orange; equal or below falls back to a
        ' transparent background.
        If Val(Label339.Text) > Val(Limits_maxRadius) Then
            Label339.ForeColor = Color.Black
            Label339.BackColor = Color.Orange
        Else
            Label339.ForeColor = Color.Black
            Label339.BackColor = Color.Transparent
        End If

    End Sub

    Private Sub Label353_Click(sender As System.Object, e As System.EventArgs) Handles Label353.Click
        ' Runs on a click rather than on a text change, so the colour reflects the value present
        ' at the moment of the click. Three or more gives orange; anything below, including empty
        ' text (Val 0), gives transparent.
        If Val(Label353.Text) >= 3 Then
            Label353.BackColor = Color.Orange
            Label353.ForeColor = Color.Black
        Else
            Label353.BackColor = Color.Transparent
            Label353.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Label49_TextChanged(sender As Object, e As System.EventArgs) Handles Label49.TextChanged
        ' The threshold is inclusive: a reading exactly equal to K_IMUTemp already turns orange.
        If Val(Label49.Text) >= K_IMUTemp Then
            Label49.BackColor = Color.Orange
            Label49.ForeColor = Color.Black
        Else
            Label49.BackColor = Color.Transparent
            Label49.ForeColor = Color.Black
        End If
    End Sub


    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label17_Click(sender As System.Object, e As System.EventArgs) Handles Label17.Click

    End Sub

    Private Sub Label59_Click(sender As System.Object, e As System.EventArgs) Handles Label59.Click

    End Sub


    Private Sub Label261_Click(sender As System.Object, e As System.EventArgs) Handles Label261.Click

    End Sub


    Private Sub ListView1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub Label377_Click(sender As System.Object, e As System.EventArgs) Handles Label377.Click

    End Sub

    Private Sub Label377_TextChanged(sender As Object, e As System.EventArgs) Handles Label377.TextChanged
        ' Button12 is usable only for values above 2. For example, '3' enables it, while '2', '0'
        ' or empty text disables it.
        If Val(Label377.Text) > 2 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = False
        End If
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' Shows the conversion panel and previews the target path in Label418, built exactly as
        ' Button17_Click builds it. KMLGPXpfad is joined directly to the FileOnly result and
        ' '.kml' with no separator added, so the path must carry its own trailing separator for
        ' the file to land inside that directory.
        Konvertiere.Visible = True
        Label418.Text = KMLGPXpfad + FileOnly(VollstaendigerDateinameLogfile, True) + ".kml"

    End Sub


    Private Sub Label64_Click(sender As System.Object, e As System.EventArgs) Handles Label64.Click

    End Sub

    Private Sub Label64_TextChanged(sender As Object, e As System.EventArgs) Handles Label64.TextChanged

    End Sub
    Private Sub ZeigeMAPZeit_Click(sender As System.Object, e As System.EventArgs) Handles ZeigeMAPZeit.Click

    End Sub

    Private Sub Button20_Click(sender As Object, e As System.EventArgs) Handles Button20.Click
        ' Closes the conversion panel without writing anything.
        Konvertiere.Visible = False
    End Sub


    ''' <summary>
    ''' Closes the conversion panel and, when CheckBox5 is ticked, writes the log as a KML file. The
    ''' file holds a header, a LookAt view spanning the first to the last row's time, a fixed set of
    ''' styles and a schema, then one gx:Track. That track's when, coord and three value arrays are
    ''' each filled from every tenth row of LogZeilen. Any exception closes the writer (or only the
    ''' stream, if no writer was made) and is shown in a message box.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Konvertiere.Visible = False
        ' Update repaints the hidden panel at once. Without it, the panel would stay on screen
        ' during the export, which runs synchronously on the UI thread.
        Konvertiere.Update()

        If CheckBox5.Checked = True Then
            Dim stream As System.IO.FileStream = Nothing
            Dim schreiben As System.IO.StreamWriter = Nothing
            Try


                ' Each status label is repainted right away with Update because no normal repaint
                ' happens until this handler returns.
                Label290.Text = "Bitte warten, generiere KML-Datei !"
                Label290.Update()
                Label417.Text = " In Prozess, bitte warten! "
                Label417.Update()


                ' Returns before any file is opened, so a missing directory leaves no partial file
                ' behind.
                If Directory.Exists(KMLGPXpfad) = False Then

                    MsgBox("Es existiert kein Verzeichnis mit Namen " + Chr(34) + KMLGPXpfad + Chr(34) + vbCrLf + vbCrLf + _
                           "KML-Datei kann nicht gespeichert werden", vbOKOnly + vbInformation, "Verzeichnis-Fehler")
                    Exit Sub
                End If


                Dim KMLDateiname As String = KMLGPXpfad + FileOnly(VollstaendigerDateinameLogfile, True) + ".kml"
                ' FileMode.Create truncates an existing file of the same name, so exporting the
                ' same log again replaces the earlier KML.
                stream = New System.IO.FileStream(KMLDateiname, IO.FileMode.Create)
                ' The writer wraps the stream, and closing the writer also closes the stream. That
                ' is why the success path and the Catch close only one of them.
                schreiben = New System.IO.StreamWriter(stream, Encoding.Default)
                Hinweis_KML.Visible = True
                Hinweis_KML.Update()

                Dim i, j As Integer, BreitenGrad, LängenGrad, zeitanzeige, Long1, Lat1, Alt1 As String

                Dim PointCount As Integer = 0, CCount As Integer = 0
                ' Each Split result replaces this array, so its declared size does not limit the
                ' columns. Every row read must still have at least 38 fields, because index 37 is
                ' used for the voltage values.
                Dim Werte(78) As String
                Dim myKopter As Integer

                ' i is the number of rows used. Rows 1 to i-1 are read and index 0 of LogZeilen is
                ' never read here, so LogZeilen must hold at least WegPoints entries.
                i = WegPoints
                ' The last loop sets Value to at most i-1, which stays within this maximum.
                ProgressBar1.Maximum = i

                ' The first data row supplies the start time of the LookAt time span and the
                ' view's centre coordinates.
                Werte = Split(LogZeilen(1), ",")

                Long1 = Werte(3)
                Lat1 = Werte(2)
                Alt1 = Werte(29)

                ' zeitanzeige combines today's date with a fixed hour of 12 and the SecToTime text
                ' for column 30 divided by 1000. Debug.WriteLine prints it in debug builds only.
                zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + _
                    SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)
                Debug.WriteLine(zeitanzeige)

                ' Column 3 goes to BreitenGrad and column 2 to LängenGrad. These are written as
                ' latitude and longitude respectively below, so column 2 is treated as longitude
                ' throughout the file, as in the gx:coord lines.
                BreitenGrad = Werte(3)
                LängenGrad = Werte(2)

                ' The markup is written as plain text rather than through an XML writer, so log
                ' fields are copied in unchanged and are expected to be plain numbers.
                schreiben.WriteLine("<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) + "?>")
                ' Declares the KML 2.2 default namespace and the gx prefix that the gx:TimeSpan,
                ' gx:Track, gx:coord and gx:SimpleArray elements below depend on.
                schreiben.WriteLine("<kml xmlns=" + Chr(34) + "http://www.opengis.net/kml/2.2" + Chr(34) + " xmlns:gx=" + Chr(34) + "http://www.google.com/kml/ext/2.2" + Chr(34) + ">")
                schreiben.WriteLine("<Document>")
                schreiben.WriteLine("<name>GPS LogAnalyzer V2.5.22.17 P3</name>")
                ' Left(…, 10) and Mid(…, 12, 8) take the 10-character date yyyy-MM-dd and the
                ' time after the space at position 11.
                schreiben.WriteLine("<Snippet>Created " + Microsoft.VisualBasic.Left(zeitanzeige, 10) + " " + Mid(zeitanzeige, 12, 8) + "</Snippet>")

                schreiben.WriteLine("<!-- Normal track style -->")
                ' The LookAt sets the viewer's initial camera over the first point and carries the
                ' track's time span.
                schreiben.WriteLine("<LookAt>")
                schreiben.WriteLine("<gx:TimeSpan>")
                schreiben.WriteLine("<begin>" + Microsoft.VisualBasic.Left(zeitanzeige, 10) + "T" + Mid(zeitanzeige, 12, 8) + "Z</begin>")

                ' The last used row gives the end time. With WegPoints of 1 this reads row 0 and
                ' every loop below runs zero times. With WegPoints of 0 the index is -1, and the
                ' resulting exception goes to the Catch.
                Werte = Split(LogZeilen(i - 1), ",")

                Long1 = Werte(3)
                Lat1 = Werte(2)
                Alt1 = Werte(29)

                zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)

                schreiben.WriteLine("<end>" + Microsoft.VisualBasic.Left(zeitanzeige, 10) + "T" + Mid(zeitanzeige, 12, 8) + "Z</end>")
                schreiben.WriteLine("</gx:TimeSpan>")

                schreiben.WriteLine("<longitude>" + LängenGrad + "</longitude>")
                schreiben.WriteLine("<latitude>" + BreitenGrad + "</latitude>")

                ' KML gives range in metres, so the initial view looks at the start point from 500
                ' m away.
                schreiben.WriteLine("<range>500</range>")
                schreiben.WriteLine("</LookAt>")
                schreiben.WriteLine("<Style id=" + Chr(34) + "track_n" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<scale>1.5</scale>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://earth.google.com/images/kml-icons/track-directional/track-none.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("<LabelStyle>")
                schreiben.WriteLine("<scale>1.5</scale>")
                schreiben.WriteLine("</LabelStyle>")
                schreiben.WriteLine("</Style>")
                schreiben.WriteLine("<!-- Highlighted track style -->")
                schreiben.WriteLine("<Style id=" + Chr(34) + "track_h" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<scale>1.2</scale>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://earth.google.com/images/kml-icons/track-directional/track-none.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("</Style>")
                ' A StyleMap links normal and highlight states to the Style elements above by
                ' '#'+id, so these ids must stay in step with the Style id attributes.
                schreiben.WriteLine("<StyleMap id=" + Chr(34) + "track" + Chr(34) + ">")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>normal</key>")
                schreiben.WriteLine("<styleUrl>#track_n</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>highlight</key>")
                schreiben.WriteLine("<styleUrl>#track_h</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("</StyleMap>")
                schreiben.WriteLine("<!-- Normal multiTrack style -->")
                schreiben.WriteLine("<Style id=" + Chr(34) + "multiTrack_n" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://earth.google.com/images/kml-icons/track-directional/track-0.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("<LineStyle>")
                schreiben.WriteLine("<color>99ffac59</color>")
                schreiben.WriteLine("<width>4</width>")
                schreiben.WriteLine("</LineStyle>")
                schreiben.WriteLine("</Style>")
                schreiben.WriteLine("<!-- Highlighted multiTrack style -->")
                schreiben.WriteLine("<Style id=" + Chr(34) + "multiTrack_h" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<scale>1.2</scale>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://earth.google.com/images/kml-icons/track-directional/track-0.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("<LineStyle>")
                schreiben.WriteLine("<color>99ffac59</color>")
                schreiben.WriteLine("<width>8</width>")
                schreiben.WriteLine("</LineStyle>")
                schreiben.WriteLine("</Style>")
                schreiben.WriteLine("<StyleMap id=" + Chr(34) + "multiTrack" + Chr(34) + ">")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>normal</key>")
                schreiben.WriteLine("<styleUrl>#multiTrack_n</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>highlight</key>")
                schreiben.WriteLine("<styleUrl>#multiTrack_h</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("</StyleMap>")
                schreiben.WriteLine("<!-- Normal waypoint style -->")
                schreiben.WriteLine("<Style id=" + Chr(34) + "waypoint_n" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://maps.google.com/mapfiles/kml/pal4/icon61.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("</Style>")
                schreiben.WriteLine("<!-- Highlighted waypoint style -->")
                schreiben.WriteLine("<Style id=" + Chr(34) + "waypoint_h" + Chr(34) + ">")
                schreiben.WriteLine("<IconStyle>")
                schreiben.WriteLine("<scale>1.2</scale>")
                schreiben.WriteLine("<Icon>")
                schreiben.WriteLine("<href>" + "http://maps.google.com/mapfiles/kml/pal4/icon61.png" + "</href>")
                schreiben.WriteLine("</Icon>")
                schreiben.WriteLine("</IconStyle>")
                schreiben.WriteLine("</Style>")
                schreiben.WriteLine("<StyleMap id=" + Chr(34) + "waypoint" + Chr(34) + ">")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>normal</key>")
                schreiben.WriteLine("<styleUrl>#waypoint_n</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("<Pair>")
                schreiben.WriteLine("<key>highlight</key>")
                schreiben.WriteLine("<styleUrl>#waypoint_h</styleUrl>")
                schreiben.WriteLine("</Pair>")
                schreiben.WriteLine("</StyleMap>")
                schreiben.WriteLine("<Style id=" + Chr(34) + "lineStyle" + Chr(34) + ">")
                schreiben.WriteLine("<LineStyle>")
                schreiben.WriteLine("<color>99ffac59</color>")
                schreiben.WriteLine("<width>6</width>")
                schreiben.WriteLine("</LineStyle>")
                schreiben.WriteLine("</Style>")
                ' The schema id is referenced by SchemaData schemaUrl '#schema' below. Its three
                ' field names must match the name attributes of the SimpleArrayData blocks
                ' exactly, or the values are not attached to their fields.
                schreiben.WriteLine("<Schema id=" + Chr(34) + "schema" + Chr(34) + ">")
                schreiben.WriteLine("<gx:SimpleArrayField name=" + Chr(34) + "Satelliten" + Chr(34) + " type=" + Chr(34) + "int" + Chr(34) + ">")
                schreiben.WriteLine("<displayName>Satelliten</displayName>")
                schreiben.WriteLine("</gx:SimpleArrayField>")
                schreiben.WriteLine("<gx:SimpleArrayField name=" + Chr(34) + "Spannung" + Chr(34) + " type=" + Chr(34) + "float" + Chr(34) + ">")
                schreiben.WriteLine("<displayName>Spannung</displayName>")
                schreiben.WriteLine("</gx:SimpleArrayField>")
                schreiben.WriteLine("<gx:SimpleArrayField name=" + Chr(34) + "Speed" + Chr(34) + " type=" + Chr(34) + "float" + Chr(34) + ">")
                schreiben.WriteLine("<displayName>Speed</displayName>")
                schreiben.WriteLine("</gx:SimpleArrayField>")
                schreiben.WriteLine("</Schema>")
                schreiben.WriteLine("<Folder>")
                schreiben.WriteLine("<name>Tracks</name>")
                schreiben.WriteLine("<Placemark>")
                schreiben.WriteLine("<name>Kopter</name>")
                ' The track placemark uses the multiTrack style map defined above.
                schreiben.WriteLine("<styleUrl>#multiTrack</styleUrl>")
                schreiben.WriteLine("<gx:Track>")

                '################################
                ' hier Startzeit
                '################################
                myKopter = 0
                ' The first pass writes the when elements. myKopter counts 0 to 9 and resets, and
                ' a row is written only at 0, so rows 1, 11, 21 and so on are used. For example,
                ' WegPoints 25 gives j from 1 to 24 and writes rows 1, 11 and 21, three entries.
                For j = 1 To i - 1
                    If myKopter = 0 Then
                        Werte = Split(LogZeilen(j), ",")

                        Long1 = Werte(3)
                        Lat1 = Werte(2)
                        Alt1 = Werte(29)

                        ' The log holds no date, so the timestamp is today's date, written as
                        ' yyyy-MM-dd as KML needs it in any culture, plus a fixed hour 12, followed
                        ' by the SecToTime text of column 30 divided by 1000. Only the SecToTime
                        ' part changes from row to row.
                        zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)

                        ' The date comes from the first 10 characters and the time from the 8
                        ' characters starting at the fixed hour. 'T' and 'Z' are inserted to form
                        ' the ISO date-time text KML expects.
                        schreiben.WriteLine("<when>" + Microsoft.VisualBasic.Left(zeitanzeige, 10) + "T" + Mid(zeitanzeige, 12, 8) + "Z</when>")
                    End If
                    myKopter = myKopter + 1
                    ' Resetting at 10 fixes the stride at every tenth row; each of the five passes
                    ' uses the same reset value.
                    If myKopter = 10 Then myKopter = 0
                Next

                '######################################
                ' hier Längen- und Breitengrad
                '######################################
                myKopter = 0
                ' The second pass writes coordinates with the same start and stride as the when
                ' pass. gx:Track pairs when and gx:coord by position, so changing the stride in
                ' one pass alone would misalign time and place.
                For j = 1 To i - 1
                    If myKopter = 0 Then

                        ' Each pass splits the sampled row again and recomputes Long1, Lat1, Alt1
                        ' and zeitanzeige, though the later passes use only one column.
                        Werte = Split(LogZeilen(j), ",")

                        Long1 = Werte(3)
                        Lat1 = Werte(2)
                        Alt1 = Werte(29)

                        zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)

                        ' The values are written space-separated as column 2, column 3, column 29,
                        ' the order KML reads as longitude, latitude, altitude.
                        schreiben.WriteLine("<gx:coord>" + Lat1 + " " + Long1 + " " + Alt1 + "</gx:coord>")
                    End If
                    myKopter = myKopter + 1
                    If myKopter = 10 Then myKopter = 0
                Next
                ' ExtendedData sits inside gx:Track, so each SimpleArrayData list below must hold
                ' as many values as there are when elements.
                schreiben.WriteLine("<ExtendedData>")
                schreiben.WriteLine("<SchemaData schemaUrl=" + Chr(34) + "#schema" + Chr(34) + ">")

                '####################################################################
                ' hier Satelliten
                '####################################################################
                schreiben.WriteLine("<gx:SimpleArrayData name=" + Chr(34) + "Satelliten" + Chr(34) + ">")

                myKopter = 0
                ' The satellite pass takes column 4 of each sampled row with the same stride.
                For j = 1 To i - 1
                    If myKopter = 0 Then

                        Werte = Split(LogZeilen(j), ",")

                        Long1 = Werte(3)
                        Lat1 = Werte(2)
                        Alt1 = Werte(29)

                        zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)
                        schreiben.WriteLine("<gx:value>" + Werte(4) + "</gx:value>")
                    End If
                    myKopter = myKopter + 1
                    If myKopter = 10 Then myKopter = 0
                Next

                schreiben.WriteLine("</gx:SimpleArrayData>")

                '######################################
                ' hier Speed
                '######################################
                schreiben.WriteLine("<gx:SimpleArrayData name=" + Chr(34) + "Speed" + Chr(34) + ">")

                myKopter = 0
                ' The speed pass takes column 20 of each sampled row with the same stride.
                For j = 1 To i - 1
                    If myKopter = 0 Then

                        Werte = Split(LogZeilen(j), ",")

                        Long1 = Werte(3)
                        Lat1 = Werte(2)
                        Alt1 = Werte(29)

                        zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)
                        schreiben.WriteLine("<gx:value>" + Werte(20) + "</gx:value>")
                    End If
                    myKopter = myKopter + 1
                    If myKopter = 10 Then myKopter = 0
                Next

                schreiben.WriteLine("</gx:SimpleArrayData>")

                '######################################
                ' hier Spannung
                '######################################
                schreiben.WriteLine("<gx:SimpleArrayData name=" + Chr(34) + "Spannung" + Chr(34) + ">")

                ' alle n. Reihenfolge
                myKopter = 0
                ' The voltage pass takes column 37 and is the only pass that moves ProgressBar1.
                ' The bar therefore stays empty through the first four passes and then fills,
                ' ending at the last sampled row, for example 21 of a maximum of 25.
                For j = 1 To i - 1
                    If myKopter = 0 Then

                        Werte = Split(LogZeilen(j), ",")

                        Long1 = Werte(3)
                        Lat1 = Werte(2)
                        Alt1 = Werte(29)

                        zeitanzeige = Format(Now(), "yyyy-MM-dd") + " 12:" + SecToTime(Val(Werte(30)) / 1000, 0, 0, 0)
                        ProgressBar1.Value = j
                        schreiben.WriteLine("<gx:value>" + Werte(37) + "</gx:value>")
                    End If
                    myKopter = myKopter + 1
                    If myKopter = 10 Then myKopter = 0
                Next

                schreiben.WriteLine("</gx:SimpleArrayData>")
                schreiben.WriteLine("</SchemaData>")
                schreiben.WriteLine("</ExtendedData>")
                ' The closing tags mirror the opening order: track, placemark, folder, document,
                ' root.
                schreiben.WriteLine("</gx:Track>")
                schreiben.WriteLine("</Placemark>")
                schreiben.WriteLine("</Folder>")
                schreiben.WriteLine("</Document>")
                schreiben.WriteLine("</kml>")


                Dim a As MsgBoxResult

                ' The success message is shown while the writer is still open. The buffered end of
                ' the file reaches disk only when Close runs after the box is dismissed.
                a = MsgBox("Erweiterte KML-Datei wurde erfolgreich erstellt", MsgBoxStyle.OkOnly, " Erzeuge KML-Datei")
                Hinweis_KML.Visible = False
                Hinweis_KML.Update()

                schreiben.Close()

                Me.Cursor = Cursors.Default

                ' The bar is cleared so the next export starts from zero.
                ProgressBar1.Value = 0
            Catch ex As Exception
                ' Closing the writer closes the stream too. The stream is closed on its own only
                ' when the failure came before the writer existed. A partly written file stays on
                ' disk.
                If schreiben IsNot Nothing Then
                    schreiben.Close()
                ElseIf stream IsNot Nothing Then
                    stream.Close()
                End If
                ' ex.ToString shows the exception type, message and stack trace.
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If


        If CheckBox6.Checked = True Then

        End If


    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click

        ' Each click flips TextBox1 between shown and hidden.
        TextBox1.Visible = Not (TextBox1.Visible)
        TextBox1.Update()
    End Sub

    Private Sub Label304_Click(sender As System.Object, e As System.EventArgs) Handles Label304.Click
        ' Label304 and Label383 both flip the same Chart6, so a click on either one shows or hides
        ' it.
        Chart6.Visible = Not (Chart6.Visible)
    End Sub

    Private Sub Label383_Click(sender As System.Object, e As System.EventArgs) Handles Label383.Click
        Chart6.Visible = Not (Chart6.Visible)
    End Sub


    ''' <summary>
    ''' Opens Panel16 and shows the list chosen by RadioButton16, ListView3 when checked and
    ''' ListView2 otherwise, with its item count in Label347. The other list's visibility is left as
    ''' it was.
    ''' </summary>
    Private Sub Criticals_Click(sender As System.Object, e As System.EventArgs) Handles Counter_Criticals.Click

        Panel16.Visible = True
        Panel16.Update()

        If RadioButton16.Checked Then

            Label347.Text = Format(ListView3.Items.Count, "###0")
            Label347.Update()
            ListView3.Visible = True
        Else

            Label347.Text = Format(ListView2.Items.Count, "###0")
            Label347.Update()
            ListView2.Visible = True
        End If
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        ' Only the panel is hidden; the lists keep their own Visible values for the next time it
        ' opens.
        Panel16.Visible = False
        Panel16.Update()
    End Sub

    Private Sub ListView2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListView2.SelectedIndexChanged

    End Sub

    Private Sub ListView2_TextChanged(sender As Object, e As System.EventArgs) Handles ListView2.TextChanged

    End Sub

    Private Sub ListView2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListView2.MouseDoubleClick

    End Sub


    Private Sub GroupBox4_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub Label77_Click(sender As System.Object, e As System.EventArgs) Handles Label77.Click

    End Sub

    Private Sub Label77_TextChanged(sender As Object, e As System.EventArgs) Handles Label77.TextChanged
        ' Repaints at once on every text change, so new text shows even while the UI thread is
        ' busy with longer work.
        Label77.Update()
    End Sub


    Private Sub Label76_Click(sender As System.Object, e As System.EventArgs) Handles Label76.Click

    End Sub


    Private Sub Label75_Click(sender As System.Object, e As System.EventArgs) Handles Label75.Click

    End Sub

    Private Sub Label72_Click(sender As System.Object, e As System.EventArgs) Handles Label72.Click

    End Sub

    Private Sub Label49_Click(sender As System.Object, e As System.EventArgs) Handles Label49.Click

    End Sub

    Private Sub Label350_Click(sender As System.Object, e As System.EventArgs) Handles Label350.Click

    End Sub

    Private Sub Counter_Warnungen_Click(sender As System.Object, e As System.EventArgs) Handles Counter_Warnungen.Click
        Panel16.Visible = True
        Panel16.Update()

        ' As in Criticals_Click, the chosen list is counted and shown.
        If RadioButton16.Checked Then

            Label347.Text = Format(ListView3.Items.Count, "###0")
            Label347.Update()
            ListView3.Visible = True
        Else
            Label347.Text = Format(ListView2.Items.Count, "###0")
            Label347.Update()
            ListView2.Visible = True
        End If
    End Sub


    Private Sub Counter_Hinweise_Click(sender As System.Object, e As System.EventArgs) Handles Counter_Hinweise.Click

        Panel16.Visible = True
        Panel16.Update()

        ' As in Criticals_Click, the chosen list is counted and shown.
        If RadioButton16.Checked Then
            Label347.Text = Format(ListView3.Items.Count, "###0")
            Label347.Update()
            ListView3.Visible = True
        Else
            Label347.Text = Format(ListView2.Items.Count, "###0")
            Label347.Update()
            ListView2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ControlAdded is raised when a child control is added to ListView2. The counter is set to the
    ''' list's item count plus one, for example 4 items give '5'. That text change in turn runs
    ''' Counter_Criticals_TextChanged.
    ''' </summary>
    Private Sub ListView2_ControlAdded(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles ListView2.ControlAdded
        Counter_Criticals.Text = Format(ListView2.Items.Count + 1, "###0")
        Counter_Criticals.Update()
    End Sub

    Private Sub Label339_Click(sender As System.Object, e As System.EventArgs) Handles Label339.Click

    End Sub

    Private Sub Counter_Criticals_TextChanged(sender As System.Object, e As System.EventArgs) Handles Counter_Criticals.TextChanged
        ' Any count above zero shows red on yellow; zero or empty text (Val 0) falls back to
        ' transparent on black.
        If Val(Counter_Criticals.Text) > 0 Then
            Counter_Criticals.BackColor = Color.Red
            Counter_Criticals.ForeColor = Color.Yellow
        Else
            Counter_Criticals.BackColor = Color.Transparent
            Counter_Criticals.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Counter_Warnungen_TextChanged(sender As System.Object, e As System.EventArgs) Handles Counter_Warnungen.TextChanged
        ' Above zero shows orange with yellow text; zero or empty gives dark goldenrod with black
        ' text.
        If Val(Counter_Warnungen.Text) > 0 Then
            Counter_Warnungen.BackColor = Color.Orange
            Counter_Warnungen.ForeColor = Color.Yellow
        Else
            Counter_Warnungen.BackColor = Color.DarkGoldenrod
            Counter_Warnungen.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Counter_Hinweise_TextChanged(sender As System.Object, e As System.EventArgs) Handles Counter_Hinweise.TextChanged
        ' Above zero shows green; zero or empty gives transparent.
        If Val(Counter_Hinweise.Text) > 0 Then
            Counter_Hinweise.BackColor = Color.Green
            Counter_Hinweise.ForeColor = Color.Black
        Else
            Counter_Hinweise.BackColor = Color.Transparent
            Counter_Hinweise.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips the indicator's visibility, so it blinks at twice the timer's Interval
        ' per full on-off cycle.
        AnimationIsRunning.Visible = Not (AnimationIsRunning.Visible)
    End Sub

    Private Sub Label253_Click(sender As System.Object, e As System.EventArgs) Handles Label253.Click

    End Sub

    Private Sub Label316_Click(sender As System.Object, e As System.EventArgs) Handles Label316.Click

    End Sub

    Private Sub Label316_TextChanged(sender As Object, e As System.EventArgs) Handles Label316.TextChanged
        ' The raw value is shown divided by 100 with one or two decimals. For example, '1234'
        ' gives '12.34', '150' gives '1.5', and empty text gives '0.0'. Format uses the current
        ' culture's decimal separator.
        Label374.Text = Format((Val(Label316.Text) * 1) / 100, "##0.0#")
    End Sub

    Private Sub Label313_Click(sender As System.Object, e As System.EventArgs) Handles Label313.Click

    End Sub

    Private Sub Label313_TextChanged(sender As Object, e As System.EventArgs) Handles Label313.TextChanged
        ' Same division by 100 and format, from Label313 into Label373.
        Label373.Text = Format((Val(Label313.Text) * 1) / 100, "##0.0#")
    End Sub

    Private Sub Label371_Click(sender As System.Object, e As System.EventArgs) Handles Label371.Click

    End Sub

    Private Sub Label371_TextChanged(sender As Object, e As System.EventArgs) Handles Label371.TextChanged
        ' Same division by 100 and format, from Label371 into Label375.
        Label375.Text = Format((Val(Label371.Text) * 1) / 100, "##0.0#")
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        ' My.Forms returns the default Form17 instance and creates a new one on first access or
        ' after it was disposed. Calling Show on an open instance keeps that same window.
        My.Forms.Form17.Show()
        My.Forms.Form17.Update()
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton14.CheckedChanged

        ' CheckedChanged fires both when the button gains and when it loses its check. The Else
        ' branch therefore disables HScrollBar2 as soon as RadioButton14 is unchecked.
        If RadioButton14.Checked = True Then
            ' A LargeChange of 1 makes a click in the scroll bar's track move by a single step,
            ' the same as an arrow click.
            HScrollBar2.LargeChange = 1
            HScrollBar3.LargeChange = 1
            HScrollBar2.Enabled = True

        Else
            HScrollBar2.Enabled = False
        End If
        HScrollBar2.Update()
    End Sub


    Private Sub RadioButton15_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton15.CheckedChanged
        ' Only the checked state is handled here. HScrollBar1's Enabled value is left untouched,
        ' and nothing is undone on uncheck.
        If RadioButton15.Checked = True Then
            HScrollBar1.LargeChange = 1
            HScrollBar3.LargeChange = 1
        End If
    End Sub

    Private Sub Panel16_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel16.Paint

    End Sub

    Private Sub RadioButton17_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton17.CheckedChanged

        ' ListView2's visibility follows the radio button. BringToFront puts it above sibling
        ' controls in the same container so it is not hidden behind them.
        ListView2.Visible = RadioButton17.Checked
        If ListView2.Visible Then
            ListView2.BringToFront()
        End If
        ListView2.Update()
        Label448.Text = "Details"
        Label448.Update()
        ' The count uses '####0', so an empty list shows '0' rather than an empty string.
        Label347.Text = Format(ListView2.Items.Count, "####0")
        Label347.Update()
    End Sub

End Class
