''' <summary>
''' Plots a log as charts. On load it reads a line count from Form10, splits each line of LogZeilen
''' on commas, and plots total voltage, capacity, power, temperature, spread and four cell values.
''' Each value goes to two charts: one that stays in the layout, and one that is docked to fill. The
''' buttons hide all docked charts through NotVisibleChart, show one of them and toggle Panel2.
''' Clicking a docked chart toggles Panel2 again. Window sizing depends on the global Scalierung
''' setting: when it is "TRUE" the Resizer field scales the controls, otherwise the size is pinned
''' to standard values.
''' </summary>
Public Class Form12

    ''' <summary>
    ''' Resizer instance shared by Load, which passes the form to FindAllControls when scaling is
    ''' on, and by Resize, which calls ResizeAllControls on every resize.
    ''' </summary>
    Dim rs As New Resizer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is shown and painted before the long loop below. The loop runs on the UI
        ' thread, so without this step the window would stay blank until all points were added.
        Me.Show()
        Me.Update()
        Me.Cursor = Cursors.WaitCursor
        ' With Fill docking, whichever of these nine charts a button brings to front covers its
        ' whole container.
        Chart5.Dock = System.Windows.Forms.DockStyle.Fill
        Chart6.Dock = System.Windows.Forms.DockStyle.Fill
        Chart8.Dock = System.Windows.Forms.DockStyle.Fill
        Chart7.Dock = System.Windows.Forms.DockStyle.Fill
        Chart9.Dock = System.Windows.Forms.DockStyle.Fill
        Chart10.Dock = System.Windows.Forms.DockStyle.Fill
        Chart11.Dock = System.Windows.Forms.DockStyle.Fill
        Chart12.Dock = System.Windows.Forms.DockStyle.Fill
        Chart13.Dock = System.Windows.Forms.DockStyle.Fill
        Try
            Label1.Visible = True
            Label1.Update()
            ' Endzeit is the number of log lines to read. Val turns non-numeric text into 0, and
            ' then the loop below does not run at all (For 0 To -1).
            Dim Endzeit As Integer = Val(Form10.Label138.Text)
            Dim voltValue() As Single = Nothing
            Dim kapValue() As Single = Nothing
            Dim wattValue() As Single = Nothing
            Dim tempValue() As Single = Nothing
            Dim spreadValue() As Single = Nothing
            Dim Zelle1() As Single = Nothing
            Dim Zelle2() As Single = Nothing
            Dim Zelle3() As Single = Nothing
            Dim Zelle4() As Single = Nothing
            Dim aktZeit() As String = Nothing
            Dim X As Integer = 0
            ' ReDim takes an upper bound, so each array holds Endzeit + 1 elements. Only indexes 0
            ' to Endzeit - 2 are filled, because line X is stored at X - 1.
            ReDim aktZeit(Endzeit)
            ReDim voltValue(Endzeit)
            ' The charts in the layout are only invalidated here, while the docked charts have
            ' their points cleared.
            ChartGesamtSpannung.Series(0).Points.Invalidate()
            Chart5.Series(0).Points.Clear()
            ReDim kapValue(Endzeit)
            ChartKapazitaet.Series(0).Points.Invalidate()
            Chart6.Series(0).Points.Clear()
            ReDim wattValue(Endzeit)
            ChartLeistung.Series(0).Points.Invalidate()
            Chart7.Series(0).Points.Clear()
            ReDim tempValue(Endzeit)
            ChartTemperatur.Series(0).Points.Invalidate()
            Chart8.Series(0).Points.Clear()
            ReDim spreadValue(Endzeit)
            ChartSpread.Series(0).Points.Invalidate()
            Chart9.Series(0).Points.Clear()
            ReDim Zelle1(Endzeit)
            Chart1.Series(0).Points.Invalidate()
            Chart10.Series(0).Points.Clear()
            ReDim Zelle2(Endzeit)
            Chart2.Series(0).Points.Invalidate()
            Chart13.Series(0).Points.Clear()
            ReDim Zelle3(Endzeit)
            Chart3.Series(0).Points.Invalidate()

            Chart11.Series(0).Points.Clear()
            ReDim Zelle4(Endzeit)
            Chart4.Series(0).Points.Invalidate()
            Chart12.Series(0).Points.Clear()

            Dim Zeile As String
            ' This initial allocation is only a placeholder; Split replaces the array on every
            ' processed line.
            Dim Content() As String = New String(Endzeit - 1) {}
            For X = 0 To Endzeit - 1
                Zeile = LogZeilen(X)
                If Zeile <> "" And X > 0 Then
                    Content = Split(Zeile, ",")
                    ' The X label is column 0 divided by 60000 and formatted to two decimals. For
                    ' example, 90000 gives "1.50". The label is kept as a string and passed to
                    ' AddXY as-is.
                    aktZeit(X - 1) = Format(Val(Content(0)) / 1000 / 60, "#0.00")
                    ' Column positions are fixed: 37 total volt, 42 capacity, 39 watts, 40
                    ' temperature, 38 spread, 33 to 36 the four cells, 49/50 min/max volt, 52/53
                    ' min/max watts. A line with fewer than 54 fields throws at the first missing
                    ' index, and the Catch below ends the loop, keeping the points added so far.
                    voltValue(X - 1) = Val(Content(37))
                    ChartGesamtSpannung.Series(0).Points.AddXY(aktZeit(X - 1), voltValue(X - 1))
                    ' The subtitle is rewritten on every line, so the values from the last
                    ' processed line are the ones left showing.
                    ChartGesamtSpannung.Titles(1).Text = " maxVolt :  " & Content(50) & "            minVolt :  " & Content(49) & " "
                    Chart5.Series(0).Points.AddXY(aktZeit(X - 1), voltValue(X - 1))
                    Chart5.Titles(1).Text = " maxVolt :  " & Content(50) & "            minVolt :  " & Content(49) & " "


                    kapValue(X - 1) = Val(Content(42))
                    ChartKapazitaet.Series(0).Points.AddXY(aktZeit(X - 1), kapValue(X - 1))
                    Chart6.Series(0).Points.AddXY(aktZeit(X - 1), kapValue(X - 1))

                    wattValue(X - 1) = Val(Content(39))
                    ChartLeistung.Series(0).Points.AddXY(aktZeit(X - 1), wattValue(X - 1))
                    ChartLeistung.Titles(1).Text = " minWatts : :  " & Content(52) & "            maxWatts :  " & Content(53) & " "
                    Chart7.Series(0).Points.AddXY(aktZeit(X - 1), wattValue(X - 1))
                    Chart7.Titles(1).Text = " minWatts : :  " & Content(52) & "            maxWatts :  " & Content(53) & " "


                    tempValue(X - 1) = Val(Content(40))
                    ChartTemperatur.Series(0).Points.AddXY(aktZeit(X - 1), tempValue(X - 1))
                    Chart8.Series(0).Points.AddXY(aktZeit(X - 1), tempValue(X - 1))

                    spreadValue(X - 1) = Val(Content(38))
                    ChartSpread.Series(0).Points.AddXY(aktZeit(X - 1), spreadValue(X - 1))
                    Chart9.Series(0).Points.AddXY(aktZeit(X - 1), spreadValue(X - 1))

                    Zelle1(X - 1) = Val(Content(33))
                    Chart1.Series(0).Points.AddXY(aktZeit(X - 1), Zelle1(X - 1))
                    Chart10.Series(0).Points.AddXY(aktZeit(X - 1), Zelle1(X - 1))

                    Zelle2(X - 1) = Val(Content(34))
                    Chart2.Series(0).Points.AddXY(aktZeit(X - 1), Zelle2(X - 1))
                    Chart13.Series(0).Points.AddXY(aktZeit(X - 1), Zelle2(X - 1))

                    Zelle3(X - 1) = Val(Content(35))
                    Chart3.Series(0).Points.AddXY(aktZeit(X - 1), Zelle3(X - 1))
                    Chart11.Series(0).Points.AddXY(aktZeit(X - 1), Zelle3(X - 1))

                    Zelle4(X - 1) = Val(Content(36))
                    Chart4.Series(0).Points.AddXY(aktZeit(X - 1), Zelle4(X - 1))
                    Chart12.Series(0).Points.AddXY(aktZeit(X - 1), Zelle4(X - 1))
                End If
            Next
        Catch ex As Exception
            ' Any exception during parsing ends up here. The cursor and label are reset and the
            ' full exception text is shown. Execution then continues after the Try block, so the
            ' scaling step still runs.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
            Label1.Visible = False
            Label1.Update()
        Finally
            ' Runs on both success and failure; only the power chart gets an explicit repaint
            ' here.
            ChartLeistung.Update()
        End Try
        ' The comparison is case-insensitive, so "true" and "True" also turn scaling on.
        If UCase(Scalierung) = "TRUE" Then
            Call SetDeviceIndependentWindow(Me)
            rs.FindAllControls(Me)
            Me.Update()
        End If
        Me.Cursor = Cursors.Default
        Label1.Visible = False
        Label1.Update()
    End Sub
    ''' <summary>
    ''' Hides all nine docked charts, so that each button handler that follows leaves exactly one of
    ''' them visible.
    ''' </summary>
    Private Sub NotVisibleChart()
        Chart5.Visible = False
        Chart6.Visible = False
        Chart8.Visible = False
        Chart7.Visible = False
        Chart9.Visible = False
        Chart10.Visible = False
        Chart11.Visible = False
        Chart12.Visible = False
        Chart13.Visible = False
    End Sub
    ''' <summary>
    ''' When scaling is off, every resize attempt snaps the window back to StandartFensterBreite by
    ''' StandartFensterHoehe, so the size is effectively fixed.
    ''' </summary>
    Private Sub Form12_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form12_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If UCase(Scalierung) = "TRUE" Then
            ' The minimum of 1024 by 768 is enforced only once a drag ends, not while the window
            ' is being resized.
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

    ''' <summary>
    ''' Buttons map to docked charts as follows: Button3 to Chart5 (total volt), Button2 to Chart6
    ''' (capacity), Button4 to Chart7 (watts), Button5 to Chart8 (temperature), Button6 to Chart9
    ''' (spread), and Buttons 7 to 10 to the cell charts. Panel2 is toggled rather than hidden, so a
    ''' second click brings it back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call NotVisibleChart()
        Chart5.Visible = True
        Chart5.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call NotVisibleChart()
        Chart6.Visible = True
        Chart6.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call NotVisibleChart()
        Chart7.Visible = True
        Chart7.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call NotVisibleChart()
        Chart8.Visible = True
        Chart8.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call NotVisibleChart()
        Chart9.Visible = True
        Chart9.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Call NotVisibleChart()
        Chart10.Visible = True
        Chart10.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    ''' <summary>
    ''' Chart13, not Chart11, carries the second cell value, matching the Zelle2 points added in
    ''' Load.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Call NotVisibleChart()
        Chart13.Visible = True
        Chart13.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Call NotVisibleChart()
        Chart11.Visible = True
        Chart11.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Call NotVisibleChart()
        Chart12.Visible = True
        Chart12.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    ''' <summary>
    ''' Clicking a docked chart only toggles Panel2; the chart itself stays visible and in front.
    ''' </summary>
    Private Sub Chart5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart5.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart8.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart6.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart9.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart7.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart10.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart13.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart12.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Chart11 holds the third cell value. Like the other chart click handlers, it just flips
    ''' Panel2, so an odd number of clicks since the button press brings the panel back.
    ''' </summary>
    Private Sub Chart11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart11.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub
End Class
