' Keeps a telemetry display in step by handling TextChanged on many labels: most handlers copy a
' label's text into one or more other labels, and some also color labels against threshold
' variables held outside this code. Writing a target's Text raises that target's own TextChanged,
' so several copies run in chains, for example Label43 to Label220 to Label233. Button2 plays the
' log back by stepping HScrollBar1 in a loop that stays responsive through Application.DoEvents,
' and a second click ends the loop by clearing the shared StartFlag. Button7 runs the deep
' analysis on the UI thread, with the other buttons disabled until it returns, and then clicks
' Button8.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

#Region "SpreadAnalyse"

    ''' <summary>
    ''' Sorts the reading in Label7 into a warning band (W_VoltSpread1..2) and a critical band
    ''' (K_VoltSpread1..2). The warning band is tested first, so a value in both bands counts as a
    ''' warning. Red appears only after the reading has stayed in the critical band for
    ''' T_VoltSpread*1000 units of the Label86 clock. MerkeSpreadzeit keeps the clock value at which
    ''' the critical span began, and 0 means no span is open.
    ''' </summary>
    Private Sub Label7_TextChanged(sender As Object, e As EventArgs) Handles Label7.TextChanged

        ' Val reads only the leading number of the text, so empty or non-numeric text gives 0.
        Dim MaxSpreadingSensor As Single = CSng(Val(Label7.Text))
        ' Leaving the critical band ends the span, so a later return to the band starts a new
        ' wait. This runs before the empty-text check, so empty text (read as 0) also ends the
        ' span when 0 lies outside the band.
        If MaxSpreadingSensor < K_VoltSpread1 Or MaxSpreadingSensor > K_VoltSpread2 Then
            MerkeSpreadzeit = 0
        End If

        Label230.Text = Label7.Text
        Label230.Update()

        ' With empty text the colors are left as they were.
        If Not Label7.Text = "" Then
            Select Case MaxSpreadingSensor
                Case CSng(Val(W_VoltSpread1)) To CSng(Val(W_VoltSpread2))
                    Label7.BackColor = Color.Orange
                    Label7.ForeColor = Color.Yellow
                    MerkeSpreadzeit = 0
                Case CSng(Val(K_VoltSpread1)) To CSng(Val(K_VoltSpread2))
                    ' The first reading inside the band latches the current Label86 value. If
                    ' Label86 reads 0 the latch stays 0, and the next reading latches again.
                    If MerkeSpreadzeit = 0 Then MerkeSpreadzeit = CLng(Val(Label86.Text))
                    ' Example: with T_VoltSpread = 2 and a latch of 10000, the label turns red
                    ' once Label86 reaches 12000. Until then it keeps its earlier colors.
                    If (Val(Label86.Text) - MerkeSpreadzeit) >= (Val(T_VoltSpread) * 1000) Then
                        Label7.BackColor = Color.Red
                        Label7.ForeColor = Color.Yellow
                    End If
                Case Else
                    Label7.BackColor = System.Drawing.Color.Transparent
                    Label7.ForeColor = Color.Black
            End Select
            Label7.Update()
        End If
    End Sub
#End Region
#Region "Spannung aktuell"
    ''' <summary>
    ''' Sends the current voltage to three other displays. Label172's own handler then drives
    ''' ProgressBar8, and Form15.Label6 is set through the default form instance.
    ''' </summary>
    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged

        Label386.Text = Label1.Text
        Label386.Update()

        ' Red marks a voltage at or below W_AkkuCapacity. The 0.1 floor keeps a zero or empty
        ' reading from showing red. Example: with a limit of 3.5, a reading of 3.4 is red and 0 is
        ' transparent.
        If Val(Label1.Text) <= Val(W_AkkuCapacity) And Val(Label1.Text) > 0.1 Then
            Label1.BackColor = System.Drawing.Color.Red
            Label1.ForeColor = Color.Yellow
        Else
            Label1.BackColor = System.Drawing.Color.Transparent
            Label1.ForeColor = Color.Black
        End If

        Label172.Text = Label1.Text
        Label172.Update()

        Form15.Label6.Text = Label1.Text
        Form15.Label6.Update()
    End Sub
#End Region
#Region "Strom"

    Private Sub Label61_TextChanged(sender As Object, e As EventArgs) Handles Label61.TextChanged
        Label202.Text = Label61.Text
        Label202.Update()
    End Sub
#End Region
#Region "ACC"
    Private Sub Label21_TextChanged(sender As Object, e As EventArgs) Handles Label21.TextChanged
        Label160.Text = Label21.Text
        Label160.Update()
    End Sub
#End Region
#Region "ACC-Warn"
    Private Sub Label29_TextChanged(sender As Object, e As EventArgs) Handles Label29.TextChanged
        Label156.Text = Label29.Text
        Label156.Update()
    End Sub
#End Region
#Region "ACC-Crit"
    Private Sub Label23_TextChanged(sender As Object, e As EventArgs) Handles Label23.TextChanged
        Label162.Text = Label23.Text
        Label162.Update()

    End Sub
#End Region
#Region "Modus"
    Private Sub Label15_TextChanged(sender As Object, e As EventArgs) Handles Label15.TextChanged
        Label170.Text = Label15.Text
        Label170.Update()
    End Sub
#End Region
#Region "BEC"
    Private Sub Label37_TextChanged(sender As Object, e As EventArgs) Handles Label37.TextChanged
        Label150.Text = Label37.Text
        Label150.Update()
    End Sub
#End Region
#Region "GPS Sat"
    Private Sub Label45_TextChanged(sender As Object, e As EventArgs) Handles Label45.TextChanged
        Label146.Text = Label45.Text
        Label146.Update()
    End Sub
#End Region
#Region "Capacity ACC"
    Private Sub Label53_TextChanged(sender As Object, e As EventArgs) Handles Label53.TextChanged
        Label144.Text = Label53.Text
        Label144.Update()
    End Sub
#End Region
#Region "Logsize"
    ''' <summary>
    ''' Continues through Label214's handler into Label232.
    ''' </summary>
    Private Sub Label118_TextChanged(sender As Object, e As EventArgs) Handles Label118.TextChanged
        Label214.Text = Label118.Text
        Label214.Update()
    End Sub
