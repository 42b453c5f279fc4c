' Plots flight log data as up to five line series (altitude, battery voltage, speed, distance and
' battery capacity), each shown or hidden by its own checkbox. The form load and each checkbox
' change call ZeigeGraph, which empties the affected series and re-reads the shared log lines in
' LogZeilen, up to WegPoints, from the start. Each point's X value is the line's time column,
' turned into minutes and passed as text. Its Y value is one field of the comma-separated line,
' scaled where a unit factor applies.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Form4


    ''' <summary>
    ''' Draws the chart once when the form opens and takes the icon from the main form's default
    ''' instance.
    ''' </summary>
    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Icon = Form1.Icon
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Only closes the form, and nothing is saved.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each checkbox handler redraws all checked series, not just its own, because ZeigeGraph
    ''' rebuilds them together from the log.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Refresh()

    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Refresh()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds each checked series from the data rows of LogZeilen (1 to WegPoints - 1) and clears
    ''' unchecked ones. It runs on load and on every checkbox change. Columns used are 2 altitude, 4
    ''' speed, 5 distance, 10 time, 16 voltage and 31 capacity.
    ''' </summary>
    Private Sub ZeigeGraph()

        ' The arrays are sized to i so that the indices 1 to i-1 used by the loop fit; index 0
        ' stays unused.
        Dim i As Integer = WegPoints
        ' Werte1 holds the integer Y values shared by altitude, speed, distance and capacity. Each
        ' entry is written just before it is plotted.
        Dim Werte1(0) As Integer
        Dim Werte2(0) As String
        Dim j As Integer = 0
        ' Werte3 is Object, so a voltage keeps the Double from Val instead of being rounded to an
        ' integer like the other series.
        Dim Werte3(0) As Object

        Try
            If Me.CheckBox1.Checked Then 'Flug-Höhe zeigen
                ReDim Werte1(i)
                ReDim Werte2(i)
                Me.Chart1.Series.Item(0).Points.Invalidate()
                Me.Chart1.Series.Item(0).Points.Clear()
                Me.Chart1.Series.Item(0).BorderWidth = 2
                Me.Chart1.Series.Item(0).ChartType = Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            Else
                Me.Chart1.Series.Item(0).Points.Clear() 'Flug-Höhe verbergen
            End If

            If Me.CheckBox2.Checked Then 'Akku-Spannung zeigen
                ReDim Werte3(i)
                ReDim Werte2(i)
                Me.Chart1.Series.Item(1).Points.Invalidate()
                Me.Chart1.Series.Item(1).Points.Clear()
                ' Renaming this series on each redraw sets its legend text. Series are looked up
                ' by index here, so the new name does not affect later lookups.
                Me.Chart1.Series.Item(1).Name = "Akku"
                Me.Chart1.Series.Item(1).BorderWidth = 4
            Else
                Me.Chart1.Series.Item(1).Points.Clear() 'Akku verbergen
            End If

            If Me.CheckBox3.Checked Then 'Geschwindigkeit zeigen
                ReDim Werte1(i)
                ReDim Werte2(i)
                Me.Chart1.Series.Item(2).Points.Invalidate()
                Me.Chart1.Series.Item(2).Points.Clear()
                Me.Chart1.Series.Item(2).BorderWidth = 2
                Me.Chart1.Series.Item(2).ChartType = Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            Else
                Me.Chart1.Series.Item(2).Points.Clear()  'Geschwindigkeit verbergen
            End If


            '******** Entfernung einzeichnen ********
            If Me.CheckBox5.Checked Then 'Entfernung zeigen
                ReDim Werte1(i)
                ReDim Werte2(i)
                Me.Chart1.Series.Item(4).Points.Invalidate()
                Me.Chart1.Series.Item(4).Points.Clear()
                Me.Chart1.Series.Item(4).BorderWidth = 2
                Me.Chart1.Series.Item(4).ChartType = Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            Else
                Me.Chart1.Series.Item(4).Points.Clear()  'Entfernung  verbergen
            End If

            ' Capacity is cleared only when AnzahlSplits exceeds 27; below, column 31 is read only
            ' from lines that have it.
            If AnzahlSplits > 27 Then
                '*************** Akku Kapazität **********************
                If Me.CheckBox4.Checked Then 'Akku-Kapazität zeigen
                    ReDim Werte1(i)
                    ReDim Werte2(i)
                    Me.Chart1.Series.Item(3).Points.Invalidate()
                    Me.Chart1.Series.Item(3).Points.Clear()
                    Me.Chart1.Series.Item(3).BorderWidth = 2
                    Me.Chart1.Series.Item(3).ChartType = Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
                Else

                    Me.Chart1.Series.Item(3).Points.Clear()  'Akku-Kapazität verbergen
                End If
            End If

            '*************** Zeile für Zeile ins Chart-Array einlesen **********************
            Dim LogZeileChart As String
            Dim Split_Chart() As String
            ' Row 0 is skipped, and an empty row adds no point to any series.
            For z = 1 To i - 1
                LogZeileChart = LogZeilen(z)

                ' Split replaces this presized array, so its length is the number of fields the
                ' line actually has.
                ReDim Split_Chart(AnzahlSplits)

                If LogZeileChart <> "" Then
                    Split_Chart = Split(LogZeileChart, ",")

                    '****************** FlugHöhe anzeigen ******************
                    If Me.CheckBox1.Checked Then

                        ' Val yields 0 for non-numeric text. The Double product is rounded when
                        ' stored in the Integer array, so 12.6 with a factor of 1 is stored as 13.
                        Werte1(z) = Val(Split_Chart(2)) * Val(feet_faktor)
                        ' The time column is divided by 1000 and then 60, so 90000 gives 1.5. That
                        ' shows as 01.50 here and in the distance series, but as 1.50 in the
                        ' voltage, speed and capacity series.
                        Werte2(z) = Format(Val(Split_Chart(10)) / 1000 / 60, "#00.00")

                        Me.Chart1.Series.Item(0).Points.AddXY(Werte2(z), Werte1(z))


                    End If

                    '************ Akku anzeigen **************
                    If Me.CheckBox2.Checked Then
                        Werte3(z) = Val(Split_Chart(16))
                        Werte2(z) = Format(Val(Split_Chart(10)) / 1000 / 60, "#0.00")

                        Me.Chart1.Series.Item(1).Points.AddXY(Werte2(z), Werte3(z))
                    End If


                    '****************** Geschwindigkeit anzeigen ******************
                    If Me.CheckBox3.Checked Then

                        Werte1(z) = Val(Split_Chart(4)) * Val(mph_faktor)
                        Werte2(z) = Format(Val(Split_Chart(10)) / 1000 / 60, "#0.00")

                        Me.Chart1.Series.Item(2).Points.AddXY(Werte2(z), Werte1(z))


                    End If

                    '****************** Entfernung anzeigen ******************
                    If Me.CheckBox5.Checked Then

                        Werte1(z) = Val(Split_Chart(5)) * Val(feet_faktor)
                        Werte2(z) = Format(Val(Split_Chart(10)) / 1000 / 60, "#00.00")

                        Me.Chart1.Series.Item(4).Points.AddXY(Werte2(z), Werte1(z))

                    End If


                    ' Column 31 is read only when the line has at least 32 fields, so shorter
                    ' lines add no capacity point.
                    If UBound(Split_Chart) >= 31 Then
                        '************ Akku-Kapazität anzeigen **************
                        If Me.CheckBox4.Checked Then
                            Werte1(z) = Val(Split_Chart(31))
                            Werte2(z) = Format(Val(Split_Chart(10)) / 1000 / 60, "#0.00")
                            Me.Chart1.Series.Item(3).Points.AddXY(Werte2(z), Werte1(z))
                        End If
                    End If

                End If

            Next

        Catch
        Finally
            ' Any exception in the loop ends it without a message, and points added before it stay
            ' on the chart. The chart is updated in either case.
            Me.Chart1.Update()

        End Try


    End Sub


    Private Sub CheckBox4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Refresh()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ZeigeGraph()
        Me.Chart1.Update()
        Me.Refresh()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged

    End Sub
End Class
