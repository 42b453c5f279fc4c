' Rebuilds line charts on the form from comma-separated log rows. ZeigeGraph_P first empties the
' series of the chart that belongs to the chosen diagram name, then walks the rows in LogZeilen,
' splits each into fields and adds one point per series, with a minutes value from field 0 on the
' X axis. The row count comes from Label138, so that label and LogZeilen must be filled before the
' call. Any exception ends the walk and is shown in a message box.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DiaG picks both the chart to reset and the columns to plot; names that have no plotting code
    ''' below add no points but still run the row loop.
    ''' </summary>
    Private Sub ZeigeGraph_P(ByVal DiaG As String)
        Try
            ' Val reads the leading number of the label text, so empty or non-numeric text gives 0
            ' and no row is read; CInt rounds a fractional value.
            Dim Anzpunkte As Integer = CInt(Val(Label138.Text))
            Dim ARRAYWert1() As Single = Nothing
            Dim ARRAYWert2() As Single = Nothing
            Dim ARRAYWert3() As Single = Nothing
            Dim ARRAYWert4() As Single = Nothing
            Dim ARRAYWert5() As Single = Nothing
            Dim ARRAYWert6() As Single = Nothing
            Dim Timearray() As String = Nothing
            Dim i As Integer = 0
            Dim zeile As String
            Dim arr() As String

            ' Series are cleared first so repeated calls do not pile new points onto old ones; the
            ' value arrays get Anzpunkte + 1 slots because ReDim takes the upper bound.
            Select Case DiaG
                Case "Zellen"
                Case "Motor"
                    ReDim Timearray(Anzpunkte)
                    If RadioButtonSpeed.Checked Then

                    End If

                    If RadioButtonCMND.Checked Then

                    End If
                    If RadioButtonLoad.Checked Then

                    End If
                Case "Kapazität"
                Case "Hoehe"
                    ReDim Timearray(Anzpunkte)
                    ReDim ARRAYWert1(Anzpunkte)
                    Chart5.Series(0).Points.Invalidate()
                    Chart5.Series(0).Points.Clear()
                    Chart5.Series(0).Name = "relative"
                    ReDim ARRAYWert2(Anzpunkte)
                    Chart5.Series(1).Points.Invalidate()
                    Chart5.Series(1).Points.Clear()
                    Chart5.Series(1).Name = "gps"
                    ReDim ARRAYWert3(Anzpunkte)
                    Chart5.Series(2).Points.Invalidate()
                    Chart5.Series(2).Points.Clear()
                    Chart5.Series(2).Name = "baro"
                    ReDim ARRAYWert1(Anzpunkte)
                    Chart6.Series(0).Points.Invalidate()
                    Chart6.Series(0).Points.Clear()
                    Chart6.Series(0).Name = "relative"
                Case "Velocity"
                    ReDim Timearray(Anzpunkte)
                    ReDim ARRAYWert1(Anzpunkte)
                    Chart2.Series(0).Points.Invalidate()
                    Chart2.Series(0).Points.Clear()
                    ReDim ARRAYWert2(Anzpunkte)
                    Chart2.Series(1).Points.Invalidate()
                    Chart2.Series(1).Points.Clear()
                    ReDim ARRAYWert3(Anzpunkte)
                    Chart2.Series(2).Points.Invalidate()
                    Chart2.Series(2).Points.Clear()
                    ReDim ARRAYWert4(Anzpunkte)
                    Chart2.Series(3).Points.Invalidate()
                    Chart2.Series(3).Points.Clear()

                Case "Control"
                    ReDim Timearray(Anzpunkte)
                    ReDim ARRAYWert1(Anzpunkte)
                    Chart3.Series(0).Points.Invalidate()
                    Chart3.Series(0).Points.Clear()
                    ReDim Timearray(Anzpunkte)
                    ReDim ARRAYWert2(Anzpunkte)
                    Chart3.Series(1).Points.Invalidate()
                    Chart3.Series(1).Points.Clear()
                    ReDim Timearray(Anzpunkte)
                    ReDim ARRAYWert3(Anzpunkte)
                    Chart3.Series(2).Points.Invalidate()
                    Chart3.Series(2).Points.Clear()

                Case "Entfernung"
            End Select
            ' Split replaces this array on each row, so the size set here plays no part in reading
            ' fields.
            ReDim arr(Anzpunkte - 1)
            For i = 0 To Anzpunkte - 1
                zeile = LogZeilen(i)
                ' Row 0 is skipped, and so are empty rows; row i fills slot i - 1, so an empty row
                ' leaves its slot at zero and adds no point.
                If zeile <> "" And i > 0 Then
                    ' A row with fewer fields than the highest index read throws
                    ' IndexOutOfRangeException, which ends the whole loop; points from earlier
                    ' rows stay on the chart.
                    arr = Split(zeile, ",")

                    Select Case DiaG

                        Case "Zellen"
                            If Val(arr(33)) > 0.0 And Val(arr(34)) > 0.0 And Val(arr(35)) > 0.0 And Val(arr(36)) > 0.0 Then

                            End If
                        Case "Control"
                            ' X value as text: field 0 is divided by 60000 and formatted to two
                            ' decimals, e.g. 90000 gives "1.50"; this string is what AddXY
                            ' receives as X.
                            Timearray(i - 1) = Format((Val(arr(0)) / 1000) / 60, "#0.00")
                            ARRAYWert1(i - 1) = Val(arr(67))
                            Chart3.Series(0).Points.AddXY(Timearray(i - 1), ARRAYWert1(i - 1))
                            ARRAYWert2(i - 1) = Val(arr(68))
                            Chart3.Series(1).Points.AddXY(Timearray(i - 1), ARRAYWert2(i - 1))
                            ARRAYWert3(i - 1) = Val(arr(70))
                            Chart3.Series(2).Points.AddXY(Timearray(i - 1), ARRAYWert3(i - 1))

                        Case "Velocity"
                            Timearray(i - 1) = Format((Val(arr(0)) / 1000) / 60, "#0.00")
                            ARRAYWert1(i - 1) = Val(arr(20))
                            Chart2.Series(0).Points.AddXY(Timearray(i - 1), ARRAYWert1(i - 1))
                            ARRAYWert2(i - 1) = Val(arr(18))
                            Chart2.Series(1).Points.AddXY(Timearray(i - 1), ARRAYWert2(i - 1))
                            ARRAYWert3(i - 1) = Val(arr(19))
                            Chart2.Series(2).Points.AddXY(Timearray(i - 1), ARRAYWert3(i - 1))
                            ARRAYWert4(i - 1) = Val(arr(17))
                            Chart2.Series(3).Points.AddXY(Timearray(i - 1), ARRAYWert4(i - 1))

                        Case "Motor"

                        Case "Hoehe"
                            Timearray(i - 1) = Format((Val(arr(0)) / 1000) / 60, "#0.00")
                            ' Field 29 feeds the relative series, and fields 5 and 16 feed the gps
                            ' and baro series below, all three sharing the same time label from
                            ' field 0.
                            ARRAYWert1(i - 1) = Val(arr(29))
                            Chart5.Series(0).Points.AddXY(Timearray(i - 1), ARRAYWert1(i - 1))
                            ' Once field 30 is positive, Chart6 gets a point at field 30's time.
                            ' Timearray(i - 1) keeps field 0's time for the gps and baro points
                            ' added below.
                            If Val(arr(30)) > 0 Then
                                Chart6.Series(0).Points.AddXY(Format((Val(arr(30)) / 1000) / 60, "#0.00"), ARRAYWert1(i - 1))
                            End If

                            ARRAYWert2(i - 1) = Val(arr(5))
                            Chart5.Series(1).Points.AddXY(Timearray(i - 1), ARRAYWert2(i - 1))
                            ARRAYWert3(i - 1) = Val(arr(16))
                            Chart5.Series(2).Points.AddXY(Timearray(i - 1), ARRAYWert3(i - 1))
                    End Select

                End If
            Next i

        Catch ex As Exception
            ' Only the exception text is shown; the method returns without rethrowing, so a chart
            ' can be left partly filled.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally
        End Try

    End Sub
End Class