#End Region
#Region "Atti"
    ''' <summary>
    ''' Label220's handler forwards this text again to Label233, so one change updates two displays.
    ''' </summary>
    Private Sub Label43_TextChanged(sender As Object, e As EventArgs) Handles Label43.TextChanged
        Label220.Text = Label43.Text
        Label220.Update()
    End Sub
#End Region
#Region "GPS Fix"
    ''' <summary>
    ''' Continues through Label216's handler into Label234.
    ''' </summary>
    Private Sub Label51_TextChanged(sender As Object, e As EventArgs) Handles Label51.TextChanged
        Label216.Text = Label51.Text
        Label216.Update()
    End Sub
#End Region
#Region "Logfil"
    ''' <summary>
    ''' Continues through Label212's handler into Label235.
    ''' </summary>
    Private Sub Label113_TextChanged(sender As Object, e As EventArgs) Handles Label113.TextChanged
        Label212.Text = Label113.Text
        Label212.Update()
    End Sub
#End Region
    '__Neu_2.01______________________________________________________________
#Region "Atti-3"
    Private Sub Label220_TextChanged(sender As Object, e As EventArgs) Handles Label220.TextChanged
        Label233.Text = Label220.Text
        Label233.Update()
    End Sub
#End Region
#Region "GPS Fix-3"
    Private Sub Label216_TextChanged(sender As Object, e As EventArgs) Handles Label216.TextChanged
        Label234.Text = Label216.Text
        Label234.Update()
    End Sub
#End Region
#Region "Logfil-3"
    Private Sub Label214_TextChanged(sender As Object, e As EventArgs) Handles Label214.TextChanged
        Label232.Text = Label214.Text
        Label232.Update()
    End Sub
#End Region
#Region "Batt-3"
    Private Sub Label212_TextChanged(sender As Object, e As EventArgs) Handles Label212.TextChanged
        Label235.Text = Label212.Text
        Label235.Update()
    End Sub
#End Region
#Region "Longitude"
    Private Sub Label181_TextChanged(sender As Object, e As EventArgs) Handles Label181.TextChanged
        ' The format pads to three integer digits and six decimals, so 8.5 becomes "008.500000".
        Label259.Text = Format(Val(Label181.Text), "000.000000")
        Label259.Update()
    End Sub
#End Region
#Region "RadiusMax"
    ''' <summary>
    ''' At or above Limits_maxRadius, the radius labels and Label303 turn orange and Label420 turns
    ''' red. The else branch resets only the first three, so Label420 stays red here once it has
    ''' been set.
    ''' </summary>
    Private Sub Label67_TextChanged(sender As Object, e As EventArgs) Handles Label67.TextChanged
        Label265.Text = Label67.Text
        Label312.Text = Label67.Text
        Label312.Update()
        Label265.Update()
        If Val(Label67.Text) >= Val(Limits_maxRadius) Then
            Label67.ForeColor = Color.Yellow
            Label67.BackColor = Color.Orange
            Label312.ForeColor = Color.Yellow
            Label312.BackColor = Color.Orange
            Label303.ForeColor = Color.Yellow
            Label303.BackColor = Color.Orange
            Label420.BackColor = Color.Red
        Else
            Label67.ForeColor = Color.Black
            Label67.BackColor = System.Drawing.Color.Transparent
            Label312.ForeColor = Color.Black
            Label312.BackColor = System.Drawing.Color.Transparent
            Label303.ForeColor = Color.Black
            Label303.BackColor = System.Drawing.Color.Transparent
        End If
        Label303.Update()
        Label420.Update()
        Label67.Update()
    End Sub
