' Plots columns of the shared LogZeilen log lines as line charts, with each of Chart0 to Chart5
' mirrored into one of Chart6 to Chart11, which are docked to fill. Loading the form, or pressing
' Button2, runs Form15Aufbau, which takes the record count from Form10, clears every series and
' refills it. Buttons 3 to 8 each hide all six docked charts, bring one to the front and toggle
' Panel2. While Panel2 is visible those buttons are disabled, and clicking the raised chart
' toggles Panel2 again. The global Scalierung setting chooses between Resizer scaling with a 1024
' by 768 minimum and a fixed standard window size.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form15
    ''' <summary>
    ''' Given every control once at load and asked to rescale them on each Resize, but only when
    ''' Scalierung is "TRUE".
    ''' </summary>
    Dim rs As New Resizer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing and painting the form first means it is already drawn when Form15Aufbau holds
        ' the UI thread in its long loop.
        Me.Show()
        Me.Update()
        Me.Icon = Form1.Icon
        ' Filling the container lets whichever docked chart a button brings to the front cover the
        ' other five.
        Chart6.Dock = DockStyle.Fill
        Chart8.Dock = DockStyle.Fill
        Chart7.Dock = DockStyle.Fill
        Chart9.Dock = DockStyle.Fill
        Chart10.Dock = DockStyle.Fill
        Chart11.Dock = DockStyle.Fill


        Call Form15Aufbau()
        Label7.Text = Form10.ZeigeMAPZeit.Text

        ' UCase makes the test case-insensitive, so "true" and "True" both enable scaling. Any
        ' other value, including an empty one, leaves the fixed-size handling in the resize
        ' events.
        If UCase(Scalierung) = "TRUE" Then
            SetDeviceIndependentWindow(Me)
            rs.FindAllControls(Me)
            Me.Update()
        End If

    End Sub
    ''' <summary>
    ''' Refills all twelve charts from LogZeilen. Series are cleared first, so repeated runs replace
    ''' points instead of appending them, and the checkbox states are read per row.
    ''' </summary>
    Private Sub Form15Aufbau()
        Dim TotalRecords As Integer
        Dim Wert() As Single
        Dim Wert1() As Single
        Dim Wert2() As Single
        Dim Wert3() As Single
        Dim ZeitIndex() As String
        Dim LogIndex As Integer
        Dim zeile As String
        Dim WertArray() As String

        ' The explicit Update paints the notice now, because the loop below does not let the form
        ' repaint until it ends.
        HinweisMotoren.Visible = True
        HinweisMotoren.Update()


        Me.Cursor = Cursors.WaitCursor
        Try

            ' Val reads only a leading number, so non-numeric text gives 0. The loop then never
            ' runs and every chart stays empty.
            TotalRecords = Val(Form10.Label138.Text)

            ' Each array has TotalRecords + 1 slots, while the loop writes at most slot
            ' TotalRecords - 2, because row 0 is skipped.
            ReDim ZeitIndex(TotalRecords)
            ReDim Wert(TotalRecords)
            ' Each small chart's series is cleared together with the matching series of its docked
            ' copy, keeping the two in step.
            Chart0.Series(0).Points.Invalidate()
            Chart0.Series(0).Points.Clear()

            Chart6.Series(0).Points.Invalidate()
            Chart6.Series(0).Points.Clear()


            ReDim Wert1(TotalRecords)
            Chart0.Series(1).Points.Invalidate()
            Chart0.Series(1).Points.Clear()

            Chart6.Series(1).Points.Invalidate()
            Chart6.Series(1).Points.Clear()

            ReDim Wert2(TotalRecords)
            Chart0.Series(2).Points.Invalidate()
            Chart0.Series(2).Points.Clear()

            Chart6.Series(2).Points.Invalidate()
            Chart6.Series(2).Points.Clear()

            ReDim Wert(TotalRecords)
            Chart1.Series(0).Points.Invalidate()
            Chart1.Series(0).Points.Clear()

            Chart8.Series(0).Points.Invalidate()
            Chart8.Series(0).Points.Clear()

            ReDim Wert1(TotalRecords)
            Chart1.Series(1).Points.Invalidate()
            Chart1.Series(1).Points.Clear()

            Chart8.Series(1).Points.Invalidate()
            Chart8.Series(1).Points.Clear()


            ReDim Wert2(TotalRecords)
            Chart1.Series(2).Points.Invalidate()
            Chart1.Series(2).Points.Clear()

            Chart8.Series(2).Points.Invalidate()
            Chart8.Series(2).Points.Clear()


            ReDim Wert(TotalRecords)
            Chart2.Series(0).Points.Invalidate()
            Chart2.Series(0).Points.Clear()

            Chart7.Series(0).Points.Invalidate()
            Chart7.Series(0).Points.Clear()

            ReDim Wert1(TotalRecords)
            Chart2.Series(1).Points.Invalidate()
            Chart2.Series(1).Points.Clear()

            Chart7.Series(1).Points.Invalidate()
            Chart7.Series(1).Points.Clear()

            ReDim Wert2(TotalRecords)
            Chart2.Series(2).Points.Invalidate()
            Chart2.Series(2).Points.Clear()

            Chart7.Series(2).Points.Invalidate()
            Chart7.Series(2).Points.Clear()


            ReDim Wert(TotalRecords)
            Chart3.Series(0).Points.Invalidate()
            Chart3.Series(0).Points.Clear()

            Chart9.Series(0).Points.Invalidate()
            Chart9.Series(0).Points.Clear()


            ReDim Wert1(TotalRecords)
            Chart3.Series(1).Points.Invalidate()
            Chart3.Series(1).Points.Clear()

            Chart9.Series(1).Points.Invalidate()
            Chart9.Series(1).Points.Clear()

            ReDim Wert2(TotalRecords)
            Chart3.Series(2).Points.Invalidate()
            Chart3.Series(2).Points.Clear()

            Chart9.Series(2).Points.Invalidate()
            Chart9.Series(2).Points.Clear()


            ReDim Wert2(TotalRecords)
            Chart4.Series(0).Points.Invalidate()
            Chart4.Series(0).Points.Clear()

            Chart10.Series(0).Points.Invalidate()
            Chart10.Series(0).Points.Clear()


            ReDim Wert2(TotalRecords)
            Chart5.Series(0).Points.Invalidate()
            Chart5.Series(0).Points.Clear()

            Chart11.Series(0).Points.Invalidate()
            Chart11.Series(0).Points.Clear()


            ReDim WertArray(TotalRecords - 1)

            ' Row 0 and empty rows are skipped, and a row's values go to slot LogIndex - 1, so row
            ' 1 fills slot 0. LogZeilen must hold at least TotalRecords lines.
            For LogIndex = 0 To TotalRecords - 1
                zeile = LogZeilen(LogIndex)
                If zeile <> "" And LogIndex > 0 Then


                    ' The highest field read is 66, so a row with fewer than 67 fields raises an
                    ' index error. That jumps to Catch and leaves the points already added in
                    ' place.
                    WertArray = Split(zeile, ",")

                    ' Column 0 is divided by 1000 and then by 60. For example, 90000 becomes 1.5
                    ' and is formatted "1.50". Format follows the current culture, so the
                    ' separator may be a comma.
                    ZeitIndex(LogIndex - 1) = Format(Val(WertArray(0)) / 1000 / 60, "#0.00")


                    ' Column 60 is always plotted as series 0 of Chart0 and Chart6.
                    Wert(LogIndex - 1) = Val(WertArray(60))
                    'Chart6

                    Chart0.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    Chart6.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    ' With CheckBox1 checked, series 2 of the first four chart pairs (columns 64,
                    ' 63, 65, 66) gets no points and stays empty after the clearing above.
                    ' Changing the box takes effect on the next rebuild through Button2.
                    If CheckBox1.Checked = False Then
                        Wert1(LogIndex - 1) = Val(WertArray(64))
                        Chart0.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                        Chart6.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))

                    End If
                    ' CheckBox2 does the same for series 1, fed from columns 56, 55, 57 and 58.
                    If CheckBox2.Checked = False Then
                        Wert2(LogIndex - 1) = Val(WertArray(56))
                        Chart0.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                        Chart6.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    End If

                    ' Chart1 and Chart8 use the same three-series layout with columns 59, 63 and
                    ' 55, each one lower than the first pair.
                    Wert(LogIndex - 1) = Val(WertArray(59))
                    Chart1.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    Chart8.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))

                    If CheckBox1.Checked = False Then
                        Wert1(LogIndex - 1) = Val(WertArray(63))
                        Chart1.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                        Chart8.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                    End If
                    If CheckBox2.Checked = False Then
                        Wert2(LogIndex - 1) = Val(WertArray(55))
                        Chart1.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                        Chart8.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    End If

                    'Chart7

                    Wert(LogIndex - 1) = Val(WertArray(61))
                    ' Chart2 and Chart7 take columns 61, 65 and 57 into series 0, 2 and 1.
                    Chart2.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    Chart7.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    If CheckBox1.Checked = False Then
                        Wert1(LogIndex - 1) = Val(WertArray(65))
                        Chart2.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                        Chart7.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                    End If
                    If CheckBox2.Checked = False Then
                        Wert2(LogIndex - 1) = Val(WertArray(57))
                        Chart2.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                        Chart7.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    End If

                    'Chart9
                    Wert(LogIndex - 1) = Val(WertArray(62))
                    ' Chart3 and Chart9 take columns 62, 66 and 58 into series 0, 2 and 1.
                    Chart3.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    Chart9.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert(LogIndex - 1))
                    If CheckBox1.Checked = False Then
                        Wert1(LogIndex - 1) = Val(WertArray(66))
                        Chart3.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                        Chart9.Series(2).Points.AddXY(ZeitIndex(LogIndex - 1), Wert1(LogIndex - 1))
                    End If
                    If CheckBox2.Checked = False Then
                        Wert2(LogIndex - 1) = Val(WertArray(58))
                        Chart3.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                        Chart9.Series(1).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    End If

                    'Chart10

                    Wert2(LogIndex - 1) = Val(WertArray(39))
                    ' Chart4 and Chart10 have a single series, fed from column 39 with no checkbox
                    ' filter.
                    Chart4.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    Chart10.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    ' The subtitle is rewritten for every row, so the raw text of columns 52 to 54
                    ' from the last non-empty row is what remains.
                    Chart4.Titles(1).Text = "minWatts " & WertArray(52) & "        maxWatts " & WertArray(53) & "       avgWatts " & WertArray(54)
                    Chart10.Titles(1).Text = "minWatts " & WertArray(52) & "        maxWatts " & WertArray(53) & "       avgWatts " & WertArray(54)

                    'Chart11

                    Wert2(LogIndex - 1) = Val(WertArray(32))
                    ' Chart5 and Chart11 have a single series from column 32.
                    Chart5.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    Chart11.Series(0).Points.AddXY(ZeitIndex(LogIndex - 1), Wert2(LogIndex - 1))
                    ' As with the watt title, the last non-empty row's columns 46 to 48 remain,
                    ' copied unparsed.
                    Chart5.Titles(1).Text = "minCurrent " & WertArray(46) & "        maxCurrent " & WertArray(47) & "       avgCurrent " & WertArray(48)
                    Chart11.Titles(1).Text = "minCurrent " & WertArray(46) & "        maxCurrent " & WertArray(47) & "       avgCurrent " & WertArray(48)

                End If
            Next LogIndex
            ' Only Chart0 to Chart6 are told to repaint here.
            Chart0.Update()
            Chart1.Update()
            Chart2.Update()
            Chart3.Update()
            Chart4.Update()
            Chart5.Update()
            Chart6.Update()
            ' Label1 gets the same text Form_Load puts in Label7.
            Label1.Text = Form10.ZeigeMAPZeit.Text
            HinweisMotoren.Visible = False
        Catch ex As Exception
            ' The cursor is reset before the dialog opens, so the wait cursor does not stay while
            ' the full exception text is shown.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)

        End Try
        ' These run after both a normal finish and an error, so the notice is hidden either way.
        Me.Cursor = Cursors.Default
        HinweisMotoren.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Rebuilding from here is how new checkbox states reach the charts.
        Call Form15Aufbau()
    End Sub

    ''' <summary>
    ''' In scaling mode every control is rescaled. Otherwise any resize is undone by snapping back
    ''' to StandartFensterBreite by StandartFensterHoehe.
    ''' </summary>
    Private Sub Form15_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form15_ClientSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged

    End Sub

    Private Sub Form15_MaximumSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MaximumSizeChanged

    End Sub

    ''' <summary>
    ''' In scaling mode a drag below the floor is raised to 1024 by 768; for example, 900 by 800
    ''' becomes 1024 by 800. Otherwise the standard size is restored.
    ''' </summary>
    Private Sub Form15_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If UCase(Scalierung) = "TRUE" Then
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

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Everything is hidden first, so only the chosen chart stays visible whichever one was
        ' showing before.
        Call NotVisibleChart()
        Chart6.Visible = True
        Chart6.BringToFront()
        ' The buttons are disabled while Panel2 is visible, so a click can only arrive with Panel2
        ' hidden, and this toggle then shows it.
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart6.Click
        ' Hides Panel2 again, and Panel2_VisibleChanged re-enables the six buttons. The other
        ' docked charts' click handlers do the same.
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Panel2_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.VisibleChanged
        ' The two checks are separate Ifs. Exactly one applies per change, enabling the six
        ' buttons or disabling them.
        If Panel2.Visible = False Then


            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True

            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True


        End If

        If Panel2.Visible = True Then


            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Raises Chart8, the copy of Chart1.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call NotVisibleChart()
        Chart8.Visible = True
        Chart8.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Raises Chart7, the copy of Chart2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call NotVisibleChart()
        Chart7.Visible = True
        Chart7.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Raises Chart9, the copy of Chart3.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Call NotVisibleChart()
        Chart9.Visible = True
        Chart9.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Raises Chart10, the copy of Chart4.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call NotVisibleChart()
        Chart10.Visible = True
        Chart10.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Raises Chart11, the copy of Chart5.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Call NotVisibleChart()
        Chart11.Visible = True
        Chart11.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
    ''' <summary>
    ''' Hides all six docked charts. Each button handler calls this before making its own chart
    ''' visible.
    ''' </summary>
    Private Sub NotVisibleChart()
        Chart6.Visible = False
        Chart8.Visible = False
        Chart7.Visible = False
        Chart9.Visible = False
        Chart10.Visible = False
        Chart11.Visible = False


    End Sub

    ''' <summary>
    ''' Same toggle as Chart6_Click, so clicking whichever chart is raised flips Panel2.
    ''' </summary>
    Private Sub Chart7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart7.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart8.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart9.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart10.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart11.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub
End Class
