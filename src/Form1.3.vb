' Shows flight-log values on the form, splits signed readings into separate positive and negative
' labels, resets every display to an empty state, and starts analyses, animation and video
' playback from buttons. The TextChanged handlers form chains: setting Label67 fills Label126 or
' Label123, and those in turn fill Label129 or Label131, so one assignment can change up to four
' labels. AlleDatenNullen first writes the raw labels and then derives the display labels from
' them, so the derived texts, including Label67 and Label66, take part in the same chains. The
' analysis buttons depend on var_AnalyseArt being set before Analysiere runs, and on reading
' ListView1 only after it returns.
Imports System.IO
Imports Timer = System.Threading.Timer
Imports System.Threading 'damit wird der Namensraum für die Verwendung importiert.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Label"
    ' Code INSIDE the between the start tags and #End Region tag can be collapsed.


    Private Sub Label67_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label67.TextChanged
        ' The text is read with the current culture's decimal separator, falling back to Val.
        ' Empty or non-numeric text reads as 0 and hides both labels, just as zero does.
        If ZahlWert(Label67.Text) > 0 Then
            ' A positive value is copied to Label126, which raises Label126_TextChanged, so
            ' Label129 is filled and Label131 hidden. TextChanged fires only when the text really
            ' differs, so repeating the same value does not re-run the chain.
            Label126.Text = Label67.Text
            Label126.Visible = True
            Label123.Visible = False
        ElseIf ZahlWert(Label67.Text) < 0 Then
            ' A negative value goes to Label123 instead, and its handler moves it on to Label131
            ' and hides Label129.
            Label123.Text = Label67.Text
            Label123.Visible = True
            Label126.Visible = False
        ElseIf ZahlWert(Label67.Text) = 0 Then
            ' Zero hides the downstream Label129 and Label131 as well, because changing visibility
            ' alone raises no TextChanged on Label126 or Label123 to clear them.
            Label126.Visible = False
            Label123.Visible = False
            Label129.Visible = False
            Label131.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Parses with the current culture and Float style, which allows a sign, a decimal point and an
    ''' exponent but no thousands separators. If that fails, Val reads the leading digits with '.'
    ''' as the decimal point and returns 0 for text with no digits. Example: "1,5" under a German
    ''' culture gives 1.5, but under en-US TryParse fails and Val stops at the comma, giving 1.
    ''' </summary>
    Private Function ZahlWert(text As String) As Double
        Dim wert As Double
        If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, wert) Then
            Return wert
        End If
        Return Val(text)
    End Function

    ''' <summary>
    ''' Toggles the second direction panel and keeps it on top. It is placed at 397, below the first
    ''' panel, only when the first panel is visible and the second is about to be shown. In every
    ''' other case it sits at 215, and the last check forces 215 whenever the first panel is hidden.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Zusatz_Richtungsanzeige2.BringToFront()
        If (Zusatz_Richtungsanzeige1.Visible = True) And (Not Zusatz_Richtungsanzeige2.Visible = True) Then
            Zusatz_Richtungsanzeige2.Top = 397
        Else
            Zusatz_Richtungsanzeige2.Top = 215
        End If
        Zusatz_Richtungsanzeige2.Visible = Not Zusatz_Richtungsanzeige2.Visible
        If Zusatz_Richtungsanzeige1.Visible = False Then
            Zusatz_Richtungsanzeige2.Top = 215
        End If
    End Sub

    Private Sub Label126_Click(sender As System.Object, e As System.EventArgs) Handles Label126.Click

    End Sub

    ''' <summary>
    ''' Only positive or zero values are handled here. A negative value leaves Label129 and Label131
    ''' as they were.
    ''' </summary>
    Private Sub Label126_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label126.TextChanged
        If ZahlWert(Label126.Text) > 0 Then
            Label129.Text = Label126.Text
            Label129.Visible = True
            Label131.Visible = False
        ElseIf ZahlWert(Label126.Text) = 0 Then
            Label129.Visible = False
        End If
    End Sub

    Private Sub Label123_Click(sender As System.Object, e As System.EventArgs) Handles Label123.Click

    End Sub

    ''' <summary>
    ''' The else branch checks visibility rather than the value, so Label131 is hidden only once
    ''' Label123 itself has been hidden.
    ''' </summary>
    Private Sub Label123_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label123.TextChanged
        If ZahlWert(Label123.Text) < 0 Then
            Label131.Text = Label123.Text
            Label131.Visible = True
            Label129.Visible = False
        ElseIf Label123.Visible = False Then
            Label131.Visible = False
        End If
    End Sub

    Private Sub Label66_Click(sender As System.Object, e As System.EventArgs) Handles Label66.Click

    End Sub

    ''' <summary>
    ''' Works like Label67_TextChanged but splits straight into Label130 and Label132, with no
    ''' second stage.
    ''' </summary>
    Private Sub Label66_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label66.TextChanged
        If ZahlWert(Label66.Text) > 0 Then
            Label130.Text = Label66.Text
            Label130.Visible = True
            Label132.Visible = False
        ElseIf ZahlWert(Label66.Text) < 0 Then
            Label132.Text = Label66.Text
            Label132.Visible = True
            Label130.Visible = False
        ElseIf ZahlWert(Label66.Text) = 0 Then
            Label130.Visible = False
            Label132.Visible = False
        End If
    End Sub

    Private Sub Label46_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label73_Click(sender As System.Object, e As System.EventArgs) Handles Label73.Click

    End Sub
    Private Sub Label56_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Mirrors the scroll position with a floor of zero, for example -3 gives "0". Writing
    ''' Label56.Text here raises the event again, but the second pass writes the same text, so the
    ''' recursion stops there.
    ''' </summary>
    Private Sub Label56_TextChanged(sender As System.Object, e As System.EventArgs)
        If HScrollBar1.Value > 0 Then
            Label56.Text = Format(HScrollBar1.Value, "###0")
        ElseIf HScrollBar1.Value <= 0 Then
            Label56.Text = Format(0, "###0")
        End If
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs)

    End Sub
#End Region
    ''' <summary>
    ''' Returns the form to its no-data state. Raw value labels are set first, and the display
    ''' labels are then computed from them, so every derived text reflects the zeroed values and not
    ''' the previous ones.
    ''' </summary>
    Public Sub AlleDatenNullen()
        Label39.Text = "0"
        Label38.Text = "0"
        Label37.Text = "0"
        Label36.Text = "0"
        Label35.Text = "0"
        Label34.Text = "0"
        Label33.Text = "0"
        Label32.Text = "0"
        Label31.Text = "0"
        Label30.Text = "0"
        Label29.Text = "0"
        Label28.Text = "unknown"
        Label27.Text = "unknown"
        Label52.Text = "0"
        ' Label52's warning colour is cleared by copying the neutral background of Label45.
        Label52.BackColor = Label45.BackColor
        Label51.Text = "0"
        Label50.Text = "0"
        Label49.Text = "0"
        Label48.Text = "0"
        Label47.Text = "0"
        Label46.Text = "0"
        Label45.Text = "0"
        Label44.Text = "0"
        Label43.Text = "0"
        Label42.Text = "0"
        Label41.Text = "0"
        Label40.Text = "0"
        Label53.Text = "0"
        Label86.Text = Label39.Text
        Label85.Text = Label38.Text

        ' Val reads the factor with '.' as the decimal point whatever the culture. The "##0.0##"
        ' format always shows at least one integer digit and one decimal and at most three
        ' decimals, so 0 becomes "0.0" and 2.5 becomes "2.5".
        Label84.Text = Format(Val(Label37.Text) * Val(feet_faktor), "##0.0##")
        Label83.Text = Format(Val(Label36.Text) * Val(feet_faktor), "##0.0##")
        Label82.Text = Format(Val(Label35.Text) * Val(mph_faktor), "##0.0##")
        Label81.Text = Format(Val(Label34.Text) * Val(feet_faktor), "##0.0##")

        Label62.Text = Label41.Text
        Label80.Text = Format(Val(Label33.Text) * Val(feet_faktor), "##0.0##")
        Label79.Text = Format(Val(Label32.Text) * Val(feet_faktor), "##0.0##")
        Label78.Text = Format(Val(Label31.Text) * Val(mph_faktor), "##0.0##")
        Label77.Text = Format(Val(Label30.Text) * Val(feet_faktor), "##0.0##")

        Label76.Text = Label29.Text
        Label75.Text = "unbekannt"
        Label74.Text = "unbekannt"
        Label61.Text = Label40.Text

        Label73.Text = Label52.Text
        Label73.BackColor = Label45.BackColor
        Label72.Text = Label51.Text
        Label71.Text = Label50.Text
        Label70.Text = Label49.Text
        Label69.Text = Label48.Text
        Label59.Text = Label53.Text

        Label68.Text = Label47.Text
        ' Label67 becomes "0.0", which ZahlWert reads as 0, so its handler hides Label126,
        ' Label123, Label129 and Label131. If the text was already "0.0", no event fires and the
        ' labels stay as they were.
        Label67.Text = Format(Val(Label46.Text) * Val(mph_faktor), "##0.0##")
        Label66.Text = Format(Val(Label45.Text) * Val(mph_faktor), "##0.0##")
        Label65.Text = Format(Val(Label44.Text) * Val(mph_faktor), "##0.0##")
        Label64.Text = Label43.Text
        Label63.Text = Label42.Text

        ' Assigning a ProgressBar Value outside Minimum..Maximum throws, so each of these bars
        ' needs a Maximum of at least 3000.
        Kapazitätsanzeige.Value = 3000
        ProgressBar3.Value = 3000
        ProgressBar4.Value = 3000
        ProgressBar5.Value = 3000
        ProgressBar6.Value = 3000

        ProgressBar7.Value = 3000

        Label147.Text = "0"
        Label154.Text = "0"
        Label220.Text = "0"
        Label422.Text = "0"
        Label424.Text = "0"
        Kapazitätsanzeigetext.Text = "0"

        Label408.Text = ""
        Label407.Text = ""
        Label406.Text = ""
        Label405.Text = "unbekannt"
        Label404.Text = ""
        Label403.Text = ""
        Label402.Text = ""
        Label401.Text = ""
        Label400.Text = "No Data"
        Label399.Text = "No Data"
        Label398.Text = ""
        Label397.Text = ""
        Label396.Text = ""
        Label394.Text = ""
        Label392.Text = ""
        Label390.Text = ""
        Label388.Text = ""
        Label386.Text = ""
        Label379.Text = ""
        Label377.Text = ""
        Label375.Text = ""
        Label383.Text = ""
        Label381.Text = ""
        Label284.Text = ""
        Label269.Text = "unbekannt"

        Label409.Text = ""
        Label350.Text = ""
        TextBox13.Text = ""
        Flugzeit.Text = "00:00"

        Label44.Text = "0"
        Label46.Text = "0"
        ' The integer 0 converts implicitly to False, which disables the button.
        Button1.Enabled = 0
        Button2.Enabled = 0
        Button20.Enabled = 0
        Button24.Enabled = 0
        GPSAnzeige.Button3.Enabled = 0
        GPSAnzeige.Button5.Enabled = 0

        Button6.Enabled = 0
        Button7.Enabled = 0
        Button8.Enabled = 0
        GPSAnzeige.ZeigeGPX.Enabled = 0
        GPSAnzeige.Button5.Enabled = 0
        GPSAnzeige.Button3.Enabled = 0
        GPSAnzeige.Button2.Enabled = 0
        GPSAnzeige.Label4.Text = "00000"
        GPSAnzeige.Panel1.Visible = False
        Label57.Text = "0"
        Panel3.Enabled = 0

        Zusatz_Richtungsanzeige1.Visible = False
        Zusatz_Richtungsanzeige2.Visible = False

        T_OpenFileName.Text = ""
        GPSAnzeige.GPSOriginal.Text = ""
        GPSAnzeige.GPSFormatiert.Text = ""

        ' Collapsing the range to 0..0 also pulls the scroll bar's Value down to 0.
        HScrollBar1.Minimum = 0
        HScrollBar1.Maximum = 0

        ' Removes all drawn overlays before the map is reloaded, so no track from a previous file
        ' remains.
        GMap1.Overlays.Clear()
        GMap1.ReloadMap()
        ' Maximum is set before Value, because a Value above the old Maximum would throw.
        Hoehenanzeige.Maximum = 100
        Hoehenanzeige.Value = 100

        ' Clear removes both the items and the columns of the list.
        ListView1.Clear()
        Label464.Text = "Keine Daten"
        Label462.Text = "Informationen hier !"
        PictureBox7.Image = Nothing


        ' The bars are set to 3000 a second time, and ProgressBar8 is emptied to 0.
        Kapazitätsanzeige.Value = 3000
        ProgressBar3.Value = 3000
        ProgressBar4.Value = 3000
        ProgressBar5.Value = 3000
        ProgressBar6.Value = 3000
        ProgressBar7.Value = 3000
        ProgressBar8.Value = 0
        Label283.Text = ""
        ' The neutral status images are brought forward and shown, while the green and red
        ' variants for satellites, battery and the third indicator are hidden.
        PictureBox9.BringToFront()
        PictureBox10.BringToFront()
        PictureBox12.BringToFront()
        PictureBox12.Visible = True
        PictureBoxSatGruen.Visible = False
        PictureBoxSatRot.Visible = False
        PictureBox10.Visible = True
        PictureBoxAkkuGruen.Visible = False
        PictureBoxAkkuRot.Visible = False
        PictureBox9.Visible = True
        PictureBox13gruen.Visible = False
        PictureBox13rot.Visible = False
        Button27.Enabled = False

    End Sub

    Private Sub T_OpenFileName_Enter(sender As Object, e As System.EventArgs) Handles T_OpenFileName.Enter

    End Sub

    Private Sub T_OpenFileName_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles T_OpenFileName.TextChanged

    End Sub

    ''' <summary>
    ''' Color equality compares the Color structure, not only its ARGB value, so only the named
    ''' colours Lime, OrangeRed and Red match. Any other colour leaves the previous tooltip in
    ''' place.
    ''' </summary>
    Private Sub Label70_BackColorChanged(sender As Object, e As System.EventArgs) Handles Label70.BackColorChanged
        If Label70.BackColor = Color.Lime Then
            ToolTip1.SetToolTip(Label70, " Alles OK ! ")
        ElseIf Label70.BackColor = Color.OrangeRed Then
            ToolTip1.SetToolTip(Label70, " WARNUNG ! " & vbNewLine & " Entladen Sie den Akku unter Last nie weiter als 3,3V pro Zelle. " & vbNewLine & " Im Ruhezustand (gemessen ohne Belastung) sollte die Spannung " & vbNewLine & " pro Zelle nicht unter 3,3V liegen. " & vbNewLine & " Eine tiefere Entladung führt zur Zerstörung des Akkus. ")
        ElseIf Label70.BackColor = Color.Red Then
            ToolTip1.SetToolTip(Label70, " Außerst kritischer Akkuladezustand ! " & vbNewLine & " Akku-Entladungen unter 3,3V pro Zelle. " & vbNewLine & " führt mit Sicherheit zur Akkuzellenbeschädigung ! " & vbNewLine & " Unbedingt vor weiterer Anwendung überprüfen ! ")
        End If
    End Sub

    Private Sub Label70_Click(sender As System.Object, e As System.EventArgs) Handles Label70.Click

    End Sub

    Private Sub RectangleShape3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same colour-to-tooltip mapping as Label70_BackColorChanged, applied to Label49, with
    ''' slightly different wording for the critical case.
    ''' </summary>
    Private Sub Label49_BackColorChanged(sender As Object, e As System.EventArgs)
        If Label49.BackColor = Color.Lime Then
            ToolTip1.SetToolTip(Label49, " Alles OK ! ")
        ElseIf Label49.BackColor = Color.OrangeRed Then
            ToolTip1.SetToolTip(Label49, " WARNUNG ! " & vbNewLine & " Entladen Sie den Akku unter Last nie weiter als 3,3V pro Zelle. " & vbNewLine & " Im Ruhezustand (gemessen ohne Belastung) sollte die Spannung " & vbNewLine & " pro Zelle nicht unter 3,3V liegen. " & vbNewLine & " Eine tiefere Entladung führt zur Zerstörung des Akkus. ")
        ElseIf Label49.BackColor = Color.Red Then
            ToolTip1.SetToolTip(Label49, " Außerst kritischer Akkuzustand ! " & vbNewLine & " Akku-Entladung unter 3,3V pro Zelle. " & vbNewLine & " Mit Sicherheit wird das Akku beschädigt ! " & vbNewLine & " Unbedingt vor weiterer Anwendung überprüfen ! ")
        End If

    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label49_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' var_AnalyseArt must be set before Analysiere runs, and the count is read afterwards, so
    ''' Label462 shows the number of ListView1 rows present after the analysis. The results tab is
    ''' then selected.
    ''' </summary>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        'C-m-1-1 (rot)
        var_AnalyseArt = 4
        PictureBox7.Image = Button18.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub TabPage2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        ' With two strings, Debug.WriteLine treats the first as the message and the second as the
        ' category, so the output reads "Y: X". Calls to Debug are kept only in builds where DEBUG
        ' is defined.
        System.Diagnostics.Debug.WriteLine(Format(e.Location.X, "###0"), Format(e.Location.Y, "####0"))
    End Sub


    Private Sub ProgressBar1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ProgressBar1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        ' Same cursor-position trace as TabPage2_MouseMove.
        System.Diagnostics.Debug.WriteLine(Format(e.Location.X, "###0"), Format(e.Location.Y, "####0"))
    End Sub

    Private Sub TextBox10_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label76_Click(sender As System.Object, e As System.EventArgs) Handles Label76.Click

    End Sub

    Private Sub Label76_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label76.TextChanged

    End Sub

    Private Sub TextBox6_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label162_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Akku_mAh_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub Button19_Click_1(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' MModus is 1 only while Animation runs, so Animation can tell this call apart from others,
    ''' and it is set back to 0 right after.
    ''' </summary>
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs)
        'C-m-2.5.18 
        MModus = 1
        Animation()
        MModus = 0

    End Sub

    ''' <summary>
    ''' Same sequence as Button18_Click, but with analysis type 6 and this button's image.
    ''' </summary>
    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        'C-m-1-1.3 ... LiPoly Akku (Rot)
        var_AnalyseArt = 6
        PictureBox7.Image = Button23.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub



    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        ' Clearing FileName first means that a cancelled dialog leaves it empty, which is how the
        ' Len check below detects that no file was chosen, since the ShowDialog result is not
        ' examined.
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.InitialDirectory = Videopfad                                 '...Directory für das Videopfad einstellen ( --> Settings)
        OpenFileDialog2.Filter = "All files (*.*)|*.*|Video (*.mp4)|*.mp4"            '...Datei-Filter setzen(z.B. Anzeige nach Video (*.mp4) )
        ' FilterIndex is 1-based, so 2 selects the "*.mp4" entry of the filter.
        OpenFileDialog2.FilterIndex = 2
        ' Puts the process's current directory back after the dialog closes, so relative paths
        ' used elsewhere are unaffected.
        OpenFileDialog2.RestoreDirectory = True
        OpenFileDialog2.ShowDialog()
        Videodateiurl.Text = OpenFileDialog2.FileName
        If Len(Videodateiurl.Text) > 0 Then                       '...Videoanzeigen wenn eine Datei ausgeswählt ist.
            AxWindowsMediaPlayer1.URL = Videodateiurl.Text
        Else                                                        '...Ansonsten Ausgabe das keine Datei ausgewählt ist.
            MsgBox("Es wurde kein Video ausgewählt!", MsgBoxStyle.Information, "Videofehler!")
            ' An empty URL leaves the player with no media loaded.
            AxWindowsMediaPlayer1.URL = ""
        End If
    End Sub

    Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub
End Class
