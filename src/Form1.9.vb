' Takes a series of screenshots of the form while stepping HScrollBar1 through its range, and
' saves them as numbered image files in one folder per opened log. The rest of this part of Form1
' is small event handlers that write control values into shared fields such as WebVerz,
' Var_Zellen, Var_AkkuMaxV, Modell and Limits_StandartFlugModus, and keep controls in step with
' each other. Several handlers form chains: choosing a model radio button checks one of
' CheckBox2/8/9, whose handler then copies that panel's values. A label's text enables or disables
' a button, and the button's EnabledChanged handler passes that state on to a menu item. The
' capture run also reads BreakTaste, WebVerz and the Opt_* strings, and resets Prozess,
' Animation_Laeuft and BreakTaste when it ends.
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Anmations-Funktionen"
    ''' <summary>
    ''' Asks for confirmation, switches to the configured tab and empties the target folder. It then
    ''' steps S = 1, 1+xStep, … while S &lt; maxVal, setting the scrollbar, pausing and saving the
    ''' form's client area as AnimationNNNN. For example, maxVal 100 and xStep 10 give S = 1, 11, …,
    ''' 91, which is 10 frames, and S = 101 ends the loop. With xStep 1 the value S = maxVal is
    ''' skipped, so 99 frames are saved.
    ''' </summary>
    Private Sub AnimationErstellen()

        Dim S As Integer
        Dim xStep As Integer
        Dim t As Long
        Dim maxVal As Integer
        Dim AnimationsZähler As Integer

        ' Val returns 0 for empty or non-numeric text. Assigning the Double to an Integer rounds
        ' it, so "2.5" gives 2 and "3.5" gives 4. A step below 1 would never advance the loop, so
        ' it becomes 1.
        xStep = Val(StepWert.Text)
        If xStep < 1 Then xStep = 1

        ' The scrollbar's Maximum bounds the loop, so the number of frames depends on it and not
        ' on the count shown in the prompt.
        maxVal = HScrollBar1.Maximum
        AnimationsZähler = 0

        ' Prozess stays 1 for the whole run and is set back to 0 in the cleanup.
        Prozess = 1

        ' When no folder has been set, the default is "LogAnalyzer Animation" under the user's
        ' Documents folder, created if it does not exist.
        If Animationspfad = "" Then
            Animationspfad = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "LogAnalyzer Animation")
            If Directory.Exists(Animationspfad) = False Then
                Directory.CreateDirectory(Animationspfad)
                Animationspfad = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "LogAnalyzer Animation")
            End If
        End If


        Dim sicher As Integer
        Dim modus As Integer
        Dim txt_ton As String

        modus = Ansicht
        ' Button22 is visible only while the run lasts and is hidden again in the cleanup.
        Button22.Visible = True
        Button22.BringToFront()

        If CheckBox4.Checked = True Then
            txt_ton = "JA"
        Else
            txt_ton = "NEIN"
        End If
        ' The frame count in the prompt is Int(WegPoints / xStep), e.g. WegPoints 500 and xStep 3
        ' give 166.
        sicher = MsgBox("Wichtig!" + vbNewLine + _
                        "Während der Serienbilderstellung darf keinerlei Useraktivität" + vbNewLine + _
                        "am Bildschirm durchgeführt werden!" + vbNewLine + _
                        "Der Bildschirmschoner ist vorübergehend zu deaktivieren!" + vbNewLine + _
                        "Sie werden informiert sobald die Aktion abgeschlossen wurde." + vbNewLine + vbNewLine + _
                        "Sprungweite : " & Format(xStep, "####0") & "    Ton an : " & txt_ton & vbNewLine & _
                        Format(Int(WegPoints / xStep), "##0") & " Serienbilder jetzt erstellen ? (JA/Nein)", MsgBoxStyle.YesNo, "Serienbilderstellung")
        ' Answering No jumps straight to the cleanup while S is still 0, so no completion message
        ' appears.
        If sicher = vbYes Then
            Animation_Laeuft = True
        Else
            Animation_Laeuft = False
            GoTo Schleifenabbruch
        End If

        Dim k As Long

        ' Busy pause of WebVerz*1000+1 DoEvents calls, e.g. 2001 for WebVerz 2, so queued messages
        ' and painting are processed before the first frame.
        For k = 0 To WebVerz * 1000
            Application.DoEvents()
        Next k

        Dim oldTabOption As String

        ' The tab's name is kept so that the same tab can be selected again after the loop.
        oldTabOption = TabControl1.SelectedTab.Name


        ' The options are compared case-insensitively with "TRUE". If Opt_nichtsUnternehmen is
        ' set, the tab is left alone. Otherwise each option that is set switches the tab in turn,
        ' so a later one wins: weitereDaten over InstrumentalAnsicht over FlugAnsicht.
        If UCase(Opt_nichtsUnternehmen) = "TRUE" Then
        Else
            If UCase(Opt_FlugAnsicht) = "TRUE" Then
                TabControl1.SelectedTab = TabPage2
            End If
            If UCase(Opt_InstrumentalAnsicht) = "TRUE" Then
                TabControl1.SelectedTab = TabPage1
            End If

            If UCase(Opt_weitereDaten) = "TRUE" Then
                TabControl1.SelectedTab = TabPage7
            End If
        End If

        ' Button14 stays disabled during the run, and every exit path re-enables it in the
        ' cleanup.
        Button14.Enabled = False


        _ShotFile = System.IO.Path.GetFileName(T_OpenFileName.Text)
        ' Cuts off the last four characters of the file name, e.g. "flight.txt" becomes "flight".
        ' This name is used for the subfolder and in the final message.
        _ShotFile = Strings.Left(_ShotFile, Len(_ShotFile) - 4)


        ' Makes sure the base folder exists before the per-log subfolder is handled below.
        If Directory.Exists(Animationspfad & "\" & _ShotFile) = False Then
            Directory.CreateDirectory(Animationspfad)
        End If


        Try

            ' An existing subfolder is deleted with all its contents, so frames from an earlier
            ' run do not mix with new ones. The next Try creates it again, so these two blocks
            ' must stay in this order.
            If Directory.Exists(Animationspfad & "\" & _ShotFile) = False Then
                Directory.CreateDirectory(Animationspfad & "\" & _ShotFile)
            Else
                Directory.Delete(Animationspfad & "\" & _ShotFile, True)

            End If

        Catch ex As Exception
            ' The error is shown and the run ends in the cleanup, which enables Button14 again.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Serienbilderstellung")
            GoTo Schleifenabbruch
        End Try

        Try

            If Directory.Exists(Animationspfad & "\" & _ShotFile) = False Then
                Directory.CreateDirectory(Animationspfad & "\" & _ShotFile)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Serienbilderstellung")
            GoTo Schleifenabbruch
        End Try


        Try

            ' S only drives the scrollbar position. The file numbers come from AnimationsZähler,
            ' which counts 1, 2, 3, … whatever the step.
            For S = 1 To maxVal Step xStep

                ' The loop stops as soon as BreakTaste holds "Escape". The DoEvents calls inside
                ' the loop let queued input be handled between frames.
                If BreakTaste = "Escape" Then
                    Exit For
                End If

                ' Computed again on every step, so the capture follows the form if it moves.
                Dim bounds As Rectangle = Me.RectangleToScreen(Me.ClientRectangle)
                If S < maxVal Then

                    If BreakTaste = "Escape" Then
                        Exit For
                    End If

                    ' Moves to step S. The Update, the pause of WebVerz*1000+1 DoEvents calls and
                    ' TabControl1.Update then give the form time to repaint before the screen is
                    ' copied.
                    HScrollBar1.Value = S

                    Me.Update()
                    For t = 0 To WebVerz * 1000
                        Application.DoEvents()
                    Next t

                    TabControl1.Update()
                    Application.DoEvents()


                    AnimationsZähler = AnimationsZähler + 1

                    If CheckBox4.Checked = True Then
                        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
                    End If


                    ' CopyFromScreen copies whatever is on screen in that rectangle, so any window
                    ' or screensaver covering the form ends up in the frame. This is why the
                    ' prompt asks for no user activity.
                    Using bmp As New Bitmap(bounds.Width, bounds.Height)
                        Using g As Graphics = Graphics.FromImage(bmp)
                            g.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)
                            ' The selected item is cast to ImageFormat. Its ToString gives the
                            ' extension for the known formats, e.g. "Animation0001.Png".
                            Dim ImgFormat As ImageFormat = CType(cmbSaveAs.SelectedItem, ImageFormat)
                            bmp.Save(Path.Combine(Animationspfad, _ShotFile, "Animation" & AnimationsZähler.ToString("0000") & "." & ImgFormat.ToString()), ImgFormat)
                        End Using
                    End Using
                End If
            Next S

            ' Selects the tab that was open before the run again. A tab whose name is not listed
            ' here stays on the one chosen for the capture.
            Select Case oldTabOption

                Case "TabPage2"
                    TabControl1.SelectedTab = TabPage2
                Case "TabPage1"
                    TabControl1.SelectedTab = TabPage1
                Case "TabPage7"
                    TabControl1.SelectedTab = TabPage7
                Case "TabPage11"
                    TabControl1.SelectedTab = TabPage11
                Case "TabPage5"
                    TabControl1.SelectedTab = TabPage5
                Case "TabPage4"
                    TabControl1.SelectedTab = TabPage4
                Case "TabPage3"
                    TabControl1.SelectedTab = TabPage3
                Case "TabPage6"
                    TabControl1.SelectedTab = TabPage6

            End Select

        Catch ex As Exception
            ' A frame that can't be saved ends the run. S = 0 leaves out the completion message
            ' below, and the cleanup still runs.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Serienbilderstellung")
            S = 0
        End Try

' This cleanup also runs after cancelling at the prompt or after an error.
Schleifenabbruch:
        ' A fixed pause of 500001 DoEvents calls before the result is reported.
        For t = 0 To 500000
            Application.DoEvents()
        Next

        ' S > 1 means the loop ran past its first value. S is 0 after a cancel or an error. S is 1
        ' when Escape stopped the first step, or when maxVal < 1 so the body never ran. In all
        ' those cases no message is shown.
        If S > 1 Then
            If BreakTaste = "Escape" Then
                MsgBox("Fertig" + vbNewLine + vbNewLine + "Serienbilderstellung wurde vom User abgebrochen!" + vbNewLine + vbNewLine + Format(AnimationsZähler, "####0") + " Bilder liegen im Ordner :" + vbNewLine + Animationspfad + "\" + _ShotFile)
            Else
                MsgBox("Fertig" + vbNewLine + vbNewLine + "Serienbilderstellung war erfolgreich!" + vbNewLine + vbNewLine + Format(AnimationsZähler, "####0") + " Bilder liegen im Ordner :" + vbNewLine + Animationspfad + "\" + _ShotFile)
            End If

        End If

        Animation_Laeuft = False
        Button14.Enabled = True
        Prozess = 0
        ' BreakTaste is cleared so that the next run is not stopped at once by an old Escape.
        BreakTaste = ""
        Button22.Visible = False
        Button26.BringToFront()


    End Sub

#End Region

#Region "    MENÜ"

    ''' <summary>
    ''' These menu handlers each just switch TabControl1 to one fixed tab.
    ''' </summary>
    Private Sub LimitsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LimitsToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage11
    End Sub


    Private Sub ModellToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModellToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem24.Click
        TabControl1.SelectedTab = TabPage2

    End Sub