#End Region
#Region "Höhe"
    ''' <summary>
    ''' Follows the same pattern against Limits_maxHöhe for the height labels and Label304. Label65
    ''' is also read by Label263's handler to light Label279.
    ''' </summary>
    Private Sub Label65_TextChanged(sender As Object, e As EventArgs) Handles Label65.TextChanged
        Label383.Text = Label65.Text
        If Val(Label65.Text) >= Val(Limits_maxHöhe) Then
            Label65.ForeColor = Color.Yellow
            Label65.BackColor = Color.Orange
            Label383.ForeColor = Color.Yellow
            Label383.BackColor = Color.Orange
            Label304.ForeColor = Color.Yellow
            Label304.BackColor = Color.Orange
        Else
            Label65.ForeColor = Color.Black
            Label65.BackColor = System.Drawing.Color.Transparent
            Label383.ForeColor = Color.Black
            Label383.BackColor = System.Drawing.Color.Transparent
            Label304.ForeColor = Color.Black
            Label304.BackColor = System.Drawing.Color.Transparent
        End If
        Label383.Update()
        Label65.Update()
        Label304.Update()
    End Sub
#End Region
#Region "Latitude"
    Private Sub Label81_TextChanged(sender As Object, e As EventArgs) Handles Label81.TextChanged
        Label261.Text = Format(Val(Label81.Text), "000.000000")
        Label261.Update()
    End Sub
#End Region
#Region "Batt"
    Private Sub Label200_TextChanged(sender As Object, e As EventArgs) Handles Label200.TextChanged
        ' The cell voltage is turned into thousandths for Volt1. Example: 3.7 becomes 3700, while
        ' a value under 3.0 is ignored and Volt1 keeps its previous value.
        If Val(Label200.Text) * 1000 >= 3000 Then Volt1.Value = CInt(Val(Label200.Text) * 1000)
    End Sub

    Private Sub Label198_TextChanged(sender As Object, e As EventArgs) Handles Label198.TextChanged
        ' Follows the same 3000 threshold and scaling for the second cell.
        If Val(Label198.Text) * 1000 >= 3000 Then Volt2.Value = CInt(Val(Label198.Text) * 1000)
    End Sub

    Private Sub Label196_TextChanged(sender As Object, e As EventArgs) Handles Label196.TextChanged
        ' Follows the same rule for the third cell.
        If Val(Label196.Text) * 1000 >= 3000 Then Volt3.Value = CInt(Val(Label196.Text) * 1000)
    End Sub

    Private Sub Label192_TextChanged(sender As Object, e As EventArgs) Handles Label192.TextChanged
        ' Follows the same rule for the fourth cell.
        If Val(Label192.Text) * 1000 >= 3000 Then Volt4.Value = CInt(Val(Label192.Text) * 1000)
    End Sub
