' Drives the main window. At load it reads the saved settings, places the window on a chosen
' monitor, and lays out scale marks, limit markers, tooltips, the image-format list and the map.
' The gauge methods each draw a needle on a new bitmap, rotated about a fixed pivot, and pass it
' to ZeigeGaugeBild, which swaps it into a PictureBox and frees the old image. Three search
' buttons scan the shared LogZeilen rows up to the bound held in Label57 and move HScrollBar1 to
' the row with a column's maximum. Other handlers run analyses, toggle panels and confirm exit
' after saving settings.
Imports System.Threading
Imports System.Media
Imports System.Net.WebRequestMethods
Imports System.Drawing.Imaging
Imports GMap.NET

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "init"
    Dim rs As New Resizer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    ''' <summary>
    ''' Runs analysis kind 3. The count is read only after Analysiere, so Label462 shows the fresh
    ''' ListView result. The format "####0" renders zero as "0" with no digit grouping.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        var_AnalyseArt = 3
        PictureBox7.Image = Button5.Image
        Call Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' End stops the process at once without the usual closing events, so the settings are
        ' written first. Answering No leaves the program running.
        Dim b As MsgBoxResult = MsgBox("Wirklich beenden?", MsgBoxStyle.YesNo, " Programm beenden")
        If b = MsgBoxResult.Yes Then
            Ini_Speichern()
            End
        End If
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' LoadIni must run first, because the steps below read values it fills, such as the monitor
    ''' options, limits, zoom, crosshair colour and place name.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadIni()

        Label316.Text = "0"


        If Screen.AllScreens.Length > 0 Then

            ' The monitor options are compared with the string "TRUE" in order, and the first
            ' match wins. opt_StartMonitorDiesen does nothing, which leaves the designer start
            ' position. Monitor 1 is used only when exactly one screen exists, and monitor 2 only
            ' when exactly two exist; otherwise the position stays unchanged.
            If opt_StartMonitorDiesen = "TRUE" Then

            ElseIf opt_StartMonitor1 = "TRUE" Then
                If Screen.AllScreens.Length = 1 Then
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = Screen.AllScreens(0).WorkingArea.Location
                    Me.PointToScreen(New Point(20, 20))
                End If
            ElseIf opt_StartMonitor2 = "TRUE" Then
                If Screen.AllScreens.Length = 2 Then
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = Screen.AllScreens(1).WorkingArea.Location
                    Me.PointToScreen(New Point(20, 20))
                End If
            End If

        End If

        GPSAnzeige.Icon = Me.Icon
        Form4.Icon = Me.Icon
        Form7.Icon = Me.Icon

        Label465.BackColor = var_KreuzFarbe
        Label466.BackColor = var_KreuzFarbe

        Fadenkreuz_h.BackColor = var_KreuzFarbe
        Fadenkreuz_v.BackColor = var_KreuzFarbe


        ' The combo box lists these six formats, with PNG preselected.
        Dim imgFormats() As ImageFormat = _
         {ImageFormat.Bmp, ImageFormat.Gif, _
          ImageFormat.Jpeg, ImageFormat.Png, _
          ImageFormat.Tiff, ImageFormat.Wmf}

        cmbSaveAs.DataSource = imgFormats
        cmbSaveAs.SelectedItem = ImageFormat.Png
        Me.Text = "GPS LogAnalyzer " & PRG_Version & "  [ Litchi (CSV) ] "

        Panel3Hinweis.Left = 358
        Panel3Hinweis.Top = 210
        Panel3Hinweis.Height = 415
        PictureBox2.Height = 420


        '------init ToolTIps-----
        Dim tt As New ToolTip()


        ' Delays are in milliseconds: a tip appears after 1 s, stays for 5 s, and reshows after
        ' 0.5 s when moving between controls. ShowAlways lets tips appear even while the form is
        ' inactive. One ToolTip instance serves all the controls below.
        tt.AutoPopDelay = 5000
        tt.InitialDelay = 1000
        tt.ReshowDelay = 500
        tt.BackColor = Color.Gold

        '--eigenen 
        tt.ToolTipTitle = " Hilfe "
        tt.ToolTipIcon = ToolTipIcon.Info
        tt.ShowAlways = True
        tt.SetToolTip(Button8, " Zeigt die Kartenposition an an welcher " + vbCrLf + " die höchste Geschwindigkeit erreicht wurde. ")
        tt.SetToolTip(Button6, " Zeigt die Kartenposition an an welcher " + vbCrLf + " die höchste Flughöhe erreicht wurde. ")
        tt.SetToolTip(Button7, " Zeigt die Kartenposition an an welcher " + vbCrLf + " die weiteste Entfernung zum Homepunkt erreicht wurde ")
        tt.SetToolTip(Button2, " Zeigt die letze erfasste und gemeldete Position an. " + vbCrLf + " ( Wichtig beim Auffinden bei Verlust) ")
        tt.SetToolTip(Button1, " Zeigt die Home-Point Koordinate und Position an. ")

        tt.SetToolTip(HScrollBar1, " Blättern durch gesamte LOG-Datei ")

        '---------------Akku Leistung setzen

        If Limits_maxHöhe = "" Then Limits_maxHöhe = 50
        If Limits_maxRadius = "" Then Limits_maxRadius = 50
        If Limits_GoHoHöhe = "" Then Limits_GoHoHöhe = 25
        If Limits_LowBatteryLevel = "" Then Limits_LowBatteryLevel = "20"
        If Limits_CriticalBatteryLevel = "" Then Limits_CriticalBatteryLevel = "15"
        If Limits_CriticalBatteryTemperatur = "" Then Limits_CriticalBatteryTemperatur = "60"


        ' A zoom of zero or less is replaced by 17.
        If KartenZoomWert <= 0 Then KartenZoomWert = 17

        '----------Höhen maker GohomotionHöhe/ setzen
        If Val(Limits_GoHoHöhe) > 0 Then
            GoH_Höhe.Top = 612 - Val(Limits_GoHoHöhe)
            Label167.Top = 612 - Val(Limits_GoHoHöhe) - 7
            GoH_Höhe.Visible = True
            Label167.Visible = True
        Else
            GoH_Höhe.Top = 612
            Label167.Top = 612 - Val(Limits_GoHoHöhe) - 7
            GoH_Höhe.Visible = False
            Label167.Visible = False

        End If


        ' A positive maximum height places Limit_Höhe the same way, so 50 gives Top 562. Otherwise
        ' Top -150 puts it above the container's visible area. Label135 is repositioned in both
        ' cases.
        If Val(Limits_maxHöhe) > 0 Then
            Limit_Höhe.Top = 612 - Val(Limits_maxHöhe)
            Label135.Top = 612 - Val(Limits_maxHöhe) - 7
        Else
            Limit_Höhe.Top = -150
            Label135.Top = 612 - Val(Limits_maxHöhe) - 7
        End If


        CheckBox10.Checked = var_PingPong
        PingPong = CBool(var_PingPong)


        ' NumericUpDown1 throws if WebVerz lies outside its Minimum..Maximum range.
        Kartenzoom.Value = KartenZoomWert
        NumericUpDown1.Value = WebVerz

        '----------StandartFlugmodus setzen
        If Limits_StandartFlugModus = "GPS" Then
            Opt_GPSMode.Checked = True
            Opt_AttiMode.Checked = False
        ElseIf Limits_StandartFlugModus = "Atti" Then
            Opt_AttiMode.Checked = True
            Opt_GPSMode.Checked = False
        ElseIf Limits_StandartFlugModus = "Manual" Then
            Opt_AttiMode.Checked = False
            Opt_GPSMode.Checked = False
        End If

        ' Scale marks use the same one pixel per unit above Panel7's top as the limit markers.
        ' Each L caption sits 7 pixels above its mark, so L100 lands at Panel7.Top - 107.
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

        '-----------------------------
        HB1.Top = Panel7.Top - 150 - 7
        ' HB1 and HB2 share the offsets of the 150 and 300 captions, and Ballon1 shares the offset
        ' of the 350 caption.
        HB2.Top = Panel7.Top - 300 - 7
        Ballon1.Top = Panel7.Top - 350 - 7

        ' Both language variants of each panel are stacked at the same spot, so whichever one is
        ' made visible appears in the same place.
        PanelVCTechDE.Top = 6
        PanelVCTechDE.Left = 9

        PanelVCTechUK.Top = 6
        PanelVCTechUK.Left = 9


        weiterENG.Top = 2
        weiterENG.Left = 2

        PanelModellUK.Top = 278
        PanelModellDE.Top = 278
        PanelModellUK.Left = 3
        PanelModellDE.Left = 3
        WeiterDE.Top = 2
        WeiterDE.Left = 2

        Label321.Text = ""
        Label320.Text = ""
        BufferDS.Text = ""

        Panel5.Top = 625
        BerichtDrucken.Left = 345

        ProgressBar8.Minimum = 0
        ProgressBar8.Maximum = 100

        Panel4.Left = 367
        Panel4.Top = 216
        Panel4.Height = 434
        Panel4.Width = 868

        AxWindowsMediaPlayer1.Left = 0
        AxWindowsMediaPlayer1.Top = 20
        AxWindowsMediaPlayer1.Width = 868
        AxWindowsMediaPlayer1.Height = 388

        ' SelectedIndex 5 needs at least six items in ComboBox1, otherwise it throws. The text is
        ' then set to match that item.
        ComboBox1.SelectedIndex = 5
        ComboBox1.Text = CStr(ComboBox1.SelectedItem)


        ' Map tiles come from the Bing hybrid provider, and ServerOnly mode makes GMap.NET fetch
        ' from the server rather than a local cache. A stored place name is geocoded to centre the
        ' map before the zoom is set to 17, within a limit of 30.
        With GMap1
            .MapProvider = GMap.NET.MapProviders.GMapProviders.BingHybridMap
            GMaps.Instance.Mode = GMap.NET.AccessMode.ServerOnly
            If Trim(var_Ort) <> "" Then .SetPositionByKeywords(var_Ort)
            .MaxZoom = 30
            .Zoom = 17
        End With


        ' The hint panel shows only when no place name is stored. A name made only of spaces skips
        ' the geocoding above but still hides the hint.
        If var_Ort = "" Then
            Panel3Hinweis.Visible = True
            Panel3Hinweis.BringToFront()
        Else
            Panel3Hinweis.Visible = False
        End If

        ' Button16 is shown or hidden according to var_syncron.
        Button16.Visible = var_syncron


    End Sub
