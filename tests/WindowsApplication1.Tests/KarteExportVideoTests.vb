Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Form1's map, export, image, video and window jobs, each from its menu item or button in the
''' running program with the small Litchi log Daten/testflug.csv (12 records) loaded.
''' </summary>
Public Class KarteExportVideoTests

    ''' <summary>
    ''' Starts the program with the folders set in LogAnalyzer.Ini, loads testflug.csv and runs Test in
    ''' the main window (with the program folder). LoadIni reads the folders back upper-cased and Mono
    ''' maps no letter case in paths, so they are upper-case folders in the program folder, which is
    ''' made the current directory; the leading "./" lets Mono map the "\" the program joins them with.
    ''' With Syncron, the folder VIDEO holds testflug.mp4 and the synchronised video is switched on.
    ''' </summary>
    Private Shared Sub MitLog(ByVal Test As Action(Of String), Optional ByVal Syncron As Boolean = False, Optional ByVal StartOrt As String = "")
        Ui.Run(Sub()
                   Dim Ordner = NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344", "WebVerz=0100",
                                                    "Videoverzeichnis=./VIDEO", "Bildverzeichnis=./BILDER",
                                                    "Animationsverzeichnis=./ANIM", "KMLGPXVerzeichnis=./KML/",
                                                    "Syncron=" & Syncron.ToString(), "StartOrt=" & StartOrt)
                   For Each Unterordner In {"VIDEO", "BILDER", "ANIM", "KML"}
                       Directory.CreateDirectory(Path.Combine(Ordner, Unterordner))
                   Next
                   If Syncron Then File.WriteAllText(Path.Combine(Ordner, "VIDEO", "testflug.mp4"), "")
                   Dim Log = Path.Combine(Ordner, "testflug.csv")
                   File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "Daten", "testflug.csv"), Log)
                   Dim Vorher = Environment.CurrentDirectory
                   Environment.CurrentDirectory = Ordner
                   Try
                       StartTests.Starte(Sub()
                                             LadeLitchiLog(Log)
                                             Test(Ordner)
                                         End Sub)
                   Finally
                       Environment.CurrentDirectory = Vorher
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Under Mono a dialog keeps the DialogResult it was closed with when it is shown again, and Ui
    ''' answers only dialogs whose DialogResult is None: the dialogs these tests open are made anew.
    ''' </summary>
    Private Shared Sub NeueDialoge()
        Formen.Form7 = Nothing
        Formen.Form3 = Nothing
        Formen.Lizenzvereinbarung = Nothing
        Formen.AboutBox1 = Nothing
        Formen.Form9 = Nothing
    End Sub

    Private Shared Sub Gemeldet(ByVal Anfang As String)
        Assert.Contains(Meldungen, Function(m) m.StartsWith(Anfang))
    End Sub

    <Fact>
    Public Sub Karte_Kartentyp_Zoom_Mausrad_Fadenkreuz_und_Hoehenmeter()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   F.GoogleSatelliteMapToolStripMenuItem.PerformClick()
                   Assert.Equal("GoogleSatelliteMap", F.GMap1.MapProvider.Name)
                   F.ComboBox1.SelectedIndex = 3
                   Assert.Equal("OpenStreetMap", F.GMap1.MapProvider.Name)

                   F.Kartenzoom.Value = 15
                   Assert.Equal(15.0, F.GMap1.Zoom)
                   ' One step of the mouse wheel on the map; the zoom box follows.
                   GetType(Control).GetMethod("OnMouseWheel", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.GMap1, {New MouseEventArgs(MouseButtons.None, 0, 50, 50, 120)})
                   ' The wheel delta of 120 is one notch, so the map went from the 15 set above to
                   ' 16 and the zoom box followed the map rather than leading it.
                   Assert.Equal(16D, F.Kartenzoom.Value)
                   Assert.Equal(16.0, F.GMap1.Zoom)

                   ' The large crosshair shows both of its lines and Label465 together.
                   F.KreuzGrossdickToolStripMenuItem.PerformClick()
                   Assert.True(F.Fadenkreuz_h.Visible And F.Fadenkreuz_v.Visible And F.Label465.Visible)
                   F.AnToolStripMenuItem1.PerformClick()      ' Kreuz klein
                   ' The small cross hides all three controls shown by the large one, and only its
                   ' own menu item stays checked.
                   Assert.False(F.Fadenkreuz_h.Visible Or F.Fadenkreuz_v.Visible Or F.Label465.Visible)
                   Assert.True(F.AnToolStripMenuItem1.Checked And Not F.KreuzGrossdickToolStripMenuItem.Checked)

                   ' The height scale sits in the toolbox of the full-window map.
                   F.VollbildansichtEinschaltenToolStripMenuItem.PerformClick()
                   Assert.True(F.Hoehenanzeige.Visible)
                   ' Aus and An switch the height scale and Label459 together, checked both ways.
                   F.AusToolStripMenuItem.PerformClick()
                   Assert.False(F.Hoehenanzeige.Visible Or F.Label459.Visible)
                   F.AnToolStripMenuItem.PerformClick()
                   Assert.True(F.Hoehenanzeige.Visible And F.Label459.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Fadenkreuz_und_Kopterbild_liegen_sichtbar_ueber_der_Karte()
        ' With a start place set, the hint panel is not shown at the start.
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   F.AusToolStripMenuItem1.PerformClick()         ' Kreuz gross
                   ' Half a second lets the window draw the cross before the picture is taken as
                   ' the window appears on the screen.
                   Ui.Warte(500)
                   F.Button14.PerformClick()                      ' Speichern Bild: the window as it is on the screen
                   ' The first saved image of this log is number 0000 in the Png format, in the
                   ' BILDER folder named in the settings.
                   Using Bild As New Bitmap(Path.Combine(Ordner, "BILDER", "testflug0000.Png"))
                       ' The saved image has the window's client size, so a control's Left and Top
                       ' are also its pixel position in it. The pixel 10 below the top of the
                       ' vertical line carries the line's colour only when the line is drawn over
                       ' the map.
                       Assert.Equal(F.Fadenkreuz_v.BackColor.ToArgb(), Bild.GetPixel(F.Fadenkreuz_v.Left, F.Fadenkreuz_v.Top + 10).ToArgb())
                       Assert.Equal(F.BackColor.ToArgb(), Bild.GetPixel(F.Kopterbild1.Left + 16, F.Kopterbild1.Top + 16).ToArgb())  ' the blank picture shows the window's background
                   End Using
               End Sub, StartOrt:="Berlin")
    End Sub

    <Fact>
    Public Sub Vollfensteransicht_ein_und_aus()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' The map's bounds before the switch, to compare with after the normal view is
                   ' back.
                   Dim Karte = F.GMap1.Bounds
                   F.VollbildansichtEinschaltenToolStripMenuItem.PerformClick()
                   ' In the full-window view the map fills the whole client area, and of the three
                   ' panels checked only Panel44 is shown.
                   Assert.Equal(F.ClientSize, F.GMap1.Size)
                   Assert.True(F.Panel44.Visible)
                   Assert.False(F.Panel1.Visible Or F.Panel6.Visible)

                   F.VollbildansichtAusschaltenToolStripMenuItem.PerformClick()
                   ' Switching back must restore the exact bounds, position included, not just the
                   ' size.
                   Assert.Equal(Karte, F.GMap1.Bounds)
                   Assert.Equal(Karte.Width, F.Fadenkreuz_h.Width)    ' the map's Resize reached the program
                   Assert.False(F.Panel44.Visible)
                   Assert.True(F.Panel1.Visible And F.Panel6.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub KML_und_GPX_Export_mit_Anzeige_und_Kopie()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' Regional settings with a decimal comma, as on a German system; the files keep
                   ' decimal points.
                   Dim Vorher = Threading.Thread.CurrentThread.CurrentCulture
                   ' The exports run on this same thread through PerformClick, so a number format
                   ' that followed the culture would write a comma, as in 49,463840.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                   Try
                       F.ToolStripMenuItem6.PerformClick()            ' KML-Datei generieren
                       Gemeldet(" Erzeuge KML-Datei: Erweiterte KML-Datei wurde erfolgreich erstellt")
                       ' The KML goes into the KML folder under the fixed name DJILogAnalyzer.kml,
                       ' not under the log's name.
                       Dim Kml = File.ReadAllText(Path.Combine(Ordner, "KML", "DJILogAnalyzer.kml"))
                       ' Splitting on a tag gives one more part than the tag occurs: 12 records
                       ' give 13 parts, so 12 timestamps.
                       Assert.Equal(12, Kml.Split({"<when>"}, StringSplitOptions.None).Length - 1)
                       ' The first and last records' times, eleven seconds apart, in UTC form with
                       ' a trailing Z.
                       Assert.Contains("<when>2017-06-18T08:12:05Z</when>", Kml)
                       Assert.Contains("<when>2017-06-18T08:12:16Z</when>", Kml)
                       ' Longitude comes before latitude in gx:coord, with points and six decimals
                       ' despite the German culture.
                       Assert.Contains("<gx:coord>8.179440 49.463840 3.05</gx:coord>", Kml)
                       ' 12.48 is also the first voltage point that the telemetry diagram test
                       ' expects from the same log.
                       Assert.Contains("<gx:value>12.48</gx:value>", Kml)

                       ' The KML/GPX view shows the file just written, labelled KML.
                       Formen.GPSAnzeige.ZeigeGPX.PerformClick()      ' Einblenden KML/GPX-Ansicht
                       Assert.True(Formen.GPSAnzeige.Panel1.Visible)
                       Assert.Equal("KML", Formen.GPSAnzeige.Label3.Text)
                       Assert.Contains("<gx:coord>8.179440 49.463840 3.05</gx:coord>", Formen.GPSAnzeige.TextBox1.Text)

                       Dim Kopie = Path.Combine(Ordner, "kopie.kml")
                       ' The save dialog is answered with the copy's path, and the hook is cleared
                       ' right after so that no later dialog gets this answer.
                       Ui.Dialog = Sub(d) DateiAngeben(d, Kopie)
                       Formen.GPSAnzeige.Button5.PerformClick()       ' Speichern KML/GPX Datei
                       Ui.Dialog = Nothing
                       ' The copy must match the generated file's text exactly.
                       Assert.Equal(Kml, File.ReadAllText(Kopie))

                       ' The GPX goes beside the KML under the same fixed name.
                       F.ToolStripMenuItem2.PerformClick()            ' GPX-Datei generieren
                       Dim Gpx = File.ReadAllText(Path.Combine(Ordner, "KML", "DJILogAnalyzer.gpx"))
                       ' This uses the same counting as for the KML: one trkpt per record.
                       Assert.Equal(12, Gpx.Split({"<trkpt "}, StringSplitOptions.None).Length - 1)
                       ' GPX puts lat before lon, the reverse of the KML coordinate order.
                       Assert.Contains("<trkpt lat=""49.463840"" lon=""8.179440"">", Gpx)
                       Assert.Contains("<time>2017-06-18T08:12:16Z</time>", Gpx)
                       ' Elevation and speed are consecutive lines joined with CR LF, and the
                       ' speed has two decimals.
                       Assert.Contains("<ele>3.05</ele>" & vbCrLf & "<speed>8.05</speed>", Gpx)
                   Finally
                       ' Restored in Finally, so a failing assert does not leave later tests on
                       ' the German culture.
                       Threading.Thread.CurrentThread.CurrentCulture = Vorher
                   End Try
               End Sub)
    End Sub

    ''' <summary>There is no program for KML files here: StartApplication gets no window and the
    ''' program says so.</summary>
    <Fact>
    Public Sub Flug_in_Earth_meldet_fehlendes_Programm()
        MitLog(Sub(Ordner)
                   Formen.Form1.FlugInEarthToolStripMenuItem.PerformClick()
                   Gemeldet("Info: Fehler Google Earth konnte nicht geladen werden!")
               End Sub)
    End Sub

    <Fact>
    Public Sub Telemetriediagramm_zeichnet_die_Datensaetze_ohne_Kopfzeile()
        MitLog(Sub(Ordner)
                   Formen.Form1.ToolStripMenuItem16.PerformClick()
                   ' Series 0 holds the height; 12 points for 12 records means the header line was
                   ' not drawn as a point.
                   Dim Hoehe = Formen.Form4.Chart1.Series.Item(0).Points
                   Assert.Equal(12, Hoehe.Count)
                   Assert.Equal("00.00", Hoehe(0).AxisLabel)
                   Assert.Equal("00.18", Hoehe(11).AxisLabel)
                   ' 110 ft × 0.3048 = 33.53 m, shown as the whole number 34.
                   Assert.Equal(34.0, Hoehe(11).YValues(0))      ' 110 feet
                   ' Series 2 is the speed; its second point is 5 mph × 1.609344 = 8.05 km/h,
                   ' shown as 8.
                   Assert.Equal(8.0, Formen.Form4.Chart1.Series.Item(2).Points(1).YValues(0))   ' 5 mph in km/h
                   ' Ticking the box fills series 1 with the voltage, again one point per record.
                   Formen.Form4.CheckBox2.Checked = True          ' Akku-Spannung
                   Dim Spannung = Formen.Form4.Chart1.Series.Item(1).Points
                   Assert.Equal(12, Spannung.Count)
                   Assert.Equal(12.48, Spannung(0).YValues(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub Bild_speichern_numeriert_im_Bildordner()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' Two Png saves give the numbers 0000 and 0001.
                   F.Button14.PerformClick()                      ' Speichern Bild (Png)
                   F.Button14.PerformClick()
                   ' The Bmp and Jpeg saves start again at 0000, so the number counts within each
                   ' format.
                   F.BMPToolStripMenuItem.PerformClick()
                   F.JPGToolStripMenuItem.PerformClick()
                   Assert.Equal({"testflug0000.Bmp", "testflug0000.Jpeg", "testflug0000.Png", "testflug0001.Png"},
                                Directory.GetFiles(Path.Combine(Ordner, "BILDER")).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d, StringComparer.Ordinal))
                   Using Bild = Image.FromFile(Path.Combine(Ordner, "BILDER", "testflug0001.Png"))
                       ' The saved image has the window's client size, not the size of the outer
                       ' window.
                       Assert.Equal(F.ClientSize, Bild.Size)
                   End Using
                   ' There is one success message per saved image, four in all.
                   Assert.Equal(4, Meldungen.FindAll(Function(m) m.StartsWith("Info: Bild erfolgreich gespeichert!")).Count)

                   ' Lade Bild and Laden und anzeigen hand the folder to the system's file browser;
                   ' there is none here.
                   Assert.Throws(Of Win32Exception)(Sub() F.Button15.PerformClick())
                   Assert.Throws(Of Win32Exception)(Sub() F.LadenUndAnzeigenToolStripMenuItem.PerformClick())
               End Sub)
    End Sub

    ''' <summary>A running timer that does Tun once, as soon as the file Datei is there.</summary>
    Private Shared Function Sobald(ByVal Datei As String, ByVal Tun As Action) As Timer
        ' A Windows Forms timer ticks on the UI thread, so it only fires during a clicked job if
        ' that job lets window messages through.
        Dim Uhr As New Timer With {.Interval = 20}
        AddHandler Uhr.Tick, Sub()
                                 ' Polled every 20 ms until the file exists.
                                 If Not File.Exists(Datei) Then Exit Sub
                                 ' Stopped before Tun, so a slow Tun cannot be entered a second
                                 ' time by the next tick.
                                 Uhr.Stop()
                                 Tun()
                             End Sub
        Uhr.Start()
        ' Returned so that the caller's Using disposes it once the watched job is over, whether or
        ' not it fired.
        Return Uhr
    End Function

    <Fact>
    Public Sub Serienbilder_in_den_Animationsordner_und_STOP()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' The series goes into a folder named after the log inside the animation
                   ' folder.
                   Dim Bilder = Path.Combine(Ordner, "ANIM", "testflug")
                   F.TabControl1.SelectedTab = F.TabPage3         ' Animation
                   F.CheckBox4.Checked = False                    ' Signalton hören
                   F.StepWert.Text = "5"
                   ' A step of 5 over 12 records takes 1, 6 and 11, numbered 0001 to 0003.
                   F.Button17.PerformClick()                      ' Erstelle temp. Serienbilder: records 1, 6, 11
                   ' The default ordering suffices here, since the names differ only in digits.
                   Assert.Equal({"Animation0001.Png", "Animation0002.Png", "Animation0003.Png"},
                                Directory.GetFiles(Bilder).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d))
                   Gemeldet("Serienbilderstellung: Wichtig!")
                   ' The success message names the number of images.
                   Assert.Contains(Meldungen, Function(m) m.Contains("Serienbilderstellung war erfolgreich!") And m.Contains("3 Bilder liegen im Ordner :"))

                   ' STOP once the second image of a new series is there. A step of 0 runs as 1.
                   Directory.Delete(Bilder, True)
                   F.StepWert.Text = "0"
                   ' The STOP button is pressed from the timer while the series is still running.
                   Using Sobald(Path.Combine(Bilder, "Animation0002.Png"), Sub() F.Button22.PerformClick())
                       F.BildanimationErtellenToolStripMenuItem.PerformClick()
                   End Using
                   ' There are two or three images, since the image in progress when STOP arrives
                   ' may still be written.
                   Assert.InRange(Directory.GetFiles(Bilder).Length, 2, 3)
                   ' The scroll bar stays where the series stopped, at record 2 or 3 with a step
                   ' of 1.
                   Assert.InRange(F.HScrollBar1.Value, 2, 3)
                   ' The message gives the step actually used: 1 for the 0 entered.
                   Assert.Contains(Meldungen, Function(m) m.Contains("Sprungweite : 1 "))
                   Assert.Contains(Meldungen, Function(m) m.Contains("Serienbilderstellung wurde vom User abgebrochen!"))
                   ' Button22, the STOP button, is hidden again once the series ends.
                   Assert.False(F.Button22.Visible)

                   ' The folder is deleted after the first image: the next one fails, the error is
                   ' shown and the window is ready again.
                   Meldungen.Clear()
                   ' The folder is emptied again; with the messages cleared just before, the
                   ' asserts below see only this run's messages.
                   Directory.Delete(Bilder, True)
                   F.StepWert.Text = "5"
                   ' The folder vanishes once the first image is written, so writing the second
                   ' image fails.
                   Using Sobald(Path.Combine(Bilder, "Animation0001.Png"), Sub() Directory.Delete(Bilder, True))
                       F.Button17.PerformClick()
                   End Using
                   ' An error message starts with the same prefix as the Wichtig hint, so the hint
                   ' is excluded here.
                   Assert.Contains(Meldungen, Function(m) m.StartsWith("Serienbilderstellung: ") And Not m.Contains("Wichtig!"))
                   Assert.DoesNotContain(Meldungen, Function(m) m.Contains("Fertig"))
                   ' Button14 enabled, STOP hidden and Animation_Laeuft false: the error path
                   ' leaves the window as a normal end would.
                   Assert.True(F.Button14.Enabled)
                   Assert.False(F.Button22.Visible)
                   Assert.False(Animation_Laeuft)
               End Sub)
    End Sub

    <Fact>
    Public Sub Serienbildanimation_abspielen_stoppen_neu_starten()
        MitLog(Sub(Ordner)
                   ' The three images are made by hand in the folder the animation expects, each
                   ' in one colour, so the shown image can be told by a single pixel.
                   Dim Bilder = Directory.CreateDirectory(Path.Combine(Ordner, "ANIM", "testflug")).FullName
                   Dim Farben = {Color.Red, Color.Lime, Color.Blue}
                   For i = 0 To 2
                       Using Bild As New Bitmap(8, 8), Maler = Graphics.FromImage(Bild)
                           Maler.Clear(Farben(i))
                           Bild.Save(Path.Combine(Bilder, "Animation000" & (i + 1) & ".Png"), Imaging.ImageFormat.Png)
                       End Using
                   Next
                   ' These are set inside the dialog hook and read after the Animation button
                   ' returns. ZweitesPlay starts True, so its assert fails if the stopper never
                   ' ran.
                   Dim Gespielt As String = "", Farbe As Color, Gestoppt As Boolean, ZweitesPlay As Boolean = True
                   Ui.Dialog = Sub(d)
                                   Dim F7 = TryCast(d, Form7)
                                   ' Any dialog other than Form7 is the file dialog, answered with
                                   ' the series' first image.
                                   If F7 Is Nothing Then
                                       DateiAngeben(d, Path.Combine(Bilder, "Animation0001.Png"))
                                   ElseIf F7.PictureBox1.Image IsNot Nothing And Gespielt = "" Then
                                       ' Set before playing, so a later call of the hook for the
                                       ' same window skips this branch.
                                       Gespielt = "?"
                                       F7.HScrollBar1.Value = 0               ' fastest
                                       F7.Button22.PerformClick()             ' play
                                       ' The label and the pixel are read after Play returns, when
                                       ' playback has ended; the asserts expect the lime second
                                       ' image.
                                       Gespielt = F7.Label1.Text
                                       Farbe = CType(F7.PictureBox1.Image, Bitmap).GetPixel(0, 0)
                                       ' Endless from the start, stopped by the stop button.
                                       F7.looping.Checked = True
                                       ' The stopper fires 300 ms into the endless run started by
                                       ' the restart below.
                                       Dim Stopper As New Timer With {.Interval = 300}
                                       AddHandler Stopper.Tick, Sub()
                                                                    Stopper.Stop()
                                                                    ' Play again while it plays: no second playback runs and ends.
                                                                    F7.looping.Checked = False
                                                                    ' Play is pressed during playback; Button1 staying
                                                                    ' disabled shows that no second playback ran to its
                                                                    ' end.
                                                                    F7.Button22.PerformClick()
                                                                    ZweitesPlay = F7.Button1.Enabled
                                                                    ' Button21 stops the endless run; Gestoppt below
                                                                    ' then expects the close button to be enabled again.
                                                                    F7.Button21.PerformClick()
                                                                End Sub
                                       Stopper.Start()
                                       F7.Button20.PerformClick()             ' restart
                                       Gestoppt = F7.Button1.Enabled
                                       F7.Button1.PerformClick()              ' Schließen
                                   End If
                               End Sub
                   ' Fresh dialogs are made before and after, as Form7 is shown again by other
                   ' tests.
                   NeueDialoge()
                   Formen.Form1.Button26.PerformClick()                      ' Animation
                   Ui.Dialog = Nothing
                   NeueDialoge()
                   Assert.Equal("Bild  0002  von  0002", Gespielt)            ' the folder's count minus one
                   Assert.Equal(Color.Lime.ToArgb(), Farbe.ToArgb())
                   Assert.True(Gestoppt)
                   Assert.False(ZweitesPlay)
               End Sub)
    End Sub

    <Fact>
    Public Sub MP4_Video_laden_abspielen_und_Player_aus()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' The menu opens the player panel, Panel4.
                   F.VideoToolStripMenuItem.PerformClick()        ' MP4 Video laden/beenden
                   Assert.True(F.Panel4.Visible)
                   Dim Video = Path.Combine(Ordner, "VIDEO", "testflug.mp4")
                   ' The file dialog behind the "..." button is answered with the empty video made
                   ' by MitLog.
                   Ui.Dialog = Sub(d) DateiAngeben(d, Video)
                   F.Button25.PerformClick()                      ' ...
                   Ui.Dialog = Nothing
                   Assert.Equal(Video, F.AxWindowsMediaPlayer1.URL)

                   F.AxWindowsMediaPlayer1.Ctlcontrols.play()
                   Dim Beginn = Now
                   ' Waits up to 5 s for the player to move the record to 4.
                   Do While F.HScrollBar1.Value < 4 And Now < Beginn.AddSeconds(5)
                       Ui.Warte(50)
                   Loop
                   ' A record every 100 ms at most.
                   Assert.InRange(F.HScrollBar1.Value, 4, CInt((Now - Beginn).TotalMilliseconds / 100) + 2)
                   F.AxWindowsMediaPlayer1.Ctlcontrols.pause()
                   ' Pausing sets the bar back to record 1 and stops Timer1.
                   Assert.Equal(1, F.HScrollBar1.Value)
                   Assert.False(F.Timer1.Enabled)

                   F.Button16.PerformClick()                      ' Player aus
                   Assert.False(F.Panel4.Visible)
               End Sub, Syncron:=True)
    End Sub

    <Fact>
    Public Sub Syncrovideo_bewegt_die_Datensaetze_mit_der_Videozeit()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' The synchronised video is found and loaded while the log loads, since Syncron
                   ' is on and a video with the log's name exists.
                   Gemeldet("Syncronisieren erfolgreich: Video zur LOG-Datei wurde gefunden und geladen!")
                   ' The video folder and the file name are joined with a backslash.
                   Assert.Equal("./VIDEO\testflug.mp4", F.AxWindowsMediaPlayer2.URL)
                   F.VollbildansichtEinschaltenToolStripMenuItem.PerformClick()
                   ' Button28 shows the synchronised video's Panel48, here from the full-window
                   ' view.
                   F.Button28.PerformClick()                      ' Syncro-Video an/aus
                   Assert.True(F.Panel48.Visible)

                   F.Button30.PerformClick()                      ' Start
                   Dim Ende = Now.AddSeconds(3)
                   ' Waits up to 3 s for the time label to reach one second.
                   Do While F.Label170.Text <> "00:01" And Now < Ende
                       Ui.Warte(50)
                   Loop
                   Assert.Equal("00:01", F.Label170.Text)
                   Assert.Equal(10, F.HScrollBar1.Value)          ' 1 s * 9.85 records
                   F.Button31.PerformClick()                      ' Pause
                   ' Pause stops Timer2; Stop then leaves the player's status at Beendet.
                   Assert.False(F.Timer2.Enabled)
                   F.Button32.PerformClick()                      ' Stop
                   Assert.Equal("Beendet", F.AxWindowsMediaPlayer2.status)

                   F.Button28.PerformClick()
                   Assert.False(F.Panel48.Visible)
               End Sub, Syncron:=True)
    End Sub

    <Fact>
    Public Sub Fenster_Transparent()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   ' The item texts give the transparency, so 70% sets an Opacity of 0.3 and 30%
                   ' sets 0.7; both are compared to two decimals.
                   Assert.Equal("70%", F.ToolStripMenuItem10.Text)
                   F.ToolStripMenuItem10.PerformClick()
                   Assert.Equal(0.3, F.Opacity, 2)
                   F.ToolStripMenuItem14.PerformClick()           ' 30%
                   Assert.Equal(0.7, F.Opacity, 2)
                   ' Only the item chosen last is checked.
                   Assert.True(F.ToolStripMenuItem14.Checked And Not F.ToolStripMenuItem10.Checked)
                   F.KeineToolStripMenuItem.PerformClick()
                   ' Keine makes the window fully opaque.
                   Assert.Equal(1.0, F.Opacity, 2)
               End Sub)
    End Sub

    ''' <summary>Answered "No", Beenden saves nothing; the window closed otherwise shows the hint and
    ''' stays. What "Yes" saves is written where LoadIni reads it.</summary>
    <Fact>
    Public Sub Beenden_fragt_und_Schliessen_zeigt_den_Hinweis()
        MitLog(Sub(Ordner)
                   Dim F = Formen.Form1
                   Dim Ini = Path.Combine(Ordner, "LogAnalyzer.Ini")
                   ' The settings file as MitLog wrote it, to show that answering No saves
                   ' nothing.
                   Dim Vorher = File.ReadAllText(Ini)
                   ' There is one queued answer for each of the two questions, since the button
                   ' and the menu item ask the same question.
                   Ui.Antworten.Enqueue(DialogResult.No)
                   F.Button3.PerformClick()
                   Ui.Antworten.Enqueue(DialogResult.No)
                   F.BeendenToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Meldungen.FindAll(Function(m) m = " Programm beenden: Wirklich beenden? -> No").Count)
                   Assert.Equal(Vorher, File.ReadAllText(Ini))

                   ' Closing the window any other way only shows the hint, and the window stays
                   ' visible.
                   F.Close()
                   Gemeldet("Info zum Beenden: Bitte das Programm nur über die Taste ""Beenden"" schließen")
                   Assert.True(F.Visible)

                   Ini_Speichern()
                   ' Upper-cased as LoadIni reads it, so the check does not depend on the letter
                   ' case written; the picture folder comes back as MitLog set it.
                   Dim Gespeichert = UCase(File.ReadAllText(Ini))
                   Assert.Contains("BILDVERZEICHNIS=./BILDER", Gespeichert)
                   Assert.Contains("BILDSCHIRMVOLLBILD=FALSE", Gespeichert)
               End Sub)
    End Sub

    <Fact>
    Public Sub Hilfefenster_oeffnen_und_schliessen()
        Ui.Run(Sub()
                   ' No log and no folders here, only the two factors.
                   NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344")
                   StartTests.Starte(Sub()
                                         Dim F = Formen.Form1
                                         NeueDialoge()
                                         ' Each help dialog is answered with its AcceptButton,
                                         ' which must be a Button.
                                         Ui.Dialog = Sub(d) CType(d.AcceptButton, Button).PerformClick()
                                         F.DanksagungToolStripMenuItem1.PerformClick()
                                         F.SchnellhilfeToolStripMenuItem.PerformClick()
                                         F.InfoToolStripMenuItem.PerformClick()
                                         F.VideoSyncroToolStripMenuItem.PerformClick()
                                         Ui.Dialog = Nothing
                                         NeueDialoge()
                                         ' The messages hold exactly the four dialogs' names, in
                                         ' the order of the menu clicks, and nothing else.
                                         Assert.Equal({"Form3", "Lizenzvereinbarung", "AboutBox1", "Form9"}, Meldungen)
                                     End Sub)
               End Sub)
    End Sub
End Class
