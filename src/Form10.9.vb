' Form10 is a partial class whose handlers react when display labels receive new text: they copy
' values into other labels, pick arrow images by the sign of a value, and recolor labels whose
' values fall outside set limits. Some handlers chain, because setting Label351 inside Label71's
' handler raises Label351's own handler, which then fills Label410. Each changed control gets an
' Update call so it repaints at once instead of waiting for the message loop. A button click
' assembles a text report in the shared Bericht variable and then opens Form5, so Bericht is
' complete before Form5 is shown.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    'sender kommt von aufrufendem Control
    'Argument 2 sind die aufgetretenen Events
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Nothing at all happens while FixDaten is True; Bericht keeps whatever it held before and
        ' Form5 is not opened.
        If FixDaten = False Then

            ' Bericht is reset first so a second click starts a new report rather than appending
            ' to the old one.
            Bericht = ""
            ' FlugProtokoll chooses between two headers that differ only in title and label
            ' wording; the body appended after End If is the same for both.
            If FlugProtokoll = False Then  'Dann Problembericht mit Hinweis auf das was zu beheben ist
                Bericht = vbNewLine
                Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
                Bericht = Bericht + "                                   LogAnalyzer PROBLEM-ZUSAMMENFASSUNG                                         " + vbNewLine
                Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
                Bericht = Bericht + ""
                ' This line ends with vbNewLine, so "Flug vom" starts on its own line after the app
                ' version.
                Bericht = Bericht + "App-Version                : DJI Go APP " + vbNewLine
                Bericht = Bericht + "Flug vom                   : " + LogZeitpunkt + vbNewLine
                ' The "long Date" format uses the current culture's long date pattern, so the text
                ' depends on the machine's regional settings.
                Bericht = Bericht + "Problembericht erstellt am : " + Format(Now, "long Date") + vbNewLine
                Bericht = Bericht + "Problembericht von Logfile : " + VollstaendigerDateinameLogfile + vbNewLine
                ' Val yields 0 for empty or non-numeric text, and the "####0" pattern rounds to a
                ' whole number, so "1234.6" gives "1235" and "" gives "0".
                Bericht = Bericht + "Anzahl Datensätze          : " + Format(Val(Label138.Text), "####0") + vbNewLine
                Bericht = Bericht + "Flugerätebezeichnung       : Phantom 3 Professional/Advanced" + vbNewLine
                Bericht = Bericht + vbNewLine
            Else
                Bericht = vbNewLine
                Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
                Bericht = Bericht + "                                          LogAnalyzer FLUGBERICHT                                              " + vbNewLine
                Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
                Bericht = Bericht + ""
                Bericht = Bericht + "App-Version                : DJI Go App " + vbNewLine
                Bericht = Bericht + "Flug vom                   : " + LogZeitpunkt + vbNewLine
                Bericht = Bericht + "Flugbericht erstellt am    : " + Format(Now, "long Date") + vbNewLine
                Bericht = Bericht + "Flugbericht von Logfile    : " + VollstaendigerDateinameLogfile + vbNewLine
                Bericht = Bericht + "Anzahl Datensätze          : " + Format(Val(Label138.Text), "####0") + vbNewLine
                Bericht = Bericht + "Flugerätebezeichnung       : Phantom 3 Professional/Advanced" + vbNewLine
                Bericht = Bericht + vbNewLine
            End If

            ' The body is the accumulated KomplettFlugBericht text followed by the current
            ' contents of the FlugberichtGo control, in that order.
            Bericht = Bericht + KomplettFlugBericht + vbNewLine
            Bericht = Bericht + FlugberichtGo.Text + vbNewLine
            Bericht = Bericht + vbNewLine

            Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
            Bericht = Bericht + "                                                         ENDE                                                  " + vbNewLine
            Bericht = Bericht + "---------------------------------------------------------------------------------------------------------------" + vbNewLine
            ' Form5 is shown only after the footer is appended, so Bericht already holds the
            ' finished report when the form opens.
            Form5.Show()

        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButtonSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSpeed.CheckedChanged
    End Sub

    Private Sub RadioButtonLoad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLoad.CheckedChanged
    End Sub

    Private Sub RadioButtonCMND_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCMND.CheckedChanged
    End Sub

    Private Sub Chart2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) '8.8.2014
        Form13.Show()
    End Sub

    Private Sub Label74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label74.TextChanged
        ' A value of 0, including empty text, or a negative value is treated as no data and stays
        ' uncolored; only a positive value outside 1300..1700 is highlighted, e.g. 1250 or 1800
        ' turns red, 1500 stays normal.
        If (Val(Label74.Text) < 1300 Or Val(Label74.Text) > 1700) And Val(Label74.Text) > 0 Then 'Hoverpoint außerhalb des Wertebereichs
            Label74.ForeColor = Color.Yellow
            Label74.BackColor = Color.Red
        Else 'Alles gut
            Label74.ForeColor = Color.Black
            Label74.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub Label116_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label116.TextChanged
        Dim Value As Double
        ' Val turns empty text into 0, which selects the neutral image; the sign alone chooses
        ' left or right.
        Value = Val(Label116.Text)
        If Value = 0 Then
            PictureBox36.Image = P_Null.Image
        ElseIf Value < 0 Then
            PictureBox36.Image = P_Links.Image
        ElseIf Value > 0 Then
            PictureBox36.Image = P_rechts.Image
        End If
        Label253.Text = Label116.Text
        Label316.Text = Label116.Text
        Label253.Update()
        Label316.Update()
        PictureBox36.Update()
    End Sub

    Private Sub Label124_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label124.TextChanged

        Dim value As Double
        ' The sign selects the down or up arrow, with 0 mapping to the neutral image, and the text
        ' is mirrored into two labels.
        value = Val(Label124.Text)
        If value = 0 Then
            PictureBox37.Image = P_Null.Image
        ElseIf value < 0 Then
            PictureBox37.Image = P_Ab.Image
        ElseIf value > 0 Then
            PictureBox37.Image = P_Auf.Image
        End If
        Label249.Text = Label124.Text
        Label313.Text = Label124.Text
        Label249.Update()
        Label313.Update()
        PictureBox37.Update()
    End Sub

    Private Sub Label132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label132.TextChanged
        Dim value As Double
        ' Same sign-to-arrow logic as Label124, but the text is mirrored into only one label.
        value = Val(Label132.Text)
        If value = 0 Then
            PictureBox38.Image = P_Null.Image
        ElseIf value < 0 Then
            PictureBox38.Image = P_Ab.Image
        ElseIf value > 0 Then
            PictureBox38.Image = P_Auf.Image
        End If
        Label245.Text = Label132.Text
        Label245.Update()
        PictureBox38.Update()
    End Sub

    Private Sub Label33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.TextChanged
        Dim value As Double
        ' The sign chooses the left or right arrow in the same way as for Label116, using a
        ' different picture box and target labels.
        value = Val(Label33.Text)

        If value = 0 Then
            PictureBox39.Image = P_Null.Image
        ElseIf value < 0 Then
            PictureBox39.Image = P_Links.Image
        ElseIf value > 0 Then
            PictureBox39.Image = P_rechts.Image
        End If
        Label257.Text = Label33.Text
        Label371.Text = Label33.Text
        Label257.Update()
        Label371.Update()
        PictureBox39.Update()
    End Sub

    Private Sub Label82_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82.TextChanged
        ' Label384 is given the text before the color check, so the mirror updates even when the
        ' colors stay unchanged.
        Label384.Text = Label82.Text
        Label384.Update()
        ' Above 5 all three labels are reset to normal, and from just above 0 to 5 they turn red;
        ' 0 or negative text changes no colors, so the previous coloring stays. Label385 is only
        ' recolored here; its text is not set.
        If Val(Label82.Text) > 5 Then
            Label82.BackColor = Color.Transparent
            Label82.ForeColor = Color.Black
            Label384.BackColor = Color.Transparent
            Label384.ForeColor = Color.Black
            Label385.BackColor = Color.Transparent
            Label385.ForeColor = Color.Black

        ElseIf Val(Label82.Text) > 0 Then
            Label82.BackColor = Color.Red
            Label82.ForeColor = Color.Yellow
            Label384.BackColor = Color.Red
            Label384.ForeColor = Color.Yellow
            Label385.BackColor = Color.Red
            Label385.ForeColor = Color.Yellow
        End If
        Label384.Update()
        Label385.Update()
        Label82.Update()
    End Sub

    Private Sub Label63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63.TextChanged
        ' Only the exact strings "0", "00" and "" count as clear; any other text, such as "0.0" or
        ' "1", turns the label red.
        If Label63.Text = "0" Or Label63.Text = "" Or Label63.Text = "00" Then
            Label63.BackColor = Color.Transparent
            Label63.ForeColor = Color.Black
        Else
            Label63.BackColor = Color.Red
            Label63.ForeColor = Color.Yellow
        End If
        Label63.Update()

    End Sub

    Private Sub Label75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label75.TextChanged 'Akkuspannung 14S
        Label75.Update()
    End Sub

    Private Sub Label76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label76.TextChanged
        Label76.Update()
    End Sub

    Private Sub Label71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label71.TextChanged 'TakeoffSpeed Group1

        ' Multiplying by 60*60/1000, i.e. 3.6, converts the value, e.g. 5 becomes 18 shown as
        ' "18.000". Assigning Label351.Text fires Label351_TextChanged, and it may fire again when
        ' the next lines overwrite the text.
        Label351.Text = Format(Val(Label71.Text) * 60 * 60 / 1000, "00.000")
        Label297.Text = Label71.Text
        ' Results below 1, including every negative value, are replaced by "0", e.g. 0.2 gives
        ' 0.72 and is shown as "0".
        If Val(Label351.Text) < 1 Then Label351.Text = "0"
        Label351.Update()
        Label297.Update()

    End Sub

    Private Sub Label351_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label351.TextChanged
        ' The km/h field of the speed panel Panel13, beside the m/s of Label414.
        Label410.Text = Format(Val(Label351.Text), "#0.0")
        Label410.Update()
    End Sub

    Private Sub Label72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label72.TextChanged
        ' Three bands: 1.5 to 2.0 inclusive is orange-red, above 2.0 is red, and anything lower,
        ' including negatives, is dark goldenrod.
        If Val(Label72.Text) >= 1.5 And Val(Label72.Text) <= 2.0 Then
            Label72.BackColor = Color.OrangeRed
            Label72.ForeColor = Color.Yellow
        ElseIf Val(Label72.Text) > 2.0 Then
            Label72.BackColor = Color.Red
            Label72.ForeColor = Color.Yellow
        Else
            Label72.BackColor = Color.DarkGoldenrod
            Label72.ForeColor = Color.Black
        End If
        Label353.Text = Format(Val(Label72.Text), "#0.00")
        ' The sign of the formatted text picks the suffix, and zero counts as " down", e.g. -0.5
        ' gives "-0.50 up" and 0 gives "0.00 down".
        If Val(Label353.Text) < 0 Then Label353.Text = Label353.Text + " up" Else Label353.Text = Label353.Text + " down"
        Label298.Text = Label72.Text
        Label298.Update()
        Label353.Update()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the address to the system's default handler; any exception it throws
        ' is caught and reported in a message box instead of propagating.
        Try
            Process.Start("http://www.flightlogtool.example")
        Catch
            MsgBox("Website kann nicht aufgerufen werden!", 0, "Aufruf www.flightlogtool.example")
        End Try
    End Sub

    Private Sub Label70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label70.TextChanged
        ' A plain mirror of Label70's text into Label273, repainted immediately.
        Label273.Text = Label70.Text
        Label273.Update()
    End Sub

    Private Sub Label69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.TextChanged
        ' A plain mirror of Label69's text into Label272, repainted immediately.
        Label272.Text = Label69.Text
        Label272.Update()
    End Sub

End Class
