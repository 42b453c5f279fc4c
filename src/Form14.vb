Public Class Form14
    ''' <summary>
    ''' Shared layout helper: it records the controls in the Load event and rescales them in the
    ''' Resize handler, but only when Scalierung is "TRUE".
    ''' </summary>
    Dim rs As New Resizer


    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form is shown and painted before the slow chart filling starts, so the window and
        ' the Label1 notice at the start of the Try appear while the cursor waits.
        Me.Show()
        Me.Update()
        Me.Icon = Form1.Icon

        Me.Cursor = Cursors.WaitCursor

        ' The six charts Chart6 to Chart11 fill their parent, so whichever one the buttons bring
        ' to the front covers the same area.
        Chart6.Dock = DockStyle.Fill
        Chart8.Dock = DockStyle.Fill
        Chart7.Dock = DockStyle.Fill
        Chart9.Dock = DockStyle.Fill
        Chart10.Dock = DockStyle.Fill
        Chart11.Dock = DockStyle.Fill



        Try
            Label1.Visible = True
            Label1.Update()

            ' Val turns non-numeric label text into 0. The loop then never runs, and TempStrings
            ' starts as an empty array.
            Dim anzahlzeilen As Integer = Val(Form10.Label138.Text)

            Dim RelativHoehe() As Single = Nothing
            Dim GPSHoehe() As Single = Nothing
            Dim Entfernung() As Single = Nothing
            Dim BaroHoehe() As Single = Nothing
            Dim Satelliten() As Single = Nothing
            Dim IMUTEMP() As Single = Nothing
            Dim ZeitdeltaX() As String = Nothing
            Dim i As Integer = 0
            ' Each array gets anzahlzeilen + 1 slots. Row i is stored at i - 1 and row 0 is
            ' skipped, so only slots 0 to anzahlzeilen - 2 are ever filled.
            ReDim ZeitdeltaX(anzahlzeilen)


            ReDim RelativHoehe(anzahlzeilen)


            ' Each measurement has a pair of charts: Chart1 with Chart6, Chart4 with Chart7,
            ' Chart2 with Chart8, Chart5 with Chart9, ChartSats with Chart10, and Chart3 with
            ' Chart11. Both charts of a pair are cleared first, so reloading replaces the points
            ' instead of appending to them.
            Chart1.Series(0).Points.Invalidate()
            Chart1.Series(0).Points.Clear()

            Chart6.Series(0).Points.Invalidate()
            Chart6.Series(0).Points.Clear()


            ReDim GPSHoehe(anzahlzeilen)

            Chart4.Series(0).Points.Invalidate()
            Chart4.Series(0).Points.Clear()

            Chart7.Series(0).Points.Invalidate()
            Chart7.Series(0).Points.Clear()


            ReDim BaroHoehe(anzahlzeilen)

            Chart2.Series(0).Points.Invalidate()
            Chart2.Series(0).Points.Clear()

            Chart8.Series(0).Points.Invalidate()
            Chart8.Series(0).Points.Clear()


            ReDim Entfernung(anzahlzeilen)

            Chart5.Series(0).Points.Invalidate()
            Chart5.Series(0).Points.Clear()

            Chart9.Series(0).Points.Invalidate()
            Chart9.Series(0).Points.Clear()


            ReDim Satelliten(anzahlzeilen)

            ChartSats.Series(0).Points.Invalidate()
            ChartSats.Series(0).Points.Clear()

            Chart10.Series(0).Points.Invalidate()
            Chart10.Series(0).Points.Clear()


            ReDim IMUTEMP(anzahlzeilen)

            Chart3.Series(0).Points.Invalidate()
            Chart3.Series(0).Points.Clear()

            Chart11.Series(0).Points.Invalidate()
            Chart11.Series(0).Points.Clear()


            Dim LZ As String

            ' This initial size is never used, because Split replaces the array on the first
            ' plotted line.
            Dim TempStrings(anzahlzeilen - 1) As String
            For i = 0 To anzahlzeilen - 1
                LZ = LogZeilen(i)
                ' Index 0 and blank lines are never plotted. A line at index 1 fills slot 0.
                If Not (LZ = "") And i > 0 Then

                    TempStrings = Split(LZ, ",")

                    ' The X value is the first field divided by 1000 and then by 60, formatted as
                    ' text with two decimals. For example, "90000" becomes 1.5 and is shown as
                    ' "1.50". All six chart pairs use this same X string for the line.
                    ZeitdeltaX(i - 1) = Format((Val(TempStrings(0)) / 1000) / 60, "#0.00")

                    'RELATIVE Hoehe
                    RelativHoehe(i - 1) = Val(TempStrings(29))
                    Chart1.Series(0).Points.AddXY(ZeitdeltaX(i - 1), RelativHoehe(i - 1))
                    Chart6.Series(0).Points.AddXY(ZeitdeltaX(i - 1), RelativHoehe(i - 1))


                    'GPS Hoehe
                    GPSHoehe(i - 1) = Val(TempStrings(5))
                    Chart4.Series(0).Points.AddXY(ZeitdeltaX(i - 1), GPSHoehe(i - 1))
                    Chart7.Series(0).Points.AddXY(ZeitdeltaX(i - 1), GPSHoehe(i - 1))


                    'BARO Hoehe
                    BaroHoehe(i - 1) = Val(TempStrings(16))
                    Chart2.Series(0).Points.AddXY(ZeitdeltaX(i - 1), BaroHoehe(i - 1))
                    Chart8.Series(0).Points.AddXY(ZeitdeltaX(i - 1), BaroHoehe(i - 1))


                    'Entfernung
                    Entfernung(i - 1) = Val(TempStrings(27))
                    Chart5.Series(0).Points.AddXY(ZeitdeltaX(i - 1), Entfernung(i - 1))
                    Chart9.Series(0).Points.AddXY(ZeitdeltaX(i - 1), Entfernung(i - 1))


                    'Satelliten
                    Satelliten(i - 1) = Val(TempStrings(4))
                    ChartSats.Series(0).Points.AddXY(ZeitdeltaX(i - 1), Satelliten(i - 1))
                    Chart10.Series(0).Points.AddXY(ZeitdeltaX(i - 1), Satelliten(i - 1))


                    'IMU Temperatur
                    IMUTEMP(i - 1) = Val(TempStrings(72))
                    Chart3.Series(0).Points.AddXY(ZeitdeltaX(i - 1), IMUTEMP(i - 1))
                    Chart11.Series(0).Points.AddXY(ZeitdeltaX(i - 1), IMUTEMP(i - 1))

                End If
            Next

            ' After the For loop, i is one past the last index, so i - 1 is the final log line; empty
            ' lines at the end are stepped over. The labels show its raw field text, unformatted.
            LZ = LogZeilen(LetzteDatenzeile(i - 1))
            TempStrings = Split(LZ, ",")
            ' Label3 copies a time text from Form10. The other labels take their fields from the
            ' same indices as the plotted series.
            Label3.Text = Form10.ZeigeMAPZeit.Text
            Label4.Text = TempStrings(29)
            Label6.Text = TempStrings(5)
            Label8.Text = TempStrings(16)
            Label10.Text = TempStrings(27)
            Label12.Text = TempStrings(4)
            Label14.Text = TempStrings(72)

        Catch ex As Exception
            ' After the message box, execution continues past the empty Finally block, so scaling
            ' still runs and Label1 is still hidden.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try


        ' The comparison ignores case, so "true" also enables scaling. FindAllControls runs after
        ' SetDeviceIndependentWindow, so it records the controls as they are after that
        ' adjustment.
        If UCase(Scalierung) = "TRUE" Then
            SetDeviceIndependentWindow(Me)
            rs.FindAllControls(Me)
            Me.Update()
        End If

        Me.Cursor = Cursors.Default
        Label1.Visible = False
        Label1.Update()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Form14_RegionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.RegionChanged
    End Sub

    ''' <summary>
    ''' With scaling on, every resize rescales the recorded controls. With scaling off, the size is
    ''' forced back to the standard values, so the window cannot change size. Setting the same width
    ''' again raises Resize with no further change, so this does not loop.
    ''' </summary>
    Private Sub Form14_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If

    End Sub

    ''' <summary>
    ''' Once a drag ends with scaling on, the window is kept at least 1024 by 768. Without scaling,
    ''' the window is snapped back to the standard size.
    ''' </summary>
    Private Sub Form14_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If UCase(Scalierung) = "TRUE" Then
            If Me.Width < 1024 Then Me.Width = 1024
            If Me.Height < 768 Then Me.Height = 768
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If

    End Sub

    ''' <summary>
    ''' Hides all six large charts so that the button handlers can show exactly one of them.
    ''' </summary>
    Private Sub NotVisibleChart()
        Me.Chart6.Visible = False
        Me.Chart8.Visible = False
        Me.Chart7.Visible = False
        Me.Chart9.Visible = False
        Me.Chart10.Visible = False
        Me.Chart11.Visible = False
    End Sub

    ''' <summary>
    ''' Every chart button follows the same pattern: hide all large charts, show one, bring it
    ''' forward, and flip Panel2. Button3 shows Chart6, Button2 Chart7, Button4 Chart8, Button5
    ''' Chart9, Button6 Chart10, and Button7 Chart11.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        NotVisibleChart()
        Me.Chart6.Visible = True
        Me.Chart6.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NotVisibleChart()
        Me.Chart7.Visible = True
        Me.Chart7.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        NotVisibleChart()
        Me.Chart8.Visible = True
        Me.Chart8.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        NotVisibleChart()
        Me.Chart9.Visible = True
        Me.Chart9.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        NotVisibleChart()
        Me.Chart10.Visible = True
        Me.Chart10.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        NotVisibleChart()
        Me.Chart11.Visible = True
        Me.Chart11.BringToFront()
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    ''' <summary>
    ''' Clicking a large chart flips Panel2 again, so one button click followed by one chart click
    ''' returns Panel2 to its earlier visibility.
    ''' </summary>
    Private Sub Chart6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart6.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Chart9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart9.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Chart7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart7.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Chart10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart10.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Chart8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart8.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub

    Private Sub Chart11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart11.Click
        Me.Panel2.Visible = Not (Me.Panel2.Visible)
    End Sub
End Class
