' Event handlers for the main form: they switch the map tile source, replay a loaded record
' sequence, copy readouts into Form8, keep two media players in step with the record position and
' build the text report. Every playback path here moves the display by writing HScrollBar1.Value:
' the CheckBox1 loop walks a record range, Button13 walks the ListView1 entries, and Timer1 and
' Timer2 follow the media players. Both loops run inside their own handler and call
' Application.DoEvents. A later click or checkbox change is therefore handled as a nested call
' that changes CheckBox1.Checked or AnimationsFlag, and the outer loop reads that value to stop.
' The option controls set var_SchrittWeite and PingPong before or during a run. The report is
' built in Bericht from a header, Module1.KomplettFlugBericht and Flugbericht.Text, and then Form5
' is shown.
Imports System.ComponentModel
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.MapProviders
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each map menu handler only replaces GMap1.MapProvider. The control then draws its tiles from
    ''' the chosen source.
    ''' </summary>
    Private Sub GoogleSatelliteMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleSatelliteMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.GoogleSatelliteMap
    End Sub
    Private Sub GoogleTerrainMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleTerrainMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.GoogleTerrainMap
    End Sub
    Private Sub GoogleBasisMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleBasisMapToolStripMenuItem.Click
        GMap1.MapProvider = GoogleMapProvider.Instance
    End Sub
    Private Sub BingBasisMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingBasisMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.BingMap
    End Sub
    Private Sub BingHypridMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingHypridMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.BingHybridMap
    End Sub
    Private Sub BingSatelliteMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingSatelliteMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.BingSatelliteMap
    End Sub
    Private Sub OpenStreetMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenStreetMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.OpenStreetMap
    End Sub
    Private Sub WikimapiaMapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikimapiaMapToolStripMenuItem.Click
        GMap1.MapProvider = GMapProviders.WikiMapiaMap
    End Sub
    ''' <summary>
    ''' The playback loop runs inside this handler. Unchecking CheckBox1 while DoEvents runs
    ''' re-enters the handler with Checked False. That nested call puts the position at var_von and
    ''' exits. The outer loop then sees Checked False and leaves its For.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim i As Long
        Dim schritte As Long
        Dim Anzahl As Long
        Dim wert_x As Long
        Dim zaehler As Long
        i = Val(Label57.Text)
        ' Keeps the menu item and CheckBox11 matching CheckBox1. CheckBox11's own handler writes
        ' the same value back, which does not change it, so the two boxes do not keep triggering
        ' each other.
        StartStopAnimationsflugToolStripMenuItem.Checked = CheckBox1.Checked
        CheckBox11.Checked = CheckBox1.Checked
        Do
            If RadioButton5.Checked Then
                ' Clamped to 1..Label57 as on a map double-click, so HScrollBar1.Value stays in
                ' range.
                var_von = Val(von.Text)
                var_bis = Val(bis.Text)
                If var_bis > Val(Label57.Text) Then var_bis = Val(Label57.Text)
                If var_von < 1 Then var_von = 1
            Else
                ' Without range mode the whole record sequence plays, from 1 to the count shown in
                ' Label57.
                var_von = 1
                var_bis = Val(Label57.Text)
            End If
            ' The bar's span equals the range length. For example, von 100 and bis 400 give
            ' Maximum 300. An inverted range leaves the previous Maximum in place.
            If var_bis >= var_von Then ProgressBar9.Maximum = (var_bis - var_von)
            If CheckBox1.Checked Then
                ' The step comes from var_SchrittWeite, which RadioButton1, 2 and 3 set to 1, 5 or
                ' 10. With von 1, bis 20 and step 5, the positions are 1, 6, 11 and 16.
                For wert_x = var_von To var_bis Step var_SchrittWeite
                    HScrollBar1.Value = CInt(wert_x)
                    ' schritte is a local that starts at 0 on each call. It counts the distance
                    ' covered and is capped at the range length, so ProgressBar9.Value never
                    ' passes the Maximum set above.
                    schritte += var_SchrittWeite
                    If schritte > var_bis - var_von Then schritte = var_bis - var_von
                    ' 501 DoEvents calls set the pace between positions and let clicks and
                    ' checkbox changes run during playback. The speed therefore depends on how
                    ' quickly messages are processed, not on a timer.
                    For zaehler = 0 To 500 Step 1 ' Häufgkeit
                        Application.DoEvents()
                    Next
                    If CheckBox1.Checked = False Then Exit For
                    ' The run ends when the next step would reach var_bis. With von 1, bis 20 and
                    ' step 5, it ends at 16. With step 1, it ends at 19 and ProgressBar9 is not
                    ' updated for that last position.
                    If wert_x + var_SchrittWeite >= var_bis Then
                        If PingPong = False Then
                            wert_x = var_von
                            schritte = 1
                            ' Unchecking CheckBox11 unchecks CheckBox1 through its handler. The
                            ' nested call returns the position to var_von, so a run without
                            ' PingPong stops itself at its end.
                            CheckBox11.Checked = False
                            Exit For
                        Else
                            ' With PingPong the forward pass continues into the backward pass at
                            ' L1.
                            GoTo L1
                        End If
                    End If
                    ProgressBar9.Value = schritte
                Next
            Else
                HScrollBar1.Value = CInt(var_von)
            End If
            ' Only the forward pass, a run without PingPong or a stopped run gets here. After the
            ' backward pass, control goes back to Do and reads von, bis and RadioButton5 again, so
            ' edits take effect on the next cycle.
            Exit Do