#End Region

#Region "Verzögerung beim Animation Zeichnen"
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' The delay factor read by both pause loops in AnimationErstellen. Each unit adds 1000
        ' DoEvents calls per frame.
        WebVerz = NumericUpDown1.Value
    End Sub


#End Region

#Region "EXTERNE MODELL - DEFINITION"
    ''' <summary>
    ''' Handles TextBox31. Val of its text is multiplied by 3.7 into TextBox29 and by 4.2 into
    ''' TextBox27, e.g. 3 gives "11.10" and "12.60". Non-numeric text counts as 0. Var_AkkuMaxV
    ''' takes the text of TextBox27 as it was just formatted.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox31.TextChanged
        TextBox29.Text = Format(Val(TextBox31.Text) * 3.7, "##0.00#")
        TextBox27.Text = Format(Val(TextBox31.Text) * 4.2, "##0.00#")
        Anzahl_Akkuzellen = Val(TextBox31.Text)
        Var_AkkuMaxV = TextBox27.Text

    End Sub
    Private Sub TextBox15_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox30.TextChanged
        ' Val gives 0 for empty or non-numeric text, so Akku_Kapazität is never left unset by bad
        ' input.
        Akku_Kapazität = Val(TextBox30.Text)
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox29.TextChanged
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox27.TextChanged
    End Sub
