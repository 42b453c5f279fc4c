Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports WindowsApplication1

''' <summary>
''' Form1's jobs on a Litchi CSV log (Datei > Flugdatei laden > Litchi), driven through the menus
''' and buttons of the running main window, on the small logs in Daten/.
''' flug.csv: 9 records; 1,2,5 P-GPS (photo in 2), 3,4 ATTI with 5 and 4 satellites, 4 highest,
''' 5 fastest and 46 °C, 6 GoHome and farthest, 7-9 AutoLanding with 45 / 44.9 °C and 30 / 16 / 15 %.
''' </summary>
Public Class LitchiJobTests

    ''' <summary>
    ''' CallerFilePath fills Quelle with the calling source file's path at compile time. The logs
    ''' are therefore read from the Daten folder beside that source file, not from the build output.
    ''' </summary>
    Friend Shared Function Daten(ByVal Datei As String, <CallerFilePath> Optional ByVal Quelle As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(Quelle), "Daten", Datei)
    End Function

    ''' <summary>Starts the program (settings as after the first start, plus Ini), loads the log
    ''' through the menu and runs Test in the main window.</summary>
    Friend Shared Sub MitLog(ByVal Log As String, ByVal Test As Action, ParamArray Ini() As String)
        ' The Ini entries follow the defaults. The limits test passes Limits_maxHöhe=50 after the
        ' default 100 and its report shows Limit(50), so a repeated key takes the later value.
        Ui.Run(Sub()
                   ' An empty Logverzeichnis makes the open dialog start in the program folder, as
                   ' the load test checks.
                   NeuerProgrammOrdner({"Feetfaktor=0.3048", "Speedfaktor=1.609344", "Logverzeichnis=", "BildschirmVollbild=False", "PingPong=False",
                                        "Limits_maxHöhe=100", "Limits_CriticalBatteryLevel=15", "Limits_CriticalBatteryTemperatur=45"}.Concat(Ini).ToArray())
                   StartTests.Starte(Sub()
                                         ' The log is loaded through the menu before Test, so Test
                                         ' sees the window with the log in place.
                                         Ui.LadeLitchiLog(Log)
                                         Test()
                                     End Sub)
               End Sub)
    End Sub

    ''' <summary>The record numbers in the list on the Listen tab, optionally with the mode column.</summary>
    Private Shared Function Liste(Optional ByVal MitModus As Boolean = False) As String
        ' Item texts are joined with "|", as in "1|2|5". With MitModus the eighth column is added
        ' after a space, as in "1 P-GPS". An empty list gives "".
        Return String.Join("|", Formen.Form1.ListView1.Items.Cast(Of ListViewItem)().Select(Function(z) z.Text & If(MitModus, " " & z.SubItems(7).Text, "")))
    End Function

    ''' <summary>A mouse click on the control (its Click event, as the mouse raises it).</summary>
    Private Shared Sub Klicke(ByVal Ziel As Control)
        ' ListView has no PerformClick, so the protected OnClick is invoked to raise Click as a
        ' mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ziel, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Laden_fuellt_Datensaetze_Zaehler_und_Karte()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       Assert.Equal(AppPath(), .OpenFileDialog1.InitialDirectory)     ' no log folder set: the program folder
                       Assert.Equal(Daten("flug.csv"), .T_OpenFileName.Text)
                       ' 9 records plus the header line give 10.
                       Assert.Equal("10", .Label57.Text)                               ' lines with the header
                       ' LogZeilen(9) is the last record, at 50.000900, 8.000900.
                       Assert.StartsWith("50.000900,8.000900,0.0,", LogZeilen(9))
                       ' There are three P-GPS records (1, 2, 5) and two ATTI records (3, 4).
                       Assert.Equal({"3", "2", "1"}, {.Label242.Text, .Label244.Text, .Label261.Text})  ' GPS, ATTI, unknown mode
                       ' All six list buttons are enabled once a log is loaded.
                       Assert.True(.Button9.Enabled And .Button23.Enabled And .Button18.Enabled And .Button10.Enabled And .Button20.Enabled And .Button24.Enabled)
                       ' The only polygon on the map is the track, with one point per record.
                       Dim Spur = .GMap1.Overlays.SelectMany(Function(o) o.Polygons).Single()
                       Assert.Equal(9, Spur.Points.Count)
                       Dim Marker = .GMap1.Overlays.SelectMany(Function(o) o.Markers).Select(Function(m) m.Position.Lat).ToList()
                       ' Latitudes read 50.000 followed by the record number, so 50.0001 marks the
                       ' start and 50.0009 the last record.
                       Assert.Contains(50.0001, Marker)                                ' start
                       Assert.Contains(50.0009, Marker)                                ' last position
                       ' Record 1 (36 fields, 12400 mV) gives the model and, further on, the battery state.
                       Assert.Equal("Phantom 2 Vision (Plus)", .Label405.Text)
                       Assert.Equal("Unbedenklicher Akkustand!", .Label162.Text)
                   End With
               End Sub, "ManualModellTyp=FALSE")
    End Sub

    <Fact>
    Public Sub Datensatz_zeigt_Telemetrie_Zellen_Flugzeit_und_Kartenposition()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       .Opt_P2VP.Checked = True                                        ' Modell: Phantom 2 Vision (Plus), 3 cells
                       ' Record 4 is the highest one, with 4 satellites, in ATTI.
                       .HScrollBar1.Value = 4
                       Assert.Equal("60.96", .Label84.Text)                            ' 200 ft
                       Assert.Equal("24.14", .Label82.Text)                            ' 15 mph
                       Assert.Equal("4", .Label73.Text)
                       Assert.Equal(Color.Red, .Label73.BackColor)                     ' fewer than 6 satellites
                       Assert.Equal("ATTI", .Label189.Text)
                       Assert.Equal("4000", .Label270.Text)                            ' 12.00 V / 3 cells
                       ' Records are five seconds apart from 08:00:00, so record 4 is 15 s into
                       ' the flight.
                       Assert.Equal("00:15", .Flugzeit.Text)
                       ' The map is centred on the shown record's latitude.
                       Assert.Equal(50.0004, .GMap1.Position.Lat)
                       ' Switching the model to 4 cells changes the per-cell voltage that the
                       ' battery state follows.
                       .Opt_P3P.Checked = True                                         ' 4 cells
                       .HScrollBar1.Value = 9
                       Assert.Equal("Kritischer Akkustand!", .Label162.Text)           ' 11500 mV: 2.88 V a cell
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Flug_westlich_und_suedlich_zeigt_Spur_und_Kartenposition()
        ' A temporary copy under a unique name, so repeated runs do not share it.
        Dim Log = Path.Combine(Path.GetTempPath(), "westen_" & Guid.NewGuid().ToString("N") & ".csv")
        ' Both replacements turn every coordinate negative: latitudes 50.000… become -50.000…, and
        ' longitudes after a comma become -8.000….
        File.WriteAllText(Log, File.ReadAllText(Daten("flug.csv")).Replace("50.000", "-50.000").Replace(",8.000", ",-8.000"))
        MitLog(Log,
               Sub()
                   With Formen.Form1
                       ' The track still has all 9 points with negative coordinates.
                       Assert.Equal(9, .GMap1.Overlays.SelectMany(Function(o) o.Polygons).Single().Points.Count)
                       .HScrollBar1.Value = 4
                       ' Record 4 centres the map at -50.0004, with the sign kept.
                       Assert.Equal(-50.0004, .GMap1.Position.Lat)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Sprungtasten_zeigen_Start_Ende_Hoechsten_Weitesten_Schnellsten()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       ' Button6 jumps to the highest record, 4, and marks its height in yellow.
                       .Button6.PerformClick()
                       Assert.Equal(4, .HScrollBar1.Value)
                       Assert.Equal(Color.Yellow, .Label84.BackColor)
                       .Button7.PerformClick()
                       ' Button7 jumps to the farthest record, 6.
                       Assert.Equal(6, .HScrollBar1.Value)
                       .Button8.PerformClick()
                       ' Button8 jumps to the fastest record, 5; Button2 then goes to the end and
                       ' Button1 to the start.
                       Assert.Equal(5, .HScrollBar1.Value)
                       .Button2.PerformClick()
                       Assert.Equal(9, .HScrollBar1.Value)
                       .Button1.PerformClick()
                       Assert.Equal(1, .HScrollBar1.Value)
                       ' The menu's maximum speed gives the same record as Button8.
                       .MaxGeschwindigkeitToolStripMenuItem.PerformClick()
                       Assert.Equal(5, .HScrollBar1.Value)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Listen_zeigen_die_besonderen_Datensaetze_und_ein_Klick_springt_hin()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       ' Each button is paired with the records its list must show: photo 2, P-GPS
                       ' 1, 2, 5, ATTI 3, 4, GoHome 6, AutoLanding 7–9, temperature 5 and 7 (46
                       ' and 45 °C reach the 45 limit, 44.9 does not), battery 9 (15 % reaches
                       ' 15).
                       For Each Fall In {(.Button4, "2"), (.Button9, "1|2|5"), (.Button23, "3|4"), (.Button18, "6"), (.Button10, "7|8|9"), (.Button20, "5|7"), (.Button24, "9")}
                           Fall.Item1.PerformClick()
                           Assert.Equal(Fall.Item2, Liste())
                           ' Every list opens the Listen tab.
                           Assert.Same(.TabPage8, .TabControl1.SelectedTab)
                       Next
                       ' The menu item gives the same ATTI list as Button23, and Label462 shows
                       ' its count, 2.
                       .ListeDerFlugkoordinatenImATTIModusToolStripMenuItem1.PerformClick()
                       Assert.Equal("3|4", Liste())
                       Assert.Equal("2", .Label462.Text)
                       .Button24.PerformClick()
                       ' Selecting the row is not enough, since the jump happens on Click; so the
                       ' record of the battery list's only row, 9, is shown.
                       .ListView1.Items(0).Selected = True                             ' the battery list's first row
                       Klicke(.ListView1)
                       Assert.Equal(9, .HScrollBar1.Value)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Play_laeuft_die_Liste_hin_und_her_und_zweiter_Klick_haelt_an()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       .Button9.PerformClick()                                         ' GPS list: 1, 2, 5
                       .CheckBox10.Checked = True                                      ' PingPong
                       Dim Gezeigt As New List(Of Integer)
                       ' Every record the bar moves to is collected; the starting record 1 is
                       ' excluded because the bar is already there.
                       AddHandler .HScrollBar1.ValueChanged, Sub() Gezeigt.Add(.HScrollBar1.Value)
                       Dim Beschriftung As String = ""
                       ' The second click comes once four records were shown (or after 10 s), however
                       ' slowly the machine steps.
                       Dim Ende = Now.AddSeconds(10)
                       Using Stopp As New Timer With {.Interval = 50}
                           AddHandler Stopp.Tick, Sub()
                                                      ' Waits for four shown records or the deadline, then
                                                      ' reads the caption while playing and clicks again
                                                      ' to stop.
                                                      If Gezeigt.Count < 4 And Now < Ende Then Exit Sub
                                                      Stopp.Stop()
                                                      Beschriftung = .Button13.Text
                                                      .Button13.PerformClick()
                                                  End Sub
                           Stopp.Start()
                           ' The asserts rely on this first click returning only after the timer's
                           ' click has stopped playback.
                           .Button13.PerformClick()
                       End Using
                       Assert.Equal("STOP Animation", Beschriftung)
                       Assert.Equal("PLAY Animation", .Button13.Text)
                       ' PingPong runs 1 → 2 → 5 and turns back at the list's end: 2, 1.
                       Assert.Equal({2, 5, 2, 1}, Gezeigt.Take(4))                     ' from record 1 (shown), back from 5
                       ' Only records of the GPS list are ever shown.
                       Assert.All(Gezeigt, Sub(Wert) Assert.Contains(Wert, {1, 2, 5}))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Flugbericht_nennt_Moduswechsel_und_zu_wenig_Satelliten()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       ' The report button is used on its own tab, TabPage4.
                       .TabControl1.SelectedTab = .TabPage4
                       .Button27.PerformClick()
                       ' Records 3 and 4 (08:00:10 and 08:00:15) have 5 and 4 satellites; the
                       ' entry spans to 08:00:20 and names 5.
                       Assert.Contains("08:00:10 - 08:00:20  * ZU WENIG SATELLITEN *" & vbCrLf & "Es wurden nur 5 Satelliten gefunden", .Flugbericht.Text)
                       Assert.Contains(" * FOTO NR.1 AUSGELÖST *", .Flugbericht.Text)
                       ' The full report goes into Form5, which is shown.
                       Dim Bericht As String = Formen.Form5.TextBox1.Text
                       Assert.True(Formen.Form5.Visible)
                       Assert.Contains("LogAnalyzer FLUGBERICHT", Bericht)
                       ' The mode changes at record 3 (P-GPS to ATTI) and at record 6 (to GoHome),
                       ' stamped with both clock time and flight time.
                       Assert.Contains("08:00:10.000  00:10  Flugmodus geändert von P-GPS ---> ATTI", Bericht)
                       Assert.Contains("08:00:25.000  00:25  Flugmodus geändert von P-GPS ---> GoHome", Bericht)
                       Assert.Contains("Es wurden nur 5 Satelliten gefunden", Bericht)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Animationsflug_ueber_Menue_StartStop_und_Doppelklick()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       Dim Gezeigt As New List(Of Integer)
                       ' ValueChanged fires only on a change, so the record the bar already sits
                       ' at when a run starts is not collected.
                       AddHandler .HScrollBar1.ValueChanged, Sub() Gezeigt.Add(.HScrollBar1.Value)
                       .StartStopAnimationsflugToolStripMenuItem.PerformClick()        ' Alles, Normal
                       ' The run shows all records 2 to 9 after the starting 1, then goes back to
                       ' 1; the menu item is unchecked when the run is over.
                       Assert.Equal({2, 3, 4, 5, 6, 7, 8, 9, 1}, Gezeigt)
                       Assert.False(.StartStopAnimationsflugToolStripMenuItem.Checked)

                       Gezeigt.Clear()
                       .RadioButton5.Checked = True                                    ' von-bis
                       .von.Text = "2"
                       .bis.Text = "8"
                       .RadioButton2.Checked = True                                    ' Schnell: every 5th record
                       .CheckBox11.Checked = True                                      ' StartStop
                       ' From 2 to 8 in steps of 5 the run shows 2, 7, then returns to the start
                       ' 2; the StartStop box unticks itself at the end.
                       Assert.Equal({2, 7, 2}, Gezeigt)
                       Assert.False(.CheckBox11.Checked)

                       Gezeigt.Clear()
                       .RadioButton4.Checked = True                                    ' Alles
                       ' OnMouseDoubleClick is protected. A double-click on the map starts a run
                       ' over all records, still fast: 1, 6, back to 1.
                       GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(.GMap1, {New MouseEventArgs(MouseButtons.Left, 2, 100, 100, 0)})
                       Assert.Equal({1, 6, 1}, Gezeigt)

                       Gezeigt.Clear()
                       .RadioButton5.Checked = True
                       .von.Text = "0"                                                 ' beyond the records: 1 to 9
                       .bis.Text = "99"
                       .RadioButton2.Checked = True
                       .CheckBox11.Checked = True
                       ' The range is clamped to 1–9; the bar already sits at 1, so only 6 and the
                       ' return to 1 are collected.
                       Assert.Equal({6, 1}, Gezeigt)
                       ' Back to normal speed.
                       .RadioButton1.Checked = True
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Telemetriedaten_DE_ENG_wechseln_Panel_und_Sprache_Richtungsanzeigen_an_aus()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       .HScrollBar1.Value = 4
                       ' The English panel shows the height in feet: 200.0 for record 4.
                       .TelemetriedatenENGToolStripMenuItem.PerformClick()
                       Assert.Equal({True, False, True}, {.PanelVCTechUK.Visible, .PanelVCTechDE.Visible, .TelemetriedatenENGToolStripMenuItem.Checked})
                       Assert.Equal(1, Sprache)
                       Assert.Equal("200.0", .Label37.Text)                            ' feet on the English panel
                       .TelemetriedatenDEToolStripMenuItem.PerformClick()
                       Assert.Equal({False, True, True}, {.PanelVCTechUK.Visible, .PanelVCTechDE.Visible, .TelemetriedatenDEToolStripMenuItem.Checked})
                       Assert.Equal(0, Sprache)
                       ' Each panel's "+" switches to the other language.
                       .Button19.PerformClick()                                        ' "+" on the German panel
                       Assert.Equal(1, Sprache)
                       .Button21.PerformClick()                                        ' "+" on the English panel
                       Assert.Equal(0, Sprache)

                       ' Button11 and Button12 each toggle one direction display; pressed again,
                       ' they hide both.
                       .Button11.PerformClick()
                       .Button12.PerformClick()
                       Assert.True(.Zusatz_Richtungsanzeige1.Visible And .Zusatz_Richtungsanzeige2.Visible)
                       Assert.Equal(397, .Zusatz_Richtungsanzeige2.Top)                ' below the first one
                       .Button11.PerformClick()
                       .Button12.PerformClick()
                       Assert.False(.Zusatz_Richtungsanzeige1.Visible Or .Zusatz_Richtungsanzeige2.Visible)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Visuelle_Flughoehe_zeigt_den_Kopter_in_seiner_Hoehe()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       .HScrollBar1.Value = 4
                       ' The menu item opens TabPage2 with the copter drawn at its height.
                       .ToolStripMenuItem24.PerformClick()
                       Assert.Same(.TabPage2, .TabControl1.SelectedTab)
                       Assert.Equal(.Panel7.Top - 61, .PKopter.Top)                    ' 60.96 m
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Klartext_zeigt_die_Datei_und_eine_Zeile_je_Datensatz()
        MitLog(Daten("flug.csv"),
               Sub()
                   Dim Original As String = "", Formatiert As String = ""
                   ' The hook reads both text boxes while the Klartext window is open, then closes
                   ' it.
                   Ui.Dialog = Sub(Fenster)
                                   Original = Formen.GPSAnzeige.GPSOriginal.Text
                                   Formatiert = Formen.GPSAnzeige.GPSFormatiert.Text
                                   Formen.GPSAnzeige.Button1.PerformClick()    ' Schließen
                               End Sub
                   Formen.Form1.LogFileToolStripMenuItem.PerformClick()
                   Ui.Dialog = Nothing
                   ' The original view holds the file unchanged.
                   Assert.Equal(File.ReadAllText(Daten("flug.csv")), Original)
                   ' The formatted view holds the same lines, header included; the empty part
                   ' after the trailing CR LF is dropped.
                   Assert.Equal(File.ReadAllLines(Daten("flug.csv")), Formatiert.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries))
               End Sub)
    End Sub

    <Fact>
    Public Sub Telemetriefenster_im_Vollfenster_folgt_dem_Datensatz()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       ' In the full-window view, Button29 shows and hides Form8.
                       .VollbildansichtEinschaltenToolStripMenuItem.PerformClick()
                       .Button29.PerformClick()
                       Assert.True(Formen.Form8.Visible)
                       .HScrollBar1.Value = 4
                       ' Form8 follows the bar: record 4's 60.96 m, ATTI and 4 satellites.
                       Assert.Equal({"60.96", "ATTI"}, {Formen.Form8.Label2.Text, Formen.Form8.Label18.Text})
                       Assert.Equal(4, Formen.Form8.ProgressBar1.Value)
                       .Button29.PerformClick()
                       Assert.False(Formen.Form8.Visible)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Datei_ohne_Kopfzeile_oder_nicht_csv_wird_abgewiesen()
        ' A fixed temporary folder reused by every run; its files are overwritten each time.
        Dim Ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "LitchiJobTests")).FullName
        Dim OhneKopf As String = Path.Combine(Ordner, "ohne_kopf.csv"), Text As String = Path.Combine(Ordner, "flug.txt")
        ' The same records without the header line.
        File.WriteAllLines(OhneKopf, File.ReadAllLines(Daten("flug.csv")).Skip(1))
        ' The full log under a .txt name, overwritten if already present.
        File.Copy(Daten("flug.csv"), Text, True)
        MitLog(OhneKopf,
               Sub()
                   ' A log without a header is rejected: the telemetry menu is disabled, Panel3 is
                   ' hidden and there are no waypoints.
                   Assert.Contains(Meldungen, Function(m) m.StartsWith("Falsches Datei Format: Dies ist keine zulässige Litchi Logdatei!"))
                   Assert.False(Formen.Form1.TelemetriedatenDEToolStripMenuItem.Enabled Or Formen.Form1.Panel3.Visible)
                   Assert.Equal(0, WegPoints)
               End Sub)
        MitLog(Text,
               Sub()
                   ' A name that is not .csv gives the invalid-format message, and no file name is
                   ' kept.
                   Assert.Contains(Meldungen, Function(m) m.Contains(": Ungültiges Dateiformat!"))
                   Assert.Equal("", Formen.Form1.T_OpenFileName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Abgebrochenes_Laden_eines_FLYxxx_Logs_laesst_das_Hauptfenster_mit_dem_Litchi_Log()
        MitLog(Daten("flug.csv"),
               Sub()
                   ' The FLYxxx dialog is cancelled.
                   Ui.Dialog = Sub(d) d.DialogResult = DialogResult.Cancel
                   Formen.Form1.FLYxxxLOGLadenToolStripMenuItem.PerformClick()
                   Ui.Dialog = Nothing
                   ' The main window stays, Form10 is not shown and the Litchi log remains the
                   ' loaded file.
                   Assert.True(Formen.Form1.Visible)
                   Assert.False(Formen.Form10.Visible)
                   Assert.Equal(Daten("flug.csv"), Formen.Form1.T_OpenFileName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Flugmodus_Schluesselwoerter_ordnen_die_Listen()
        ' modi.csv has one record per mode keyword.
        MitLog(Daten("modi.csv"),
               Sub()
                   With Formen.Form1
                       .Button9.PerformClick()
                       ' WAYPOINT, HOT_POINT and GPS_ATTI count as GPS modes, like P-GPS.
                       Assert.Equal("1 P-GPS|2 WAYPOINT|3 HOT_POINT|5 GPS_ATTI", Liste(True))
                       .Button23.PerformClick()
                       ' P-ATTI and ORBIT_ATTI go to the ATTI list, Signal Lost and FAIL_SAFE to
                       ' Button18's list, and Joystick and Manual to Button10's.
                       Assert.Equal("4 P-ATTI|6 ORBIT_ATTI", Liste(True))
                       .Button18.PerformClick()
                       Assert.Equal("7 Signal Lost|8 FAIL_SAFE", Liste(True))
                       .Button10.PerformClick()
                       Assert.Equal("9 Joystick|10 Manual", Liste(True))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Grenzwerte_aus_den_Einstellungen_gelten_in_Listen_und_Bericht()
        MitLog(Daten("flug.csv"),
               Sub()
                   With Formen.Form1
                       Assert.StartsWith(" 08:00:15.000" & vbTab, .Flugbericht.Text)    ' the load's problem summary: record 4 more than 10 m above
                       .Button24.PerformClick()
                       ' A level of 30 takes records 7, 8 and 9 with 30, 16 and 15 %, so a level
                       ' equal to the limit counts.
                       Assert.Equal("7|8|9", Liste())                                  ' Akkustand <= 30 %
                       .Button20.PerformClick()
                       ' 44.5 °C takes records 5, 7 and 8 with 46, 45 and 44.9 °C; the default of
                       ' 45 left out 44.9.
                       Assert.Equal("5|7|8", Liste())                                  ' Temperatur >= 44.5 °C
                       .TabControl1.SelectedTab = .TabPage4
                       .Button27.PerformClick()
                       ' 60.96 m against the limit of 50 gives 11 m over, rounded.
                       Assert.Contains("08:00:15 - 08:00:25" & vbCrLf & " * HÖHENLIMIT ÜBERSCHRITTEN *" & vbCrLf & " Limit(50) um 11m überschritten", .Flugbericht.Text)
                       ' Record 5's 46 °C lies 1.5 °C over 44.5.
                       Assert.Contains("08:00:20 - 08:00:25" & vbCrLf & " * AKKU-TEMPERATUR ÜBER LIMIT *" & vbCrLf & " Es wurde(n) 1.5°C über Limit gemessen", .Flugbericht.Text)
                       ' Records 7 and 8 form a second entry from 08:00:30.
                       Assert.Contains("08:00:30 - 08:00:40" & vbCrLf & " * AKKU-TEMPERATUR ÜBER LIMIT *", .Flugbericht.Text)
                   End With
               End Sub, "Limits_maxHöhe=50", "Limits_CriticalBatteryLevel=30", "Limits_CriticalBatteryTemperatur=44.5")
    End Sub

    <Fact>
    Public Sub Flugbericht_nennt_die_Dauer_eines_GPS_Ausfalls_ueber_die_Minutengrenze()
        MitLog(Daten("gpsausfall.csv"),
               Sub()
                   With Formen.Form1
                       .TabControl1.SelectedTab = .TabPage4
                       .Button27.PerformClick()
                       ' The outage runs from 08:00:55 to 08:01:05. The seconds alone would give 5
                       ' − 55, so the duration has to be taken across the minute: 10 s.
                       Assert.Contains("08:00:55 - 08:01:05  * GPS-AUSFALL *" & vbCrLf & "Kein GPS-Signal für 10 Sek.", .Flugbericht.Text)
                   End With
               End Sub)
    End Sub
End Class