#End Region
#Region "Cell V"
    Private Sub Label172_TextChanged(sender As Object, e As EventArgs) Handles Label172.TextChanged
        ' CInt rounds the voltage to a whole number. The result must lie within ProgressBar8's
        ' Minimum..Maximum, or the Value setter throws.
        ProgressBar8.Value = CInt(Val(Label172.Text))
    End Sub
#End Region

#Region "RadioButton1_CheckedChanged"
    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being checked, so only
    ''' the checked one acts. RadioButton1, 2 and 3 give a LargeChange of 1, 10 and 100 on both
    ''' scroll bars.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            HScrollBar1.LargeChange = 1
            HScrollBar3.LargeChange = 1
        End If
    End Sub
#End Region
#Region "RadioButton2_CheckedChanged"
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            HScrollBar1.LargeChange = 10
            HScrollBar3.LargeChange = 10
        End If
    End Sub
#End Region
#Region "RadioButton3_CheckedChanged"
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            HScrollBar1.LargeChange = 100
            HScrollBar3.LargeChange = 100
        End If
    End Sub
#End Region
#Region "Animation starten"
    ''' <summary>
    ''' Starts or stops playback. Each pass waits a while, then moves HScrollBar1 forward by
    ''' Schritte. When the end of the log is reached it wraps round, so playback repeats until a
    ''' second click clears StartFlag.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' CLng throws if Label138 does not hold a number, so the log length must be known before
        ' playback.
        Dim MaxLogLänge As Long = CLng(Label138.Text)
        Dim Klickschritte As Long = HScrollBar1.Value
        Dim Schritte As Integer
        Dim AnimationsDurchlauf As Long

        ' The step is 1 for RadioButton14 or RadioButton1, 5 for RadioButton2 and 10 for
        ' RadioButton3.
        If RadioButton14.Checked = True Or RadioButton1.Checked = True Then
            Schritte = 1
        Else
            If RadioButton2.Checked = True Then Schritte = 5
            If RadioButton3.Checked = True Then Schritte = 10
        End If

        Dim AnimationsStart As Long = HScrollBar1.Value
        AnimationsDurchlauf = 0
        Dim MerkeInputSchritte As Long = 0

        Button12.Enabled = False

        ' A click during playback is handled inside the running loop's DoEvents. That nested call
        ' sets StartFlag to False, and the outer loop sees it on its next pass and leaves.
        If StartFlag = False Then
            StartFlag = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton14.Enabled = False
            RadioButton15.Enabled = False
            Button10.Enabled = False
            Timer1.Enabled = True
            Button2.Text = "Stop"
            Button2.Update()
        ElseIf StartFlag = True Then
            StartFlag = False
            Button10.Enabled = False
            Timer1.Enabled = False
            AnimationIsRunning.Visible = False
            Button2.Text = "Stop"
            Button2.Update()
        End If

        ' Playback starts at the scroll bar's current position. Changing AnimationsDurchlauf
        ' inside the body changes where Next continues.
        For AnimationsDurchlauf = AnimationsStart To CLng(MaxLogLänge - 1) Step Schritte
            ' On stop, the controls locked at start are re-enabled before the loop is left.
            If StartFlag = False Then
                Button2.Text = "Start"
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                RadioButton3.Enabled = True
                RadioButton14.Enabled = True
                RadioButton15.Enabled = True
                Button10.Enabled = True
                Button2.Update()
                Exit For
            End If
            ' The pause is counted in DoEvents calls, not in time: 501 calls by default,
            ' HScrollBar2.Value*1400+1 calls with RadioButton14, and none with RadioButton15.
            ' DoEvents keeps the window painting and lets a Stop click be handled.
            If RadioButton14.Checked = False And RadioButton15.Checked = False Then
                MerkeInputSchritte = 0
                While MerkeInputSchritte <= 500
                    Application.DoEvents()
                    MerkeInputSchritte = MerkeInputSchritte + 1
                End While
            ElseIf RadioButton14.Checked = True Then
                Dim RadioAnimationValue As Long
                RadioAnimationValue = HScrollBar2.Value * 1400
                MerkeInputSchritte = 0
                While MerkeInputSchritte <= RadioAnimationValue
                    Application.DoEvents()
                    MerkeInputSchritte = MerkeInputSchritte + 1
                End While
            End If
            ' The scroll bar follows the position only while it is below MaxLogLänge-2. The value
            ' must stay within HScrollBar1's range.
            If AnimationsDurchlauf < CLng(MaxLogLänge - 2) Then
                HScrollBar1.Value = CInt(AnimationsDurchlauf)
            ElseIf Not AnimationsDurchlauf + Schritte < MaxLogLänge Then
                AnimationsDurchlauf = 0
                HScrollBar1.Value = CInt(AnimationsDurchlauf)
            End If

            ' Wraps round when the next step would pass the last index. Example: with a length of
            ' 100 and a step of 5, position 95 is shown, then 0 is set, and Next continues at 5.
            If AnimationsDurchlauf + Schritte > CLng(MaxLogLänge - 1) Then
                AnimationsDurchlauf = 0
                HScrollBar1.Value = CInt(AnimationsDurchlauf)
            End If
        Next

        ' Undoes the state set for playback whichever way the loop ended, and restores Button12,
        ' which was disabled at the start.
        Timer1.Enabled = False
        AnimationIsRunning.Visible = False
        Button12.Enabled = True
    End Sub