#End Region

#Region "MODELL AUSWAHL Phantom"
    ''' <summary>
    ''' Each model radio button checks exactly one of CheckBox2/8/9 and clears the other two. The
    ''' checked box's handler then copies its panel's values into Var_*. This handler does not test
    ''' Checked, so it also runs when the button is cleared.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_P2VP.CheckedChanged
        CheckBox2.Checked = True
        CheckBox8.Checked = False
        CheckBox9.Checked = False

        Modell_Bezeichnung = Opt_P2VP.Text
        Modell = Opt_P2VP.Text

    End Sub


    ''' <summary>
    ''' Opt_P3A and Opt_P3P both select CheckBox8 and its panel. They differ only in the model text
    ''' stored.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_P3A.CheckedChanged

        CheckBox2.Checked = False
        CheckBox8.Checked = True
        CheckBox9.Checked = False

        Modell_Bezeichnung = Opt_P3A.Text
        Modell = Opt_P3A.Text

    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_P3P.CheckedChanged

        CheckBox2.Checked = False
        CheckBox8.Checked = True
        CheckBox9.Checked = False

        Modell_Bezeichnung = Opt_P3P.Text
        Modell = Opt_P3P.Text


    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_I1.CheckedChanged

        CheckBox2.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = True

        Modell_Bezeichnung = Opt_I1.Text
        Modell = Opt_I1.Text

    End Sub
    ''' <summary>
    ''' Has no Handles clause and no body.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

#Region "CHECK BOX ZU TAB 11"
    ''' <summary>
    ''' When checked, Panel18 is enabled and its cell, voltage and maximum texts are copied into
    ''' Var_*. Label320 shows Val(cells) × Val(voltage), e.g. "4" and "3.7" give "14.8". Unchecking
    ''' only greys the panel, and Var_* keep the last copied values.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            Panel18.BackColor = Color.Gainsboro
            Panel18.Enabled = True

            Var_Zellen = TextBox26.Text
            Var_Spannung = TextBox24.Text
            Var_AkkuMaxV = TextBox22.Text

            Label321.Text = TextBox22.Text
            Label320.Text = Format(Val(Var_Zellen) * Val(Var_Spannung), "#0.0#")

        Else
            Panel18.BackColor = Color.Transparent
            Panel18.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox9, but reads the TextBox21/19/17 values from Panel17.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            Panel17.BackColor = Color.Gainsboro
            Panel17.Enabled = True
            Var_Zellen = TextBox21.Text
            Var_Spannung = TextBox19.Text
            Var_AkkuMaxV = TextBox17.Text

            Label321.Text = TextBox17.Text
            Label320.Text = Format(Val(Var_Zellen) * Val(Var_Spannung), "#0.0#")
        Else
            Panel17.BackColor = Color.Transparent
            Panel17.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, reading TextBox31, TextBox29 and TextBox27, which the TextBox31 handler keeps
    ''' filled.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            Panel16.BackColor = Color.Gainsboro
            Panel16.Enabled = True

            Var_Zellen = TextBox31.Text
            Var_Spannung = TextBox29.Text
            Var_AkkuMaxV = TextBox27.Text

            Label321.Text = TextBox27.Text
            Label320.Text = Format(Val(Var_Zellen) * Val(Var_Spannung), "#0.0#")
        Else
            Panel16.BackColor = Color.Transparent
            Panel16.Enabled = False
        End If
    End Sub

