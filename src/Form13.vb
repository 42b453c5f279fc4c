''' <summary>
''' Plots six sensor channels from the logged lines against elapsed time in minutes: three
''' acceleration axes and three magnetic axes. It also shows the last data line's values in labels.
''' Load reads the line count from Form10, then puts each channel into a small chart and a matching
''' large chart (Chart1 to Chart6). When scaling is on, Load registers the controls with the
''' Resizer, which the Resize handler later uses. The six large charts all fill the form and
''' overlap: clicking one toggles Panel2, and its buttons hide every large chart and bring one to
''' the front.
''' </summary>
Public Class Form13
    ''' <summary>
    ''' FindAllControls fills rs in Load, and ResizeAllControls uses it on each resize, so scaling
    ''' only works once Load has run that step.
    ''' </summary>
    Private rs As New Resizer


    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim anzzeilen As Integer
        Dim X As Integer
        ' Showing and updating the form first lets it paint before the load loop blocks the UI
        ' thread.
        Me.Show()

        ' All six large charts fill the same area, so only the one in front can be seen; the max
        ' buttons choose which one that is.
        Chart1.Dock = DockStyle.Fill
        Chart2.Dock = DockStyle.Fill
        Chart3.Dock = DockStyle.Fill
        Chart4.Dock = DockStyle.Fill
        Chart5.Dock = DockStyle.Fill
        Chart6.Dock = DockStyle.Fill

        Me.Update()

        Me.Cursor = Cursors.WaitCursor
        Try

            Label1.Visible = True
            ' Update paints Label1 at once, since no window messages are handled until Load
            ' returns.
            Label1.Update()
            ' Val reads the leading number of the label text and gives 0 if the text does not
            ' start with a number.
            anzzeilen = CInt(Val(Form10.Label138.Text))
            Dim accelX() As Single = Nothing
            Dim accelY() As Single = Nothing
            Dim accelZ() As Single = Nothing
            Dim magX() As Single = Nothing
            Dim magY() As Single = Nothing
            Dim magZ() As Single = Nothing

            Dim HilfsX() As String = Nothing
            Dim Hilfswert As Integer = 0

            ' Each array gets anzzeilen+1 slots. Data goes into index X-1, so the header line at
            ' X=0 takes no slot.
            ReDim HilfsX(anzzeilen)

            ReDim accelX(anzzeilen)
            ' Each channel is cleared on both its small and its large chart, so a reload does not
            ' add to the old points.
            ChartaccelX.Series(0).Points.Invalidate()
            ChartaccelX.Series(0).Points.Clear()
            Chart1.Series(0).Points.Invalidate()
            Chart1.Series(0).Points.Clear()

            ReDim accelY(anzzeilen)
            ChartaccelY.Series(0).Points.Invalidate()
            ChartaccelY.Series(0).Points.Clear()
            Chart2.Series(0).Points.Invalidate()
            Chart2.Series(0).Points.Clear()

            ReDim accelZ(anzzeilen)
            ChartaccelZ.Series(0).Points.Invalidate()
            ChartaccelZ.Series(0).Points.Clear()
            Chart3.Series(0).Points.Invalidate()
            Chart3.Series(0).Points.Clear()

            ReDim magX(anzzeilen)
            ChartmagX.Series(0).Points.Invalidate()
            ChartmagX.Series(0).Points.Clear()
            Chart4.Series(0).Points.Invalidate()
            Chart4.Series(0).Points.Clear()

            ReDim magY(anzzeilen)
            ChartmagY.Series(0).Points.Invalidate()
            ChartmagY.Series(0).Points.Clear()
            Chart5.Series(0).Points.Invalidate()
            Chart5.Series(0).Points.Clear()

            ReDim magZ(anzzeilen)
            ChartmagZ.Series(0).Points.Invalidate()
            ChartmagZ.Series(0).Points.Clear()
            Chart6.Series(0).Points.Invalidate()
            Chart6.Series(0).Points.Clear()

            Dim zeile As String
            Dim teil() As String
            ReDim teil(anzzeilen - 1)

            For X = 0 To (anzzeilen - 1)
                zeile = LogZeilen(X)
                If zeile <> "" And X > 0 Then
                    teil = Split(zeile, ",")
                    ' Field 0 is in milliseconds and becomes minutes as text with two decimals.
                    ' For example, 90000 becomes 90 seconds, then 1.5 minutes, shown as "1.50".
                    HilfsX(X - 1) = Format((Val(teil(0)) / 1000) / 60, "#0.00")
                    ' Fields 6 to 8 are the acceleration axes and 12 to 14 the magnetic axes. A
                    ' line with fewer than 15 fields throws here, which ends the loop in the Catch
                    ' and keeps only the points already added.
                    accelX(X - 1) = CSng(Val(teil(6)))
                    ChartaccelX.Series(0).Points.AddXY(HilfsX(X - 1), accelX(X - 1))
                    Chart1.Series(0).Points.AddXY(HilfsX(X - 1), accelX(X - 1))
                    accelY(X - 1) = CSng(Val(teil(7)))
                    ChartaccelY.Series(0).Points.AddXY(HilfsX(X - 1), accelY(X - 1))
                    Chart2.Series(0).Points.AddXY(HilfsX(X - 1), accelY(X - 1))
                    accelZ(X - 1) = CSng(Val(teil(8)))
                    ChartaccelZ.Series(0).Points.AddXY(HilfsX(X - 1), accelZ(X - 1))
                    Chart3.Series(0).Points.AddXY(HilfsX(X - 1), accelZ(X - 1))

                    magX(X - 1) = CSng(Val(teil(12)))
                    ChartmagX.Series(0).Points.AddXY(HilfsX(X - 1), magX(X - 1))
                    Chart4.Series(0).Points.AddXY(HilfsX(X - 1), magX(X - 1))
                    magY(X - 1) = CSng(Val(teil(13)))
                    ChartmagY.Series(0).Points.AddXY(HilfsX(X - 1), magY(X - 1))
                    Chart5.Series(0).Points.AddXY(HilfsX(X - 1), magY(X - 1))
                    magZ(X - 1) = CSng(Val(teil(14)))
                    ChartmagZ.Series(0).Points.AddXY(HilfsX(X - 1), magZ(X - 1))
                    Chart6.Series(0).Points.AddXY(HilfsX(X - 1), magZ(X - 1))


                End If
            Next
            ' After the loop X equals anzzeilen, so this reads the last line that holds data, past
            ' any empty lines at the end. The labels show its raw text, and it too needs 15 fields.
            zeile = LogZeilen(LetzteDatenzeile(X - 1))
            teil = Split(zeile, ",")
            ' Label3 copies the time display from Form10. The other labels show the raw field
            ' text, not the Val-converted numbers.
            Label3.Text = Form10.ZeigeMAPZeit.Text
            Label4.Text = teil(6)       'accelX
            Label6.Text = teil(7)       'accelY
            Label8.Text = teil(8)       'accelZ
            Label10.Text = teil(12)     'magX
            Label12.Text = teil(13)     'magY
            Label14.Text = teil(14)     'magZ


        Catch ex As Exception
            ' Resetting the cursor before the message box keeps the wait cursor from showing while
            ' the error is displayed; the reset after End Try still runs.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
            ChartaccelZ.Update()
        End Try
        'Fenster an die Auflösung anpassen
        If UCase(Scalierung) = "TRUE" Then
            ' Scalierung is compared without regard to case. Only when it is "TRUE" are the
            ' controls registered with rs, and only then does Resize scale them.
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

    Private Sub Form13_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        If UCase(Scalierung) = "TRUE" Then
            ' Scales each control that was registered in Load to the new form size.
            rs.ResizeAllControls(Me)
        Else
            ' Without scaling, any resize is undone by setting the standard size again, so the
            ' window keeps a fixed size.
            Me.Width = CInt(StandartFensterBreite)
            Me.Height = CInt(StandartFensterHoehe)
        End If
    End Sub

    Private Sub Form13_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

        If UCase(Scalierung) = "TRUE" Then
            ' When a resize drag ends, the window is held to at least 1024 by 768.
            If Me.Width < 1024 Then
                Me.Width = 1024
            End If
            If Me.Height < 768 Then
                Me.Height = 768
            End If
        Else
            Me.Width = CInt(StandartFensterBreite)
            Me.Height = CInt(StandartFensterHoehe)
        End If
    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click
        ' Each large chart's click toggles Panel2, the panel that holds the max buttons.
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart4.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart2.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart5.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart3.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Chart6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart6.Click
        Panel2.Visible = Not Panel2.Visible
    End Sub

    ''' <summary>
    ''' Hides all six large charts so that a max button can then show exactly one.
    ''' </summary>
    Private Sub NotVisibleChart()
        Chart1.Visible = False
        Chart2.Visible = False
        Chart3.Visible = False
        Chart4.Visible = False
        Chart5.Visible = False
        Chart6.Visible = False
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' BringToFront puts the chosen chart above the others in the shared fill area. The toggle
        ' then closes Panel2 if a chart click had opened it.
        Chart1.Visible = True
        Chart1.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' Same pattern as Button3: only Chart2 stays visible and goes on top.
        Chart2.Visible = True
        Chart2.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' Same pattern for Chart3.
        Chart3.Visible = True
        Chart3.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' Same pattern for Chart4.
        Chart4.Visible = True
        Chart4.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' Same pattern for Chart5.
        Chart5.Visible = True
        Chart5.BringToFront()
        Panel2.Visible = Not Panel2.Visible

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Schaltfläche "max" um einzelne Diagramme in Maximalgröße darzustellen 
        NotVisibleChart()
        ' Same pattern for Chart6.
        Chart6.Visible = True
        Chart6.BringToFront()
        Panel2.Visible = Not Panel2.Visible
    End Sub
End Class