#End Region
    Private Sub Label220_Click(sender As Object, e As EventArgs) Handles Label220.Click

    End Sub

    Private Sub Label220_SystemColorsChanged(sender As Object, e As EventArgs) Handles Label220.SystemColorsChanged

    End Sub

    Private Sub Label43_Click(sender As Object, e As EventArgs) Handles Label43.Click

    End Sub

    Private Sub Label130_Click(sender As Object, e As EventArgs) Handles Label130.Click

    End Sub

    ''' <summary>
    ''' Continues through Label204's handler into Label280.
    ''' </summary>
    Private Sub Label130_TextChanged(sender As Object, e As EventArgs) Handles Label130.TextChanged
        Label204.Text = Label130.Text
        Label204.Update()
    End Sub

    Private Sub Label122_Click(sender As Object, e As EventArgs) Handles Label122.Click

    End Sub

    ''' <summary>
    ''' Continues through Label208's handler into Label281.
    ''' </summary>
    Private Sub Label122_TextChanged(sender As Object, e As EventArgs) Handles Label122.TextChanged
        Label208.Text = Label122.Text
        Label208.Update()
    End Sub

    Private Sub Label126_Click(sender As Object, e As EventArgs) Handles Label126.Click

    End Sub

    ''' <summary>
    ''' Continues through Label210's handler into Label282.
    ''' </summary>
    Private Sub Label126_TextChanged(sender As Object, e As EventArgs) Handles Label126.TextChanged
        Label210.Text = Label126.Text
        Label210.Update()
    End Sub

    Private Sub Label134_Click(sender As Object, e As EventArgs) Handles Label134.Click

    End Sub

    ''' <summary>
    ''' Continues through Label206's handler into Label283.
    ''' </summary>
    Private Sub Label134_TextChanged(sender As Object, e As EventArgs) Handles Label134.TextChanged
        Label206.Text = Label134.Text
        Label206.Update()
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' Continues through Label226's handler into Label237.
    ''' </summary>
    Private Sub Label19_TextChanged(sender As Object, e As EventArgs) Handles Label19.TextChanged
        Label226.Text = Label19.Text
        Label226.Update()
    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs) Handles Label27.Click

    End Sub

    ''' <summary>
    ''' Continues through Label224's handler into Label236.
    ''' </summary>
    Private Sub Label27_TextChanged(sender As Object, e As EventArgs) Handles Label27.TextChanged
        Label224.Text = Label27.Text
        Label224.Update()
    End Sub

    Private Sub Label33_Click(sender As Object, e As EventArgs) Handles Label33.Click

    End Sub

    Private Sub Label35_Click(sender As Object, e As EventArgs) Handles Label35.Click

    End Sub

    ''' <summary>
    ''' Continues through Label222's handler into Label239.
    ''' </summary>
    Private Sub Label35_TextChanged(sender As Object, e As EventArgs) Handles Label35.TextChanged
        Label222.Text = Label35.Text
        Label222.Update()
    End Sub

    Private Sub Label55_Click(sender As Object, e As EventArgs) Handles Label55.Click

    End Sub

    ''' <summary>
    ''' Continues through Label218's handler into Label238.
    ''' </summary>
    Private Sub Label55_TextChanged(sender As Object, e As EventArgs) Handles Label55.TextChanged
        Label218.Text = Label55.Text
        Label218.Update()
    End Sub

    Private Sub Label218_Click(sender As Object, e As EventArgs) Handles Label218.Click

    End Sub

    Private Sub Label218_TextChanged(sender As Object, e As EventArgs) Handles Label218.TextChanged
        Label238.Text = Label218.Text
        Label238.Update()
    End Sub

    Private Sub Label226_Click(sender As Object, e As EventArgs) Handles Label226.Click

    End Sub

    Private Sub Label226_TextChanged(sender As Object, e As EventArgs) Handles Label226.TextChanged
        Label237.Text = Label226.Text
        Label237.Update()
    End Sub

    Private Sub Label222_Click(sender As Object, e As EventArgs) Handles Label222.Click

    End Sub

    Private Sub Label222_TextChanged(sender As Object, e As EventArgs) Handles Label222.TextChanged
        Label239.Text = Label222.Text
        Label239.Update()
    End Sub

    Private Sub Label224_Click(sender As Object, e As EventArgs) Handles Label224.Click

    End Sub

    Private Sub Label224_TextChanged(sender As Object, e As EventArgs) Handles Label224.TextChanged
        Label236.Text = Label224.Text
        Label236.Update()
    End Sub

    Private Sub Label210_Click(sender As Object, e As EventArgs) Handles Label210.Click

    End Sub

    Private Sub Label210_TextChanged(sender As Object, e As EventArgs) Handles Label210.TextChanged
        Label282.Text = Label210.Text
        Label282.Update()
    End Sub

    Private Sub Label208_Click(sender As Object, e As EventArgs) Handles Label208.Click

    End Sub

    Private Sub Label208_TextChanged(sender As Object, e As EventArgs) Handles Label208.TextChanged
        Label281.Text = Label208.Text
        Label281.Update()
    End Sub

    Private Sub Label206_Click(sender As Object, e As EventArgs) Handles Label206.Click

    End Sub

    Private Sub Label206_TextChanged(sender As Object, e As EventArgs) Handles Label206.TextChanged
        Label283.Text = Label206.Text
        Label283.Update()
    End Sub

    Private Sub Label204_Click(sender As Object, e As EventArgs) Handles Label204.Click

    End Sub

    Private Sub Label204_TextChanged(sender As Object, e As EventArgs) Handles Label204.TextChanged
        Label280.Text = Label204.Text
        Label280.Update()
    End Sub

    Private Sub Label181_Click(sender As Object, e As EventArgs) Handles Label181.Click

    End Sub

    Private Sub Label81_Click(sender As Object, e As EventArgs) Handles Label81.Click

    End Sub

    Private Sub Label65_Click(sender As Object, e As EventArgs) Handles Label65.Click

    End Sub

    Private Sub Label263_Click(sender As Object, e As EventArgs) Handles Label263.Click

    End Sub

    Private Sub Label263_TextChanged(sender As Object, e As EventArgs) Handles Label263.TextChanged
        ' ProgressBar3 is set only for values from 0 to 500 inclusive. Other values leave the bar
        ' unchanged.
        If Val(Label263.Text) >= 0 And Val(Label263.Text) <= 500 Then ProgressBar3.Value = CInt(Val(Label263.Text))
        ' Label279 lights lime when this value exceeds 0.1 or the height in Label65 is above 0. A
        ' change to Label65 alone does not reevaluate this.
        If Val(Label263.Text) > 0.1 Or Val(Label65.Text) > 0 Then
            Label279.BackColor = Color.Lime
        Else
            Label279.BackColor = System.Drawing.Color.Transparent
        End If
        Label279.Update()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' These buttons open other forms through their default instances. Show does not wait for
        ' the form to close.
        Form12.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form15.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form14.Show()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Form11.Show()
    End Sub

