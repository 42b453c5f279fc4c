Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Dim rs As New Resizer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Moves the origin to the box centre before rotating, so the marker turns about its middle by
    ''' angle degrees. The picture must be set before the first paint, and Load only sets it when
    ''' PictureBox5 has an image.
    ''' </summary>
    Private Sub PictureBox40_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox40.Paint

        Dim g As Graphics = e.Graphics

        g.TranslateTransform(PictureBox40.Width \ 2, PictureBox40.Height \ 2)
        g.RotateTransform(angle)

        ' Draws the image centred on the new origin, shifted 5 pixels up and left.
        g.DrawImage(picture, -picture.Width \ 2 - 5, -picture.Height \ 2 - 5)

        g = Nothing
    End Sub

    Private Sub PictureBox5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window stays hidden during layout and analysis and is shown only by MyBase.Show at
        ' the end.
        Me.Hide()

        Me.Icon = Form1.Icon

        Scalierung = "TRUE"

        Me.Width = 1261
        Me.Height = 768
        Me.Update()

        If Not PictureBox5.Image Is Nothing Then
            picture = PictureBox5.Image
        End If


        ' With the map as parent, the marker's Left and Top are map coordinates and it draws over
        ' the map.
        PictureBox40.Parent = GMap1
        PictureBox19.Parent = PictureBox18

        ' Centres the marker on the crosshair lines, counted from the map's corner, e.g. a 60 wide
        ' box on a line at 400 on a map at 12 gives Left 358.
        PictureBox40.Left = Fadenkreuz_v.Left - GMap1.Left - PictureBox40.Width / 2
        PictureBox40.Top = Fadenkreuz_h.Top - GMap1.Top - PictureBox40.Height / 2
        PictureBox40.BringToFront()
        PictureBox40.Refresh()


        P3Hilfe.Left = 241
        P3Hilfe.Top = 164

        TextBox1.Left = 150

        Hinweis_KML.Left = 432
        Hinweis_KML.Top = 289

        Panel16.Left = 58
        Panel16.Top = 328

        P_NoKoordinaten.Left = 232
        P_NoKoordinaten.Top = 411


        Button8.Enabled = False

        Fadenkreuz_h.BackColor = var_KreuzFarbe
        Fadenkreuz_v.BackColor = var_KreuzFarbe

        Panel16.Top = 206
        Panel16.Left = 210

        Konvertiere.Left = 433
        Konvertiere.Top = 269
        Konvertiere.Update()

        Zeitbereich.Left = 441
        Zeitbereich.Top = 255
        Zeitbereich.Update()

        Try
            ' Needs at least seven items, or the exception goes to the Catch below.
            ComboBox1.SelectedIndex = 6
            ComboBox1.Text = ComboBox1.SelectedItem
            RadioButton13.Checked = True

            Me.Text = "GPS LogAnalyzer " & PRG_Version & "  [ FLYxxx (CSV) ] "
            Me.Update()


            With GMap1
                .MapProvider = GMap.NET.MapProviders.BingSatelliteMapProvider.Instance
                ' The zoom of 19 set below must lie within 12 to 21.
                .MaxZoom = 21
                .MinZoom = 12

                ' ServerOnly makes GMap.NET load tiles from the server only, not from its local
                ' cache.
                GMap.NET.Singleton(Of GMap.NET.GMaps).Instance.Mode = GMap.NET.AccessMode.ServerOnly

                .MapProvider = GMap.NET.MapProviders.GMapProviders.BingHybridMap
                .Zoom = 19
                .Update()
            End With

            Schnellanalyse()

            ' The analysis runs on the UI thread, so Update forces the notice panel to paint
            ' before the work starts.
            Form1.Panel9.Visible = True
            Form1.Panel9.Update()
            Form1.Label264.Text = "Daten werden analysiert !" & vbNewLine & "Bitte einen Moment Geduld!"
            Form1.Label264.Update()
            TiefenAnalysiere()
            Form1.Panel9.Visible = False
            Form1.Panel9.Update()
            FixDaten = False
        Catch ex As Exception
            ' A failed analysis is only reported, and loading still goes on.
            MsgBox(ex.ToString)
        End Try
        ' Runs whether or not the analysis succeeded.
        Form1.Hide()


        ' The fixed sizes and positions above are set before this scaling step.
        If UCase(Scalierung) = "TRUE" Then
            Call SetDeviceIndependentWindow(Me)
            rs.FindAllControls(Me)
            Me.Update()
        End If

        Button13.PerformClick()

        MyBase.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the three view windows before this one, then hands control back to the main
        ' window.
        Seitlich.Close()
        Vorwaerts.Close()
        Draufsicht.Close()
        Me.Close()

        Form1.Show()
        PRGMode = 1
        Form1.Update()


    End Sub

    Private Sub GMap1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GMap1.MouseDoubleClick

        ' Double clicks are ignored while an animation or synchronised playback runs. Otherwise
        ' they act as a click on Button2.
        If Animation_Laeuft Or SyncronPlay Then
            Exit Sub
        End If

        Button2.PerformClick()
        Button2.Focus()

    End Sub

    Private Sub Form10_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    ''' <summary>
    ''' MAP: the map fills the window, as Form1's VollbildansichtEinschalten does; the tab pages and
    ''' the diagram buttons are hidden, the value strip is shown, the buttons, the record browser and
    ''' the replay stay on top of the map. Button13 brings the default view back.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If UCase(opt_BildschirmVollbild) = "TRUE" Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            [Refresh]()
            WindowState = FormWindowState.Maximized
            [Refresh]()
        End If
        TabControl1.Visible = False
        TabControl2.Visible = False
        Panel46.Visible = False
        ' The value strip SA01 to SA05 shows on the map what the hidden tab pages showed.
        SA01.Visible = True
        SA02.Visible = True
        SA03.Visible = True
        SA04.Visible = True
        SA05.Visible = True
        ' Docking changes the map size, which raises GMap1.Resize and centres the crosshair.
        GMap1.Dock = DockStyle.Fill
        GMap1.ReloadMap()
        GMap1.Refresh()
    End Sub

    ''' <summary>
    ''' Reset View: the default layout and the standard window size, as after loading the log.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If UCase(opt_BildschirmVollbild) = "TRUE" Then
            WindowState = FormWindowState.Normal
            [Refresh]()
            FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            [Refresh]()
        End If
        TabControl1.Visible = True
        TabControl2.Visible = True
        Panel46.Visible = True
        SA01.Visible = False
        SA02.Visible = False
        SA03.Visible = False
        SA04.Visible = False
        SA05.Visible = False
        GMap1.Dock = DockStyle.None
        Me.Width = StandartFensterBreite
        Me.Height = StandartFensterHoehe
        ' The undocked map goes back to its place in the layout Form10_Load remembered. Mono leaves
        ' the map's window at the docked size when undocking; from the full size the window follows.
        GMap1.Size = ClientSize
        rs.ResizeAllControls(Me)
        GMap1.ReloadMap()
        GMap1.Refresh()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index order must match the order of ComboBox1's items, as in Form1.
        Select Case ComboBox1.SelectedIndex
            Case 0
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.OpenStreetMapQuestHybrid
            Case 1
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.GoogleTerrainMap
            Case 2
                GMap1.MapProvider = GMap.NET.MapProviders.GoogleMapProvider.Instance
            Case 3
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.OpenStreetMap
            Case 4
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.WikiMapiaMap
            Case 5
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.BingHybridMap
            Case 6
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.BingMap
            Case 7
                GMap1.MapProvider = GMap.NET.MapProviders.GMapProviders.BingSatelliteMap
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the crosshair and the copter marker PictureBox40 in the middle of the map, as Form1's
    ''' GMap1_Resize does. PictureBox40 lies on the map (Form10_Load makes the map its parent), so
    ''' its place counts from the map's corner.
    ''' </summary>
    Private Sub GMap1_Resize(sender As Object, e As EventArgs) Handles GMap1.Resize
        Fadenkreuz_h.Top = GMap1.Top + 2 + Int(GMap1.Height / 2)
        Fadenkreuz_h.Width = GMap1.Width
        Fadenkreuz_h.Left = GMap1.Left

        Fadenkreuz_v.Top = GMap1.Top
        Fadenkreuz_v.Height = GMap1.Height
        Fadenkreuz_v.Left = GMap1.Left + 2 + Int(GMap1.Width / 2)

        PictureBox40.Left = Fadenkreuz_v.Left - GMap1.Left - PictureBox40.Width / 2
        PictureBox40.Top = Fadenkreuz_h.Top - GMap1.Top - PictureBox40.Height / 2
    End Sub

    ''' <summary>
    ''' The keys of the quick help (KeyPreview is on): F1 the quick help, F10 the privacy mask,
    ''' 0 to 7 the map provider (not while typing in a text box).
    ''' </summary>
    Private Sub Form10_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                Button16_Click_1(Button16, e)
            Case Keys.F10
                Button15_Click(Button15, e)
            Case Keys.D0 To Keys.D7
                If Not TypeOf ActiveControl Is TextBox Then ComboBox1.SelectedIndex = e.KeyCode - Keys.D0
        End Select
    End Sub

    Private Sub Form10_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            ' Without scaling, every resize snaps back to the standard window size.
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form10_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub Form10_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        If UCase(Scalierung) = "TRUE" Then
            ' With scaling, the window is kept at 1024 x 768 or larger.
            If Me.Width < 1024 Then
                Me.Width = 1024
            End If
            If Me.Height < 768 Then
                Me.Height = 768
            End If
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form10_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub
End Class
