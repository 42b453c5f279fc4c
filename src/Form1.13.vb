' Event handlers for the main form. They drag a floating panel over the map, show or hide the
' telemetry window, drive a second media player, mirror one label into another and load a Litchi
' CSV flight log. Dragging depends on shared state: MouseDown must store nStartPos and nDragPos
' before MouseMove reads them, and MouseUp then pulls the panel back inside the map. A log load
' runs in this order: pick the file, read it into a text box, check the exact header, copy the
' lines into LogZeilen, then call ZeigeDaten, Analysiere, the map overlay setup,
' ErmittelnHoechstwerte and an optional video match. Every failure path, whether a rejected header
' or an exception, resets the menus, buttons and counters to the unloaded state.
Imports WindowsApplication1.clsStatistik
Imports GMap.NET
Imports GMap.NET.Internals
Imports GMap.NET.WindowsForms
Imports GMap.NET.MapProviders
Imports WindowsApplication1.SearchDataBase
Imports System.Environment


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves Panel44 by the screen distance the pointer has moved since MouseDown. For example,
    ''' with a start location of (100,50), a press at screen (400,300) and the pointer now at
    ''' (430,290), the new location is (130,40). Both handlers convert the point through Panel44, so
    ''' any fixed offset between the label and the panel cancels in the difference.
    ''' </summary>
    Private Sub Label171_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label171.MouseMove

        ' Uses the same left-button condition as MouseDown, so it only reads nStartPos and
        ' nDragPos after a left press has set them.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim nDelta As System.Drawing.Point

            nDelta = Panel44.PointToScreen(New Point(e.X, e.Y))
            Panel44.Location = New Point(nStartPos.X + nDelta.X - nDragPos.X, nStartPos.Y + nDelta.Y - nDragPos.Y)

        End If

    End Sub

    ''' <summary>
    ''' Records the panel's location and the pointer's screen position at the start of a left-button
    ''' drag. These are the two reference points MouseMove subtracts from.
    ''' </summary>
    Private Sub Label171_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label171.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            nStartPos = Panel44.Location
            nDragPos = Panel44.PointToScreen(New Point(e.X, e.Y))
        End If

    End Sub

    ''' <summary>
    ''' Runs on any button release and pushes Panel44 back inside GMap1. The checks run in order:
    ''' right edge, left, top, bottom. If the panel is wider than the map, the left check wins; if
    ''' it is taller, the bottom check wins.
    ''' </summary>
    Private Sub Label171_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label171.MouseUp

        With Panel44
            ' The right-edge correction measures from the form's width minus 35, not from the
            ' map's right edge.
            If .Width + .Left > GMap1.Left + GMap1.Width Then .Left = Me.Width - .Width - 35
            If .Left < GMap1.Left Then .Left = GMap1.Left + 3
            If .Top < GMap1.Top Then .Top = GMap1.Top + 3
            If .Top + .Height > GMap1.Top + GMap1.Height Then
                .Top = GMap1.Top + GMap1.Height - .Height - 3
            End If
        End With

    End Sub


    Private Sub Form1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave


    End Sub

    ''' <summary>
    ''' The telemetry window Form8 can only be toggled while the map is taller than 400 pixels.
    ''' Otherwise Form8 is hidden and a notice is shown.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click

        If GMap1.Height > 400 Then
            Form8.Visible = Not Form8.Visible
            Dim bLableIsVisible As Boolean = False
        Else
            Form8.Visible = False
            MsgBox("Telemetriedatenpanel nur im Vollbildmodus verfügbar!", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Hinweis")
        End If

    End Sub

    ''' <summary>
    ''' SyncronPlay is set before play starts, and Stop clears it again. Pause leaves the flag
    ''' unchanged.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        SyncronPlay = True
        AxWindowsMediaPlayer2.Ctlcontrols.play()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        SyncronPlay = False
        AxWindowsMediaPlayer2.Ctlcontrols.stop()
    End Sub
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        AxWindowsMediaPlayer2.Ctlcontrols.pause()
    End Sub


    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
    End Sub

    Private Sub EditVideosyncroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub VideoSyncroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoSyncroToolStripMenuItem.Click
        ' Opens modally, so this handler waits until Form9 closes.
        Form9.ShowDialog()
    End Sub

    ''' <summary>
    ''' Mirrors Label206's text into Label177. Update repaints at once, so the new text shows even
    ''' while the UI thread is busy with longer work.
    ''' </summary>
    Private Sub Label206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label206.TextChanged
        Label177.Text = Label206.Text
        Label177.Update()
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize


    End Sub
    ''' <summary>
    ''' Loads a Litchi CSV log and rebuilds the whole display from it. All work happens inside the
    ''' Try, so any exception leads to the Catch reset, and the Finally hides the Panel9 progress
    ''' overlay on every exit.
    ''' </summary>
    Private Sub LitchiLOGLadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LitchiLOGLadenToolStripMenuItem.Click
        T_Flag = 0
        Label264.Text = "Litchi-Logdatei wird gerade geladen!" & vbCrLf & "Bitte einen Moment Geduld!"
        ' Places the height scale at one pixel per unit above Panel7's top, from the 500 mark down
        ' to the 10 mark. Each L label sits 7 pixels above its mark, and HB1, HB2 and Ballon1 sit
        ' at the 150, 300 and 350 offsets.
        H500.Top = Panel7.Top - 500
        H450.Top = Panel7.Top - 450
        H400.Top = Panel7.Top - 400
        H350.Top = Panel7.Top - 350
        H300.Top = Panel7.Top - 300
        H250.Top = Panel7.Top - 250
        H200.Top = Panel7.Top - 200
        H150.Top = Panel7.Top - 150
        H100.Top = Panel7.Top - 100
        H50.Top = Panel7.Top - 50
        H10.Top = Panel7.Top - 10
        PKopter.Top = Panel7.Top
        L10.Top = Panel7.Top - 10 - 7
        L50.Top = Panel7.Top - 50 - 7
        L100.Top = Panel7.Top - 100 - 7
        L150.Top = Panel7.Top - 150 - 7
        L200.Top = Panel7.Top - 200 - 7
        L250.Top = Panel7.Top - 250 - 7
        L304.Top = Panel7.Top - 300 - 7
        L350.Top = Panel7.Top - 350 - 7
        L400.Top = Panel7.Top - 400 - 7
        L450.Top = Panel7.Top - 450 - 7
        L500.Top = Panel7.Top - 500 - 7
        HB1.Top = Panel7.Top - 150 - 7
        HB2.Top = Panel7.Top - 300 - 7
        Ballon1.Top = Panel7.Top - 350 - 7
        ' Clears earlier log state and closes Form8 before the dialog opens, so a cancelled or
        ' rejected file leaves no data from the previous log.
        LogZeitpunkt = ""
        ProgressBar1.Value = 0
        ProgressBar1.Update()
        AlleDatenNullen()
        Form8.Close()
        Try
            GPSAnzeige.GPSOriginal.Text = ""
            GPSAnzeige.GPSFormatiert.Text = ""
            ' Starts the dialog in the application folder when no log folder has been stored yet.
            If LitchiLogpfad = "" Then LitchiLogpfad = AppPath()
            OpenFileDialog1.InitialDirectory = LitchiLogpfad
            OpenFileDialog1.Filter = "All files (*.*)|*.*|log files (*.csv)|*.csv"
            ' FilterIndex counts from 1, so 2 preselects the csv filter.
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True

            ' Cancelling returns at once. The Finally block still hides Panel9.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' The extension test is case-insensitive through UCase. Strings.Right on an empty name
            ' returns an empty string rather than throwing.
            If OpenFileDialog1.FileName = "" Or UCase(Strings.Right(OpenFileDialog1.FileName, 4)) <> ".CSV" Then
                MsgBox("Ungültiges Dateiformat!" & vbCrLf & "Das Laden dieser Datei ist nicht möglich.")
                Exit Sub
            End If

            VollstaendigerDateinameLogfile = OpenFileDialog1.FileName
            GPSAnzeige.ZeigeGPX.Tag = VollstaendigerDateinameLogfile

            SaveFileName = VollstaendigerDateinameLogfile

            ' The whole file goes into the GPSOriginal text box, and the header check and line
            ' split below both work from that text.
            GPSAnzeige.GPSOriginal.Text = GetFileContents(VollstaendigerDateinameLogfile)
            T_OpenFileName.Text = VollstaendigerDateinameLogfile
            Dim TotalsString As String = GPSAnzeige.GPSOriginal.Text
            Label265.Text = VollstaendigerDateinameLogfile

            ' Accepts the file only if this exact 27-column header appears anywhere in it. InStr
            ' returns 0 when the text is absent, which converts to False. Because the order is
            ' fixed, datetime(utc) is always column index 11.
            If InStr(TotalsString, "latitude,longitude,altitude(feet),ascent(feet),speed(mph),distance(feet),max_altitude(feet),max_ascent(feet),max_speed(mph),max_distance(feet),time(millisecond),datetime(utc),datetime(local),satellites,pressure(Pa),temperature(F),voltage(v),home_latitude,home_longitude,velocityX(mph),velocityY(mph),velocityZ(mph),pitch(deg),roll(deg),yaw(deg),powerlevel,isflying") Then
                LogVariante = 0

                Panel9.BackColor = Color.LightSkyBlue
                ProgressBar1.ForeColor = Color.CornflowerBlue
                Panel9.Visible = True
                Panel9.BringToFront()
                Panel9.Update()
                Panel9.Refresh()
                LogZeilen = Nothing
                var_AnalyseArt = 0 'LitchiLog

                Dim zhl As Integer           ' Zählvariable 1 (innere Zählung)

                ' Each element of GPSPosis is one line of the file, with the header at index 0.
                Dim GPSPosis() As String = GetTxTLines(GPSAnzeige.GPSOriginal)


                ReDim LogZeilen(UBound(GPSPosis))

                ' MaxDatensaetze holds the last index. The scrollbar maximum and Label57 are based
                ' on the line count, and WegPoints is that count minus one.
                MaxDatensaetze = UBound(GPSPosis)

                HScrollBar1.Maximum = GPSPosis.Length
                HScrollBar1.Minimum = 1
                HScrollBar1.Value = 1
                Label57.Text = Format(GPSPosis.Length - 1, "#####0")

                WegPoints = GPSPosis.Length - 1
                ProgressBar1.Minimum = 0
                ' The progress maximum equals the loop's last zhl, so setting Value inside the
                ' loop never exceeds Maximum.
                ProgressBar1.Maximum = WegPoints - 1

                Form8.ProgressBar1.Minimum = 0
                Form8.ProgressBar1.Value = 0
                Form8.ProgressBar1.Maximum = WegPoints - 1

                ' Copies indices 0 to WegPoints-1 into LogZeilen and appends each one to
                ' GPSFormatiert. Panel9.Update repaints the progress overlay on every pass,
                ' because the loop runs on the UI thread.
                For zhl = 0 To WegPoints - 1
                    LogZeilen(zhl) = GPSPosis(zhl)
                    GPSAnzeige.GPSFormatiert.Text = GPSAnzeige.GPSFormatiert.Text & LogZeilen(zhl) & vbCrLf
                    ProgressBar1.Value = zhl
                    Panel9.Update()
                Next


                ' Enables the map view, the panels, the menus and the playback buttons that need a
                ' loaded log.
                KartenAnsichtToolStripMenuItem.Visible = True
                HScrollBar1.Value = 1
                Panel3.Visible = True
                Panel6.Visible = True
                GPSAnzeige.Button2.Enabled = True
                GPSAnzeige.Button3.Enabled = True
                LogFileToolStripMenuItem.Enabled = True
                BildLadenUndAnzeigenToolStripMenuItem.Enabled = True
                ToolStripMenuItem5.Enabled = True
                ToolStripMenuItem15.Enabled = True
                BildanimationErtellenToolStripMenuItem.Enabled = True
                LogdateiAnalysierenToolStripMenuItem.Enabled = True
                TelemetriedatenDEToolStripMenuItem.Enabled = True
                TelemetriedatenENGToolStripMenuItem.Enabled = True
                VideoToolStripMenuItem.Enabled = True
                ToolStripMenuItem16.Enabled = True
                SpeichernToolStripMenuItem.Enabled = True
                ToolStripMenuItem24.Enabled = True
                Panel3.Enabled = True
                Panel6.Enabled = True
                HScrollBar1.Enabled = True
                Button8.Enabled = True ' Loggen
                Button6.Enabled = True ' Halte Logging an
                Button7.Enabled = True
                Button2.Enabled = True
                Button1.Enabled = True
                Button17.Enabled = True
                Button27.Enabled = True


                ' Counts the columns from the header line. The 27 Litchi columns give an upper
                ' bound of 26.
                Dim Splits() As String = Split(LogZeilen(0), ",")  ' Splits und Gesamtanzahl Splits ermitteln und speichern


                AnzahlSplits = UBound(Splits)
                MaxSplits = AnzahlSplits


                ' An upper bound above 26 means the header row has more columns than the checked
                ' header, and then eight buttons are disabled.
                If MaxSplits > 26 Then
                    Button20.Enabled = False
                    Button24.Enabled = False
                    Button4.Enabled = False
                    Button10.Enabled = False
                    Button9.Enabled = False
                    Button23.Enabled = False
                    Button18.Enabled = False
                    Button5.Enabled = False
                End If
                ' ZeigeDaten receives the upper column index, not the column count.
                ZeigeDaten(AnzahlSplits)

                If HScrollBar1.Maximum > 2 Then HScrollBar1.Value = 1
                Analysiere()

                ' The map zooms with the KartenZoomWert held before this load. The value 17 set a
                ' few lines below only updates the Kartenzoom control and later readers.
                GMap1.Zoom = KartenZoomWert
                GMap1.Overlays.Clear()
                GMap1.ReloadMap()
                SetzeOverlays()
                Panel3Hinweis.Visible = False

                'Detaillierung:=
                ComboBox1.SelectedIndex = 6
                ComboBox1.Text = ComboBox1.SelectedItem
                KartenZoomWert = 17
                Kartenzoom.Value = KartenZoomWert


                ErmittelnHoechstwerte()

                ' When syncing is on, looks in Videopfad for a video with the same base name.
                ' Dropping the last three characters and appending mp4 turns flight1.csv into
                ' Videopfad\flight1.mp4. If no video is found, the player URL is cleared and
                ' Button28 is hidden.
                If var_syncron Then
                    Dim sVideoname As String = FileOnly(VollstaendigerDateinameLogfile, False)
                    If FileExists(Videopfad & "\" & Strings.Left(sVideoname, Len(sVideoname) - 3) & "mp4") Then
                        TextBox13.Text = Videopfad & "\" & Strings.Left(sVideoname, Len(sVideoname) - 3) & "mp4"
                        If Len(TextBox13.Text) > 0 Then
                            AxWindowsMediaPlayer2.URL = TextBox13.Text
                            Button28.Visible = True
                            MsgBox("Video zur LOG-Datei wurde gefunden und geladen!", MsgBoxStyle.Information, "Syncronisieren erfolgreich")
                        Else
                            MsgBox("Video zur LOG-Datei nicht gefunden!", MsgBoxStyle.Information, "Syncronfehler!")
                            AxWindowsMediaPlayer2.URL = ""
                            Button28.Visible = False
                        End If
                    Else
                        MsgBox("Video zur LOG-Datei nicht gefunden!", MsgBoxStyle.Information, "Syncronfehler!")
                        AxWindowsMediaPlayer2.URL = ""
                        Button28.Visible = False
                    End If
                Else
                    AxWindowsMediaPlayer2.URL = ""
                    TextBox13.Text = ""
                    Button28.Visible = False
                End If

                GMap1.ReloadMap()
                Form8.Hide()
                ' Adding and subtracting Form8.Height cancel out, so the net effect is Top minus
                ' 10, together with Left plus 10.
                Form8.Top = Form8.Top + Form8.Height - Form8.Height - 10
                Form8.Left = Form8.Left + 10

                ' Takes the log date from the first data row. It uses column 11, datetime(utc),
                ' and keeps its first 19 characters. An error here, such as a short row, falls
                ' through to the Catch reset like any other exception in the Try.
                Splits = Split(LogZeilen(1), ",")
                LogZeitpunkt = Format(Strings.Left(Splits(11), 19), "Long date")
                LogVariante = 0 'Litchi Logdatei
            Else
                ' Runs when the header is missing. It restores the unloaded state, zeroes
                ' WegPoints and the record and column counters, and reports that the file is not a
                ' Litchi log.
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
                AlleDatenNullen()

                System.Windows.Forms.MessageBox.Show("Dies ist keine zulässige Litchi Logdatei!" & vbCrLf & "Datei kann nicht geladen werden.", "Falsches Datei Format", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If


        Catch ex As Exception

            ' Same reset as the header-mismatch branch, except that WegPoints is kept. It also
            ' shows PictureBox2 and includes the exception message in the error dialog.
            var_AnalyseArt = 0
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
            System.Windows.Forms.MessageBox.Show("Die Logdatei konnte nicht geladen werden." & vbCrLf & ex.Message, "Ladefehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every path, including the early Exit Sub returns, so the progress overlay
            ' never stays on screen.
            Panel9.Visible = False

        End Try

    End Sub

End Class