#Region "Einstellungen_Button6"

    ''' <summary>
    ''' PRGMode is set before the modal dialog opens. ShowDialog blocks until the dialog is closed,
    ''' and the save flag is then set whatever the dialog result was.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        PRGMode = 10
        Einstellungen.ShowDialog()
        IniSpeichernFlag = True
    End Sub
#End Region

#Region "TiefenAnalyse"
    ''' <summary>
    ''' Runs the detailed flight report on the UI thread, with Panel17 shown while it works. The
    ''' Refresh and Update calls repaint the window before and after, because painting cannot happen
    ''' while the call blocks.
    ''' </summary>
    Private Sub TiefenAnalysiere()

        Me.Refresh()

        Panel17.Visible = True
        Panel17.Update()

        ListView3.Clear()

        '_____________________________________________________________/Aufräumen
        Counter_Warnungen.Text = "0"
        T_Flag = 0
        var_AnalyseArt = 0
        FlugProtokoll = True
        KomplettFlugBericht = ""

        ' The log length from Label138 is passed in, and Val turns empty text into 0. The call
        ' fills FlugberichtGo and KomplettFlugBericht.
        DetailiertenAnalyseberichtErstellenGo(Val(Label138.Text))
        ' If both texts are empty, no report could be built. If only FlugberichtGo is empty, a
        ' report was built without findings, so "no anomalies" is shown instead.
        If FlugberichtGo.Text = "" And KomplettFlugBericht = "" Then
            FlugberichtGo.Text = vbTab & "Es konnten kein Flugbericht erstellt werden da nicht genügend Daten zur Verfügung standen!" & vbCrLf & vbCrLf & vbTab & "FERTIG"
        ElseIf FlugberichtGo.Text = "" And KomplettFlugBericht <> "" Then
            FlugberichtGo.Text = vbTab & "Keine Auffälligkeiten erkannt!" & vbCrLf & vbCrLf & vbTab & "FERTIG"
        End If

        Panel17.Visible = False
        Panel17.Update()

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Disables the action buttons so that no other action can start while the analysis blocks the
    ''' UI thread. AnalyseMode is set to 1 before the run.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Button7.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = False
        Button8.Enabled = False
        Button10.Enabled = False
        Button13.Enabled = False
        Label433.Text = "Tiefenanalyse"
        Panel17.Update()
        AnalyseMode = 1
        Text_Schnellanalyse.Visible = False

        '_______________________________________________

        TiefenAnalysiere()
        Label433.Text = "Schnellanalyse"
        Text_Schnellanalyse.Visible = True
        Text_Schnellanalyse.Update()
        Panel17.Update()
        Button7.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = True
        Button10.Enabled = True
        Button13.Enabled = True
        ' Button8 must be enabled again before PerformClick, because PerformClick does not raise
        ' Click on a button that cannot be selected.
        Button8.Enabled = True
        Button8.PerformClick()
    End Sub
#End Region
End Class
