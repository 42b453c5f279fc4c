Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports WindowsApplication1

''' <summary>
''' The FLYxxx analyser Form10 on Daten/flyxxx_test.csv: five records (file lines 2 to 6, which
''' Form10 counts as records 2 to 6; record n is LogZeilen(n - 1)):
''' 2: 12 satellites, cell 1 4.100 V, 30 °C, mode switch 2, flightMode 2 (GPS-Atti), failure "", yaw 0
''' 3:  4 satellites, cell 1 3.600 V, 65 °C, mode switch 1, flightMode 1 (Atti), failure "0", yaw 12
''' 4:  4 satellites, cell 1 3.400 V, 70 °C, mode switch 1, flightMode 1 (Atti), failure "00", yaw 47
''' 5:  9 satellites, cell 1 4.000 V, 10 °C, mode switch 0, flightMode 0, failure "4", navMode 1 (GoHome)
''' 6:  9 satellites, cell 1 4.000 V, 20 °C, mode switch 2, flightMode 2 (GPS-Atti), failure "", yaw -8
''' </summary>
Public Class Form10Tests

    ''' <summary>
    ''' CallerFilePath fills Quelle with this source file's path at compile time, so the Daten
    ''' folder is found next to the test sources whatever the working directory is. Datei selects
    ''' another log in that folder.
    ''' </summary>
    Private Shared Function Testlog(Optional ByVal Datei As String = "flyxxx_test.csv", <CallerFilePath> Optional ByVal Quelle As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(Quelle), "Daten", Datei)
    End Function

    ''' <summary>Starts the program, loads the test log through Datei > Flugdatei laden >
    ''' "P3 FLYxxx 30Hz DatCon 2.0" and the file dialog, and runs Nach in the opened Form10.</summary>
    Private Shared Sub MitTestlog(ByVal Nach As Action(Of Form10), Optional ByVal Ordner As Action(Of String) = Nothing, Optional ByVal Log As String = "flyxxx_test.csv")
        ' Ordner, if given, runs inside the started program before the log is loaded, so a test
        ' can place files or set globals in the fresh program folder first.
        Ui.Run(Sub()
                   Dim Programmordner = NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344")
                   StartTests.Starte(Sub()
                                         If Ordner IsNot Nothing Then Ordner(Programmordner)
                                         Ui.Dialog = Sub(f) Ui.DateiAngeben(f, Testlog(Log))
                                         Formen.Form1.FLYxxxLOGLadenToolStripMenuItem.PerformClick()
                                         ' Nach runs with Ui.Dialog back at Nothing. Tests that
                                         ' need a later dialog answered set it themselves.
                                         Ui.Dialog = Nothing
                                         Nach(Formen.Form10)
                                     End Sub)
               End Sub)
    End Sub

    ''' <summary>A copy of flyxxx_test.csv in which Aendern changes the fields of each record
    ''' (numbered as Form10 counts them, 2 to 6).</summary>
    Private Shared Function Abgewandelt(ByVal Aendern As Action(Of Integer, String())) As String
        ' Zeilen(0) is the header and is never passed to Aendern. Nr runs from 2 to Zeilen.Length,
        ' so Zeilen(Nr - 1) is file line Nr, the record number Form10 shows. Example: Nr 3 is
        ' Zeilen(2), the 4-satellite record at 3.600 V.
        Dim Zeilen = File.ReadAllLines(Testlog())
        For Nr = 2 To Zeilen.Length
            ' Aendern edits the split fields in place by index; fields it leaves alone are joined
            ' back exactly as they were read.
            Dim Felder = Zeilen(Nr - 1).Split(","c)
            Aendern(Nr, Felder)
            Zeilen(Nr - 1) = String.Join(",", Felder)
        Next
        ' A new GUID name on each call keeps the variants written by different tests apart in the
        ' temp folder.
        Dim Datei = Path.Combine(Path.GetTempPath(), "flyxxx_" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllLines(Datei, Zeilen)
        Return Datei
    End Function

    ''' <summary>Raises a control's event as the user's mouse or key would (OnClick, OnKeyDown, ...).</summary>
    Private Shared Sub Ereignis(ByVal c As Control, ByVal Methode As String, ByVal e As EventArgs)
        ' The On* methods are protected, so they are found by reflection with NonPublic Or
        ' Instance. The parameter type is taken from e, so the args passed in pick the overload,
        ' e.g. KeyEventArgs for OnKeyDown.
        c.GetType().GetMethod(Methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Shared Function Spalte(ByVal Liste As ListView, ByVal Nr As Integer) As String()
        ' Returns SubItems(Nr) of each item in list order; an item with fewer subitems makes the
        ' indexer throw.
        Return Liste.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(Nr).Text).ToArray()
    End Function

    <Fact>
    Public Sub Laden_zeigt_den_Analysator_mit_Flugweg_Schnell_und_Tiefenanalyse()
        MitTestlog(Sub(f)
                       Assert.True(f.Visible)
                       Assert.False(Formen.Form1.Visible)
                       ' Label138 shows 6, the number of the last record. The five path points
                       ' follow records 2 to 6 in order, and the two markers sit on the first and
                       ' last of them.
                       Assert.Equal("6", f.Label138.Text)
                       Dim Weg = f.GMap1.Overlays.Single(Function(o) o.Id = "polygons").Polygons.Single().Points
                       Assert.Equal({"49.8700 8.6500", "49.8701 8.6502", "49.8702 8.6504", "49.8703 8.6506", "49.8704 8.6508"},
                                    Weg.Select(Function(p) Format(p.Lat, "0.0000") & " " & Format(p.Lng, "0.0000")))
                       Dim Marken = f.GMap1.Overlays.Single(Function(o) o.Id = "markers").Markers
                       Assert.Equal({"49.8700 8.6500", "49.8704 8.6508"},
                                    Marken.Select(Function(m) Format(m.Position.Lat, "0.0000") & " " & Format(m.Position.Lng, "0.0000")))
                       Assert.Contains("zu wenig Satelliten", Spalte(f.ListView2, 2))
                       Assert.Contains("WENIG SATELLITEN", f.FlugberichtGo.Text)
                   End Sub)
        ' Checked once MitTestlog has returned, so it covers every message written during the run.
        Assert.DoesNotContain(Meldungen, Function(m) m.Contains("Exception"))
    End Sub

    <Fact>
    Public Sub Datensatz_mit_Nummer_und_Enter_zeigt_ihn_auf_allen_Seiten_und_auf_der_Karte()
        MitTestlog(Sub(f)
                       ' Enter in TextBox2 jumps to the typed record. The scroll bar takes 5, and
                       ' the map centres on record 5, whose position 49.8703 8.6506 is the fourth
                       ' point of the flight path.
                       f.TextBox2.Text = "5"
                       Ereignis(f.TextBox2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal(5, f.HScrollBar1.Value)
                       Assert.Equal("13000", f.Label86.Text)          ' Alle Daten: Tick#
                       Assert.Equal("00:03", f.ZeigeMAPZeit.Text)     ' flight time
                       Assert.Equal("TESTAKKU01", f.Label154.Text)    ' Energie: battery serial number
                       Assert.Equal("Manual", f.Label120.Text)        ' weitere Daten: flightMode.string
                       Assert.Equal(49.8703, f.GMap1.Position.Lat, 7)
                       Assert.Equal(8.6506, f.GMap1.Position.Lng, 7)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Doppelklick_auf_die_Karte_startet_die_Wiedergabe_und_Stop_haelt_sie_an()
        MitTestlog(Sub(f)
                       Dim Gezeigt As New List(Of Integer)
                       AddHandler f.HScrollBar1.ValueChanged, Sub() Gezeigt.Add(f.HScrollBar1.Value)
                       Dim TextWaehrend As String = ""
                       ' Stopp polls every 50 ms. The double-click call below returns only after
                       ' playback has been stopped, so the ticks arrive on this thread while
                       ' playback runs. The first tick after record 3 was shown reads the button
                       ' text and presses Stop.
                       Dim Stopp As New Timer With {.Interval = 50}
                       AddHandler Stopp.Tick, Sub()
                                                  If Not Gezeigt.Contains(3) Then Exit Sub
                                                  Stopp.Stop()
                                                  TextWaehrend = f.Button2.Text
                                                  f.Button2.PerformClick()
                                              End Sub
                       Stopp.Start()
                       Ereignis(f.GMap1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0))
                       ' Disposed only after the double-click call returns; by then the tick has
                       ' already stopped the timer.
                       Stopp.Dispose()
                       Assert.Equal("Stop", TextWaehrend)
                       Assert.Equal("Start", f.Button2.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Schnellanalyse_meldet_Satelliten_und_Zellspannung_nach_den_Grenzwerten_und_zeichnet_die_Diagramme()
        MitTestlog(Sub(f)
                       ' K_Sats 5: fewer than 5 satellites is critical. Cell voltage: up to 3.62 V a
                       ' warning, up to 3.50 V critical.
                       Dim Befunde = f.ListView2.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(7).Text & " " & i.SubItems(1).Text & " " & i.SubItems(2).Text).ToList()
                       ' Column 7 holds the record as its LogZeilen index (record n as n - 1, four
                       ' digits), column 1 the severity and column 2 the finding. Record 3 (0002)
                       ' at 3.600 V is at most 3.62 but above 3.50, so a warning. Record 4 (0003)
                       ' at 3.400 V is at most 3.50, so critical.
                       Assert.Equal({"0002 Critical zu wenig Satelliten", "0003 Critical zu wenig Satelliten"}, Befunde.Where(Function(b) b.Contains("Satelliten")))
                       Assert.Equal({"0002 Warning Zellspannung [1] zu gering", "0003 Critical Zellspannung [1] zu gering"}, Befunde.Where(Function(b) b.Contains("Zellspannung")))
                       Assert.Contains("zu wenig Satelliten                : JA", f.Text_Schnellanalyse.Text)
                       Assert.Contains("Zellenspannung [1] unter Limit     : JA", f.Text_Schnellanalyse.Text)
                       Assert.Contains("Zellenspannung [2] unter Limit     : NEIN", f.Text_Schnellanalyse.Text)
                       Assert.Equal(Color.Red, f.Counter_Criticals.BackColor)
                       Assert.Equal(5, f.Chart5.Series(0).Points.Count)   ' heights
                       Assert.Equal(4, f.Chart6.Series(0).Points.Count)   ' height mini-chart: flight time above 0
                       Assert.Equal(5, f.Chart2.Series(0).Points.Count)   ' velocity
                       Assert.Equal(5, f.Chart3.Series(0).Points.Count)   ' sticks
                   End Sub)
    End Sub

    <Fact>
    Public Sub Tiefenanalyse_fuellt_Liste_Bericht_und_Maxima_und_der_Report_zeigt_sie()
        MitTestlog(Sub(f)
                       ' Button7 runs the deep analysis, which fills ListView3, FlugberichtGo and
                       ' the min/max labels and opens Form5. Form5 is closed first, so its
                       ' visibility afterwards shows that Button8 reopened it.
                       f.Button7.PerformClick()
                       Assert.Contains("Satellitenanzahl < Mindestvorgabe ", Spalte(f.ListView3, 3))
                       Assert.Contains("WENIG SATELLITEN", f.FlugberichtGo.Text)
                       Assert.Equal("12", f.Label335.Text)          ' max. SATs
                       Assert.Equal("4", f.Label337.Text)           ' min. SATs
                       Assert.True(Formen.Form5.Visible)
                       Formen.Form5.Close()
                       f.Button8.PerformClick()
                       Assert.True(Formen.Form5.Visible)
                       Assert.Contains("LogAnalyzer FLUGBERICHT", Formen.Form5.TextBox1.Text)
                       Assert.Contains("Anzahl Datensätze          : 6", Formen.Form5.TextBox1.Text)
                       Assert.Contains("WENIG SATELLITEN", Formen.Form5.TextBox1.Text)
                       ' As in the findings-list test, the weitereDaten tab is selected before the
                       ' counter is clicked, and RadioButton16 then switches to the summary list.
                       f.TabControl2.SelectedTab = f.weitereDaten
                       Ereignis(f.Counter_Warnungen, "OnClick", EventArgs.Empty)
                       f.RadioButton16.PerformClick()               ' Summary: the deep analysis' findings
                       Dim Befund = f.ListView3.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(3).Text.StartsWith("Satellitenanzahl"))
                       ' FocusedItem is set before the mouse click is raised, which decides which
                       ' finding the jump uses.
                       f.ListView3.FocusedItem = Befund
                       Ereignis(f.ListView3, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                       Assert.Equal(5, f.HScrollBar1.Value)         ' record 5 ends the episode of records 3 and 4
                       Assert.Equal(Befund.SubItems(1).Text, f.ZeigeMAPZeit.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Temperaturphasen_die_vor_dem_letzten_Datensatz_enden_werden_gemeldet()
        ' IMU 70 °C in record 3 (warning limit 66) and 80 °C in record 4 (critical limit 75); the
        ' battery is above 69 °C in record 4 only.
        Dim Log = Abgewandelt(Sub(Nr, Felder) Felder(72) = If(Nr = 3, "70.0", If(Nr = 4, "80.0", Felder(72))))
        ' Only records 3 and 4 get new IMU values; every other record keeps its own Felder(72).
        ' Record 3 at 70 gives a warning (0002) and record 4 at 80 a critical finding (0003). The
        ' hot phase ends at record 5, before the last record 6.
        MitTestlog(Sub(f)
                       Assert.Equal({"0002 Warning", "0003 Critical"},
                                    f.ListView2.Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems(2).Text.StartsWith("Prozessortemparatur")).Select(Function(i) i.SubItems(7).Text & " " & i.SubItems(1).Text))
                       ' Both the battery phase at record 4 and the IMU phase must reach the
                       ' report and the deep-analysis list.
                       Assert.Contains(" * Akkutemperatur >= Limit (69 ) *", f.FlugberichtGo.Text)
                       Assert.Contains(" * IMU-Temperatur >= Limit (75) * ", f.FlugberichtGo.Text)
                       Assert.Contains("Akkutemperatur zu hoch ", Spalte(f.ListView3, 3))
                       Assert.Contains("Prozessortemperatur zu hoch ", Spalte(f.ListView3, 3))
                   End Sub, Log:=Log)
    End Sub

    <Fact>
    Public Sub Flug_westlich_und_suedlich_zeigt_Flugweg_und_Position_ohne_GPS_Verlust()
        ' The minus prefix on fields 2 and 3 mirrors each record's position to the south and west,
        ' e.g. 49.8703 becomes -49.8703.
        Dim Log = Abgewandelt(Sub(Nr, Felder)
                                  Felder(2) = "-" & Felder(2)
                                  Felder(3) = "-" & Felder(3)
                              End Sub)
        MitTestlog(Sub(f)
                       ' All five points remain, and neither signal-loss nor GoHome text appears,
                       ' so negative coordinates are not taken as lost GPS.
                       Assert.Equal(5, f.GMap1.Overlays.Single(Function(o) o.Id = "polygons").Polygons.Single().Points.Count)
                       Assert.DoesNotContain("SIGNALVERLUST", f.FlugberichtGo.Text)
                       Assert.DoesNotContain("GOHOME-MODE", f.FlugberichtGo.Text)
                       ' Setting the scroll bar directly moves to record 5, as Enter in TextBox2
                       ' does.
                       f.HScrollBar1.Value = 5
                       Assert.Equal(-49.8703, f.GMap1.Position.Lat, 7)
                       Assert.Equal(-8.6506, f.GMap1.Position.Lng, 7)
                   End Sub, Log:=Log)
    End Sub

    <Fact>
    Public Sub Befundliste_oeffnet_von_den_Zaehlern_wechselt_Details_Summary_und_springt_zum_Befund()
        MitTestlog(Sub(f)
                       f.TabControl2.SelectedTab = f.weitereDaten
                       ' The counter's click opens Panel16 with the details list. Label347 shows
                       ' the item count of whichever list is visible.
                       Ereignis(f.Counter_Warnungen, "OnClick", EventArgs.Empty)
                       Assert.True(f.Panel16.Visible)
                       Assert.True(f.ListView2.Visible)
                       Assert.Equal(f.ListView2.Items.Count.ToString(), f.Label347.Text)
                       f.RadioButton16.PerformClick()               ' Summary
                       Assert.True(f.ListView3.Visible)
                       Assert.Equal(f.ListView3.Items.Count.ToString(), f.Label347.Text)
                       f.RadioButton17.PerformClick()               ' Details
                       Assert.True(f.ListView2.Visible)
                       ' "0003" is record 4 by LogZeilen index, so the jump shows its time 00:02
                       ' and its 4 satellites in Label82.
                       Dim Befund = f.ListView2.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(2).Text = "zu wenig Satelliten" And i.SubItems(7).Text = "0003")
                       f.ListView2.FocusedItem = Befund
                       Ereignis(f.ListView2, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                       Assert.Equal("00:02", f.ZeigeMAPZeit.Text)    ' the finding's record 4
                       Assert.Equal("4", f.Label82.Text)
                       f.Button22.PerformClick()                    ' Abbruch
                       Assert.False(f.Panel16.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Listen_Gps_Atti_Atti_Error_und_GoHome_zeigen_ihre_Datensaetze()
        MitTestlog(Sub(f)
                       f.TabControl2.SelectedTab = f.Listen
                       f.RadioButton10.PerformClick()               ' Gps-Atti: flightMode 2
                       ' Column 10 holds the record as its LogZeilen index: flightMode 2 is
                       ' records 2 and 6, listed as 0001 and 0005. Label377 shows how many records
                       ' are listed.
                       Assert.Equal({"0001", "0005"}, Spalte(f.ListView1, 10))
                       Assert.Equal("2", f.Label377.Text)
                       f.RadioButton11.PerformClick()               ' Atti: flightMode 1
                       Assert.Equal({"0002", "0003"}, Spalte(f.ListView1, 10))
                       f.RadioButton8.PerformClick()                ' A: mode switch 1
                       Assert.Equal({"0002", "0003"}, Spalte(f.ListView1, 10))
                       f.RadioButton7.PerformClick()                ' GoHome: navMode 1
                       ' Record 5 (0004) is the only GoHome and the only failure record. Records 3
                       ' and 4 carry "0" and "00", which count as no failure, and records 2 and 6
                       ' are empty.
                       Assert.Equal({"0004"}, Spalte(f.ListView1, 10))
                       f.RadioButton13.PerformClick()               ' Error: failure other than "", "0", "00"; not the header
                       Assert.Equal({"0004"}, Spalte(f.ListView1, 10))
                       Assert.Equal("1", f.Label377.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Play_zeigt_die_Datensaetze_einer_Liste_nacheinander_und_ein_zweiter_Klick_haelt_an()
        MitTestlog(Sub(f)
                       f.TabControl2.SelectedTab = f.Listen
                       f.RadioButton12.PerformClick()               ' F: mode switch 0, 2, 3 or 4
                       Assert.True(f.Button12.Enabled)
                       ' Record 3 is not in the F list, since its mode switch is 1. It is set
                       ' before the handler is added, so it is not recorded.
                       f.HScrollBar1.Value = 3
                       Dim Gezeigt As New List(Of Integer)
                       AddHandler f.HScrollBar1.ValueChanged, Sub() Gezeigt.Add(f.HScrollBar1.Value)
                       Dim Stopp As New Timer With {.Interval = 50}
                       AddHandler Stopp.Tick, Sub()
                                                  If Gezeigt.Count < 4 Then Exit Sub
                                                  Stopp.Stop()
                                                  f.Button12.PerformClick()
                                              End Sub
                       Stopp.Start()
                       ' As in the double-click test, this click returns only after the timer's
                       ' second click has stopped playback.
                       f.Button12.PerformClick()
                       Stopp.Dispose()
                       ' Records 2, 5 and 6 of the F list, then 2 again: playback wraps back to
                       ' the start of the list.
                       Assert.Equal({2, 5, 6, 2}, Gezeigt.Take(4))
                       Assert.Equal("Play", f.Button12.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub KML_Export_schreibt_den_Flugweg_in_das_KML_Verzeichnis()
        Dim KmlOrdner As String = Nothing
        MitTestlog(Sub(f)
                       ' Button3 opens the Konvertiere panel, whose target is the KML folder from
                       ' the settings plus the log's name with .kml.
                       f.Button3.PerformClick()
                       Assert.True(f.Konvertiere.Visible)
                       Assert.Equal(KmlOrdner & "flyxxx_test.kml", f.Label418.Text)
                       ' On a German system too the times are KML dateTimes (today, as the log has no date).
                       Dim Vorher = Threading.Thread.CurrentThread.CurrentCulture
                       Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                       ' Restored in Finally so that a failing export does not leave de-DE on the
                       ' thread for later tests.
                       Try
                           f.Button17.PerformClick()
                       Finally
                           Threading.Thread.CurrentThread.CurrentCulture = Vorher
                       End Try
                   End Sub,
                   Sub(Ordner)
                       ' Runs before the log is loaded, so KmlOrdner is already set when the
                       ' assertions in Nach use it.
                       KmlOrdner = Ordner & Path.DirectorySeparatorChar
                       KMLGPXpfad = KmlOrdner                          ' as set in the settings
                       File.WriteAllText(KmlOrdner & "flyxxx_test.kml", New String("x"c, 100000))   ' a longer earlier export
                   End Sub)
        Assert.Contains(Meldungen, Function(m) m.Contains("Erweiterte KML-Datei wurde erfolgreich erstellt"))
        Dim Kml = File.ReadAllText(KmlOrdner & "flyxxx_test.kml")
        ' Longitude comes first, with seven decimals and a dot even under de-DE: record 2 at 49.87
        ' latitude and 8.65 longitude.
        Assert.Contains("<gx:coord>8.6500000 49.8700000 0.0</gx:coord>", Kml)
        ' The pattern fixes the hour 12 and the Z suffix; date, minutes and seconds may vary.
        Assert.Matches("<when>\d{4}-\d\d-\d\dT12:\d\d:\d\dZ</when>", Kml)
        ' The pre-written file held 100000 "x" characters. An end of </kml> after TrimEnd shows
        ' the export replaced the file instead of overwriting only its start.
        Assert.EndsWith("</kml>", Kml.TrimEnd())
    End Sub

    <Fact>
    Public Sub Fluglage_Ansichten_oeffnen_und_die_Draufsicht_folgt_dem_Kurs()
        MitTestlog(Sub(f)
                       ' Buttons 25, 30 and 29 open the three attitude views; Button25 is pressed
                       ' again at the end to close the top view.
                       f.Button25.PerformClick()
                       f.Button30.PerformClick()
                       f.Button29.PerformClick()
                       Assert.True(Formen.Draufsicht.Visible And Formen.Seitlich.Visible And Formen.Vorwaerts.Visible)
                       ' Yaw in steps of 5 degrees: 12 shows oben15, -8 shows obenM10.
                       f.HScrollBar1.Value = 3
                       ' Assert.Same compares references, so the top view must show the very image
                       ' object of Formen.GP.oben15, not a copy.
                       Assert.Same(Formen.GP.oben15.BackgroundImage, Formen.Draufsicht.BackgroundImage)
                       f.HScrollBar1.Value = 6
                       Assert.Same(Formen.GP.obenM10.BackgroundImage, Formen.Draufsicht.BackgroundImage)
                       ' Captured before the click, so the disposal check is on the instance that
                       ' was shown.
                       Dim Ansicht = Formen.Draufsicht
                       f.Button25.PerformClick()
                       Assert.True(Ansicht.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Tasten_F10_Privatschutz_F1_Schnellhilfe_und_0_bis_7_Kartenanbieter()
        MitTestlog(Sub(f)
                       ' F10 masks the coordinate and battery-serial labels with "#". A second F10
                       ' restores them, e.g. the longitude as 8.6500000.
                       Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.F10))
                       Assert.Contains("#", f.Label84.Text)
                       Assert.Contains("#", f.Label154.Text)
                       Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.F10))
                       Assert.Equal("8.6500000", f.Label84.Text)
                       Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.F1))
                       Assert.True(f.P3Hilfe.Visible)
                       f.Button14.PerformClick()                    ' Schließen
                       Assert.False(f.P3Hilfe.Visible)
                       ' D3 and D7 are the number-row keys 3 and 7.
                       Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.D3))
                       Assert.Same(GMap.NET.MapProviders.GMapProviders.OpenStreetMap, f.GMap1.MapProvider)
                       Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.D7))
                       Assert.Same(GMap.NET.MapProviders.GMapProviders.BingSatelliteMap, f.GMap1.MapProvider)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MAP_zeigt_die_Karte_im_ganzen_Fenster_und_Reset_stellt_die_Ansicht_zurueck()
        MitTestlog(Sub(f)
                       ' Vorher is taken before MAP so that Reset can be checked against the
                       ' original bounds. The marker check allows 3 pixels either side of the
                       ' horizontal crosshair.
                       Dim Vorher = f.GMap1.Bounds
                       ' The copter marker lies on the map (its parent), on the crosshair.
                       Assert.InRange(f.PictureBox40.Top + f.PictureBox40.Height \ 2, f.Fadenkreuz_h.Top - f.GMap1.Top - 3, f.Fadenkreuz_h.Top - f.GMap1.Top + 3)
                       f.Button10.PerformClick()
                       Assert.Equal(f.ClientSize, f.GMap1.Size)
                       Assert.False(f.TabControl1.Visible Or f.TabControl2.Visible)
                       Assert.True(f.SA05.Visible)
                       ' Full-window mode puts the vertical crosshair 2 pixels right of the map's
                       ' centre, e.g. a map 800 wide puts it at 402. After Reset, GMap1.Left is
                       ' added to that position.
                       Assert.Equal(f.GMap1.Width \ 2 + 2, f.Fadenkreuz_v.Left)
                       Assert.InRange(f.PictureBox40.Left + f.PictureBox40.Width \ 2, f.Fadenkreuz_v.Left - 1, f.Fadenkreuz_v.Left + 1)
                       f.Button13.PerformClick()
                       Assert.Equal(Vorher, f.GMap1.Bounds)
                       Assert.True(f.TabControl1.Visible And f.TabControl2.Visible)
                       Assert.False(f.SA05.Visible)
                       Assert.Equal(f.GMap1.Left + f.GMap1.Width \ 2 + 2, f.Fadenkreuz_v.Left)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Fadenkreuz_und_Hoehen_Minichart_werden_ein_und_ausgeblendet()
        MitTestlog(Sub(f)
                       f.Fadenkreuz.PerformClick()
                       Assert.False(f.Fadenkreuz_h.Visible Or f.Fadenkreuz_v.Visible)
                       f.Fadenkreuz.PerformClick()
                       Assert.True(f.Fadenkreuz_h.Visible And f.Fadenkreuz_v.Visible)
                       f.Button10.PerformClick()                    ' the value strip with Label304/Label383
                       ' Label304 hides the height mini-chart Chart6 and Label383 shows it again.
                       Ereignis(f.Label304, "OnClick", EventArgs.Empty)
                       Assert.False(f.Chart6.Visible)
                       Ereignis(f.Label383, "OnClick", EventArgs.Empty)
                       Assert.True(f.Chart6.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Einstellungen_oeffnen_und_Schliessen_bringt_das_Hauptfenster_zurueck()
        MitTestlog(Sub(f)
                       ' Under Mono a dialog closed in an earlier run keeps its DialogResult and would
                       ' not be answered again: a fresh one is used, and left disposed.
                       Formen.Einstellungen.Dispose()
                       ' Button6 opens the settings. Assert.Contains on the collection needs an
                       ' entry equal to "Einstellungen", not one that merely contains it.
                       f.Button6.PerformClick()
                       Assert.Contains("Einstellungen", Meldungen)
                       Formen.Einstellungen.Dispose()
                       ' Button1 closes the analyser: Form10 is disposed and the main window is
                       ' shown again.
                       f.Button1.PerformClick()
                       Assert.True(f.IsDisposed)
                       Assert.True(Formen.Form1.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Farben_der_Werte_folgen_den_Grenzwerten()
        MitTestlog(Sub(f)
                       ' Battery temperature: above 69 or below 15 red, 60 to 69 and 15 to 24 orange.
                       ' Cell 1: up to 3.62 V orange, up to 3.50 V red. Satellites: 1 to 5 red.
                       ' Failure: only "", "0" and "00" are no failure.
                       Dim Farben As New List(Of String)
                       ' Label5 shows battery temperature, Label59 cell 1, Label82 satellites and
                       ' Label63 failure. Record 3: 65 °C and 3.600 V orange, 4 satellites red,
                       ' failure "0" none. Record 5: 10 °C and failure "4" red. Record 6: 20 °C
                       ' orange.
                       For Each Datensatz In {3, 4, 5, 6, 2}
                           f.HScrollBar1.Value = Datensatz
                           Farben.Add(String.Join(" ", {f.Label5.BackColor.Name, f.Label59.BackColor.Name, f.Label82.BackColor.Name, f.Label63.BackColor.Name}))
                       Next
                       Assert.Equal({"Orange Orange Red Transparent",
                                     "Red Red Red Transparent",
                                     "Red Transparent Transparent Red",
                                     "Orange Transparent Transparent Transparent",
                                     "Transparent Transparent Transparent Transparent"}, Farben)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Flugmodus_Anzeige_folgt_dem_Modusschalter()
        MitTestlog(Sub(f)
                       ' Mode switch (field 71): 0 F, 1 A, 2 P.
                       f.TabControl1.SelectedTab = f.Steuerung
                       Dim Modi As New List(Of String)
                       ' Exactly one of FMode, AMode and PMode is visible per record; records 5, 3
                       ' and 2 have mode switch 0, 1 and 2.
                       For Each Datensatz In {5, 3, 2}
                           f.HScrollBar1.Value = Datensatz
                           Modi.Add(If(f.FMode.Visible, "F", "") & If(f.AMode.Visible, "A", "") & If(f.PMode.Visible, "P", ""))
                       Next
                       Assert.Equal({"F", "A", "P"}, Modi)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Steuerung_zeigt_das_flightRegime_des_Datensatzes()
        ' flyxxx_lange_flugzeit.csv: flightRegime 2 in record 4
        MitTestlog(Sub(f)
                       f.TabControl1.SelectedTab = f.Steuerung
                       f.HScrollBar1.Value = 4
                       Assert.Equal("2", f.Label243.Text)
                   End Sub, Log:="flyxxx_lange_flugzeit.csv")
    End Sub

    <Fact>
    Public Sub Schnellanalyse_meldet_die_Akku_Kapazitaet_unter_den_Grenzwerten()
        ' flyxxx_lange_flugzeit.csv: remaingCapacity 800 in record 5 and 400 in record 6; limits 850 and 500
        MitTestlog(Sub(f)
                       ' Columns 7, 1 and 4 are the record index, the severity and the logged
                       ' value. Record 5 (0004) at 800 is at most 850, a warning; record 6 (0005)
                       ' at 400 is at most 500, critical.
                       Assert.Equal({"0004 Warning 800", "0005 Critical 400"},
                                    f.ListView2.Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems(2).Text.StartsWith("Akku Kapazität")).Select(Function(i) i.SubItems(7).Text & " " & i.SubItems(1).Text & " " & i.SubItems(4).Text))
                       ' Assert.Matches takes a regex: " +:" allows any number of padding spaces
                       ' before the colon.
                       Assert.Matches("Akku-Kapazität <= Limit +: JA", f.Text_Schnellanalyse.Text)
                   End Sub, Log:="flyxxx_lange_flugzeit.csv")
    End Sub

    <Fact>
    Public Sub Flugzeit_in_den_Listen_als_Minuten_und_Sekunden_auch_ueber_eine_Stunde()
        ' flightTime 754900 ms and 3665000 ms in the two flightMode-2 records
        MitTestlog(Sub(f)
                       f.TabControl2.SelectedTab = f.Listen
                       f.RadioButton10.PerformClick()
                       ' Minutes are not folded into hours, and seconds are cut, not rounded.
                       ' 754900 ms is 754.9 s, i.e. 12 min 34.9 s, shown 12:34; 3665000 ms is 61
                       ' min 5 s, shown 61:05.
                       Assert.Equal({"12:34", "61:05"}, Spalte(f.ListView1, 0))
                   End Sub, Log:="flyxxx_lange_flugzeit.csv")
    End Sub
End Class