#End Region
    ''' <summary>
    ''' Shows the newly drawn gauge picture and frees the one it replaces.
    ''' </summary>
    Private Sub ZeigeGaugeBild(ByVal Gauge As PictureBox, ByVal Bild As Bitmap)
        ' The old image is disposed only after the PictureBox holds the new one, so the control
        ' never refers to a disposed bitmap. On the first call the old image is Nothing and
        ' nothing is freed.
        Dim altesBild As Image = Gauge.Image
        Gauge.Image = Bild
        If altesBild IsNot Nothing Then altesBild.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the height needle on a new 146x132 bitmap and shows GH in Label196. Int truncates the
    ''' constant factor to 5, and the height is counted in whole tens, so the angle is -(216 - 5 *
    ''' Int(GH / 10)) degrees. For example, GH 120 gives -(216 - 60) = -156. Any exception before
    ''' ZeigeGaugeBild is swallowed, which leaves the previous picture and text in place.
    ''' </summary>
    Private Sub ZeichneGauge(ByVal GH As Integer)
        ' schreibt Flughöhe
        Try


            Dim b As Bitmap = New Bitmap(146, 132)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim outline As Pen = New Pen(Color.BlueViolet, 10)

            Dim X As Integer = 74
            Dim Y As Integer = 67
            ' Rotationspunkt im Koordinatenursprung definieren
            g.TranslateTransform(0 - X, 0 - Y)
            ' The three transforms are applied in this order: translate by (-X,-Y), rotate, then
            ' translate back by (X,Y), each appended to the last. Together they turn the needle
            ' about the pivot (74,67) instead of the bitmap corner.
            g.RotateTransform(-(216 - Int(5.142857142857143) * Int(GH / 10)), Drawing2D.MatrixOrder.Append)

            ' Rotationspunkt zurücksetzen
            g.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)
            ' The pen is created 10 wide but drawn 2 wide. The needle runs from the pivot toward
            ' (125,55) under the rotation.
            outline.Width = 2
            g.DrawLine(outline, X, Y, 125, 55)
            outline.Dispose()
            g.ResetTransform()

            g.Dispose()
            ZeigeGaugeBild(Gauge_Flughoehe, b)

            Label196.Text = Str(GH)

            Label196.Update()
            Label196.BringToFront()
        Catch
        End Try

    End Sub
    ' schreibt Geschwindigkeit
    Public Sub ZeichneGaugeH(ByVal GH As Integer)
        ' Int(2.68) yields 2, and GH is offset by 10, so the speed needle turns -(285 - 2 * (GH +
        ' 10)) degrees about (60,60). For example, GH 30 gives -(285 - 80) = -205.
        Try


            Dim b As Bitmap = New Bitmap(146, 132)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim outline As Pen = New Pen(Color.BlueViolet, 10)

            Dim X As Integer = 60
            Dim Y As Integer = 60
            ' Rotationspunkt im Koordinatenursprung definieren
            g.TranslateTransform(0 - X, 0 - Y)
            g.RotateTransform(-(285 - Int(2.68) * Int(GH + 10)), Drawing2D.MatrixOrder.Append)
            ' Rotationspunkt zurücksetzen
            g.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)

            outline.Width = 2
            g.DrawLine(outline, X, Y, 115, 55)
            outline.Dispose()
            g.ResetTransform()

            g.Dispose()
            ZeigeGaugeBild(Gauge_Speed, b)
            Label197.Text = Str(GH)
            Label197.Update()
            Label197.BringToFront()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Distance is counted in whole steps of 4 with a factor of 2. GH 100 gives Int(25) = 25 and an
    ''' angle of -(265 - 50) = -215. GH 102 gives the same angle, since Int(25.5) is 25. The picture
    ''' goes to GaugeDistance and the value to Label199.
    ''' </summary>
    Public Sub GaugeDistanceD(ByVal GH As Integer)
        Try


            Dim b As Bitmap = New Bitmap(146, 132)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim outline As Pen = New Pen(Color.BlueViolet, 10)

            Dim X As Integer = 60
            Dim Y As Integer = 60
            ' Rotationspunkt im Koordinatenursprung definieren
            g.TranslateTransform(0 - X, 0 - Y)
            g.RotateTransform(-(265 - Int(2.68) * Int(GH / 4)), Drawing2D.MatrixOrder.Append)
            ' Rotationspunkt zurücksetzen
            g.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)

            outline.Width = 2
            g.DrawLine(outline, X, Y, 115, 55)
            outline.Dispose()
            g.ResetTransform()

            g.Dispose()
            ZeigeGaugeBild(GaugeDistance, b)
            Label199.Text = Str(GH)
            Label199.Update()
            Label199.BringToFront()
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Each satellite turns the needle 9 degrees, so GH 10 gives -(265 - 90) = -175. The picture
    ''' goes to GaugeSat and the count to Label200.
    ''' </summary>
    Public Sub GaugeSatS(ByVal GH As Integer)
        Try


            Dim b As Bitmap = New Bitmap(146, 132)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim outline As Pen = New Pen(Color.BlueViolet, 10)

            Dim X As Integer = 60
            Dim Y As Integer = 60
            ' Rotationspunkt im Koordinatenursprung definieren
            g.TranslateTransform(0 - X, 0 - Y)
            g.RotateTransform(-(265 - Int(9.0) * Int(GH)), Drawing2D.MatrixOrder.Append)
            ' Rotationspunkt zurücksetzen
            g.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)

            outline.Width = 2
            g.DrawLine(outline, X, Y, 115, 55)
            outline.Dispose()
            g.ResetTransform()

            g.Dispose()
            ZeigeGaugeBild(GaugeSat, b)
            Label200.Text = Str(GH)
            Label200.Update()
            Label200.BringToFront()
        Catch
        End Try

    End Sub


    Public Sub GaugeAkkuA(ByVal GH As Double)
        If MaxSplits > 38 Then

        Else

        End If

    End Sub
    ''' <summary>
    ''' Picks a fixed needle angle for each mode code from 0 to 5 on a 200x132 bitmap pivoting at
    ''' (125,115). The branches give -190, -159, -140, -115, -80 and -40 degrees. Codes of 6 and
    ''' above get no rotation and a zero-width pen. A negative code also gets no rotation but keeps
    ''' the 5-wide pen.
    ''' </summary>
    Public Sub FlugMode(ByVal GH As Integer)
        Try


            Dim b As Bitmap = New Bitmap(200, 132)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim outline As Pen = New Pen(Color.Black, 10)

            Dim X As Integer = 125
            Dim Y As Integer = 115
            ' Rotationspunkt im Koordinatenursprung definieren
            g.TranslateTransform(0 - X, 0 - Y)
            If GH = 0 Then '--GPS-- 0
                g.RotateTransform(((-190) + 10 * GH), Drawing2D.MatrixOrder.Append) 'GPS
            ElseIf GH = 1 Then '--Nav-GPS-- 1
                g.RotateTransform(((-169) + 10 * GH), Drawing2D.MatrixOrder.Append) 'NAV-GPS
            ElseIf GH = 2 Then '--Coure.L.-- 2
                g.RotateTransform(((-160) + 10 * GH), Drawing2D.MatrixOrder.Append) 'CourseLOCK
            ElseIf GH = 3 Then '--Home Lock-- 3
                g.RotateTransform(((-145) + 10 * GH), Drawing2D.MatrixOrder.Append) 'HOME LOCK
            ElseIf GH = 4 Then '--Opt. Fligh-4
                g.RotateTransform(((-120) + 10 * GH), Drawing2D.MatrixOrder.Append) 'Optimised
            ElseIf GH = 5 Then '--Assisted T-5
                g.RotateTransform(((-90) + 10 * GH), Drawing2D.MatrixOrder.Append) 'Assisted
            Else
            End If
            g.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)

            If GH < 6 Then
                outline.Width = 5
            Else
                outline.Width = 0
            End If

            g.DrawLine(outline, X, Y, 215, 155)
            outline.Dispose()
            g.ResetTransform()

            g.Dispose()
            ZeigeGaugeBild(modus, b)

            ' Label254 mirrors the text of Label189.
            Label254.Text = Label189.Text
        Catch
        End Try

    End Sub

    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Label57's value is the upper row bound for the searches and for Button2. The navigation
    ''' controls are enabled only when that value is at least 1 and MaxSplits exceeds 26. Otherwise
    ''' they are disabled and the label is reset to "0"; setting the same "0" again does not change
    ''' the text, so the reset cannot keep repeating. bis mirrors the final value.
    ''' </summary>
    Private Sub Label57_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If Val(Label57.Text) >= 1 And MaxSplits > 26 Then

            HScrollBar1.Enabled = True
            Button1.Enabled = True
            Button5.Enabled = True
            Button2.Enabled = True
            Button7.Enabled = True
            Button6.Enabled = True
            Button8.Enabled = True
            Button20.Enabled = True
            Button24.Enabled = True
        Else
            HScrollBar1.Enabled = False
            Button1.Enabled = False
            Button5.Enabled = False
            Button2.Enabled = False
            Button7.Enabled = False
            Button6.Enabled = False
            Button8.Enabled = False
            Button20.Enabled = False
            Button24.Enabled = False
            Label57.Text = "0"

        End If
        bis.Text = Label57.Text

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click 'HS-Map
        ' Jumps to the row just below the bound in Label57. HScrollBar.Value throws when the
        ' number falls outside the bar's Minimum..Maximum range.
        HScrollBar1.Value = Val(Label57.Text) - 1

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click 'HS-Map

        ' Row 1 is the first log row. The tooltip links this button to the home point.
        HScrollBar1.Value = 1
    End Sub
    Private Sub Animation() 'Animation

    End Sub
    ''' <summary>
    ''' Scans LogZeilen from 1 to the bound in Label57, reads column 2 of each comma-separated row
    ''' with Val, and keeps the first row that holds the strict maximum, so ties keep the earlier
    ''' row. Only values above 0 count, so if none exceed 0 the scrollbar goes to row 0. A row with
    ''' fewer than three fields raises an index error, which the Catch reports as an unsupported log
    ''' version.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ''-----HMAX-------
        Try


            Dim Zeile As String = ""

            Dim Zielposition As String = ""

            Dim Bisposition As Integer = 0
            Dim maxwert As Double = 0
            Dim Feldinhalt() As String
            Dim X As Integer = 0
            Dim merkzeile As Integer = 0

            Bisposition = Val(Label57.Text)

            For X = 1 To Bisposition
                Zeile = LogZeilen(X)

                ReDim Feldinhalt(MaxSplits)
                If Zeile <> "" Then
                    Feldinhalt = Split(Zeile, ",")
                    ' Val reads the leading number, so "12.5" gives 12.5 and a non-numeric field
                    ' gives 0.
                    If Val(Feldinhalt(2)) > maxwert Then
                        maxwert = Val(Feldinhalt(2))
                        merkzeile = X
                    End If

                    ' Label58 ends up holding the last non-empty row scanned, not the row with the
                    ' maximum.
                    Label58.Text = Zeile
                End If
            Next


            ' Setting the scrollbar is what displays the found row. If merkzeile lies outside the
            ' bar's range the setter throws, and the Catch turns that into the same version
            ' message.
            HScrollBar1.Value = merkzeile

            ' Yellow marks the height labels and clears the colours set by the speed and distance
            ' searches, so only one search is highlighted at a time.
            Label84.BackColor = Color.Yellow
            Label81.BackColor = Color.Transparent
            Label82.BackColor = Color.Transparent

            Label37.BackColor = Color.Yellow
            Label34.BackColor = Color.Transparent
            Label35.BackColor = Color.Transparent
        Catch
            MsgBox("SORRY . diese LOG-Dateiversion wird nicht vollständig unterstützt da diese noch nicht die notwendigen Daten bei der Aufzeichnug unterstüzte!")
        End Try


    End Sub
    Private Sub Label75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click
    End Sub
    ''' <summary>
    ''' Same scan as Button6, but on column 5, which the tooltip ties to the farthest distance from
    ''' home. Each scanned row needs at least six fields.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        '____HDS____MAXDIST
        Try


            Dim Zeile As String = ""
            Dim Zielposition As String = ""

            Dim maxwert As Double = 0
            Dim Bisposition As Integer = 0
            Dim Feldinhalt() As String
            Dim X As Integer

            Dim merkzeile As Integer = 0
            Bisposition = Val(Label57.Text)
            For X = 1 To Bisposition
                Zeile = LogZeilen(X)

                ReDim Feldinhalt(MaxSplits)
                If Zeile <> "" Then
                    Feldinhalt = Split(Zeile, ",")

                    If Val(Feldinhalt(5)) > maxwert Then
                        maxwert = Val(Feldinhalt(5))
                        merkzeile = X
                    End If

                    Label58.Text = Zeile
                End If
            Next
            HScrollBar1.Value = merkzeile

            ' Gray marks the distance labels and clears the other two searches' colours.
            Label81.BackColor = Color.Gray
            Label82.BackColor = Color.Transparent
            Label84.BackColor = Color.Transparent

            Label34.BackColor = Color.Gray
            Label37.BackColor = Color.Transparent
            Label35.BackColor = Color.Transparent
        Catch
            MsgBox("SORRY . diese LOG-Dateiversion wird nicht vollständig unterstützt da diese noch nicht die notwendigen Daten bei der Aufzeichnug unterstüzte!")
        End Try

    End Sub
    ''' <summary>
    ''' Same scan again, on column 4, which the tooltip ties to top speed. Each scanned row needs at
    ''' least five fields.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ''-----VMAX-------
        Try


            Dim Zeile As String = ""
            Dim Zielposition As String = ""

            Dim maxwert As Double = 0
            Dim Bisposition As Integer = 0
            Dim Feldinhalt() As String
            Dim X As Integer

            Dim merkzeile As Integer = 0
            Bisposition = Val(Label57.Text)
            For X = 1 To Bisposition
                Zeile = LogZeilen(X)

                ReDim Feldinhalt(MaxSplits)
                If Zeile <> "" Then
                    Feldinhalt = Split(Zeile, ",")

                    If Val(Feldinhalt(4)) > maxwert Then
                        maxwert = Val(Feldinhalt(4))
                        merkzeile = X
                    End If

                    Label58.Text = Zeile
                End If
            Next

            HScrollBar1.Value = merkzeile

            ' White marks the speed labels and clears the height and distance highlights.
            Label82.BackColor = Color.White
            Label81.BackColor = Color.Transparent
            Label84.BackColor = Color.Transparent

            Label35.BackColor = Color.White
            Label34.BackColor = Color.Transparent
            Label37.BackColor = Color.Transparent
        Catch
            MsgBox("SORRY . diese LOG-Dateiversion wird nicht vollständig unterstützt da diese noch nicht die notwendigen Daten bei der Aufzeichnug unterstüzte!")
        End Try


    End Sub
    ''' <summary>
    ''' ShowDialog blocks this window until the about box closes.
    ''' </summary>
    Private Sub Label115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label115.Click
        AboutBox1.ShowDialog()

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.ShowDialog()

    End Sub
    Private Sub Label118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.ShowDialog()

    End Sub
    Private Sub Label116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label116.Click
        AboutBox1.ShowDialog()

    End Sub
    Private Sub Label119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.ShowDialog()

    End Sub
    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Same sequence as Button5, but with analysis kind 5.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        var_AnalyseArt = 5
        PictureBox7.Image = Button9.Image
        Call Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label65.Click

    End Sub
    ''' <summary>
    ''' Toggles Zusatz_Richtungsanzeige1. If it is about to appear while Zusatz_Richtungsanzeige2 is
    ''' already shown, it goes to Top 397, otherwise to 215. The position is set before the
    ''' visibility flips.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Zusatz_Richtungsanzeige1.BringToFront()

        If Zusatz_Richtungsanzeige2.Visible = True And Zusatz_Richtungsanzeige1.Visible = False Then
            Zusatz_Richtungsanzeige1.Top = 397

        Else
            Zusatz_Richtungsanzeige1.Top = 215

        End If
        Zusatz_Richtungsanzeige1.Visible = Not Zusatz_Richtungsanzeige1.Visible

    End Sub
    ''' <summary>
    ''' Positive values go to Label125 and negative values to Label124, each hiding the other. Zero,
    ''' or text that Val cannot read as a number, hides both.
    ''' </summary>
    Private Sub Label65_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label65.TextChanged

        If Val(Label65.Text) > 0 Then
            Label125.Text = Label65.Text
            Label125.Visible = True
            Label124.Visible = False

        ElseIf Val(Label65.Text) < 0 Then

            Label124.Text = Label65.Text
            Label124.Visible = True
            Label125.Visible = False
        ElseIf Val(Label65.Text) = 0 Then
            Label124.Visible = False
            Label125.Visible = False
        End If

    End Sub
    Private Sub Label67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label67.Click

    End Sub
End Class
