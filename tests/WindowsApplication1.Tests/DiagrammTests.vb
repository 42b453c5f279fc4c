Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports WindowsApplication1

''' <summary>
''' The diagram windows that Form10's buttons open, on a FLYxxx log of five records
''' (Daten/Diagramm_flyxxx.csv): each curve holds its column of the log, each window scales with
''' its size and closes with "Schließen".
''' </summary>
Public Class DiagrammTests
    ''' <summary>
    ''' Resolved from the test binary's folder three levels up and normalised by GetFullPath. Every
    ''' test reads this fixture directly to get the expected values, and the program only ever loads
    ''' a copy of it.
    ''' </summary>
    Private Shared ReadOnly Datei As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "Daten", "Diagramm_flyxxx.csv"))

    ''' <summary>Column n of the log's records, as numbers.</summary>
    Private Shared Function Spalte(ByVal n As Integer) As Single()
        ' Skip(1) drops the header line. Val reads the leading number of field n with "." as the
        ' decimal point, so "16.464" becomes 16.464. A record with fewer than n+1 fields makes the
        ' index throw.
        Return File.ReadAllLines(Datei).Skip(1).Select(Function(z) CSng(Val(z.Split(","c)(n)))).ToArray()
    End Function

    ''' <summary>
    ''' The first Y value of each point is narrowed to Single, so the arrays compare element by
    ''' element with Spalte's Single values, not at Double precision.
    ''' </summary>
    Private Shared Function Werte(ByVal s As Series) As Single()
        Return s.Points.Select(Function(p) CSng(p.YValues(0))).ToArray()
    End Function

    ''' <summary>Starts the program, loads the log, ending with an empty line, through Datei >
    ''' Flugdatei laden > "P3 FLYxxx 30Hz DatCon 2.0" (Form10 opens), clicks Form10's button, and
    ''' runs Pruefe.</summary>
    Private Shared Sub Oeffne(ByVal Knopf As Func(Of Button), ByVal Pruefe As Action)
        ' Every step runs inside the delegate passed to Ui.Run: preparing the folder, starting the
        ' program, loading the log and checking.
        Ui.Run(Sub()
                   ' The log copy goes into the folder that NeuerProgrammOrdner returns for these
                   ' two settings lines.
                   Dim Log = Path.Combine(NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344"), "Diagramm_flyxxx.csv")
                   ' Only the copy gets the trailing vbLf. The fixture stays as it is for Spalte.
                   File.WriteAllText(Log, File.ReadAllText(Datei) & vbLf)
                   StartTests.Starte(Sub()
                                         ' The file dialog is answered with the copy's path only
                                         ' during this menu click. Clearing the hook afterwards
                                         ' keeps later dialogs from getting the same answer.
                                         Ui.Dialog = Sub(f) DateiAngeben(f, Log)
                                         Formen.Form1.FLYxxxLOGLadenToolStripMenuItem.PerformClick()
                                         Ui.Dialog = Nothing
                                         ' Knopf is a Func, so the button is looked up only after
                                         ' loading has shown Form10.
                                         Assert.True(Formen.Form10.Visible)
                                         Knopf().PerformClick()
                                         ' Any collected message containing "Exception" fails the
                                         ' test before the charts are checked.
                                         Assert.DoesNotContain(Meldungen, Function(m) m.Contains("Exception"))
                                         Pruefe()
                                     End Sub)
               End Sub)
    End Sub

    ''' <summary>Widens the window (Scalierung is TRUE): its Schließen button grows by the window's
    ''' factor; then the button closes the window.</summary>
    Private Shared Sub SkaliertUndSchliesst(ByVal Fenster As Form, ByVal Schliessen As Button)
        ' Expected width = Breite × new client width / old client width, with ±2 for rounding. For
        ' example, 75 px at 600 → 900 px gives CInt(112.5) = 112, so 110..114 passes.
        Assert.True(Fenster.Visible)
        Dim Breite = Schliessen.Width, Innen = Fenster.ClientSize.Width
        Fenster.Width += 300
        Assert.InRange(Schliessen.Width, CInt(Breite * Fenster.ClientSize.Width / Innen) - 2, CInt(Breite * Fenster.ClientSize.Width / Innen) + 2)
        ' If the client width did not grow, the range check would pass with an unchanged button.
        ' This line rules that case out.
        Assert.True(Schliessen.Width > Breite + 10)
        Schliessen.PerformClick()
        Assert.False(Fenster.Visible)
    End Sub

    <Fact>
    Public Sub Energie_zeigt_Spannung_Kapazitaet_Leistung_Temperatur_Spread_Zellen_und_max()
        Oeffne(Function() Formen.Form10.Button23,
               Sub()
                   Dim F = Formen.Form12
                   Assert.Equal(Spalte(37), Werte(F.ChartGesamtSpannung.Series(0)))
                   Assert.Equal(Spalte(42), Werte(F.ChartKapazitaet.Series(0)))
                   Assert.Equal(Spalte(39), Werte(F.ChartLeistung.Series(0)))
                   Assert.Equal(Spalte(40), Werte(F.ChartTemperatur.Series(0)))
                   Assert.Equal(Spalte(38), Werte(F.ChartSpread.Series(0)))
                   Assert.Equal(Spalte(33), Werte(F.Chart1.Series(0)))
                   Assert.Equal(Spalte(36), Werte(F.Chart4.Series(0)))
                   ' "1.40" is 84000 ms expressed in minutes (84000 / 60000).
                   Assert.Equal("1.40", F.ChartGesamtSpannung.Series(0).Points(4).AxisLabel)   ' Tick# 84000 ms
                   ' The exact spacing is compared, so any change to the title format breaks this
                   ' assertion.
                   Assert.Equal(" maxVolt :  16.464            minVolt :  14.880 ", F.ChartGesamtSpannung.Titles(1).Text)
                   F.Button10.PerformClick()                                                ' "max" of Zelle 4
                   ' Showing the cell maximum swaps Chart10 for Chart12 inside Panel2.
                   Assert.True(F.Panel2.Visible And F.Chart12.Visible And Not F.Chart10.Visible)
                   ' The cell-4 maximum view plots the same column 36 as Chart4.
                   Assert.Equal(Spalte(36), Werte(F.Chart12.Series(0)))
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Antrieb_zeigt_Motoren_Watt_Ampere_und_blendet_LOAD_aus()
        Oeffne(Function() Formen.Form10.Button4,
               Sub()
                   Dim F = Formen.Form15
                   ' Chart0 holds three series for one motor, at indices 0, 1 and 2. The other
                   ' charts are spot-checked on a single index each.
                   Assert.Equal(Spalte(60), Werte(F.Chart0.Series(0)))   ' links vorn: Speed, CMND, LOAD
                   Assert.Equal(Spalte(56), Werte(F.Chart0.Series(1)))
                   Assert.Equal(Spalte(64), Werte(F.Chart0.Series(2)))
                   Assert.Equal(Spalte(59), Werte(F.Chart1.Series(0)))   ' rechts vorn
                   Assert.Equal(Spalte(57), Werte(F.Chart2.Series(1)))   ' links hinten
                   Assert.Equal(Spalte(66), Werte(F.Chart3.Series(2)))   ' rechts hinten
                   Assert.Equal(Spalte(39), Werte(F.Chart4.Series(0)))
                   Assert.Equal(Spalte(32), Werte(F.Chart5.Series(0)))
                   F.CheckBox1.Checked = True                              ' LOAD ausblenden
                   F.Button2.PerformClick()                                ' Aktualisieren
                   ' After the refresh, LOAD is emptied while Speed and CMND still hold every
                   ' record. So the refresh keeps the remaining series and does not only clear.
                   Assert.Empty(F.Chart0.Series(2).Points)
                   Assert.Equal(Spalte(56), Werte(F.Chart0.Series(1)))
                   Assert.Equal(Spalte(60), Werte(F.Chart0.Series(0)))
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Strecken_zeigt_Hoehen_Entfernung_Satelliten_IMU_Temperatur()
        Oeffne(Function() Formen.Form10.Button5,
               Sub()
                   Dim F = Formen.Form14
                   Assert.Equal(Spalte(29), Werte(F.Chart1.Series(0)))
                   Assert.Equal(Spalte(5), Werte(F.Chart4.Series(0)))
                   Assert.Equal(Spalte(16), Werte(F.Chart2.Series(0)))
                   Assert.Equal(Spalte(27), Werte(F.Chart5.Series(0)))
                   Assert.Equal(Spalte(4), Werte(F.ChartSats.Series(0)))
                   Assert.Equal(Spalte(72), Werte(F.Chart3.Series(0)))
                   ' The last record beside its captions: relative Höhe, GPS Höhe, Satelliten.
                   Assert.Equal({"40.4", "140.50", "10"}, {F.Label4.Text, F.Label6.Text, F.Label12.Text})
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Steuern_zeigt_Sticks_Roll_Pitch_Yaw_und_Geschwindigkeit()
        Oeffne(Function() Formen.Form10.Button18,
               Sub()
                   Dim F = Formen.Form11
                   Assert.Equal(Spalte(67), Werte(F.Chart0.Series(0)))   ' Aileron
                   Assert.Equal(Spalte(68), Werte(F.Chart2.Series(0)))   ' Elevator
                   Assert.Equal(Spalte(69), Werte(F.Chart1.Series(0)))   ' Throttle
                   Assert.Equal(Spalte(70), Werte(F.Chart4.Series(0)))   ' Rudder
                   For Each Achse In {"Roll", "Pitch", "Yaw"}
                       ' Roll, Pitch and Yaw come from columns 21, 22 and 23 by their position in
                       ' the array. The series are found by Name, so their order in Chart3 does
                       ' not matter.
                       Assert.Equal(Spalte(21 + Array.IndexOf({"Roll", "Pitch", "Yaw"}, Achse)), Werte(F.Chart3.Series.First(Function(s) s.Name = Achse)))
                   Next
                   Assert.Equal(Spalte(20), Werte(F.Chart5.Series(0)))
                   ' 25.92 km/h is 7.20 m/s × 3.6.
                   Assert.Equal(" maxVel :  7.20  m/s          maxVel :  25.92  km/h", F.Chart5.Titles(1).Text)
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Geschw_zeigt_Geschwindigkeit_Ost_Nord_Ab()
        Oeffne(Function() Formen.Form10.Button9,
               Sub()
                   Dim F = Formen.Form18
                   Assert.Equal(Spalte(20), Werte(F.Chart0.Series(0)))
                   Assert.Equal(Spalte(18), Werte(F.Chart1.Series(0)))
                   Assert.Equal(Spalte(17), Werte(F.Chart2.Series(0)))
                   Assert.Equal(Spalte(19), Werte(F.Chart3.Series(0)))
                   ' Label4, Label6, Label8 and Label10 are compared in that order with the four
                   ' values, as exact strings.
                   Assert.Equal({"7.20", "-4.50", "4.40", "0.90"}, {F.Label4.Text, F.Label6.Text, F.Label8.Text, F.Label10.Text})
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Sonstig_zeigt_Beschleunigung_und_Magnetfeld()
        Oeffne(Function() Formen.Form10.Button11,
               Sub()
                   Dim F = Formen.Form13
                   Assert.Equal(Spalte(6), Werte(F.ChartaccelX.Series(0)))
                   Assert.Equal(Spalte(7), Werte(F.ChartaccelY.Series(0)))
                   Assert.Equal(Spalte(8), Werte(F.ChartaccelZ.Series(0)))
                   Assert.Equal(Spalte(12), Werte(F.ChartmagX.Series(0)))
                   Assert.Equal(Spalte(13), Werte(F.ChartmagY.Series(0)))
                   Assert.Equal(Spalte(14), Werte(F.ChartmagZ.Series(0)))
                   ' Two acceleration values with two decimals and one magnetometer value without
                   ' decimals, each compared as the exact text shown.
                   Assert.Equal({"0.51", "-0.52", "1207"}, {F.Label4.Text, F.Label6.Text, F.Label14.Text})
                   SkaliertUndSchliesst(F, F.Button1)
               End Sub)
    End Sub
End Class
