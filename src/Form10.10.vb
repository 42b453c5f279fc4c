' Keeps a set of mirror labels, indicators and bars in step with source labels whose text is set
' elsewhere: each TextChanged handler copies the new text to one or two other labels and derives
' colours, visibility, progress values or an image from it. The heading handler also writes the
' shared angle value, repaints PictureBox40 and, while the Draufsicht form is open and visible,
' picks a top-view image from GP in 5-degree bands. Four handlers turn a signed hundredths value
' into a direction indicator, a percentage text and a progress bar. Calls to Update after each
' change make the controls repaint at once rather than on the next paint cycle.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of Label68, which drives the heading. It mirrors the text into
    ''' Label271, stores the numeric value in angle and repaints PictureBox40. Then, only while
    ''' Draufsicht exists and is visible, it chooses that form's background image and copies it into
    ''' PictureBox19.
    ''' </summary>
    Private Sub Label68_TextChanged(sender As Object, e As EventArgs) Handles Label68.TextChanged

        Label271.Text = Label68.Text
        ' Update repaints Label271 synchronously, so the mirrored value shows even if the rest of
        ' this handler takes a while.
        Label271.Update()

        ' Val reads the leading numeric part of the text and gives 0 if there is none, so "37.8
        ' deg" yields 37.8 and non-numeric text yields 0.
        angle = Val(Label68.Text)
        ' Refresh comes after angle is set, so any drawing of PictureBox40 that reads angle uses
        ' the new value.
        PictureBox40.Refresh()

        Dim picdreh As Integer
        ' IsDisposed is checked before Visible so a closed Draufsicht form is not touched; when it
        ' is hidden, no image work is done at all.
        If Not Draufsicht.IsDisposed Then
           If Draufsicht.Visible = True Then
                ' Int rounds toward negative infinity before the conversion to Integer. So 37.8
                ' becomes 37 and picks oben40, while -0.5 becomes -1 and picks obenM5 rather than
                ' oben0.
                picdreh = Int(Val(Label68.Text))
                ' Debug.WriteLine is a diagnostic trace that is compiled only into debug builds.
                ' With an integer and "###.##", it prints just the digits, for example "37".
                Debug.WriteLine(Format(picdreh, "###.##"))

                With Draufsicht
                    ' Select Case tests the cases top to bottom and takes the first match. Each
                    ' 5-degree band maps to the image named by its far end: exactly 0 gives oben0,
                    ' 1 to 5 give oben5, 176 to 180 give oben180, and so on.
                    Select Case picdreh
                        Case 0
                          .BackgroundImage = GP.oben0.BackgroundImage
                        Case 1 To 5
                          .BackgroundImage = GP.oben5.BackgroundImage
                        Case 6 To 10
                          .BackgroundImage = GP.oben10.BackgroundImage
                        Case 11 To 15
                          .BackgroundImage = GP.oben15.BackgroundImage
                        Case 16 To 20
                          .BackgroundImage = GP.oben20.BackgroundImage
                        Case 21 To 25
                          .BackgroundImage = GP.oben25.BackgroundImage
                        Case 26 To 30
                          .BackgroundImage = GP.oben30.BackgroundImage
                        Case 31 To 35
                          .BackgroundImage = GP.oben35.BackgroundImage
                        Case 36 To 40
                          .BackgroundImage = GP.oben40.BackgroundImage
                        Case 41 To 45
                          .BackgroundImage = GP.oben45.BackgroundImage
                        Case 46 To 50
                          .BackgroundImage = GP.oben50.BackgroundImage
                        Case 51 To 55
                          .BackgroundImage = GP.oben55.BackgroundImage
                        Case 56 To 60
                          .BackgroundImage = GP.oben60.BackgroundImage
                        Case 61 To 65
                          .BackgroundImage = GP.oben65.BackgroundImage
                        Case 66 To 70
                          .BackgroundImage = GP.oben70.BackgroundImage
                        Case 71 To 75
                          .BackgroundImage = GP.oben75.BackgroundImage
                        Case 76 To 80
                          .BackgroundImage = GP.oben80.BackgroundImage
                        Case 81 To 85
                          .BackgroundImage = GP.oben85.BackgroundImage
                        Case 86 To 90
                          .BackgroundImage = GP.oben90.BackgroundImage
                        Case 91 To 95
                          .BackgroundImage = GP.oben95.BackgroundImage
                        Case 96 To 100
                          .BackgroundImage = GP.oben100.BackgroundImage
                        Case 101 To 105
                          .BackgroundImage = GP.oben105.BackgroundImage
                        Case 106 To 110
                          .BackgroundImage = GP.oben110.BackgroundImage
                        Case 111 To 115
                          .BackgroundImage = GP.oben115.BackgroundImage
                        Case 116 To 120
                          .BackgroundImage = GP.oben120.BackgroundImage
                        Case 121 To 125
                          .BackgroundImage = GP.oben125.BackgroundImage
                        Case 126 To 130
                          .BackgroundImage = GP.oben130.BackgroundImage
                        Case 131 To 135
                          .BackgroundImage = GP.oben135.BackgroundImage
                        Case 136 To 140
                          .BackgroundImage = GP.oben140.BackgroundImage
                        Case 141 To 145
                          .BackgroundImage = GP.oben145.BackgroundImage
                        Case 146 To 150
                          .BackgroundImage = GP.oben150.BackgroundImage
                        Case 151 To 155
                          .BackgroundImage = GP.oben155.BackgroundImage
                        Case 156 To 160
                          .BackgroundImage = GP.oben160.BackgroundImage
                        Case 161 To 165
                          .BackgroundImage = GP.oben165.BackgroundImage
                        Case 166 To 170
                          .BackgroundImage = GP.oben170.BackgroundImage
                        Case 171 To 175
                          .BackgroundImage = GP.oben175.BackgroundImage
                        Case 176 To 180
                          .BackgroundImage = GP.oben180.BackgroundImage
                        ' Headings above 180 all reuse the 180-degree image instead of wrapping
                        ' around.
                        Case Is > 180
                          .BackgroundImage = GP.oben180.BackgroundImage

                        ' Negative headings follow the same 5-degree banding with the obenM
                        ' images. For example, -7 falls into -6 to -10 and picks obenM10.
                        Case -1, -2, -3, -4, -5
                          .BackgroundImage = GP.obenM5.BackgroundImage
                        Case -6, -7, -8, -9, -10
                          .BackgroundImage = GP.obenM10.BackgroundImage
                        Case -11, -12, -13, -14, -15
                          .BackgroundImage = GP.obenM15.BackgroundImage
                        Case -16, -17, -18, -19, -20
                          .BackgroundImage = GP.obenM20.BackgroundImage
                        Case -21, -22, -23, -24, -25
                          .BackgroundImage = GP.obenM25.BackgroundImage
                        Case -26, -27, -28, -29, -30
                          .BackgroundImage = GP.obenM30.BackgroundImage
                        Case -31, -32, -33, -34, -35
                          .BackgroundImage = GP.obenM35.BackgroundImage
                        Case -36, -37, -38, -39, -40
                          .BackgroundImage = GP.obenM40.BackgroundImage
                        Case -41, -42, -43, -44, -45
                          .BackgroundImage = GP.obenM45.BackgroundImage
                        Case -46, -47, -48, -49, -50
                          .BackgroundImage = GP.obenM50.BackgroundImage
                        Case -51, -52, -53, -54, -55
                          .BackgroundImage = GP.obenM55.BackgroundImage
                        Case -56, -57, -58, -59, -60
                          .BackgroundImage = GP.obenM60.BackgroundImage
                        Case -61, -62, -63, -64, -65
                          .BackgroundImage = GP.obenM65.BackgroundImage
                        Case -66, -67, -68, -69, -70
                          .BackgroundImage = GP.obenM70.BackgroundImage
                        Case -71, -72, -73, -74, -75
                          .BackgroundImage = GP.obenM75.BackgroundImage
                        Case -76, -77, -78, -79, -80
                          .BackgroundImage = GP.obenM80.BackgroundImage
                        Case -81, -82, -83, -84, -85
                          .BackgroundImage = GP.obenM85.BackgroundImage
                        Case -86, -87, -88, -89, -90
                          .BackgroundImage = GP.obenM90.BackgroundImage
                        Case -91, -92, -93, -94, -95
                          .BackgroundImage = GP.obenM95.BackgroundImage
                        Case -96, -97, -98, -99, -100
                          .BackgroundImage = GP.obenM100.BackgroundImage
                        Case -101, -102, -103, -104, -105
                          .BackgroundImage = GP.obenM105.BackgroundImage
                        Case -106, -107, -108, -109, -110
                          .BackgroundImage = GP.obenM110.BackgroundImage
                        Case -111, -112, -113, -114, -115
                          .BackgroundImage = GP.obenM115.BackgroundImage
                        Case -116, -117, -118, -119, -120
                          .BackgroundImage = GP.obenM120.BackgroundImage
                        Case -121, -122, -123, -124, -125
                          .BackgroundImage = GP.obenM125.BackgroundImage
                        Case -126, -127, -128, -129, -130
                          .BackgroundImage = GP.obenM130.BackgroundImage
                        Case -131, -132, -133, -134, -135
                          .BackgroundImage = GP.obenM135.BackgroundImage
                        Case -136, -137, -138, -139, -140
                          .BackgroundImage = GP.obenM140.BackgroundImage
                        Case -141, -142, -143, -144, -145
                          .BackgroundImage = GP.obenM145.BackgroundImage
                        Case -146, -147, -148, -149, -150
                          .BackgroundImage = GP.obenM150.BackgroundImage
                        Case -151, -152, -153, -154, -155
                          .BackgroundImage = GP.obenM155.BackgroundImage
                        Case -156, -157, -158, -159, -160
                          .BackgroundImage = GP.obenM160.BackgroundImage
                        Case -161, -162, -163, -164, -165
                          .BackgroundImage = GP.obenM165.BackgroundImage
                        Case -166, -167, -168, -169, -170
                          .BackgroundImage = GP.obenM170.BackgroundImage
                        Case -171, -172, -173, -174, -175
                          .BackgroundImage = GP.obenM175.BackgroundImage
                        Case -176, -177, -178, -179, -180
                          .BackgroundImage = GP.obenM180.BackgroundImage
                        Case Is > -180
                          .BackgroundImage = GP.oben180.BackgroundImage
                    End Select
                    ' Image is a reference type, so PictureBox19 shows the same image object now
                    ' set on Draufsicht. When no Case matched, that is simply the image Draufsicht
                    ' already had.
                    PictureBox19.Image = .BackgroundImage
                    PictureBox19.Update()
                End With
            End If
       End If

         End Sub

    ''' <summary>
    ''' Mirrors the flight-mode code in Label41 into Label255, then shows one mode indicator out of
    ''' FMode, AMode and PMode. It also shows or hides the Funkkontakt_verloren overlay and tints
    ''' Label41 to match. Codes with no Case, such as 3, change nothing beyond the mirror and the
    ''' final repaint.
    ''' </summary>
    Private Sub Label41_TextChanged(sender As Object, e As EventArgs) Handles Label41.TextChanged

        Label255.Text = Label41.Text
        Label255.Update()

        ' Val gives a Double and returns 0 for text with no leading number. So text like "abc"
        ' lands in the GPS branch, and "2.0" matches Case 2.
        Select Case Val(Label41.Text)
            Case 0 ' Flight mode GPS
                FMode.Visible = True
                AMode.Visible = False
                PMode.Visible = False
                ' The overlay is repainted right after being hidden so a cleared warning
                ' disappears immediately.
                Funkkontakt_verloren.Visible = False
                Funkkontakt_verloren.Update()
                Label41.BackColor = Color.DarkGoldenrod
            Case 1 ' Flight mode AttiMode
                AMode.Visible = True
                PMode.Visible = False
                FMode.Visible = False
                Funkkontakt_verloren.Visible = False
                Funkkontakt_verloren.Update()
                Label41.BackColor = Color.DarkGoldenrod
            Case 2 '	Flight Mode ProMode
                PMode.Visible = True
                AMode.Visible = False
                FMode.Visible = False
                Funkkontakt_verloren.Visible = False
                Funkkontakt_verloren.Update()
                Label41.BackColor = Color.DarkGoldenrod
            ' Code 4 shows only the overlay and turns Label41 orange. Whichever mode indicator was
            ' visible before stays visible.
            Case 4
                Funkkontakt_verloren.Visible = True
                Funkkontakt_verloren.Update()
                Label41.BackColor = Color.Orange
        End Select

        Label41.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label140 into Label307 and lights Label341 lime only when the value is numerically 1
    ''' ("1" or "1.0"). Any other value, including non-numeric text, makes it transparent.
    ''' </summary>
    Private Sub Label140_TextChanged(sender As Object, e As EventArgs) Handles Label140.TextChanged
        Label307.Text = Label140.Text
        Label307.Update()
        If Val(Label140.Text) = 1 Then
            Label341.BackColor = Color.Lime
        Else
            Label341.BackColor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' Copies Label142 into two separate display labels, Label309 and Label391.
    ''' </summary>
    Private Sub Label142_TextChanged(sender As Object, e As EventArgs) Handles Label142.TextChanged
        Label309.Text = Label142.Text
        Label391.Text = Label142.Text
        Label391.Update()
        Label309.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label57 into Label251 and repaints it immediately.
    ''' </summary>
    Private Sub Label57_TextChanged(sender As Object, e As EventArgs) Handles Label57.TextChanged
        Label251.Text = Label57.Text
        Label251.Update()
    End Sub

    ''' <summary>
    ''' Label392 is filled from Label247 after Label247 takes Label120's text, so both end up equal.
    ''' Reversing these two assignments would give Label392 the previous value.
    ''' </summary>
    Private Sub Label120_TextChanged(sender As Object, e As EventArgs) Handles Label120.TextChanged
        Label247.Text = Label120.Text
        Label392.Text = Label247.Text
        Label392.Update()
        Label247.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label128 into Label243 and repaints it immediately.
    ''' </summary>
    Private Sub Label128_TextChanged(sender As Object, e As EventArgs) Handles Label128.TextChanged
        Label243.Text = Label128.Text
        Label243.Update()
    End Sub

    ''' <summary>
    ''' Colours Label136 by the first keyword found in its text, then copies the text, but not the
    ''' colour, to Label241. InStr returns a 1-based position or 0, and the checks run in order:
    ''' text containing both "engineStart" and "autoLanding" turns lime. The two take-off keywords
    ''' share sky blue, and text with no keyword resets to transparent.
    ''' </summary>
    Private Sub Label136_TextChanged(sender As Object, e As EventArgs) Handles Label136.TextChanged
        If InStr(Label136.Text, "engineStart") <> 0 Then
            Label136.BackColor = Color.Lime
        ElseIf InStr(Label136.Text, "asstTakeOff") <> 0 Then
            Label136.BackColor = Color.SkyBlue
        ElseIf InStr(Label136.Text, "autoTakeOff") <> 0 Then
            Label136.BackColor = Color.SkyBlue
        ElseIf InStr(Label136.Text, "autoLanding") <> 0 Then
            Label136.BackColor = Color.SaddleBrown
        Else
            Label136.BackColor = Color.Transparent
        End If
        ' Setting BackColor on Label136 from inside its own TextChanged handler does not change
        ' its text, so this handler is not triggered again.
        Label136.Update()
        Label241.Text = Label136.Text
        Label241.Update()
    End Sub

    ''' <summary>
    ''' Treats Label245 as a signed value in hundredths of a percent. A positive value shows C_Auf,
    ''' writes the percentage to Label440 and sets ProgressBar13. A negative value shows C_ab,
    ''' writes the magnitude to Label441 and sets ProgressBar10. Zero hides both indicators and
    ''' clears both texts and bars.
    ''' </summary>
    Private Sub Label245_TextChanged(sender As Object, e As EventArgs) Handles Label245.TextChanged
        ' Convert.ToInt16 throws FormatException for non-numeric text and OverflowException
        ' outside -32768 to 32767. Either exception ends the handler before any control is
        ' changed.
        Dim x As Integer = Convert.ToInt16(Label245.Text)
        If x > 0 Then
            C_Auf.Visible = True
            C_ab.Visible = False

            ' The format "000.00" pads to three integer digits, so x = 2550 shows "025.50%" and x
            ' = 5 shows "000.05%".
            Label440.Text = Format((x / 100), "000.00") & "%"
            Label441.Text = Format(0, "000.00") & "%"

            ' Int truncates the percentage for the bar, so 2550 gives 25. ProgressBar.Value throws
            ' ArgumentOutOfRangeException if the result lies outside the bar's Minimum to Maximum.
            ProgressBar13.Value = Int(x / 100)
        ElseIf x < 0 Then
            C_Auf.Visible = False
            C_ab.Visible = True

            ' Multiplying by -1 displays the magnitude. For example, x = -1234 shows "012.34%" in
            ' Label441, and ProgressBar10 gets Int(12.34) = 12.
            Label441.Text = Format((x / 100 * -1), "000.00") & "%"
            Label440.Text = Format(0, "000.00") & "%"

            ProgressBar10.Value = Int(x / 100 * -1)
        Else
            C_Auf.Visible = False
            C_ab.Visible = False

            Label440.Text = Format(0, "000.00") & "%"
            Label441.Text = Format(0, "000.00") & "%"

            ProgressBar13.Value = 0
            ProgressBar10.Value = 0
        End If
        ' All six controls are repainted in every branch, so the indicator just hidden clears at
        ' once too.
        C_Auf.Update()
        C_ab.Update()
        Label440.Update()
        Label441.Update()
        ProgressBar13.Update()
        ProgressBar10.Update()
    End Sub

    ''' <summary>
    ''' Same hundredths-to-percent scheme for Label257. Positive values show C_GierRechts with
    ''' Label445 and ProgressBar11, and negative values show C_GierLinks with Label444 and
    ''' ProgressBar12. Zero hides both indicators and clears both texts and bars. Text outside the
    ''' Int16 range or non-numeric text throws before any display changes.
    ''' </summary>
    Private Sub Label257_TextChanged(sender As Object, e As EventArgs) Handles Label257.TextChanged
        Dim x As Integer = Convert.ToInt16(Label257.Text)
        If x > 0 Then
            C_GierRechts.Visible = True
            C_GierLinks.Visible = False

            Label445.Text = Format((x / 100), "000.00") & "%"
            Label444.Text = Format(0, "000.00") & "%"

            ' For example, x = 9999 shows "099.99%" and sets ProgressBar11 to 99.
            ProgressBar11.Value = Int(x / 100)
        ElseIf x < 0 Then
            C_GierRechts.Visible = False
            C_GierLinks.Visible = True

            Label444.Text = Format((x / 100 * -1), "000.00") & "%"
            Label445.Text = Format(0, "000.00") & "%"

            ProgressBar12.Value = Int(x / 100 * -1)
        Else
            C_GierRechts.Visible = False
            C_GierLinks.Visible = False

            Label444.Text = Format(0, "000.00") & "%"
            Label445.Text = Format(0, "000.00") & "%"

            ProgressBar11.Value = 0
            ProgressBar12.Value = 0
        End If
        C_GierRechts.Update()
        C_GierLinks.Update()
        Label445.Update()
        Label444.Update()
        ProgressBar12.Update()
        ProgressBar11.Update()
    End Sub

    ''' <summary>
    ''' Same scheme for Label253. Positive values show C_NeigRechts with Label446 and ProgressBar6,
    ''' and negative values show C_NeigLinks with Label447 and ProgressBar7. Zero clears both sides.
    ''' </summary>
    Private Sub Label253_TextChanged(sender As Object, e As EventArgs) Handles Label253.TextChanged
        Dim x As Integer = Convert.ToInt16(Label253.Text)
        If x > 0 Then
            C_NeigRechts.Visible = True
            C_NeigLinks.Visible = False

            Label446.Text = Format((x / 100), "000.00") & "%"
            Label447.Text = Format(0, "000.00") & "%"

            ProgressBar6.Value = Int(x / 100)
        ElseIf x < 0 Then
            C_NeigRechts.Visible = False
            C_NeigLinks.Visible = True

            Label447.Text = Format((x / 100 * -1), "000.00") & "%"
            Label446.Text = Format(0, "000.00") & "%"

            ' For example, x = -50 gives 0.5, shown as "000.50%", and the bar gets Int(0.5) = 0.
            ' Values between -1 and -99 therefore show a percentage but leave ProgressBar7 at
            ' zero.
            ProgressBar7.Value = Int(x / 100 * -1)
        Else
            C_NeigRechts.Visible = False
            C_NeigLinks.Visible = False

            Label447.Text = Format(0, "000.00") & "%"
            Label446.Text = Format(0, "000.00") & "%"

            ProgressBar6.Value = 0
            ProgressBar7.Value = 0
        End If
        C_NeigRechts.Update()
        C_NeigLinks.Update()
        Label446.Update()
        Label447.Update()
        ProgressBar6.Update()
        ProgressBar7.Update()
    End Sub

    ''' <summary>
    ''' Same scheme for Label249. Positive values show C_NickVor with Label443 and ProgressBar2, and
    ''' negative values show C_NickZuruck with Label442 and ProgressBar9. Zero clears both sides and
    ''' both bars.
    ''' </summary>
    Private Sub Label249_TextChanged(sender As Object, e As EventArgs) Handles Label249.TextChanged
        Dim x As Integer = Convert.ToInt16(Label249.Text)
        If x > 0 Then
            C_NickVor.Visible = True
            C_NickZuruck.Visible = False

            Label443.Text = Format((x / 100), "000.00") & "%"
            Label442.Text = Format(0, "000.00") & "%"

            ProgressBar2.Value = Int(x / 100)
        ElseIf x < 0 Then
            C_NickVor.Visible = False
            C_NickZuruck.Visible = True

            Label442.Text = Format((x / 100 * -1), "000.00") & "%"
            Label443.Text = Format(0, "000.00") & "%"

            ProgressBar9.Value = Int(x / 100 * -1)
        Else
            C_NickVor.Visible = False
            C_NickZuruck.Visible = False

            Label443.Text = Format(0, "000.00") & "%"
            Label442.Text = Format(0, "000.00") & "%"

            ProgressBar9.Value = 0
            ProgressBar2.Value = 0
        End If
        C_NickVor.Update()
        C_NickZuruck.Update()
        Label443.Update()
        Label442.Update()
        ProgressBar2.Update()
        ProgressBar9.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label66 into Label264 and repaints it immediately.
    ''' </summary>
    Private Sub Label66_TextChanged(sender As Object, e As EventArgs) Handles Label66.TextChanged
        Label264.Text = Label66.Text
        Label264.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label73 into Label299 and repaints it immediately.
    ''' </summary>
    Private Sub Label73_TextChanged(sender As Object, e As EventArgs) Handles Label73.TextChanged
        Label299.Text = Label73.Text
        Label299.Update()
    End Sub

    ''' <summary>
    ''' Mirrors Label185 into Label295 and repaints it immediately.
    ''' </summary>
    Private Sub Label185_TextChanged(sender As Object, e As EventArgs) Handles Label185.TextChanged
        Label295.Text = Label185.Text
        Label295.Update()
    End Sub

    ''' <summary>
    ''' Show opens Form18 modelessly, so this form stays usable while it is open.
    ''' </summary>
    Private Sub Button9_Click_2(sender As Object, e As EventArgs) Handles Button9.Click
        Form18.Show()
    End Sub

    ''' <summary>
    ''' Show opens Form13 modelessly, so this form stays usable while it is open.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Form13.Show()
    End Sub

    Private Sub ZeigeMAPZeit_TextChanged(sender As Object, e As EventArgs) Handles ZeigeMAPZeit.TextChanged

    End Sub

End Class
