' Keeps the main form's display in step with incoming values. Most handlers react to a label's
' TextChanged and copy or convert its text into a second label, so writing one source label
' cascades into mirrors, unit conversions, voltage readouts and coloured progress bars. Voltage
' labels hold millivolts: a first handler formats volts into a text label, and that label's own
' TextChanged then sets a progress bar and its colour, so the two steps always run in that order.
' The rest handles the GMap map control: provider choice, zoom sync, crosshair layout on resize,
' full-screen toggling, and a double-click that starts or stops playback over the von/bis range.
' Several handlers read or write form-wide values such as feet_faktor, mph_faktor, Helikopter,
' Ballons, NoFlyZone and IniSpeichernFlag.
Imports GMap.NET.MapProviders

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts by multiplying by Val(feet_faktor). Val reads leading numeric characters only, so
    ''' empty or non-numeric text gives 0. The format keeps one to three decimals, so 12.3456
    ''' becomes "12.346" and 5 becomes "5.0".
    ''' </summary>
    Private Sub Label37_TextChanged(sender As Object, e As EventArgs) Handles Label37.TextChanged
        Label84.Text = Format((Val(Label37.Text) * Val(feet_faktor)), "##0.0##")
        ' The threshold is tested on the already formatted text, so the colour follows the rounded
        ' value. For example, 300.0004 formats to "300.0" and stays transparent, while anything
        ' that rounds above 300 turns red.
        If Val(Label84.Text) > 300 Then Label84.BackColor = Color.Red : Else Label84.BackColor = Color.Transparent
        ' Update repaints the label at once instead of waiting for the next paint message, so the
        ' new value shows even while the UI thread stays busy.
        Label84.Update()
    End Sub
    Private Sub BildanimationErtellenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BildanimationErtellenToolStripMenuItem.Click
        AnimationErstellen()
    End Sub
    Private Sub Label151_TextChanged(sender As Object, e As EventArgs) Handles Label151.TextChanged
        ' Rebuilds the text as day.month.year from the last two characters, the two starting at
        ' position 6 and the first four. The source must therefore have the year in positions 1–4
        ' and the month in 6–7, or the pieces land in the wrong places.
        Dim Datum_Neu As String = Microsoft.VisualBasic.Right(Label151.Text, 2) & "." & Mid(Label151.Text, 6, 2) _
              & "." & Microsoft.VisualBasic.Left(Label151.Text, 4)
        Label269.Text = Label151.Text
        ' The rebuilt string goes to Format with the named style "long date", and Label436 then
        ' mirrors Label158's result rather than the raw text.
        Label158.Text = Format(Datum_Neu, "long date")
        Label436.Text = Label158.Text
    End Sub
    ''' <summary>
    ''' This and the following one-line handlers mirror one label into another, so any code that
    ''' writes the source label updates both. Removing a handler leaves its mirror showing an old
    ''' value.
    ''' </summary>
    Private Sub Label409_TextChanged(sender As Object, e As EventArgs) Handles Label409.TextChanged
        Label350.Text = Label409.Text
    End Sub
    Private Sub Label408_TextChanged(sender As Object, e As EventArgs) Handles Label408.TextChanged
        Label349.Text = Label408.Text
    End Sub
    Private Sub Label407_TextChanged(sender As Object, e As EventArgs) Handles Label407.TextChanged
        Label348.Text = Label407.Text
    End Sub
    Private Sub Label406_TextChanged(sender As Object, e As EventArgs) Handles Label406.TextChanged
        Label347.Text = Label406.Text
    End Sub
    Private Sub Label398_TextChanged(sender As Object, e As EventArgs) Handles Label398.TextChanged
        Label332.Text = Label398.Text
    End Sub
    Private Sub Label405_TextChanged(sender As Object, e As EventArgs) Handles Label405.TextChanged
        Label346.Text = Label405.Text
    End Sub
    Private Sub Label404_TextChanged(sender As Object, e As EventArgs) Handles Label404.TextChanged
        Label345.Text = Label404.Text
    End Sub
    Private Sub Label403_TextChanged(sender As Object, e As EventArgs) Handles Label403.TextChanged
        Label344.Text = Label403.Text
    End Sub
    Private Sub Label402_TextChanged(sender As Object, e As EventArgs) Handles Label402.TextChanged
        Label343.Text = Label402.Text
    End Sub
    Private Sub Label401_TextChanged(sender As Object, e As EventArgs) Handles Label401.TextChanged
        Label342.Text = Label401.Text
    End Sub
    Private Sub Label400_TextChanged(sender As Object, e As EventArgs) Handles Label400.TextChanged
        Label341.Text = Label400.Text
    End Sub
    Private Sub Label399_TextChanged(sender As Object, e As EventArgs) Handles Label399.TextChanged
        Label340.Text = Label399.Text
    End Sub
    Private Sub Label397_TextChanged(sender As Object, e As EventArgs) Handles Label397.TextChanged
        Label339.Text = Label397.Text
    End Sub
    Private Sub Label396_TextChanged(sender As Object, e As EventArgs) Handles Label396.TextChanged
        Label338.Text = Label396.Text
    End Sub
    Private Sub Label394_TextChanged(sender As Object, e As EventArgs) Handles Label394.TextChanged
        Label337.Text = Label394.Text
    End Sub
    Private Sub Label392_TextChanged(sender As Object, e As EventArgs) Handles Label392.TextChanged
        ' Converted mirrors in this group use "##0.0#" (one or two decimals), unlike the "##0.0##"
        ' used for Label77–Label84. For example, 2.347 shows here as "2.35".
        Label336.Text = Format(Val(Label392.Text) * Val(feet_faktor), "##0.0#")
    End Sub
    Private Sub Label390_TextChanged(sender As Object, e As EventArgs) Handles Label390.TextChanged
        ' These handlers multiply by mph_faktor rather than feet_faktor. The factor is fixed per
        ' handler, so moving a value to another source label also changes its conversion.
        Label335.Text = Format(Val(Label390.Text) * Val(mph_faktor), "##0.0#")
    End Sub
    Private Sub Label388_TextChanged(sender As Object, e As EventArgs) Handles Label388.TextChanged
        Label334.Text = Format(Val(Label388.Text) * Val(feet_faktor), "##0.0#")
    End Sub
    Private Sub Label386_TextChanged(sender As Object, e As EventArgs) Handles Label386.TextChanged
        Label333.Text = Label386.Text
    End Sub
    Private Sub Label379_TextChanged(sender As Object, e As EventArgs) Handles Label379.TextChanged
        Label329.Text = Label379.Text
    End Sub
    Private Sub Label377_TextChanged(sender As Object, e As EventArgs) Handles Label377.TextChanged
        Label328.Text = Label377.Text
    End Sub
    Private Sub Label375_TextChanged(sender As Object, e As EventArgs) Handles Label375.TextChanged
        Label327.Text = Format(Val(Label375.Text) * Val(mph_faktor), "##0.0#")
    End Sub
    Private Sub Label383_TextChanged(sender As Object, e As EventArgs) Handles Label383.TextChanged
        Label331.Text = Format(Val(Label383.Text) * Val(mph_faktor), "##0.0#")
    End Sub
    Private Sub Label381_TextChanged(sender As Object, e As EventArgs) Handles Label381.TextChanged
        Label330.Text = Format(Val(Label381.Text) * Val(mph_faktor), "##0.0#")
    End Sub
    Private Sub Label159_TextChanged(sender As Object, e As EventArgs) Handles Label159.TextChanged
        Label315.Text = Label159.Text
    End Sub
    Private Sub Label219_TextChanged(sender As Object, e As EventArgs) Handles Label219.TextChanged
        Label314.Text = Label219.Text
    End Sub
    Private Sub Label266_TextChanged(sender As Object, e As EventArgs) Handles Label266.TextChanged
        Label313.Text = Label266.Text
    End Sub
    Private Sub Label267_TextChanged(sender As Object, e As EventArgs) Handles Label267.TextChanged
        Label312.Text = Label267.Text
    End Sub
    Private Sub Label268_TextChanged(sender As Object, e As EventArgs) Handles Label268.TextChanged
        Label311.Text = Label268.Text
    End Sub
    Private Sub Label278_TextChanged(sender As Object, e As EventArgs) Handles Label278.TextChanged
        Label318.Text = Label278.Text
    End Sub
    Private Sub Label279_TextChanged(sender As Object, e As EventArgs) Handles Label279.TextChanged
        Label317.Text = Label279.Text
    End Sub
    Private Sub Label39_TextChanged(sender As Object, e As EventArgs) Handles Label39.TextChanged
        ' Plain copy with an immediate repaint, matching the converted handlers below that also
        ' call Update.
        Label86.Text = Label39.Text
        Label86.Update()
    End Sub

    Private Sub Label38_TextChanged(sender As Object, e As EventArgs) Handles Label38.TextChanged
        Label85.Text = Label38.Text
        Label85.Update()
    End Sub
    Private Sub Label36_TextChanged(sender As Object, e As EventArgs) Handles Label36.TextChanged
        Label83.Text = Format((Val(Label36.Text) * Val(feet_faktor)), "##0.0##")
        Label83.Update()
    End Sub
    Private Sub Label35_TextChanged(sender As Object, e As EventArgs) Handles Label35.TextChanged
        Label82.Text = Format((Val(Label35.Text) * Val(mph_faktor)), "##0.0##")
        Label82.Update()
    End Sub
    Private Sub Label34_TextChanged(sender As Object, e As EventArgs) Handles Label34.TextChanged
        Label81.Text = Format((Val(Label34.Text) * Val(feet_faktor)), "##0.0##")
        Label81.Update()
    End Sub
    Private Sub Label33_TextChanged(sender As Object, e As EventArgs) Handles Label33.TextChanged
        Label80.Text = Format((Val(Label33.Text) * Val(feet_faktor)), "##0.0##")
        Label80.Update()
    End Sub
    Private Sub Label32_TextChanged(sender As Object, e As EventArgs) Handles Label32.TextChanged
        Label79.Text = Format((Val(Label32.Text) * Val(feet_faktor)), "##0.0##")
        Label79.Update()
    End Sub
    Private Sub Label31_TextChanged(sender As Object, e As EventArgs) Handles Label31.TextChanged
        Label78.Text = Format((Val(Label31.Text) * Val(mph_faktor)), "##0.0##")
        Label78.Update()
    End Sub
    Private Sub Label30_TextChanged(sender As Object, e As EventArgs) Handles Label30.TextChanged
        Label77.Text = Format((Val(Label30.Text) * Val(feet_faktor)), "##0.0##")
        Label77.Update()
    End Sub
    Private Sub Label29_TextChanged(sender As Object, e As EventArgs) Handles Label29.TextChanged
        Label76.Text = Label29.Text
        Label76.Update()
    End Sub
    Private Sub TextBox21_TextChanged(sender As Object, e As EventArgs) Handles TextBox21.TextChanged

        ' Multiplies the count by 3.7 and 4.2 and keeps two or three decimals, so "4" gives
        ' "14.80" and "16.80".
        TextBox19.Text = Format(Val(TextBox21.Text) * 3.7, "##0.00#")
        TextBox17.Text = Format(Val(TextBox21.Text) * 4.2, "##0.00#")
        ' This handler and the TextBox26 one both write the shared Anzahl_Akkuzellen and
        ' Var_AkkuMaxV, so whichever box was edited last decides the values. Var_AkkuMaxV receives
        ' the formatted text, not the raw product.
        Anzahl_Akkuzellen = Val(TextBox21.Text)
        Var_AkkuMaxV = TextBox17.Text

    End Sub
    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged

        TextBox24.Text = Format(Val(TextBox26.Text) * 3.7, "##0.00#")
        TextBox22.Text = Format(Val(TextBox26.Text) * 4.2, "##0.00#")
        Anzahl_Akkuzellen = Val(TextBox26.Text)
        Var_AkkuMaxV = TextBox22.Text

    End Sub
    Private Sub Label265_TextChanged(sender As Object, e As EventArgs) Handles Label265.TextChanged


    End Sub
    Private Sub Label212_TextChanged(sender As Object, e As EventArgs) Handles Label212.TextChanged

        ' Copies the text into Flugzeit and repaints it at once.
        Flugzeit.Text = Label212.Text
        Flugzeit.Update()

    End Sub
    Private Sub Label183_TextChanged(sender As Object, e As EventArgs) Handles Label183.TextChanged

    End Sub
    Private Sub Label270_TextChanged(sender As Object, e As EventArgs) Handles Label270.TextChanged
        ' Label270 holds millivolts, so 3842 becomes "3.84V". Changing this text fires the handler
        ' below, which updates the bar.
        Kapazitätsanzeigetext.Text = Format(Val(Label270.Text) / 1000, "#0.00") & "V"
    End Sub
    Private Sub Kapazitätsanzeigetext_TextChanged(sender As Object, e As EventArgs) Handles Kapazitätsanzeigetext.TextChanged
        Try
            ' The bar moves only for readings above 3000. Lower or empty readings leave its
            ' previous value, and the colour is then judged from that old value. A reading outside
            ' the bar's Minimum–Maximum makes setting Value throw; the empty Catch swallows it,
            ' and the colour update is skipped.
            If Val(Label270.Text) > 3000 Then Kapazitätsanzeige.Value = Val(Label270.Text)
            Dim balken As Double = Kapazitätsanzeige.Value / 1000
            Debug.WriteLine(Kapazitätsanzeigetext.Text)
            ' Colour bands in volts: 3.7 and up is Lime, 3.5 to under 3.7 is GreenYellow, above
            ' 3.3 to under 3.5 is OrangeRed, and under 3.3 is Red. Exactly 3.3 matches no branch
            ' and keeps the current colour. For example, 3842 mV gives 3.842, which is Lime.
            If balken >= 3.7 Then Kapazitätsanzeige.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then Kapazitätsanzeige.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then Kapazitätsanzeige.ForeColor = Color.OrangeRed Else If balken < 3.3 Then Kapazitätsanzeige.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label271_TextChanged(sender As Object, e As EventArgs) Handles Label271.TextChanged
        ' Same millivolt-to-volt formatting for the other readings. Each result label's
        ' TextChanged below drives its own progress bar.
        Label147.Text = Format(Val(Label271.Text) / 1000, "#0.00") & "V"

    End Sub
    Private Sub Label272_TextChanged(sender As Object, e As EventArgs) Handles Label272.TextChanged
        Label154.Text = Format(Val(Label272.Text) / 1000, "#0.00") & "V"

    End Sub
    Private Sub Label273_TextChanged(sender As Object, e As EventArgs) Handles Label273.TextChanged
        Label220.Text = Format(Val(Label273.Text) / 1000, "#0.00") & "V"

    End Sub
    Private Sub Label277_TextChanged(sender As Object, e As EventArgs) Handles Label277.TextChanged
        Label422.Text = Format(Val(Label277.Text) / 1000, "#0.00") & "V"

    End Sub
    Private Sub Label274_TextChanged(sender As Object, e As EventArgs) Handles Label274.TextChanged
        Label424.Text = Format(Val(Label274.Text) / 1000, "#0.00") & "V"

    End Sub
    Private Sub Label424_TextChanged(sender As Object, e As EventArgs) Handles Label424.TextChanged
        Try
            ' Uses the same thresholds and colours as the Kapazitätsanzeige handler, but reads
            ' Label274 rather than its own text. When TextBox11 writes Label424 directly, this
            ' handler still runs, but the bar still follows Label274.
            If Val(Label274.Text) > 3000 Then ProgressBar7.Value = Val(Label274.Text)
            Dim balken As Double = ProgressBar7.Value / 1000
            Debug.WriteLine(Label274.Text)
            If balken >= 3.7 Then ProgressBar7.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then ProgressBar7.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then ProgressBar7.ForeColor = Color.OrangeRed Else If balken < 3.3 Then ProgressBar7.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label422_TextChanged(sender As Object, e As EventArgs) Handles Label422.TextChanged
        Try
            If Val(Label277.Text) > 3000 Then ProgressBar6.Value = Val(Label277.Text)
            Dim balken As Double = ProgressBar6.Value / 1000
            Debug.WriteLine(Label277.Text)
            If balken >= 3.7 Then ProgressBar6.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then ProgressBar6.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then ProgressBar6.ForeColor = Color.OrangeRed Else If balken < 3.3 Then ProgressBar6.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label220_TextChanged(sender As Object, e As EventArgs) Handles Label220.TextChanged
        Try
            If Val(Label273.Text) > 3000 Then ProgressBar5.Value = Val(Label273.Text)
            Dim balken As Double = ProgressBar5.Value / 1000
            Debug.WriteLine(Label273.Text)
            If balken >= 3.7 Then ProgressBar5.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then ProgressBar5.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then ProgressBar5.ForeColor = Color.OrangeRed Else If balken < 3.3 Then ProgressBar5.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label154_TextChanged(sender As Object, e As EventArgs) Handles Label154.TextChanged
        Try
            If Val(Label272.Text) > 3000 Then ProgressBar4.Value = Val(Label272.Text)
            Dim balken As Double = ProgressBar4.Value / 1000
            Debug.WriteLine(Label272.Text)
            If balken >= 3.7 Then ProgressBar4.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then ProgressBar4.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then ProgressBar4.ForeColor = Color.OrangeRed Else If balken < 3.3 Then ProgressBar4.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label147_TextChanged(sender As Object, e As EventArgs) Handles Label147.TextChanged
        Try
            If Val(Label271.Text) > 3000 Then ProgressBar3.Value = Val(Label271.Text)
            Dim balken As Double = ProgressBar3.Value / 1000
            Debug.WriteLine(Label271.Text)
            If balken >= 3.7 Then ProgressBar3.ForeColor = Color.Lime Else If balken < 3.7 And balken >= 3.5 Then ProgressBar3.ForeColor = Color.GreenYellow Else If balken < 3.5 And balken > 3.3 Then ProgressBar3.ForeColor = Color.OrangeRed Else If balken < 3.3 Then ProgressBar3.ForeColor = Color.Red
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextBox11_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox11.TextChanged

        ' Writing Label424 here triggers its handler, which updates ProgressBar7 from Label274,
        ' not from this text.
        Label424.Text = TextBox11.Text

    End Sub
    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Runs on every repaint and reapplies visibility from the shared settings. Form1_Activated
        ' passes the same values through UCase and compares them with "TRUE"; here they are
        ' assigned to Visible directly.
        PictureBox5.Visible = NoFlyZone
        Ballon1.Visible = Ballons
        Ballon2.Visible = Ballons
        HB1.Visible = Helikopter
        HB2.Visible = Helikopter
    End Sub
    Private Sub GMap1_MouseWheel(sender As Object, e As MouseEventArgs) Handles GMap1.MouseWheel
        ' Keeps Kartenzoom in step when the user zooms with the wheel. The map's zoom must lie
        ' within Kartenzoom's range, or setting Value throws.
        Kartenzoom.Value = GMap1.Zoom
    End Sub
    Private Sub GMap1_OnMarkerClick(item As GMap.NET.WindowsForms.GMapMarker, e As MouseEventArgs) Handles GMap1.OnMarkerClick

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The index order must match the order of ComboBox1's items. An index outside 0–7,
        ' including -1 when nothing is selected, leaves the current provider in place.
        Select Case ComboBox1.SelectedIndex
            Case 0
                GMap1.MapProvider = GMapProviders.OpenStreetMapQuestHybrid
            Case 1
                GMap1.MapProvider = GMapProviders.GoogleTerrainMap
            Case 2
                GMap1.MapProvider = GoogleMapProvider.Instance
            Case 3
                GMap1.MapProvider = GMapProviders.OpenStreetMap
            Case 4
                GMap1.MapProvider = GMapProviders.WikiMapiaMap
            Case 5
                GMap1.MapProvider = GMapProviders.BingHybridMap
            Case 6
                GMap1.MapProvider = GMapProviders.BingMap
            Case 7
                GMap1.MapProvider = GMapProviders.BingSatelliteMap
        End Select
    End Sub
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' These settings are compared as upper-cased text, so "true", "True" and "TRUE" all enable
        ' the option and anything else disables it.
        If UCase(MapMove) = "TRUE" Then GMap1.CanDragMap = True : Else GMap1.CanDragMap = False

        If UCase(Helikopter) = "TRUE" Then
            HB1.Visible = True
            HB2.Visible = True
        Else
            HB2.Visible = False
            HB1.Visible = False
        End If


        If UCase(NoFlyZone) = "TRUE" Then PictureBox5.Visible = True : Else PictureBox5.Visible = False

        If UCase(Ballons) = "TRUE" Then
            Ballon1.Visible = True
            Ballon2.Visible = True
        Else
            Ballon2.Visible = False
            Ballon1.Visible = False
        End If

        ' Overlays are rebuilt before Ini_Speichern runs. Clearing the flag makes the save happen
        ' once per request rather than on every later activation.
        If IniSpeichernFlag Then
            SetzeOverlays()
            Ini_Speichern()
            IniSpeichernFlag = False
        End If
    End Sub
    Private Sub Label70_TextChanged(sender As Object, e As EventArgs) Handles Label70.TextChanged

        Form8.Label7.Text = Label70.Text

    End Sub
    Private Sub Label49_TextChanged(sender As Object, e As EventArgs) Handles Label49.TextChanged

        ' Label70 then forwards the text to Form8.Label7 through its own handler, so one write to
        ' Label49 updates three places. Label201 gets the same text with a "V" suffix.
        Label70.Text = (Label49.Text)
        Label201.Text = Label49.Text & "V"

    End Sub
    Private Sub GMap1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles GMap1.MouseDoubleClick
        ' Ignored while Animation_Laeuft or SyncronPlay is set, so a double-click cannot restart
        ' playback mid-run.
        If Animation_Laeuft Or SyncronPlay Then Exit Sub

        ' With RadioButton5 the user's von/bis range is kept but clamped: a bis above Label57's
        ' value is cut to it, and a von below 1 becomes 1. For example, von 0 and bis 5000 with
        ' Label57 at 4200 give 1 to 4200. Otherwise the range is reset to the whole span from 1 to
        ' Label57.
        If RadioButton5.Checked Then
            If von.Text <> "" And bis.Text <> "" Then
                If Val(bis.Text) > Val(Label57.Text) Then bis.Text = Label57.Text
                If Val(von.Text) < 1 Then von.Text = "1"
            Else
                MsgBox("Felder von/bis dürfen für die ausgewählte Aktion nicht leer sein!")
                Exit Sub
            End If
        Else
            von.Text = "1"
            bis.Text = Label57.Text
        End If
        ' When var_MapDoppelklick upper-cases to "TRUE", each double-click toggles CheckBox1, so
        ' the test below alternates between starting and stopping.
        If UCase(var_MapDoppelklick) = "TRUE" Then
            CheckBox1.Checked = Not (CheckBox1.Checked)
        End If
        ' Playback and Timer1 start only if CheckBox1 is checked and TextBox13 is not empty.
        ' Otherwise the timer stops and HScrollBar1 rewinds to 1.
        If CheckBox1.Checked = True And TextBox13.Text <> "" Then
            AxWindowsMediaPlayer2.Ctlcontrols.play()
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
            HScrollBar1.Value = 1
        End If
    End Sub
    Public Sub VollbildansichtAusschaltenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VollbildansichtAusschaltenToolStripMenuItem.Click

        ' Window state and border change only when opt_BildschirmVollbild is set; the panel, label
        ' and menu changes below always run. The Refresh calls repaint the form between each
        ' window change.
        If opt_BildschirmVollbild Then
            WindowState = FormWindowState.Normal
            [Refresh]()
            FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Height = 753
            [Refresh]()
        End If

        ToolStripMenuItem9.Enabled = True
        ToolStripMenuItem23.Enabled = True
        VideoToolStripMenuItem.Enabled = True
        LogdateiAnalysierenToolStripMenuItem.Enabled = True

        Panel5.Visible = True
        VollbildansichtAusschaltenToolStripMenuItem.Checked = True
        VollbildansichtEinschaltenToolStripMenuItem.Checked = False
        VideoToolStripMenuItem.Enabled = True
        Panel1.Visible = True
        Panel2.Visible = True
        Panel6.Visible = True
        Label430.Visible = True
        Label429.Visible = True
        Label433.Visible = True
        Label431.Visible = True
        Label427.Visible = True
        Label426.Visible = True
        Label432.Visible = True
        Label428.Visible = True
        Panel44.Visible = False
        Panel46.Visible = True
        ' Undocking and reloading redraw the map for its changed size, and any resulting Resize
        ' event repositions the crosshair.
        GMap1.Dock = DockStyle.None
        GMap1.ReloadMap()
        GMap1.Refresh()

    End Sub
    Private Sub VollbildansichtEinschaltenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VollbildansichtEinschaltenToolStripMenuItem.Click

        ' The border is removed before maximising, with a repaint in between. The four menu items
        ' and both Zusatz_Richtungsanzeige controls are switched off only in this branch, and the
        ' Ausschalten handler re-enables those menu items.
        If opt_BildschirmVollbild Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            [Refresh]()


            WindowState = FormWindowState.Maximized
            [Refresh]()

            ToolStripMenuItem9.Enabled = False
            ToolStripMenuItem23.Enabled = False
            VideoToolStripMenuItem.Enabled = False
            LogdateiAnalysierenToolStripMenuItem.Enabled = False

            Zusatz_Richtungsanzeige1.Visible = False
            Zusatz_Richtungsanzeige2.Visible = False
        End If
        Panel5.Visible = False
        ' Blank von/bis fields are filled with the full range from 1 to Label57, so the
        ' RadioButton5 check in the double-click handler finds them filled.
        If Trim(bis.Text) = "" Then bis.Text = Label57.Text
        If Trim(von.Text) = "" Then von.Text = "1"
        VollbildansichtAusschaltenToolStripMenuItem.Checked = False
        VollbildansichtEinschaltenToolStripMenuItem.Checked = True
        VideoToolStripMenuItem.Enabled = False

        Panel1.Visible = False
        Panel2.Visible = False
        Panel6.Visible = False
        Label430.Visible = False
        Label429.Visible = False
        Label433.Visible = False
        Label431.Visible = False
        Label427.Visible = False
        Label426.Visible = False
        Label432.Visible = False
        Label428.Visible = False
        Panel44.Visible = True
        Panel46.Visible = False
        Panel44.Update()
        ' Docking with Fill lets the map take the space freed by the hidden panels, and its Resize
        ' handler then recentres the crosshair.
        GMap1.Dock = DockStyle.Fill
        GMap1.ReloadMap()
        GMap1.Refresh()
    End Sub

    Private Sub GMap1_Resize(sender As Object, e As EventArgs) Handles GMap1.Resize
        GMap1.Update()
        ' The horizontal line sits 2 pixels below the map's vertical centre. Int truncates, so a
        ' 601-pixel-high map gives GMap1.Top + 302.
        Fadenkreuz_h.Top = GMap1.Top + 2 + Int(GMap1.Height / 2)
        Fadenkreuz_h.Width = GMap1.Width
        Fadenkreuz_h.Left = GMap1.Left
        Fadenkreuz_h.BackColor = var_KreuzFarbe

        Fadenkreuz_v.Top = GMap1.Top
        Fadenkreuz_v.Width = 1
        Fadenkreuz_v.Height = GMap1.Height
        ' The vertical line is 1 pixel wide and offset the same way, 2 pixels right of the
        ' truncated horizontal centre.
        Fadenkreuz_v.Left = GMap1.Left + 2 + Int(GMap1.Width / 2)
        Fadenkreuz_v.BackColor = var_KreuzFarbe
        ' Both labels are centred on the crossing point by subtracting half their own size. With a
        ' line width of 1 the half-width term is 0.5, and the Double sum is rounded when assigned
        ' to the Integer Top and Left.
        Label465.Top = Fadenkreuz_h.Top - Label465.Height / 2
        Label465.Left = Fadenkreuz_v.Left + 1 - Fadenkreuz_v.Width / 2 - Label465.Width / 2

        Label466.Top = Fadenkreuz_h.Top + 1 - Label466.Height / 2
        Label466.Left = Fadenkreuz_v.Left + 1 - Fadenkreuz_v.Width / 2 - Label466.Width / 2

        Label465.BackColor = var_KreuzFarbe
        Label466.BackColor = var_KreuzFarbe
        Label434.Top = GMap1.Top + (GMap1.Height - Label434.Height - 10)

        ' Kopterbild1 is pinned 5 pixels inside the map's top-right corner and follows it on every
        ' resize.
        Kopterbild1.Top = GMap1.Top + 5
        Kopterbild1.Left = GMap1.Left + (GMap1.Width - Kopterbild1.Width - 5)
        ' Above 400 pixels of map height, Form8 is placed 10 pixels in from this form's
        ' bottom-left corner. At 400 or less, Form8 and Panel48 are hidden and the two labels go
        ' back to fixed positions.
        If GMap1.Height > 400 Then
            Form8.Top = Me.Top + Me.Height - Form8.Height - 10
            Form8.Left = Me.Left + 10
            Label116.Top = GMap1.Height + 10
            Label115.Top = GMap1.Height + 20
        Else
            Label116.Top = 681
            Label115.Top = 695
            Form8.Visible = False
            Panel48.Visible = False
        End If

    End Sub
    Private Sub AnToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AnToolStripMenuItem1.Click
        ' This item hides both crosshair lines and their labels, while the Aus item below shows
        ' the lines but keeps the labels hidden. Each handler sets the check marks so that only
        ' the chosen one of the four crosshair items is checked.
        Fadenkreuz_h.Visible = False
        Fadenkreuz_v.Visible = False
        Label465.Visible = False
        Label466.Visible = False

        AnToolStripMenuItem1.Checked = True
        AusToolStripMenuItem1.Checked = False
        KreuzDickToolStripMenuItem.Checked = False
        KreuzGrossdickToolStripMenuItem.Checked = False
    End Sub
    Private Sub AusToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AusToolStripMenuItem1.Click
        Fadenkreuz_h.Visible = True
        Fadenkreuz_v.Visible = True
        Label465.Visible = False
        Label466.Visible = False

        AnToolStripMenuItem1.Checked = False
        AusToolStripMenuItem1.Checked = True
        KreuzDickToolStripMenuItem.Checked = False
        KreuzGrossdickToolStripMenuItem.Checked = False
    End Sub
End Class
