''' <summary>
''' Plots flight-log data as time series and lets the user view one enlarged chart at a time. On
''' load and after every manual resize, ZeichneDiagramm reads the row count from Form10, parses the
''' comma-separated rows in LogZeilen, and fills each pair of charts with the same points:
''' Chart0–Chart5 and the docked Chart6–Chart11. The buttons call NotVisibleChart first and then
''' show a single docked chart. Clicking a button or a docked chart toggles Panel2. Whether the form
''' scales or stays at a fixed size depends on the shared Scalierung setting, and every handler that
''' resizes the form reads that setting again.
''' </summary>
Public Class Form11
    Dim rs As New Resizer
    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form is shown and painted before the slow chart fill so that the HinweisMotoren
        ' notice is visible while the data is drawn; it is hidden again once loading ends.
        Me.Show()
        Me.Update()
        Icon = Form1.Icon
        HinweisMotoren.Visible = True
        HinweisMotoren.Update()
        ' Chart6–Chart11 are the enlarged views and all fill the same area, so only visibility and
        ' z-order decide which one is seen.
        Chart6.Dock = DockStyle.Fill
        Chart8.Dock = DockStyle.Fill
        Chart7.Dock = DockStyle.Fill
        Chart9.Dock = DockStyle.Fill
        Chart10.Dock = DockStyle.Fill
        Chart11.Dock = DockStyle.Fill
        ZeichneDiagramm()
        ' UCase makes the test case-insensitive, so "true" or "True" also turns scaling on. The
        ' Resizer records the control layout only after the charts are filled.
        If UCase(Scalierung) = "TRUE" Then
            SetDeviceIndependentWindow((Me))
            rs.FindAllControls(Me)
            Me.Update()
        End If
        HinweisMotoren.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' When scaling is off, any resize attempt is undone by forcing the standard width and height.
    ''' </summary>
    Private Sub Form11_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form11_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        If UCase(Scalierung) = "TRUE" Then
            ' When scaling is on, the form is held to at least 1024×768; for example, a drag to
            ' 800×600 ends at 1024×768.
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


        ' Redraws after every finished resize, which clears and refills all charts from LogZeilen.
        ZeichneDiagramm()
    End Sub

    Private Sub ZeichneDiagramm()
        '*************************************************************
        ' zeichnet die Diagramme
        '*************************************************************
        Me.Cursor = Cursors.WaitCursor
        Try


            ' Val yields 0 for non-numeric label text, which leaves the loop empty and clears the
            ' charts. The arrays are sized AnzahlWerte+1, but only indexes 0 to AnzahlWerte-2 are
            ' filled.
            Dim AnzahlWerte As Integer = Val(Form10.Label138.Text)
            Dim Stick1() As Single = Nothing
            Dim Stick2() As Single = Nothing
            Dim Stick3() As Single = Nothing
            Dim Stick4() As Single = Nothing
            Dim ZL As String
            Dim n As Integer
            Dim TimeSZ() As String = Nothing

            n = 0
            Dim max As String = "60"
            Dim tagger As String = "0"
            Dim maxt As String = "0"
            ReDim TimeSZ(AnzahlWerte)
            ReDim Stick1(AnzahlWerte)
            ' Every series that the loop fills is cleared first, so a redraw does not add its
            ' points to the old ones.
            Chart0.Series(0).Points.Invalidate()
            Chart0.Series(0).Points.Clear()
            Chart6.Series(0).Points.Invalidate()
            Chart6.Series(0).Points.Clear()

            ReDim Stick1(AnzahlWerte)
            Chart1.Series(0).Points.Invalidate()
            Chart1.Series(0).Points.Clear()
            Chart9.Series(0).Points.Invalidate()
            Chart9.Series(0).Points.Clear()
            ReDim Stick1(AnzahlWerte)
            Chart2.Series(0).Points.Invalidate()
            Chart2.Series(0).Points.Clear()
            Chart7.Series(0).Points.Invalidate()
            Chart7.Series(0).Points.Clear()
            ReDim Stick1(AnzahlWerte)

            Chart3.Series(0).Points.Invalidate()
            Chart3.Series(0).Points.Clear()
            Chart10.Series(0).Points.Invalidate()
            Chart10.Series(0).Points.Clear()
            ReDim Stick2(AnzahlWerte)
            Chart3.Series(1).Points.Invalidate()
            Chart3.Series(1).Points.Clear()
            Chart10.Series(1).Points.Invalidate()
            Chart10.Series(1).Points.Clear()
            ReDim Stick3(AnzahlWerte)
            Chart3.Series(2).Points.Invalidate()
            Chart3.Series(2).Points.Clear()
            Chart10.Series(2).Points.Invalidate()
            Chart10.Series(2).Points.Clear()

            ReDim Stick3(AnzahlWerte)
            Chart4.Series(0).Points.Invalidate()
            Chart4.Series(0).Points.Clear()
            Chart8.Series(0).Points.Invalidate()
            Chart8.Series(0).Points.Clear()
            ReDim Stick3(AnzahlWerte)
            Chart5.Series(0).Points.Invalidate()
            Chart5.Series(0).Points.Clear()
            Chart11.Series(0).Points.Invalidate()
            Chart11.Series(0).Points.Clear()
            Dim TimeHH(AnzahlWerte - 1) As String
            ' Row 0 and empty rows are skipped, and each point is stored at index x-1. Every kept
            ' row needs at least 71 comma fields; a shorter row raises IndexOutOfRangeException,
            ' which the Catch shows in a message box, and any points already added stay in the
            ' charts.
            For x As Integer = 0 To AnzahlWerte - 1 Step 1
                ZL = LogZeilen(x)
                If ZL <> "" And x > 0 Then

                    TimeHH = Split(ZL, ",")
                    ' Field 0 divided by 60000 gives minutes; for example, 90000 becomes "1.50".
                    ' The X values are therefore formatted strings, not numbers.
                    TimeSZ(x - 1) = Format((Val(TimeHH(0)) / 1000 / 60), "#0.00")

                    ' tagger keeps the largest field 20 as its original text. Because maxt starts
                    ' at "0", tagger stays "0" if no row exceeds zero.
                    If Val(TimeHH(20)) > Val(maxt) Then
                        tagger = TimeHH(20)
                        maxt = TimeHH(20)
                    End If
                    If Val(TimeHH(20)) < Val(max) Then
                        max = TimeHH(20)
                    End If

                    ' Each value goes to both the small chart and its docked twin, so a twin only
                    ' matches if both are cleared and filled together.
                    Stick1(x - 1) = Val(TimeHH(67)) 'ZL  ist Aileron/Querachse
                    Chart0.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))
                    Chart6.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))

                    Stick1(x - 1) = Val(TimeHH(69))
                    Chart1.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))
                    Chart9.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))


                    Stick1(x - 1) = Val(TimeHH(68)) 'ZL  ist Elevator/Höhenruder für vertikale bewegungen
                    Chart2.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))
                    Chart7.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))
                    Stick1(x - 1) = Val(TimeHH(21))




                    ' Chart3 and Chart10 each carry three series: series 0 takes field 21, series
                    ' 1 takes field 22, and series 2 takes field 23.
                    Chart3.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))
                    Chart10.Series(0).Points.AddXY(TimeSZ(x - 1), Stick1(x - 1))

                    Stick2(x - 1) = Val(TimeHH(23))
                    ' Series 2 is named Yaw and takes field 23 (Yaw). Series 1 (Pitch) takes field 22 (Pitch).
                    Chart3.Series(2).Points.AddXY(TimeSZ(x - 1), Stick2(x - 1))
                    Chart10.Series(2).Points.AddXY(TimeSZ(x - 1), Stick2(x - 1))

                    Stick3(x - 1) = Val(TimeHH(22))
                    Chart3.Series(1).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))
                    Chart10.Series(1).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))

                    Stick3(x - 1) = Val(TimeHH(70)) 'ZL  ist Rudder/Seitenruder
                    Chart4.Series(0).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))
                    Chart8.Series(0).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))

                    Stick3(x - 1) = Val(TimeHH(20))  'Velocity/Geschwindigkeit
                    Chart5.Series(0).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))
                    Chart11.Series(0).Points.AddXY(TimeSZ(x - 1), Stick3(x - 1))

                End If
            Next
            ' Converts m/s to km/h by multiplying by 3600/1000; for example, 12.5 m/s shows
            ' "45.00" km/h, and "00.00" pads 2 m/s to "07.20".
            Chart5.Titles(1).Text = " maxVel :  " & tagger & "  m/s          maxVel :  " & Format((Val(tagger) * 60 * 60 / 1000), "00.00") & "  km/h"
            Chart11.Titles(1).Text = " maxVel :  " & tagger & "  m/s          maxVel :  " & Format((Val(tagger) * 60 * 60 / 1000), "00.00") & "  km/h"


            Chart0.Update()
            Chart1.Update()
            Chart2.Update()
            Chart3.Update()
            Chart4.Update()
            Chart5.Update()
            HinweisMotoren.Visible = False
        Catch ex As Exception
            ' The cursor is reset here before the modal message box, so it does not stay a wait
            ' cursor while the error is shown.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)

        Finally
        End Try
        ' Runs after both the success path and the Catch, so the wait cursor set at the start is
        ' always cleared.
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Aileron/Querachse
        NotVisibleChart()
        ' Hiding all six docked charts first ensures that only the chosen one is visible;
        ' BringToFront also places it above the other docked controls.
        Chart6.Visible = True
        Chart6.BringToFront()
        ' Toggles Panel2, so each button press or chart click flips its visibility rather than
        ' setting it.
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub NotVisibleChart()
        Chart6.Visible = False
        Chart8.Visible = False
        Chart7.Visible = False
        Chart9.Visible = False
        Chart10.Visible = False
        Chart11.Visible = False
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Elevator/Höhenruder
        NotVisibleChart()
        Chart7.Visible = True
        Chart7.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Rudder/Seitenruder
        NotVisibleChart()
        Chart8.Visible = True
        Chart8.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        'Throttle/Gaspedal
        NotVisibleChart()
        Chart9.Visible = True
        Chart9.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'Roll/Pitch/Yaw
        NotVisibleChart()
        Chart10.Visible = True
        Chart10.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'Velocity/Geschwindigkeit
        NotVisibleChart()
        Chart11.Visible = True
        Chart11.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart6_Click(sender As Object, e As EventArgs) Handles Chart6.Click
        ' Clicking any docked chart toggles Panel2 in the same way that the view buttons do.
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart7_Click(sender As Object, e As EventArgs) Handles Chart7.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart8_Click(sender As Object, e As EventArgs) Handles Chart8.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart9_Click(sender As Object, e As EventArgs) Handles Chart9.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart10_Click(sender As Object, e As EventArgs) Handles Chart10.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart11_Click(sender As Object, e As EventArgs) Handles Chart11.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

End Class
