' Event handlers for one part of Form10, a viewer that steps through log records and shows
' findings, gauges and a map; HScrollBar1's Value is the record pointer that most handlers feed.
' Clicking a row in ListView2 or ListView3, or pressing Enter in TextBox2, moves HScrollBar1 to a
' record, and HScrollBar3 mirrors its value into HScrollBar1. Button24, Button28 and Button27 set
' the form-level state Datenbereichmodus, S_Zeile and E_Zeile from the B_Start and B_Ende fields,
' with Button27 turning the mode on. The TextChanged handlers of Label446, Label447 and Label443
' react to speed text written by other code and pick a matching picture from GP for Seitlich or
' Vorwaerts. Many handlers only force a repaint with Update() or have an empty body.
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Xml.XPath
Imports System.Security.Cryptography
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ties ListView3's visibility to RadioButton16, titles the view "Summary" and shows how many
    ''' rows the list holds.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        ListView3.Visible = RadioButton16.Checked
        If ListView3.Visible = True Then
            ListView3.BringToFront()
        End If
        ListView3.Update()
        Label448.Text = "Summary"
        Label448.Update()
        ' The "####0" format prints the count with no grouping, and an empty list still shows "0".
        Label347.Text = Format(ListView3.Items.Count, "####0")
        Label347.Update()
    End Sub

    ''' <summary>
    ''' Repaints the panel and both finding lists at once when the panel appears, so they don't wait
    ''' for the next paint message.
    ''' </summary>
    Private Sub Panel16_VisibleChanged(sender As Object, e As EventArgs) Handles Panel16.VisibleChanged
        If Panel16.Visible = True Then
            Panel16.Update()
            ListView2.Update()
            ListView3.Update()
        End If
    End Sub

    ''' <summary>
    ''' The label shows Value / 8 - 25: the integer step subtracts 13 and the format subtracts
    ''' another 12. For example, Value 800 gives 100 - 13 = 87, shown as "Slow 75%"; Value 200 shows
    ''' "Slow 0%"; and Value 0 shows "Slow -25%".
    ''' </summary>
    Private Sub HScrollBar2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar2.Scroll
        Dim Geschwindigkeit As Integer
        Geschwindigkeit = HScrollBar2.Value
        ' "/" gives a Double, and assigning it to an Integer rounds to the nearest whole number,
        ' with halves going to the even neighbour, so Value 4 gives -12.5, stored as -12.
        Geschwindigkeit = Geschwindigkeit / 8 - 13
        RadioButton14.Text = "Slow " & Format(Geschwindigkeit - 12, "##0") & "%"
        RadioButton14.Update()
    End Sub

    Private Sub HScrollBar3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar3.Scroll
    End Sub

    ''' <summary>
    ''' Assigning HScrollBar1.Value raises HScrollBar1's own value-change events, so moving
    ''' HScrollBar3 drives the same record display as moving HScrollBar1 directly.
    ''' </summary>
    Private Sub HScrollBar3_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar3.ValueChanged
        ' HScrollBar3's range has to stay within HScrollBar1's Minimum..Maximum, because a Value
        ' outside that range makes the assignment throw ArgumentOutOfRangeException.
        HScrollBar1.Value = HScrollBar3.Value
        Label450.Text = Format(HScrollBar3.Value, "######0")
        Label450.Update()
    End Sub

    Private Sub ListView3_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView3.MouseDoubleClick
    End Sub

    Private Sub ListView3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView3.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The Items.Count guard skips the jump when the findings list is empty.
    ''' </summary>
    Private Sub ListView2_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView2.MouseClick
        If ListView2.Items.Count > 0 Then
            ' Val reads only the leading number of the column text, so an empty or non-numeric
            ' cell gives 0, and the jump goes to Value 1.
            Dim publisher As ListViewItem = ListView2.FocusedItem
            ' Column 7 of a ListView2 row holds the finding's index into LogZeilen; HScrollBar1
            ' shows LogZeilen(Value - 1), so the finding's record is that index plus one.
            HScrollBar1.Value = Val(publisher.SubItems(7).Text) + 1
        End If
    End Sub

    ''' <summary>
    ''' Works like ListView2_MouseClick for the summary list, so the same record display follows a
    ''' click in either list.
    ''' </summary>
    Private Sub ListView3_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView3.MouseClick
        'selektierter Text 
        If ListView3.Items.Count > 0 Then
            Dim publisher As ListViewItem = ListView3.FocusedItem
            ' Column 8 of a ListView3 row holds the finding's index into LogZeilen, as column 7
            ' does in ListView2.
            HScrollBar1.Value = Val(publisher.SubItems(8).Text) + 1
        End If
    End Sub

    Private Sub ListView3_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles ListView3.ChangeUICues
    End Sub

    Private Sub Label139_Click(sender As Object, e As EventArgs) Handles Label139.Click

    End Sub

    ''' <summary>
    ''' Label450 shows HScrollBar3's value, so it is shown and hidden together with that scroll bar.
    ''' </summary>
    Private Sub HScrollBar3_VisibleChanged(sender As Object, e As EventArgs) Handles HScrollBar3.VisibleChanged
        Label450.Visible = Me.HScrollBar3.Visible
    End Sub

    Private Sub Label450_Click(sender As Object, e As EventArgs) Handles Label450.Click

    End Sub

    ''' <summary>
    ''' Val stops at the first character that isn't part of a number and only accepts a period as
    ''' the decimal point. So "3.1 G" gives 3.1 and turns red, while "2,7" gives 2 and stays
    ''' transparent.
    ''' </summary>
    Private Sub Label353_TextChanged(sender As Object, e As EventArgs) Handles Label353.TextChanged
        'ich prüfe ob der Wert größer als 2,5G ist wenn es größer ist wird er rot
        If Val(Label353.Text) > 2.5 Then
            Label353.BackColor = Color.Red
        Else
            Label353.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub Label140_Click(sender As Object, e As EventArgs) Handles Label140.Click

    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GMap1_Load(sender As Object, e As EventArgs) Handles GMap1.Load

    End Sub

    Private Sub HScrollBar1_CursorChanged(sender As Object, e As EventArgs) Handles HScrollBar1.CursorChanged

    End Sub

    Private Sub Label83_Click(sender As Object, e As EventArgs) Handles Label83.Click

    End Sub

    Private Sub Label83_TextChanged(sender As Object, e As EventArgs) Handles Label83.TextChanged

    End Sub

    Private Sub HScrollBar1_TextChanged(sender As Object, e As EventArgs) Handles HScrollBar1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Caps the entry at the number shown in Label138. The replacement raises TextChanged
        ' again, but the two values are then equal, so it stops there. If Label138 holds no
        ' leading number, its Val is 0 and any positive entry is replaced.
        If Val(TextBox2.Text) > Val(Label138.Text) Then TextBox2.Text = Label138.Text
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        'wenn return gedrückt wird
        TextBox2.Update()
        ' The check and the jump run only on Enter; other keys only repaint the text box.
        If e.KeyCode = Keys.Enter Then
            'prüfe ob was vernünftiges eingegeben wurde
            If Val(TextBox2.Text) < HScrollBar1.Maximum And Val(TextBox2.Text) > 1 Then
                ' Setting Value raises HScrollBar1's value-change events, which is how the entered
                ' record gets displayed.
                HScrollBar1.Value = Val(TextBox2.Text)
                HScrollBar1.Update()
                Debug.WriteLine(TextBox2.Text)
            Else
                ' Any other number, or text with no leading number (Val 0), only brings up this
                ' message and leaves HScrollBar1 unchanged.
                MsgBox("Ungültiger Wert eingegeben! " & vbCrLf & "Werte werden erst ab den 2.Datensatz geliefert da der erste Datensatz die Spaltenbezeichnungen enthält!" & vbCrLf & vbCrLf & "( Korrekt sind Eingabewerte von 2 - " & Format(HScrollBar1.Maximum - 1, "#####0") & ")")
            End If
        End If

    End Sub

    Private Sub TextBox2_RegionChanged(sender As Object, e As EventArgs) Handles TextBox2.RegionChanged

    End Sub

    Private Sub Label136_Click(sender As Object, e As EventArgs) Handles Label136.Click

    End Sub

    Private Sub Label63_Click(sender As Object, e As EventArgs) Handles Label63.Click

    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click

    End Sub

    Private Sub Label154_Click(sender As Object, e As EventArgs) Handles Label154.Click

    End Sub

    Private Sub Label154_TextChanged(sender As Object, e As EventArgs) Handles Label154.TextChanged

    End Sub

    ''' <summary>
    ''' BringToFront is needed so that P3Hilfe, once visible, isn't covered by sibling controls that
    ''' overlap it.
    ''' </summary>
    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click
        'öffnen des Hilfefensters
        P3Hilfe.Visible = True
        P3Hilfe.BringToFront()
    End Sub

    Private Sub Label389_Click(sender As Object, e As EventArgs) Handles Label389.Click

    End Sub

    Private Sub Label389_TextChanged(sender As Object, e As EventArgs) Handles Label389.TextChanged

    End Sub

    ''' <summary>
    ''' Only shows the range input Zeitbereich; Datenbereichmodus stays False until Button27
    ''' confirms valid start and end values.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        'makieren des Datenbereiches einschlaten
        Zeitbereich.Visible = True
        Zeitbereich.Update()
        Datenbereichmodus = False
    End Sub

    ''' <summary>
    ''' Hides the range input and turns the mode off, so records are no longer limited to
    ''' S_Zeile..E_Zeile by this flag.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        'makieren des Datenbereiches ausschalten
        Zeitbereich.Visible = False
        Zeitbereich.Update()
        Datenbereichmodus = False
    End Sub

    ''' <summary>
    ''' S_Zeile takes the first two characters times 60 * 1000 plus the last two characters times
    ''' 60. For example, "05:30" gives 5 * 60000 + 30 * 60 = 301800. Both values are computed even
    ''' when the check below then leaves the mode off.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        'starten 
        'Stoppen
        S_Zeile = (Val(Strings.Left(B_Start.Text, 2) * 60 * 1000) + (Val(Strings.Right(B_Start.Text, 2)) * 60))
        ' E_Zeile comes from B_Ende with the same formula; for example, "12:45" gives 720000 +
        ' 2700 = 722700.
        E_Zeile = (Val(Strings.Left(B_Ende.Text, 2) * 60 * 1000) + (Val(Strings.Right(B_Ende.Text, 2)) * 60))
        'den Datenbereichmodus aktivieren
        If B_Start.Text <> "" And Val(B_Start.Text) <> 0 And B_Ende.Text <> "" And Val(B_Ende.Text) <> 0 Then
            ' Val reads only the part before the colon, so a start or end such as "00:30" has Val
            ' 0 and the mode is not turned on, even though the text isn't empty.
            Datenbereichmodus = True
            Button27.Enabled = False
            Button27.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the speed label with the same formula as HScrollBar2_Scroll, so clicking the
    ''' option shows the slider's current percentage even if it hasn't been scrolled.
    ''' </summary>
    Private Sub RadioButton14_MouseClick(sender As Object, e As MouseEventArgs) Handles RadioButton14.MouseClick
        Dim Geschwindigkeit As Integer
        Geschwindigkeit = HScrollBar2.Value
        Geschwindigkeit = Geschwindigkeit / 8 - 13
        RadioButton14.Text = "Slow " & Format(Geschwindigkeit - 12, "##0") & "%"
        RadioButton14.Update()
    End Sub

    Private Sub Label41_Click(sender As Object, e As EventArgs) Handles Label41.Click

    End Sub

    Private Sub HScrollBar1_MouseUp(sender As Object, e As MouseEventArgs) Handles HScrollBar1.MouseUp
    End Sub

    ''' <summary>
    ''' Writes to the debug output only; it changes no form state.
    ''' </summary>
    Private Sub HScrollBar1_MouseDown(sender As Object, e As MouseEventArgs) Handles HScrollBar1.MouseDown
        Debug.WriteLine("HScrollBar1_MouseDown")
    End Sub

    Private Sub HScrollBar1_MouseClick(sender As Object, e As MouseEventArgs) Handles HScrollBar1.MouseClick
        Debug.WriteLine("HScrollBar1_MouseClick")
    End Sub

    ''' <summary>
    ''' Update() repaints only areas that are already invalidated, so this flushes the labels whose
    ''' text changed while the scroll bar held the mouse capture, without waiting for the message
    ''' loop.
    ''' </summary>
    Private Sub HScrollBar1_MouseCaptureChanged(sender As Object, e As EventArgs) Handles HScrollBar1.MouseCaptureChanged
        Label86.Update()
        Label85.Update()
        Label84.Update()
        Label83.Update()
        Label154.Update()
        Label82.Update()
        Label81.Update()
        Label62.Update()
        Label183.Update()
        Label189.Update()
        Label80.Update()
        Label79.Update()
        Label78.Update()
        Label77.Update()
        Label76.Update()
        Label75.Update()
        Label74.Update()
        Label181.Update()
        Label185.Update()
        Label73.Update()
        Label72.Update()
        Label71.Update()
        Label70.Update()
        Label69.Update()
        Label68.Update()
        Label175.Update()
        Label177.Update()
        Label179.Update()
        Label67.Update()
        Label66.Update()
        Label65.Update()
        Label64.Update()
        ZeigeMAPZeit.Update()
        Label63.Update()
        Label61.Update()
        Label59.Update()
        Label173.Update()
        Label187.Update()

        Label3.Update()
        Label11.Update()
        Label7.Update()
        Label15.Update()
        Label5.Update()
        Label13.Update()
        Label1.Update()
        Label9.Update()
        Label17.Update()
        Label25.Update()
        Label55.Update()
        Label19.Update()
        Label27.Update()
        Label35.Update()
        Label43.Update()
        Label51.Update()
        Label113.Update()
        Label118.Update()
        Label126.Update()
        Label122.Update()
        Label130.Update()
        Label134.Update()
        Label116.Update()
        Label124.Update()
        Label132.Update()
        Label33.Update()
        Label41.Update()
        Label49.Update()
        Label57.Update()
        Label120.Update()
        Label128.Update()
        Label136.Update()
        Label140.Update()
        Label142.Update()
    End Sub

    ''' <summary>
    ''' Writes to the debug output only, like the MouseDown and MouseClick handlers.
    ''' </summary>
    Private Sub HScrollBar1_Click(sender As Object, e As EventArgs) Handles HScrollBar1.Click
        Debug.WriteLine("HScrollBar1_Click")
    End Sub

    Private Sub Label116_Click(sender As Object, e As EventArgs) Handles Label116.Click

    End Sub

    Private Sub Label440_Click(sender As Object, e As EventArgs) Handles Label440.Click

    End Sub

    Private Sub Label446_Click(sender As Object, e As EventArgs) Handles Label446.Click

    End Sub
    'Seitliche Geschwindigkeit
    Private Sub Label446_TextChanged(sender As Object, e As EventArgs) Handles Label446.TextChanged
        ' Skips the picture lookup when Seitlich is disposed or hidden, so a picture is only
        ' chosen while it can be shown.
        If Seitlich.IsDisposed = False Then
            If Seitlich.Visible = True Then
                ' Buckets the first three characters of the speed text in steps of 3. For example,
                ' "17.5" becomes "17." and Val 17, then 17 / 3 = 5.67 and Int gives 5, so
                ' SeitlichR5 is used. Text longer than three digits is cut, so "1000" is read as
                ' 100.
                Dim Image_Pfadsegment As Integer = Int(Val(Strings.Left(Label446.Text, 3)) / 3)
                With Seitlich
                    ' Cases 0 to 30 each pick their own picture from GP, so the speeds covered are
                    ' 0 to just under 93. A negative speed such as "-4" gives Int(-1.33) = -2, no
                    ' case matches, and the previous picture stays.
                    Select Case Image_Pfadsegment
                        Case 0
                            .BackgroundImage = GP.SeitlichR0.BackgroundImage
                        Case 1
                            .BackgroundImage = GP.SeitlichR1.BackgroundImage
                        Case 2
                            .BackgroundImage = GP.SeitlichR2.BackgroundImage
                        Case 3
                            .BackgroundImage = GP.SeitlichR3.BackgroundImage
                        Case 4
                            .BackgroundImage = GP.SeitlichR4.BackgroundImage
                        Case 5
                            .BackgroundImage = GP.SeitlichR5.BackgroundImage
                        Case 6
                            .BackgroundImage = GP.SeitlichR6.BackgroundImage
                        Case 7
                            .BackgroundImage = GP.SeitlichR7.BackgroundImage
                        Case 8
                            .BackgroundImage = GP.SeitlichR8.BackgroundImage
                        Case 9
                            .BackgroundImage = GP.SeitlichR9.BackgroundImage
                        Case 10
                            .BackgroundImage = GP.SeitlichR10.BackgroundImage
                        Case 11
                            .BackgroundImage = GP.SeitlichR11.BackgroundImage
                        Case 12
                            .BackgroundImage = GP.SeitlichR12.BackgroundImage
                        Case 13
                            .BackgroundImage = GP.SeitlichR13.BackgroundImage
                        Case 14
                            .BackgroundImage = GP.SeitlichR14.BackgroundImage
                        Case 15
                            .BackgroundImage = GP.SeitlichR15.BackgroundImage
                        Case 16
                            .BackgroundImage = GP.SeitlichR16.BackgroundImage
                        Case 17
                            .BackgroundImage = GP.SeitlichR17.BackgroundImage
                        Case 18
                            .BackgroundImage = GP.SeitlichR18.BackgroundImage
                        Case 19
                            .BackgroundImage = GP.SeitlichR19.BackgroundImage
                        Case 20
                            .BackgroundImage = GP.SeitlichR20.BackgroundImage
                        Case 21
                            .BackgroundImage = GP.SeitlichR21.BackgroundImage
                        Case 22
                            .BackgroundImage = GP.SeitlichR22.BackgroundImage
                        Case 23
                            .BackgroundImage = GP.SeitlichR23.BackgroundImage
                        Case 24
                            .BackgroundImage = GP.SeitlichR24.BackgroundImage
                        Case 25
                            .BackgroundImage = GP.SeitlichR25.BackgroundImage
                        Case 26
                            .BackgroundImage = GP.SeitlichR26.BackgroundImage
                        Case 27
                            .BackgroundImage = GP.SeitlichR27.BackgroundImage
                        Case 28
                            .BackgroundImage = GP.SeitlichR28.BackgroundImage
                        Case 29
                            .BackgroundImage = GP.SeitlichR29.BackgroundImage
                        Case 30
                            .BackgroundImage = GP.SeitlichR30.BackgroundImage
                        ' Any speed of 93 or more (bucket above 30) keeps showing SeitlichR30.
                        Case Is > 30
                            .BackgroundImage = GP.SeitlichR30.BackgroundImage
                    End Select
                End With
            End If
        End If
    End Sub
    'Seitliche Geschwindigkeit
    Private Sub Label447_TextChanged(sender As Object, e As EventArgs) Handles Label447.TextChanged
        ' Seitlich is also written by Label446_TextChanged, so whichever of the two speed labels
        ' changed last decides the picture. Label447 selects the L series, Label446 the R series.
        If Seitlich.IsDisposed = False Then
            If Seitlich.Visible = True Then
                ' Uses the same three-character, steps-of-3 bucketing as Label446. For example,
                ' "8" gives Int(2.67) = 2, so SeitlichL2 is used; negative values match no case
                ' and leave the picture as it was.
                Dim Image_Pfadsegment As Integer = Int(Val(Strings.Left(Label447.Text, 3)) / 3)
                With Seitlich
                    Select Case Image_Pfadsegment
                        Case 0
                            .BackgroundImage = GP.SeitlichL0.BackgroundImage
                        Case 1
                            .BackgroundImage = GP.SeitlichL1.BackgroundImage
                        Case 2
                            .BackgroundImage = GP.SeitlichL2.BackgroundImage
                        Case 3
                            .BackgroundImage = GP.SeitlichL3.BackgroundImage
                        Case 4
                            .BackgroundImage = GP.SeitlichL4.BackgroundImage
                        Case 5
                            .BackgroundImage = GP.SeitlichL5.BackgroundImage
                        Case 6
                            .BackgroundImage = GP.SeitlichL6.BackgroundImage
                        Case 7
                            .BackgroundImage = GP.SeitlichL7.BackgroundImage
                        Case 8
                            .BackgroundImage = GP.SeitlichL8.BackgroundImage
                        Case 9
                            .BackgroundImage = GP.SeitlichL9.BackgroundImage
                        Case 10
                            .BackgroundImage = GP.SeitlichL10.BackgroundImage
                        Case 11
                            .BackgroundImage = GP.SeitlichL11.BackgroundImage
                        Case 12
                            .BackgroundImage = GP.SeitlichL12.BackgroundImage
                        Case 13
                            .BackgroundImage = GP.SeitlichL13.BackgroundImage
                        Case 14
                            .BackgroundImage = GP.SeitlichL14.BackgroundImage
                        Case 15
                            .BackgroundImage = GP.SeitlichL15.BackgroundImage
                        Case 16
                            .BackgroundImage = GP.SeitlichL16.BackgroundImage
                        Case 17
                            .BackgroundImage = GP.SeitlichL17.BackgroundImage
                        Case 18
                            .BackgroundImage = GP.SeitlichL18.BackgroundImage
                        Case 19
                            .BackgroundImage = GP.SeitlichL19.BackgroundImage
                        Case 20
                            .BackgroundImage = GP.SeitlichL20.BackgroundImage
                        Case 21
                            .BackgroundImage = GP.SeitlichL21.BackgroundImage
                        Case 22
                            .BackgroundImage = GP.SeitlichL22.BackgroundImage
                        Case 23
                            .BackgroundImage = GP.SeitlichL23.BackgroundImage
                        Case 24
                            .BackgroundImage = GP.SeitlichL24.BackgroundImage
                        Case 25
                            .BackgroundImage = GP.SeitlichL25.BackgroundImage
                        Case 26
                            .BackgroundImage = GP.SeitlichL26.BackgroundImage
                        Case 27
                            .BackgroundImage = GP.SeitlichL27.BackgroundImage
                        Case 28
                            .BackgroundImage = GP.SeitlichL28.BackgroundImage
                        Case 29
                            .BackgroundImage = GP.SeitlichL29.BackgroundImage
                        Case 30
                            .BackgroundImage = GP.SeitlichL30.BackgroundImage
                        Case Is > 30
                            .BackgroundImage = GP.SeitlichL30.BackgroundImage
                    End Select
                End With
            End If
        End If
    End Sub

    Private Sub Label443_TextChanged(sender As Object, e As EventArgs) Handles Label443.TextChanged
        ' Same guard as for Seitlich: nothing is chosen while Vorwaerts is disposed or hidden.
        If Vorwaerts.IsDisposed = False Then
            If Vorwaerts.Visible = True Then
                ' Buckets the forward speed in steps of 3 from its first three characters. For
                ' example, "45" gives 15, so vor15 is used, and "100" gives 33.
                Dim Image_Pfadsegment As Integer = Int(Val(Strings.Left(Label443.Text, 3)) / 3)
                With Vorwaerts
                    Select Case Image_Pfadsegment
                        Case 0
                            .BackgroundImage = GP.vor0.BackgroundImage
                        Case 1
                            .BackgroundImage = GP.vor1.BackgroundImage
                        Case 2
                            .BackgroundImage = GP.vor2.BackgroundImage
                        Case 3
                            .BackgroundImage = GP.vor3.BackgroundImage
                        Case 4
                            .BackgroundImage = GP.vor4.BackgroundImage
                        Case 5
                            .BackgroundImage = GP.vor5.BackgroundImage
                        Case 6
                            .BackgroundImage = GP.vor6.BackgroundImage
                        Case 7
                            .BackgroundImage = GP.vor7.BackgroundImage
                        Case 8
                            .BackgroundImage = GP.vor8.BackgroundImage
                        Case 9
                            .BackgroundImage = GP.vor9.BackgroundImage
                        Case 10
                            .BackgroundImage = GP.vor10.BackgroundImage
                        Case 11
                            .BackgroundImage = GP.vor11.BackgroundImage
                        Case 12
                            .BackgroundImage = GP.vor12.BackgroundImage
                        Case 13
                            .BackgroundImage = GP.vor13.BackgroundImage
                        Case 14
                            .BackgroundImage = GP.vor14.BackgroundImage
                        Case 15
                            .BackgroundImage = GP.vor15.BackgroundImage
                        Case 16
                            .BackgroundImage = GP.vor16.BackgroundImage
                        Case 17
                            .BackgroundImage = GP.vor17.BackgroundImage
                        Case 18
                            .BackgroundImage = GP.vor18.BackgroundImage
                        Case 19
                            .BackgroundImage = GP.vor19.BackgroundImage
                        Case 20
                            .BackgroundImage = GP.vor20.BackgroundImage
                        Case 21
                            .BackgroundImage = GP.vor21.BackgroundImage
                        Case 22
                            .BackgroundImage = GP.vor22.BackgroundImage
                        Case 23
                            .BackgroundImage = GP.vor23.BackgroundImage
                        Case 24
                            .BackgroundImage = GP.vor24.BackgroundImage
                        Case 25
                            .BackgroundImage = GP.vor25.BackgroundImage
                        Case 26
                            .BackgroundImage = GP.vor26.BackgroundImage
                        Case 27
                            .BackgroundImage = GP.vor27.BackgroundImage
                        Case 28
                            .BackgroundImage = GP.vor28.BackgroundImage
                        Case 29
                            .BackgroundImage = GP.vor29.BackgroundImage
                        ' Unlike the sideways handlers, the catch-all starts at 30, so bucket 30
                        ' (speeds 90 to 92) and everything above all show vor30.
                        Case Is > 29
                            .BackgroundImage = GP.vor30.BackgroundImage
                    End Select
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the help panel that Button16_Click_1 opens; it only hides P3Hilfe and doesn't change
    ''' its z-order.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        'schließen des Hilfefensters
        P3Hilfe.Visible = False
    End Sub

    Private Sub Label84_Click(sender As Object, e As EventArgs) Handles Label84.Click

    End Sub

    Private Sub Label84_TextChanged(sender As Object, e As EventArgs) Handles Label84.TextChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label67_Click(sender As Object, e As EventArgs) Handles Label67.Click

    End Sub

    Private Sub Label82_Click(sender As Object, e As EventArgs) Handles Label82.Click

    End Sub

    Private Sub Label120_Click(sender As Object, e As EventArgs) Handles Label120.Click

    End Sub

    Private Sub Label142_Click(sender As Object, e As EventArgs) Handles Label142.Click

    End Sub

    Private Sub Label351_Click(sender As Object, e As EventArgs) Handles Label351.Click

    End Sub
End Class
