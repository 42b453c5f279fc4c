' Loads a CSV flight log chosen by the user, checks that it holds the expected DatCon header row,
' and copies its lines into the shared LogZeilen array before handing over to Form10 for display.
' The load handler reads the whole file into a text box on GPSAnzeige and splits that text into
' lines. It takes the start and end times from the Tick# column of the first and last copied rows
' and picks a battery capacity from the ratedCapacity column. It then draws the route on Form10's
' map. A file without the header, or any exception, resets shared counters and disables the
' controls on this form that need data, and this form is hidden only after a completed load.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Private Sub FLYxxxLOGLadenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FLYxxxLOGLadenToolStripMenuItem.Click

        Dim Test As Integer
        Dim Geladen As Boolean = False
        Dim tTimes() As String
        Dim Teile() As String
        T_Flag = 0 'Neue Logdatei geladen
        LogZeitpunkt = "" ' neue Startzeit und Datum wird gesetzt, Zeit null

        Label264.Text = "Logdatei wird gerade geladen!" & vbNewLine & "Bitte einen Moment Geduld!"

        FixDaten = True 'False: normaler Modus /  True mit ein wenig Korrektur an den Systemzeiten

        Try
            ' If no log folder is remembered yet, the dialog opens in the application path.
            If FLYxxLogpfad = "" Then FLYxxLogpfad = AppPath()
            OpenFileDialog1.InitialDirectory = FLYxxLogpfad
            OpenFileDialog1.Filter = "All files (*.*)|*.*|log files (*.csv)|*.csv"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True

            ' On Cancel the method leaves at once; Finally still runs, but Geladen is False, so no
            ' form switch happens.
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then

                Exit Sub

            End If

            ' The extension test compares the last four characters without regard to case, so
            ' "flight.Csv" passes while "flight.csv.bak" is rejected.
            If OpenFileDialog1.FileName = "" Or UCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 4)) <> ".CSV" Then

                MsgBox("Ungültiges Dateiformat!" & vbNewLine & "Das Laden dieser Datei ist nicht möglich.")

                Exit Sub
            End If

            ' The same path is kept in three places: the full-name variable, the Tag of
            ' GPSAnzeige.ZeigeGPX and SaveFileName.
            VollstaendigerDateinameLogfile = OpenFileDialog1.FileName

            GPSAnzeige.ZeigeGPX.Tag = VollstaendigerDateinameLogfile ' Variable zuweisen.
            SaveFileName = VollstaendigerDateinameLogfile

            ' The whole file is read into the GPSOriginal text box, and the header check and the
            ' line split below both work on that text, not on the file.
            GPSAnzeige.GPSOriginal.Text = GetFileContents(VollstaendigerDateinameLogfile)

            T_OpenFileName.Text = VollstaendigerDateinameLogfile

            Dim GesamtText As String
            Dim txh As Long
            Dim tyh As Long
            Dim tzh As Long

            GesamtText = GPSAnzeige.GPSOriginal.Text


            Label265.Text = VollstaendigerDateinameLogfile

            ' The file is accepted only if this exact header appears somewhere in the text,
            ' compared without regard to case. The column positions used below rely on this
            ' layout: index 0 is Tick# and index 41 is ratedCapacity.
            If InStr(UCase(GesamtText), UCase("Tick#,offsetTime,Longitude,Latitude,numSats,gpsAltitude(meters),accelX(M/S2),accelY(M/S2),accelZ(M/S2),gyroX(degrees/s),gyroY(degrees/s),gyroZ(degrees/s),magX,magY,magZ,magMod,baroAlt(meters),velN(M/S),velE(M/S),velD(M/S),vel(M/S),Roll,Pitch,Yaw,errorX,errorY,errorZ,distancHP(M),distanceTravelled(M),relativeHeight,flightTime(msec),failure,Current,Volt1,Volt2,Volt3,Volt4,totalVolts,voltSpread,Watts,batteryTemp(C),ratedCapacity,remaingCapacity,batteryCycleCount,batteryLifePercentage,batteryBarCode,minCurrent,maxCurrent,avgCurrent,minVolts,maxVolts,avgVolts,minWatts,maxWatts,avgWatts,MotorCmnd:RFront,MotorCmnd:LFront,MotorCmnd:LBack,MotorCmnd:RBack,MotorSpeed:RFront,MotorSpeed:LFront,MotorSpeed:LBack,MotorSpeed:RBack,MotorLoad:RFront,MotorLoad:LFront,MotorLoad:LBack,MotorLoad:RBack,Control:Aileron,Control:Elevator,Control:Throttle,Control:Rudder,Control:ModeSwitch,IMUTemp(C),flightMode,flightMode.string,flightRegime,flightRegime.string,navMode,navMode.string")) <> 0 Then

                ' The leading spaces belong to the title prefix and count toward the 130-character
                ' limit.
                Form10.Label114.Text = "                                  DJI Pilot FLYxxx [ "

                ' The title is limited to 130 characters. Longer paths keep only their start plus
                ' ".......\" and the file name. If the drive prefix, prefix text and file name
                ' already exceed 130, no characters of the path start are kept.
                If Len(Form10.Label114.Text) + Len(Label265.Text) + 2 > 130 Then

                    Dim textfeld As String
                    Dim mylen As Integer
                    ' This first build keeps only three characters of the path and serves only to
                    ' measure length. If it is 100 characters long, the second build keeps
                    ' Left(path, 30), and the title ends up 127 characters long.
                    textfeld = Form10.Label114.Text + Microsoft.VisualBasic.Left(VollstaendigerDateinameLogfile, 3) + _
                                                      ".......\" + _
                                                      FileOnly(VollstaendigerDateinameLogfile, False) + " ]"

                    mylen = Len(textfeld)

                    Form10.Label114.Text = Form10.Label114.Text + Microsoft.VisualBasic.Left(VollstaendigerDateinameLogfile, Math.Max(0, 130 - mylen)) + _
                                        ".......\" + _
                                        FileOnly(VollstaendigerDateinameLogfile, False) + " ]"

                Else

                    Form10.Label114.Text = Form10.Label114.Text + Label265.Text + "]"

                End If


                LogVariante = 1

                AktionScalierung(Scalierung)

                Panel9.BackColor = Color.Goldenrod

                Label264.Text = "FLYxxx-Logdatei wird gerade geladen!" & vbNewLine & "Bitte einen Moment Geduld!"
                ProgressBar1.ForeColor = Color.LightGoldenrodYellow
                Panel9.Visible = True
                Panel9.BringToFront()
                Panel9.Update()

                ' The previous log's array is released before it is sized to the new line count.
                Erase LogZeilen

                Label264.Text = "Speicher wird für die Aufnahme der Logdaten vorbereitet!" & vbNewLine & "Bitte einen Moment Geduld!"
                Label264.Update()


                tTimes = GetTxTLines(GPSAnzeige.GPSOriginal)

                ' LogZeilen gets the same upper bound as the line array, and MaxDatensaetze stores
                ' that bound, which is one less than the number of lines.
                ReDim LogZeilen(UBound(tTimes))
                MaxDatensaetze = UBound(tTimes)

                ' For a text of 1001 lines, the scroll bars reach 1001, WegPoints becomes 1000,
                ' and the loop copies indices 0 to 999, so the element at index 1000 is not
                ' copied.
                Form10.HScrollBar1.Maximum = tTimes.Length
                Form10.HScrollBar1.Minimum = 0
                Form10.HScrollBar3.Maximum = Form10.HScrollBar1.Maximum
                Form10.HScrollBar3.Minimum = Form10.HScrollBar1.Minimum
                Form10.HScrollBar1.Value = 0
                Form10.Label138.Text = Format(tTimes.Length - 1, "#####0")
                WegPoints = tTimes.Length - 1

                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = WegPoints - 1
                Label264.Text = "Bitte einen Moment Geduld!"
                Label264.Update()


                For Test = 0 To WegPoints - 1

                    LogZeilen(Test) = tTimes(Test)


                    ' Index 0 is the header, so row 1 is the first data row. Its Tick# divided by
                    ' 1000 is stored in a Long, rounding it to whole seconds; Tick# 45000 gives
                    ' 45.
                    If Test = 1 Then

                        Teile = Split(LogZeilen(Test), ",")                ' das erste Element von LogZeilen(0) enthält die Überschrift

                        txh = Val(Teile(0)) / 1000
                        tyh = 0
                        tzh = 0
                        ' Da Flyxxx keine Startzeit geschrieben hat, Die Zeit aufgrund des Sampletakts ermitteln

                        StartZeit = SecToTime(txh, tyh, tzh, 0)
                        Form10.B_Start.Text = StartZeit

                    ElseIf Test = WegPoints - 1 Then

                        Teile = Split(LogZeilen(Test), ",")                ' das erste Element von LogZeilen(0) enthält die Überschrift

                        EndZeit = SecToTime(Val(Teile(0)) / 1000, 0, 0, 0)

                        Form10.B_Ende.Text = EndZeit
                    End If

                    ProgressBar1.Value = Test
                    ProgressBar1.Update()

                Next

                Form10.HScrollBar1.Value = 2

                ' The field count comes from the first data row. If that row has fewer than 42
                ' fields, Teile(41) throws and the Catch block takes over.
                Teile = Split(LogZeilen(1), ",")
                AnzahlSplits = UBound(Teile)
                MaxSplits = AnzahlSplits

                ' A capacity below 5000 selects a 4480 maximum and one above 5000 selects 5320.
                ' Exactly 5000 leaves ProgressBar8's maximum as it was and only writes a debug
                ' line. Val returns 0 for text that is not a number, which falls into the first
                ' case.
                If Val(Teile(41)) < 5000 Then
                    Form10.ProgressBar8.Maximum = 4480
                    Form10.GroupBox4.Text = "AKKU Phantom 3 PRO/ADV (4480mAh)"
                ElseIf Val(Teile(41)) > 5000 Then
                    Form10.ProgressBar8.Maximum = 5320
                    Form10.GroupBox4.Text = "AKKU Phantom 4 (5320mAh)"
                Else
                    Form10.GroupBox4.Text = "AKKU ???? mAh"
                    Debug.WriteLine("Max. mAh laut LOG (4480/5320) : " & Teile(41))
                End If

                With Form10
                    .Show()

                    .GMap1.Zoom = KartenZoomWert
                    .GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.BingHybridMap
                    ' Overlays are cleared before FlyxxxOverlays adds the route, so no route
                    ' from an earlier log remains on the map.
                    .GMap1.Overlays.Clear()
                    ' The map is reloaded both before and after the route overlays are added.
                    .GMap1.ReloadMap()
                    'Route darstellen
                    FlyxxxOverlays()

                    .GMap1.ReloadMap()


                    Panel3Hinweis.Visible = False

                    .Button2.Enabled = True

                End With

                datenbereichmodus = False

                ' Form10 is reset to the standard window size after every successful load.
                Form10.Width = StandartFensterBreite
                Form10.Height = StandartFensterHoehe

                Form10.Update()

                ' Geladen is set only here at the end of the success path, so an exception
                ' anywhere above leaves it False.
                Geladen = True

            Else

                ' Without the header, shared counters including WegPoints are set to zero and the
                ' loaded state is cleared. The buttons and menu items that need a loaded log are
                ' disabled before the error message.
                var_AnalyseArt = 0
                Panel3Hinweis.Visible = True
                T_OpenFileName.Enabled = False
                T_OpenFileName.Text = ""
                KartenAnsichtToolStripMenuItem.Visible = False
                Panel3.Visible = False
                Panel5.Visible = False
                Panel4.Visible = False
                Panel6.Visible = False

                Videodateiurl.Visible = False
                Button25.Visible = False
                Button4.Enabled = False
                Button23.Enabled = False
                Button9.Enabled = False
                Button18.Enabled = False
                Button5.Enabled = False
                Button10.Enabled = False
                Button17.Enabled = False
                Button20.Enabled = False
                Button24.Enabled = False
                Label155.Visible = False
                Label151.Text = "Kein Datum"

                Zusatz_Richtungsanzeige1.Visible = False
                Zusatz_Richtungsanzeige2.Visible = False


                LogFileToolStripMenuItem.Enabled = False
                BildLadenUndAnzeigenToolStripMenuItem.Enabled = False
                ToolStripMenuItem5.Enabled = False
                ToolStripMenuItem15.Enabled = False
                BildanimationErtellenToolStripMenuItem.Enabled = False
                LogdateiAnalysierenToolStripMenuItem.Enabled = False
                TelemetriedatenDEToolStripMenuItem.Enabled = False
                TelemetriedatenENGToolStripMenuItem.Enabled = False
                VideoToolStripMenuItem.Enabled = False
                ToolStripMenuItem16.Enabled = False
                SpeichernToolStripMenuItem.Enabled = False
                ToolStripMenuItem24.Enabled = False

                AppAuswahl = ""

                WegPoints = 0
                MaxDatensaetze = 0
                AnzahlSplits = 0
                MaxSplits = 0

                datenbereichmodus = False

                AlleDatenNullen()


                MessageBox.Show("Dies ist keine zulässige FLYxxx LOG CSV-Datei!" & vbNewLine & _
                                "Diese Datei kann nicht geladen werden." & vbNewLine & vbNewLine & _
                                "Für diese Version von GPS LogAnalyzer müssen die Daten zwingend mit der DatCon-Version 2.0.0 bei 30Hz in das CSV-Format gewandelt werden. " & vbNewLine & vbNewLine & _
                                "Bitte wandeln Sie die Flyxxx.dat mit DatCon 2.0.0 erneut und laden sie anschließend die Flyxxx.csv zur Analyse in das Programm.",
                                "Falsches Datei Format", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        Catch ex As Exception

            ' Unlike the Else branch, this block does not reset WegPoints. The Finally block
            ' switches to Form10 only after a complete load.
            var_AnalyseArt = 0
            ' AlleDatenNullen runs first here, while the Else branch calls it only after the
            ' counters are zeroed. This block also shows PictureBox2, which the Else branch does
            ' not.
            AlleDatenNullen()
            T_OpenFileName.Enabled = False
            T_OpenFileName.Text = ""
            KartenAnsichtToolStripMenuItem.Visible = False

            Panel3Hinweis.Visible = True
            Panel3.Visible = False
            Panel5.Visible = False
            Panel4.Visible = False
            Panel6.Visible = False

            Videodateiurl.Visible = False
            Button25.Visible = False

            Button23.Enabled = False
            Button9.Enabled = False
            Button18.Enabled = False
            Button5.Enabled = False
            Button4.Enabled = False
            Button10.Enabled = False
            Button17.Enabled = False
            Button20.Enabled = False
            Button24.Enabled = False
            Label155.Visible = False
            Label151.Text = "Kein Datum"

            Zusatz_Richtungsanzeige1.Visible = False
            Zusatz_Richtungsanzeige2.Visible = False


            AppAuswahl = ""

            MaxDatensaetze = 0
            AnzahlSplits = 0
            MaxSplits = 0


            LogFileToolStripMenuItem.Enabled = False
            BildLadenUndAnzeigenToolStripMenuItem.Enabled = False
            ToolStripMenuItem5.Enabled = False
            ToolStripMenuItem15.Enabled = False
            BildanimationErtellenToolStripMenuItem.Enabled = False
            LogdateiAnalysierenToolStripMenuItem.Enabled = False
            TelemetriedatenDEToolStripMenuItem.Enabled = False
            TelemetriedatenENGToolStripMenuItem.Enabled = False
            VideoToolStripMenuItem.Enabled = False
            ToolStripMenuItem16.Enabled = False
            SpeichernToolStripMenuItem.Enabled = False
            ToolStripMenuItem24.Enabled = False

            PictureBox2.Visible = True

            datenbereichmodus = False

            ' The exception text is added to the message so the user sees why loading failed.
            MsgBox("Die Logdatei konnte nicht geladen werden." & vbNewLine & ex.Message)

        Finally

            ' The progress panel is hidden on every exit, including Cancel and a rejected
            ' extension.
            Panel9.Visible = False

            ' Finally also runs on the Exit Sub paths above, and those paths do not reset
            ' WegPoints. Form1 is therefore hidden and Form10 shown only after this call
            ' completed a load.
            If Geladen AndAlso WegPoints > 1 Then

                Me.Hide()
                Form10.Show()

            End If

        End Try

    End Sub

    ''' <summary>
    ''' These handlers are empty; their Handles clauses keep them attached to the events, but they
    ''' change nothing.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub GMap1_Load(sender As Object, e As EventArgs) Handles GMap1.Load

    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub Label80_Click(sender As Object, e As EventArgs) Handles Label80.Click

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit Dispose, not when called
            ' from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose sits in Finally, so it runs even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