#End Region

#Region "  Information holen, nach  Ende der Analyze und Menu Befehle"

    ''' <summary>
    ''' Stores the analysis code, shows the button's image and runs Analysiere. It then shows how
    ''' many ListView1 items exist once Analysiere returns, and switches to TabPage8. The menu
    ''' handler further down repeats this sequence.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        var_AnalyseArt = 2
        PictureBox7.Image = Button4.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub
    Private Sub Button10_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        var_AnalyseArt = 1
        PictureBox7.Image = Button10.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub
    Private Sub TextBox3_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TextBox4_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TextBox9_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub TextBox10_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' The flight mode radio buttons store their caption. The handlers do not test Checked, so they
    ''' also run when a button is cleared.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_GPSMode.CheckedChanged

        Limits_StandartFlugModus = Opt_GPSMode.Text
    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_AttiMode.CheckedChanged

        Limits_StandartFlugModus = Opt_AttiMode.Text
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_ManualMode.CheckedChanged

        Limits_StandartFlugModus = Opt_ManualMode.Text

    End Sub

    ''' <summary>
    ''' Each of these label handlers enables one button only when Val of the label is above 0, so
    ''' "", "0" or text that is not a number disables it. That button's EnabledChanged handler below
    ''' then passes the state on to its menu item.
    ''' </summary>
    Private Sub Label240_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label240.TextChanged
        If Val(Label240.Text) > 0 Then
            Button18.Enabled = True

        Else
            Button18.Enabled = False

        End If
    End Sub

    Private Sub Label242_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label242.TextChanged
        If Val(Label242.Text) > 0 Then
            Button9.Enabled = True

        Else
            Button9.Enabled = False

        End If
    End Sub

    Private Sub Label244_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label244.TextChanged
        If Val(Label244.Text) > 0 Then
            Button23.Enabled = True

        Else
            Button23.Enabled = False

        End If
    End Sub

    Private Sub Label246_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label246.TextChanged
        If Val(Label246.Text) > 0 Then
            Button5.Enabled = True

        Else
            Button5.Enabled = False

        End If
    End Sub

    Private Sub Label259_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label259.TextChanged
        If Val(Label259.Text) > 0 Then
            Button4.Enabled = True

        Else
            Button4.Enabled = False

        End If
    End Sub

    Private Sub Label261_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label261.TextChanged
        If Val(Label261.Text) > 0 Then
            Button10.Enabled = True

        Else
            Button10.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Label146 is refreshed from Label239 only when Label237 changes, not when Label239 does.
    ''' </summary>
    Private Sub Label237_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label237.TextChanged
        Label144.Text = Label237.Text + "m"
        Label146.Text = Label239.Text + "m"

    End Sub

#End Region

#Region "SCHNELLHILFE"
    Private Sub SchnellhilfeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SchnellhilfeToolStripMenuItem.Click
        ' Shown modally, so the form waits until that dialog is closed.
        My.Forms.Lizenzvereinbarung.ShowDialog()
    End Sub

#End Region

#Region "ToolStripMenu verbinden"
    Private Sub Button9_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.EnabledChanged
        ' Each EnabledChanged handler copies a button's Enabled state to its menu item, so the
        ' menu is enabled exactly when the label chain has enabled the button.
        ListeDerFlugkoordinatenImGPSModusToolStripMenuItem.Enabled = Button9.Enabled

    End Sub

    Private Sub ListeDerFlugkoordinatenImGPSModusToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeDerFlugkoordinatenImGPSModusToolStripMenuItem.Click
        ' Runs the same sequence as the analysis buttons, with analysis code 5 and Button18's
        ' image.
        var_AnalyseArt = 5
        PictureBox7.Image = Button18.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub

    Private Sub Button23_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button23.EnabledChanged
        ListeDerFlugkoordinatenImATTIModusToolStripMenuItem1.Enabled = Button23.Enabled
    End Sub

    Private Sub Button5_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.EnabledChanged
        ToolStripMenuItem22.Enabled = Button5.Enabled
    End Sub

    Private Sub Button18_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button18.EnabledChanged

        ListeDerFlugkoordinatenImGoHomeModusToolStripMenuItem.Enabled = Button18.Enabled

    End Sub


    Private Sub Button4_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.EnabledChanged
        FotokoordinatenToolStripMenuItem.Enabled = Button4.Enabled

    End Sub

    Private Sub Button10_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.EnabledChanged
        ListeDerFlugkoordinatenImUnbekanntenModusToolStripMenuItem.Enabled = Button10.Enabled

    End Sub

    Private Sub ListeDerFlugkoordinatenImUnbekanntenModusToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeDerFlugkoordinatenImUnbekanntenModusToolStripMenuItem.Click
        var_AnalyseArt = 1
        PictureBox7.Image = Button10.Image
        Analysiere()
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8
    End Sub
#End Region

    Private Sub PictureBox1_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        ' Process.Start with a folder path opens that folder in the shell's file browser.
        System.Diagnostics.Process.Start("C:\")

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.TextChanged
        ' The serial number boxes copy their text into the Modell_* fields on every keystroke,
        ' with no checking.
        Modell_ExtenderSNr = TextBox1.Text
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox8.TextChanged
        Modell_KameraSNr = TextBox8.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox7.TextChanged
        Modell_Akku1SNr = TextBox7.Text
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox5.TextChanged
        Modell_FunkeSNr = TextBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox6.TextChanged
        Modell_Akku2SNr = TextBox6.Text
    End Sub

    ''' <summary>
    ''' Same effect as Opt_P2VP: selects CheckBox2's panel and stores this button's text as the
    ''' model.
    ''' </summary>
    Private Sub Opt_P2V_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Opt_P2V.CheckedChanged
        CheckBox2.Checked = True
        CheckBox8.Checked = False
        CheckBox9.Checked = False

        Modell_Bezeichnung = Opt_P2V.Text
        Modell = Opt_P2V.Text


    End Sub

End Class
