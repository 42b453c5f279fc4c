' Plots four altitude columns from the log lines in LogZeilen over log time in minutes, one chart
' each, and shows the values of the last data line in labels. The load handler fills the charts
' and labels, then sets up scaling. The Resize and Label2 handlers either rescale the controls or
' hold the window at the standard size, depending on Scalierung.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form18
    Dim rs As New Resizer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form18_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is shown and repainted before parsing, so the wait label and cursor are visible
        ' while the loop runs.
        Me.Show()
        Me.Update()
        Me.Icon = Form1.Icon

        Label1.Visible = True
        Label1.Update()
        Me.Cursor = Cursors.WaitCursor


        Try
            ' Val gives 0 for a non-numeric label, so the loop is skipped and the code falls to
            ' the last-line lookup.
            Dim AnzahlLogZeilen As Integer = Val(Form10.Label138.Text)

            Dim CurrentMAPTime(), Altitude(), RelAltitude(), barAltitude(), dataAltitude() As Single
            Dim LogTime() As String
            Dim Zaehler As Integer = 0
            Dim ZeileLog As String

            ReDim LogTime(AnzahlLogZeilen)
            ReDim Altitude(AnzahlLogZeilen)
            ' Points are cleared so that reopening the form does not append to earlier data.
            Chart0.Series(0).Points.Invalidate()
            Chart0.Series(0).Points.Clear()

            ReDim RelAltitude(AnzahlLogZeilen)
            Chart1.Series(0).Points.Invalidate()
            Chart1.Series(0).Points.Clear()

            ReDim barAltitude(AnzahlLogZeilen)
            Chart2.Series(0).Points.Invalidate()
            Chart2.Series(0).Points.Clear()

            ReDim dataAltitude(AnzahlLogZeilen)
            Chart3.Series(0).Points.Invalidate()
            Chart3.Series(0).Points.Clear()


            Dim Feld(0 To AnzahlLogZeilen - 1) As String
            For Zaehler = 0 To AnzahlLogZeilen - 1 Step 1
                ZeileLog = LogZeilen(Zaehler)
                If ZeileLog = "" Then GoTo Naechste
                If Zaehler > 0 Then
                    Feld = Split(ZeileLog, ",")
                    ' Field 0 is in milliseconds. For example, 90000 / 1000 / 60 = 1.5, which is
                    ' formatted as "1.50".
                    LogTime(Zaehler - 1) = Format(Val(Feld(0)) / 1000 / 60, "#0.00") 'Log Time
                    Altitude(Zaehler - 1) = Val(Feld(20))
                    Chart0.Series(0).Points.AddXY(LogTime(Zaehler - 1), Altitude(Zaehler - 1))
                    RelAltitude(Zaehler - 1) = Val(Feld(18))
                    Chart1.Series(0).Points.AddXY(LogTime(Zaehler - 1), RelAltitude(Zaehler - 1))
                    barAltitude(Zaehler - 1) = Val(Feld(17))
                    Chart2.Series(0).Points.AddXY(LogTime(Zaehler - 1), barAltitude(Zaehler - 1))
                    dataAltitude(Zaehler - 1) = Val(Feld(19))
                    Chart3.Series(0).Points.AddXY(LogTime(Zaehler - 1), dataAltitude(Zaehler - 1))

                End If

Naechste:
            Next
            ' After the loop Zaehler equals AnzahlLogZeilen, so this is the last line that holds
            ' data, past any empty lines at the end. With a count of 0 it indexes -1, and a line
            ' with fewer than 21 fields fails at Feld(20); both end in the Catch message.
            ZeileLog = LogZeilen(LetzteDatenzeile(Zaehler - 1))


            Feld = Split(ZeileLog, ",")
            Label3.Text = Form10.ZeigeMAPZeit.Text
            Label4.Text = Feld(20)
            Label6.Text = Feld(18)
            Label8.Text = Feld(17)
            Label10.Text = Feld(19)

        Catch ex As Exception
            ' After a failure the handler goes on to the scaling step and hides Label1.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)

        Finally

        End Try


        If UCase(Scalierung) = "TRUE" Then
            Call SetDeviceIndependentWindow(Me)
            rs.FindAllControls(Me)
            Me.Update()
        End If

        Me.Cursor = Cursors.Default

        Label1.Visible = False
        Label1.Update()

    End Sub

    Private Sub Form18_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If UCase(Scalierung) = "TRUE" Then
            rs.ResizeAllControls(Me)
        Else
            ' With scaling off, every resize snaps the window back to the standard size.
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub

    Private Sub Form18_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If UCase(Scalierung) = "TRUE" Then
            ' With scaling on, the window is held to at least 1024 by 768.
            If Me.Width < 1024 Then Me.Width = 1024
            If Me.Height < 768 Then Me.Height = 768
        Else
            Me.Width = StandartFensterBreite
            Me.Height = StandartFensterHoehe
        End If
    End Sub


End Class