L1:
            ' Goes backward from var_bis by the same step. With bis 20, von 1 and step 5, the
            ' positions are 20, 15, 10 and 5.
            For wert_x = var_bis To var_von Step -1 * var_SchrittWeite
                HScrollBar1.Value = CInt(wert_x)
                ' schritte counts down with the position and is floored at 0 so the progress bar
                ' stays in range.
                schritte -= var_SchrittWeite
                If schritte < 0 Then schritte = 0
                For zaehler = 0 To 500 Step 1 ' Häufgkeit
                    Application.DoEvents()
                Next
                ' If stopped here, the loop goes back to Do. CheckBox1 is now False, so that pass
                ' sets the position to var_von and leaves through Exit Do.
                If CheckBox1.Checked = False Then Exit For
                ProgressBar9.Value = schritte
            Next
        Loop
    End Sub
    ''' <summary>
    ''' This handler and the other TextChanged handlers below copy a readout label into a Form8
    ''' label, so Form8 always shows the current values.
    ''' </summary>
    Private Sub Label86_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label86.TextChanged
        Form8.Label14.Text = Label86.Text
    End Sub
    Private Sub Label85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label85.TextChanged
        Form8.Label16.Text = Label85.Text
    End Sub
    Private Sub Label84_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label84.TextChanged
        Try
            ' The height bar is filled from the top. With Maximum 500 and a label value of 120,
            ' Value becomes 380. A value outside the bar's range throws, the Catch discards it,
            ' and the Form8 copy on the next line is skipped as well.
            Hoehenanzeige.Value = CInt(Hoehenanzeige.Maximum - Val(Label84.Text))
            Form8.Label2.Text = Label84.Text
        Catch
        End Try
    End Sub
    Private Sub Label82_TextChanged(ByVal sBreitengradender As System.Object, ByVal e As System.EventArgs) Handles Label82.TextChanged
        Form8.Label5.Text = Label82.Text
    End Sub
    Private Sub Label81_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label81.TextChanged
        Form8.Label3.Text = Label81.Text

    End Sub
    Private Sub Label73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label73.TextChanged
        Form8.Label24.Text = Label73.Text
    End Sub
    Private Sub Label175_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label175.TextChanged
        Form8.Label11.Text = Label175.Text
    End Sub
    Private Sub Label179_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label179.TextChanged
        ' Values above 99 are divided by 100 and shown with up to two decimals. For example, 250
        ' becomes "2.5" and 1234 becomes "12.34". The value 99 passes through unchanged.
        If Val(Label179.Text) > 99 Then
            Form8.Label22.Text = Format((Val(Label179.Text) / 100), "#0.0#")
        Else
            Form8.Label22.Text = Label179.Text
        End If

    End Sub
    Private Sub Flugzeit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flugzeit.TextChanged
        Form8.Label20.Text = Flugzeit.Text
        ' Update repaints at once, so Form8 shows the new time even while a playback loop keeps
        ' the message queue busy.
        Form8.Label20.Update()
    End Sub
    Private Sub Label189_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label189.TextChanged
        Form8.Label18.Text = Label189.Text
        Form8.Label18.Update()
    End Sub
    Private Sub RadioButton1_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' RadioButton1, 2 and 3 set the position step used by both passes of the CheckBox1 loop:
        ' 1, 5 or 10 records.
        var_SchrittWeite = 1
    End Sub
    Private Sub RadioButton2_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        var_SchrittWeite = 5
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        var_SchrittWeite = 10
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' The von and bis fields can be edited only in range mode, which is when the CheckBox1
        ' loop reads them.
        von.Enabled = RadioButton5.Checked
        bis.Enabled = RadioButton5.Checked
    End Sub
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' PingPong is read at the end of each forward pass by both the CheckBox1 loop and the
        ' Button13 loop.
        PingPong = CheckBox10.Checked
    End Sub
    Private Sub Kopterbild1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kopterbild1.Click
        ' Both panels are inverted, so they swap places when exactly one of them was visible.
        ' Panel44 is then placed 25 pixels inside the map's top right corner. For example, map
        ' Left 10, Width 800 and panel Width 200 give Left 585.
        Panel44.Visible = Not Panel44.Visible
        Panel47.Visible = Not Panel47.Visible
        Panel44.Top = GMap1.Top + 25
        Panel44.Left = GMap1.Left + GMap1.Width - Panel44.Width - 25
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        CheckBox1.Checked = CheckBox11.Checked
    End Sub
    Private Sub StartStopAnimationsflugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartStopAnimationsflugToolStripMenuItem.Click
        ' While Animation_Laeuft is True, the menu cannot start or stop playback.
        If Animation_Laeuft = True Then Exit Sub
        StartStopAnimationsflugToolStripMenuItem.Checked = Not StartStopAnimationsflugToolStripMenuItem.Checked
        ' Writing CheckBox1 starts or stops the CheckBox1 loop through its CheckedChanged handler.
        CheckBox1.Checked = StartStopAnimationsflugToolStripMenuItem.Checked
    End Sub
    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Dim wertx As String
        Dim WertLabelStart As String
        Dim wertmin As String
        ' The item's first column holds the record position and becomes the scrollbar value. At
        ' least one item must be selected, because SelectedItems.Item(0) is read.
        wertx = ListView1.SelectedItems.Item(0).SubItems.Item(1).Text
        WertLabelStart = ListView1.SelectedItems.Item(0).SubItems.Item(2).Text
        wertmin = ListView1.SelectedItems.Item(0).SubItems.Item(0).Text
        HScrollBar1.Value = CInt(Val(wertmin))
    End Sub
    ''' <summary>
    ''' Each click toggles AnimationsFlag. A click while the loop runs enters this handler again and
    ''' sets the flag to False. That nested call selects the first item, re-enables the controls and
    ''' exits. The outer loop then sees the flag at its next check and stops.
    ''' </summary>
    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' At least two entries are needed. This also means LV_SelectFocus is never given an empty
        ' list from here.
        If ListView1.Items.Count < 2 Then Exit Sub
        Try
            Dim i As Long
            Dim schritte As Long = 1
            Dim Anzahl As Long
            Dim wert_x As Long
            Dim wertmin As String
            Dim schleifenindex As Long
            Dim zaehler As Long
            Anzahl = Val(Label57.Text)
            schleifenindex = 0
            Dim Merker_von As Long
            Dim Merker_bis As Long
            ' Range playback is stopped and its controls are locked while the list plays.
            ' Unchecking CheckBox11 also clears CheckBox1 through its handler, so the list branch
            ' below is taken.
            StartStopAnimationsflugToolStripMenuItem.Checked = False
            StartStopAnimationsflugToolStripMenuItem.Enabled = False
            CheckBox11.Checked = False
            CheckBox11.Enabled = False
            AnimationsFlag = Not AnimationsFlag
            ' The progress bar counts list entries, and schleifenindex stays between 1 and the
            ' item count.
            ProgressBar9.Maximum = ListView1.Items.Count
            If AnimationsFlag = True Then Button13.Text = "STOP Animation" Else Button13.Text = "PLAY Animation"
            Do
                If CheckBox1.Checked = False Then
                    ' i counts from 1 and LV_SelectFocus takes a 0-based index, hence i - 1.
                    For i = 1 To ListView1.Items.Count Step 1
                        LV_SelectFocus(CInt(i) - 1)
                        wertmin = ListView1.SelectedItems.Item(0).SubItems.Item(0).Text
                        ' The text column is converted to the Integer scrollbar value. Text that
                        ' cannot be converted throws, and the Catch below shows the error.
                        HScrollBar1.Value = wertmin
                        schleifenindex = schleifenindex + 1
                        If schleifenindex > ListView1.Items.Count Then schleifenindex = ListView1.Items.Count
                        For zaehler = 0 To 500 Step 1 ' Häufgkeit
                            Application.DoEvents()
                        Next
                        If AnimationsFlag = False Then
                            StartStopAnimationsflugToolStripMenuItem.Enabled = True
                            CheckBox11.Enabled = True
                            Exit For
                        End If
                        ' At the last entry: without PingPong, playback starts again at the first
                        ' entry; with PingPong, it jumps to the backward pass.
                        If i >= ListView1.Items.Count Then
                            If PingPong = False Then
                                ' Next raises i to 1, so the next pass starts at the first item.
                                i = 0
                                schleifenindex = 1
                            Else
                                GoTo L1
                            End If
                        End If
                        ProgressBar9.Value = schleifenindex
                    Next
                Else
                    HScrollBar1.Value = 1
                End If
                Exit Sub

L1:
                ' The backward pass starts on the entry where the forward pass ended. With three
                ' entries the order is 1, 2, 3, 3, 2, 1, 1, 2, 3, so each end is shown twice.
                For i = ListView1.Items.Count To 1 Step -1
                    LV_SelectFocus(CInt(i) - 1)
                    wertmin = ListView1.SelectedItems.Item(0).SubItems.Item(0).Text
                    HScrollBar1.Value = wertmin
                    schleifenindex = schleifenindex - 1
                    If schleifenindex < 1 Then schleifenindex = 1
                    For zaehler = 0 To 500 Step 1 ' Häufgkeit
                        Application.DoEvents()
                    Next
                    ' After a stop, control returns to Do. The forward branch then re-enables the
                    ' controls at its first flag check and leaves the Sub.
                    If AnimationsFlag = False Then Exit For
                    ProgressBar9.Value = schleifenindex
                Next
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
            If AnimationsFlag = False Then Button13.Text = "PLAY Animation"
        End Try
        ' Reached only after an exception, because the loop otherwise ends through Exit Sub.
        If AnimationsFlag = False Then Button13.Text = "PLAY Animation"
    End Sub
    Private Sub AnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnToolStripMenuItem.Click
        ' The height bar and its two labels are shown or hidden together. The An and Aus menu
        ' items always carry opposite check marks.
        Hoehenanzeige.Visible = True
        Label459.Visible = True
        Label461.Visible = True
        AnToolStripMenuItem.Checked = True
        AusToolStripMenuItem.Checked = False
    End Sub
    Private Sub AusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusToolStripMenuItem.Click
        Hoehenanzeige.Visible = False
        Label459.Visible = False
        Label461.Visible = False
        AnToolStripMenuItem.Checked = False
        AusToolStripMenuItem.Checked = True
    End Sub
    ''' <summary>
    ''' Clamps Index to 0 through Count - 1. For example, 7 on a five-item list selects index 4.
    ''' </summary>
    Private Sub LV_SelectFocus(ByVal Index As Integer, Optional ByVal RemoveSelection As Boolean = True)
        With ListView1 'Verkürzen
            If Index < 0 Then Index = 0
            If Index > (.Items.Count - 1) Then Index = (.Items.Count - 1)
            ' Clearing the selection first makes SelectedItems.Item(0) the item picked here.
            ' Button13 depends on this when it reads the position column.
            If RemoveSelection = True Then .SelectedItems.Clear()
            If Index < .Items.Count Then
                With .Items.Item(Index)
                    .Selected = True
                    ' EnsureVisible scrolls the list so that the selected item can be seen during
                    ' playback.
                    .EnsureVisible() 'Wenn nicht sichtbar nach unten scrollen
                    .Focused = True
                End With
            End If
        End With
    End Sub
    Private Sub TextBox12_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The thick cross shows Label465 and Label466 and hides the Fadenkreuz lines. The large thick
    ''' option below shows both. Only one of the two cross items ends up checked.
    ''' </summary>
    Private Sub KreuzDickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KreuzDickToolStripMenuItem.Click
        KreuzDickToolStripMenuItem.Checked = True
        Label465.Visible = True
        Label466.Visible = True
        Fadenkreuz_h.Visible = False
        Fadenkreuz_v.Visible = False
        AnToolStripMenuItem1.Checked = False
        AusToolStripMenuItem1.Checked = False
        KreuzDickToolStripMenuItem.Checked = True
        KreuzGrossdickToolStripMenuItem.Checked = False
    End Sub
    Private Sub KreuzGrossdickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KreuzGrossdickToolStripMenuItem.Click
        KreuzDickToolStripMenuItem.Checked = True
        Label465.Visible = True
        Label466.Visible = True
        Fadenkreuz_h.Visible = True
        Fadenkreuz_v.Visible = True
        AnToolStripMenuItem1.Checked = False
        AusToolStripMenuItem1.Checked = False
        KreuzDickToolStripMenuItem.Checked = False
        KreuzGrossdickToolStripMenuItem.Checked = True
    End Sub
    Private Sub Button24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' var_AnalyseArt chooses the analysis that Analysiere runs. After it returns, Label462
        ' shows ListView1's item count and TabPage8 is brought to the front.
        var_AnalyseArt = 8
        PictureBox7.Image = Button24.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub
    Private Sub Panel4_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel4.VisibleChanged
        ' While Panel4 is visible, Panel5 and the map view menu are unavailable and the video URL
        ' controls are shown. Hiding Panel4 brings them back.
        If Panel4.Visible = True Then
            Panel5.Visible = False
            Panel5.BringToFront()
            Label155.Visible = True
            Videodateiurl.Visible = True
            Button25.Visible = True
            KartenAnsichtToolStripMenuItem.Enabled = False
        Else
            Panel5.Visible = True
            KartenAnsichtToolStripMenuItem.Enabled = True
        End If

    End Sub
    Private Sub Button20_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        var_AnalyseArt = 7
        PictureBox7.Image = Button20.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub
    Private Sub DanksagungToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanksagungToolStripMenuItem1.Click
        Form3.ShowDialog()
    End Sub
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub
    Private Sub PanelVCTechDE_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelVCTechDE.VisibleChanged
        If PanelVCTechDE.Visible = True Then
            ' Sprache is 0 while PanelVCTechDE is visible and 1 otherwise.
            Sprache = 0
        Else
            Sprache = 1
        End If
    End Sub
    Private Sub Flugbericht_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flugbericht.TextChanged
        ' BerichtDrucken is enabled for any non-empty report text and disabled when the text is
        ' empty.
        If Flugbericht.Text <> "" Then
            If BerichtDrucken.Enabled = False Then BerichtDrucken.Enabled = True
        Else
            BerichtDrucken.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Moves one record per tick and stops before the count. With Label57 at 500, the last value
    ''' reached is 499. At the 100 ms interval set below, this is ten records per second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If HScrollBar1.Value + 1 < Val(Label57.Text) Then
            HScrollBar1.Value += 1
            Me.Update()
        End If
    End Sub
    Private Sub AxWindowsMediaPlayer1_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer1.PlayStateChange
        ' The player's status text is compared in upper case. When it contains that word, Timer1
        ' starts from record 1. Any other status stops the timer and resets the position to 1.
        If InStr(UCase(AxWindowsMediaPlayer1.status), "WIEDERGABE") <> 0 Then
            Timer1.Interval = 100
            HScrollBar1.Value = 1
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
            HScrollBar1.Value = 1

        End If
        Debug.WriteLine(AxWindowsMediaPlayer1.status)
    End Sub
    Private Sub BerichtDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BerichtDrucken.Click
        Bericht = ""
        ' FlugProtokoll selects only the title and field wording. Both branches list the same
        ' header fields.
        If FlugProtokoll = False Then
            Bericht = vbCrLf
            Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
            Bericht &= "                                   LogAnalyzer PROBLEM-ZUSAMMENFASSUNG                                         " & vbCrLf
            Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
            Bericht = Bericht & ""

            Bericht &= "App-Version                : " & Label350.Text & vbCrLf
            Bericht &= "Flug vom                   : " & LogZeitpunkt & vbCrLf
            Bericht &= "Problembericht erstellt am : " & Format(Now(), "long Date") & vbCrLf
            Bericht &= "Problembericht von Logfile : " & VollstaendigerDateinameLogfile & vbCrLf
            Bericht &= "Anzahl Datensätze          : " & Format(Val(Label57.Text), "####0") & vbCrLf
            ' Label49 picks the device line. Values below 13, from 15 to 16 and from 23 to 25 have
            ' names. Values 13 to 14, 17 to 22 and 26 or above give "Unbekannt".
            If Val(Label49.Text) < 13 Then
                Bericht &= "Flugerätebezeichnung       : Phantom 2 Vision Plus" & vbCrLf
            ElseIf Val(Label49.Text) < 17 And Val(Label49.Text) > 14 Then
                Bericht &= "Flugerätebezeichnung       : Phantom 3 Professional" & vbCrLf
            ElseIf Val(Label49.Text) < 26 And Val(Label49.Text) > 22 Then
                Bericht &= "Flugerätebezeichnung       : Inspire 1" & vbCrLf
            Else
                Bericht &= "Flugerätebezeichnung       : Unbekannt" & vbCrLf
            End If
            Bericht &= vbCrLf
        Else
            Bericht = vbCrLf
            Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
            Bericht &= "                                          LogAnalyzer FLUGBERICHT                                              " & vbCrLf
            Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
            Bericht = Bericht & ""

            Bericht &= "App-Version                : " & Label350.Text & vbCrLf
            Bericht &= "Flug vom                   : " & LogZeitpunkt & vbCrLf
            Bericht &= "Flugbericht erstellt am    : " & Format(Now(), "long Date") & vbCrLf
            Bericht &= "Flugbericht von Logfile    : " & VollstaendigerDateinameLogfile & vbCrLf
            Bericht &= "Anzahl Datensätze          : " & Format(Val(Label57.Text), "####0") & vbCrLf
            If Val(Label49.Text) < 13 Then
                Bericht &= "Flugerätebezeichnung       : Phantom 2 Vision Plus" & vbCrLf
            ElseIf Val(Label49.Text) < 17 And Val(Label49.Text) > 14 Then
                Bericht &= "Flugerätebezeichnung       : Phantom 3 Professional" & vbCrLf
            ElseIf Val(Label49.Text) < 26 And Val(Label49.Text) > 22 Then
                Bericht &= "Flugerätebezeichnung       : Inspire 1" & vbCrLf
            Else
                Bericht &= "Flugerätebezeichnung       : Unbekannt" & vbCrLf
            End If
            Bericht &= vbCrLf
        End If
        ' The body is the shared Module1.KomplettFlugBericht text followed by the findings in
        ' Flugbericht. Bericht is complete before Form5 is shown.
        Bericht &= Module1.KomplettFlugBericht & vbCrLf
        Bericht &= Flugbericht.Text & vbCrLf
        Bericht &= vbCrLf
        Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
        Bericht &= "                                                         ENDE                                                  " & vbCrLf
        Bericht &= "---------------------------------------------------------------------------------------------------------------" & vbCrLf
        Form5.Show()
    End Sub
    Private Sub Button16_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Button27.Enabled = True
    End Sub
    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        var_AnalyseArt = 0
        PictureBox7.Image = PictureBox1.Image
        ' FlugProtokoll True gives the flight-report header. KomplettFlugBericht is cleared so
        ' that the test below sees only what this report call adds.
        FlugProtokoll = True
        Module1.KomplettFlugBericht = ""
        DetailiertenAnalyseberichtErstellen(MaxSplits)
        ' There are three outcomes: no data at all, data with no findings, and findings, which are
        ' marked in OrangeRed. Setting Flugbericht.Text raises its TextChanged handler, which
        ' enables BerichtDrucken for any non-empty text.
        If Flugbericht.Text = "" And Module1.KomplettFlugBericht = "" Then
            BerichtDrucken.Enabled = False
            Flugbericht.Text = vbTab & "Es konnten kein Flugbericht erstellt werden da nicht genügend Daten zur Verfügung standen!" & vbCrLf & vbCrLf & vbTab & "FERTIG"
            Flugbericht.BackColor = Color.Lime
        ElseIf Flugbericht.Text = "" And Module1.KomplettFlugBericht <> "" Then
            BerichtDrucken.Enabled = True
            Flugbericht.Text = vbTab & "Keine Auffälligkeiten erkannt!" & vbCrLf & vbCrLf & vbTab & "FERTIG"
            Flugbericht.BackColor = Color.Lime
        Else
            BerichtDrucken.Enabled = True
            Flugbericht.BackColor = Color.OrangeRed
        End If
        ' PerformClick builds and shows the report at once. Button.PerformClick does nothing on a
        ' disabled button.
        BerichtDrucken.PerformClick()
    End Sub
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Debug.WriteLine("Closed aktiviert!    " & e.ToString)
    End Sub
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing is cancelled unless Beendenflag is set or LogVariante is not 0, so the window
        ' can only close through the Beenden path.
        If Beendenflag = False And LogVariante = 0 Then
            MsgBox("Bitte das Programm nur über die Taste ""Beenden"" schließen damit alle vorgenommenen Einstellungen auch übernommen werden.", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Info zum Beenden")
            e.Cancel = True
            Debug.Write("Form1_Closing")
        End If

    End Sub
    Private Sub Button16_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Hiding Panel4 raises Panel4_VisibleChanged, which shows Panel5 and enables the map view
        ' menu again.
        Panel4.Visible = False
        If Panel4.Visible = True Then
            VollbildansichtAusschaltenToolStripMenuItem.Enabled = False
            VollbildansichtEinschaltenToolStripMenuItem.Enabled = False
        Else
            VollbildansichtAusschaltenToolStripMenuItem.Enabled = True
            VollbildansichtEinschaltenToolStripMenuItem.Enabled = True
        End If
    End Sub
    Private Sub Panel44_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel44.VisibleChanged
    End Sub
    Private Sub GMap1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GMap1.SizeChanged
        ' Panel48 stays 25 pixels below the map's top and 5 pixels from its left edge whenever the
        ' map is resized.
        Panel48.Top = GMap1.Top + 25
        Panel48.Left = GMap1.Left + 5
        If AxWindowsMediaPlayer2.Height > 400 Then Form8.TopMost = True
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' The sync video panel can open only when the map is taller than 400 pixels. Closing the
        ' panel stops the player and clears SyncronPlay.
        If GMap1.Height > 400 Then
            Panel48.Visible = Not Panel48.Visible
            If Panel48.Visible = False Then
                AxWindowsMediaPlayer2.Ctlcontrols.stop()
                SyncronPlay = False
            End If
        Else
            Panel48.Visible = False
            AxWindowsMediaPlayer2.Ctlcontrols.stop()
            SyncronPlay = False
            MsgBox("Syncronvideo nur im Vollbildmodus verfügbar!", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Hinweis")
        End If
    End Sub
    Private Sub Label274_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label274.Click
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Tag "3" is the playing state written by AxWindowsMediaPlayer2_PlayStateChange.
        If AxWindowsMediaPlayer2.Tag = "3" Then
            Label170.Text = AxWindowsMediaPlayer2.Ctlcontrols.currentPositionString
            Label170.Update()
            Dim var_aktzeit As Single
            ' Reads the "mm:ss" position: the first two characters are minutes and the last two
            ' are seconds. For example, "01:30" gives 90.
            var_aktzeit = Val(Microsoft.VisualBasic.Left(Label170.Text, 2)) * 60 + Val(Microsoft.VisualBasic.Right(Label170.Text, 2))
            ' The seconds are scaled by 9.85 into a scrollbar value. For example, 90 gives 886.5,
            ' which CInt rounds to the even value 886. Results above Maximum leave the position
            ' unchanged.
            If var_aktzeit > 0.1 And var_aktzeit * 9.85 <= HScrollBar1.Maximum Then HScrollBar1.Value = CInt(var_aktzeit * 9.85)
        End If
    End Sub
    Private Sub Button28_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.VisibleChanged
        Label170.Visible = Button28.Visible
    End Sub
    Private Sub AxWindowsMediaPlayer2_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer2.PlayStateChange
        ' newState is stored as text for Timer2. In Windows Media Player, 3 is playing, 1 is
        ' stopped and 2 is paused. Other states leave Timer2 as it is.
        AxWindowsMediaPlayer2.Tag = e.newState.ToString
        If e.newState = 3 Then
            Timer2.Enabled = True
        ElseIf e.newState = 1 Then
            Timer2.Enabled = False
        ElseIf e.newState = 2 Then
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub Form1_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub
    Private Sub Label81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label81.Click
    End Sub
    Private Sub Label82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82.Click
    End Sub
    Private Sub Label185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label185.Click
    End Sub
    Private Sub Label185_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label185.TextChanged
        Form8.Label9.Text = Label185.Text
    End Sub
    Private Sub Label175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label175.Click
    End Sub
    Private Sub Flugzeit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flugzeit.Click
    End Sub
    Private Sub Label85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label85.Click
    End Sub
    ''' <summary>
    ''' Form8 is hidden whenever the main form loses focus or is hidden, so the readout window does
    ''' not stay up by itself.
    ''' </summary>
    Private Sub Form1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Form8.Hide()
    End Sub
    Private Sub Form1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
        Else
            Form8.Hide()
        End If
    End Sub
    Private Sub Panel44_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel44.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' nStartPos and nDragPos are kept in screen terms. The panel moves under the cursor,
            ' which would shift e.X and e.Y relative to the panel.
            nStartPos = Panel44.Location
            nDragPos = Panel44.PointToScreen(New Point(e.X, e.Y))
        End If
    End Sub
    Private Sub Panel44_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel44.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim ptPos As Point = Panel44.PointToScreen(New Point(e.X, e.Y))
            ' The panel moves by the screen delta. For example, a start at (100,50) and a drag
            ' from (400,300) to (430,310) give (130,60).
            Panel44.Location = New Point(nStartPos.X + ptPos.X - nDragPos.X, nStartPos.Y + ptPos.Y - nDragPos.Y)
        End If
    End Sub
    Private Sub Panel44_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel44.MouseUp
        With Panel44
            ' On release the panel is pulled back inside the map with a 3 pixel margin. Right
            ' overflow is measured against the form width less 35 pixels.
            If .Width + .Left > GMap1.Left + GMap1.Width Then
                .Left = Me.Width - .Width - 35
            End If
            If .Left < GMap1.Left Then
                .Left = GMap1.Left + 3
            End If
            If .Top < GMap1.Top Then
                .Top = GMap1.Top + 3
            End If
            If .Top + .Height > GMap1.Top + GMap1.Height Then
                .Top = GMap1.Top + GMap1.Height - .Height - 3
            End If
        End With
    End Sub
    Private Sub Label171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label171.Click
    End Sub
End Class
