''' <summary>
''' Settings dialog for the values that Ini_Speichern writes to LogAnalyzer.Ini and that no other
''' window sets. OK stores the boxes in the globals and sets IniSpeichernFlag, so the caller saves;
''' Abbrechen closes without changing anything. Switches are stored as "True"/"False".
''' </summary>
Public Class Einstellungen

    ''' <summary>
    ''' Each text box gets its global as stored, so an empty value shows as an empty box; only the
    ''' two factors that follow keep their designer text when empty.
    ''' </summary>
    Private Sub Einstellungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Videopfad
        TextBox2.Text = Bildpfad
        TextBox3.Text = Animationspfad
        TextBox4.Text = LitchiLogpfad
        TextBox5.Text = FLYxxLogpfad
        TextBox6.Text = KMLGPXpfad

        ' An empty factor keeps the designer default (feet and mph to metre and km/h).
        If feet_faktor <> "" Then TextBox13.Text = feet_faktor
        If mph_faktor <> "" Then TextBox14.Text = mph_faktor
        ' Unlike feet and mph, the temperature factors are copied even when empty, so an empty
        ' value replaces the designer text with a blank box.
        TextBox15.Text = Temperaturfaktor
        TextBox16.Text = Fahrenheit_faktor

        ' The limits are shown and later stored as plain text; no conversion to a number happens
        ' in this dialog.
        TextBox7.Text = Limits_maxHöhe
        TextBox8.Text = Limits_maxRadius
        TextBox9.Text = Limits_GoHoHöhe
        TextBox10.Text = Limits_LowBatteryLevel
        TextBox11.Text = Limits_CriticalBatteryLevel
        TextBox12.Text = Limits_CriticalBatteryTemperatur
        ' LoadIni reads every value upper-cased, so switches are compared as "TRUE".
        CheckBox14.Checked = UCase(Limitueberschreitung) = "TRUE"

        ' Any value other than "TRUE" in any letter case, including an empty one, leaves the box
        ' unchecked.
        CheckBox1.Checked = UCase(Ballons) = "TRUE"
        CheckBox2.Checked = UCase(Helikopter) = "TRUE"
        CheckBox3.Checked = UCase(NoFlyZone) = "TRUE"
        CheckBox4.Checked = UCase(MapMove) = "TRUE"
        CheckBox5.Checked = UCase(var_MapDoppelklick) = "TRUE"

        CheckBox6.Checked = UCase(Marker_SignalVerlust) = "TRUE"
        CheckBox7.Checked = UCase(Marker_WeitesteEntf) = "TRUE"
        CheckBox8.Checked = UCase(Marker_HoechsteHoehe) = "TRUE"
        CheckBox9.Checked = UCase(Marker_SchnellsteSpeed) = "TRUE"
        CheckBox10.Checked = UCase(Marker_FlyAWay) = "TRUE"
        CheckBox11.Checked = UCase(Marker_Foto) = "TRUE"
        CheckBox12.Checked = UCase(Marker_AkkuTemp) = "TRUE"
        CheckBox13.Checked = UCase(Marker_AkkuSpannung) = "TRUE"

        ' Each radio button is set from its own flag, so if none of the four values is "TRUE", all
        ' four end up unchecked.
        RadioButton1.Checked = UCase(Opt_nichtsUnternehmen) = "TRUE"
        RadioButton2.Checked = UCase(Opt_FlugAnsicht) = "TRUE"
        RadioButton3.Checked = UCase(Opt_InstrumentalAnsicht) = "TRUE"
        RadioButton4.Checked = UCase(Opt_weitereDaten) = "TRUE"

        TextBox17.Text = var_Ort
        CheckBox15.Checked = UCase(var_syncron) = "TRUE"
    End Sub

    ''' <summary>
    ''' OK: Button1.DialogResult closes the dialog after this handler.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Everything is read back exactly as typed; text boxes go into the string globals without
        ' trimming or conversion.
        Videopfad = TextBox1.Text
        Bildpfad = TextBox2.Text
        Animationspfad = TextBox3.Text
        LitchiLogpfad = TextBox4.Text
        FLYxxLogpfad = TextBox5.Text
        KMLGPXpfad = TextBox6.Text

        ' A factor box that kept its designer text on Load now writes that text into the global,
        ' so the next Load shows it as a stored value rather than as a default.
        feet_faktor = TextBox13.Text
        mph_faktor = TextBox14.Text
        Temperaturfaktor = TextBox15.Text
        Fahrenheit_faktor = TextBox16.Text

        Limits_maxHöhe = TextBox7.Text
        Limits_maxRadius = TextBox8.Text
        Limits_GoHoHöhe = TextBox9.Text
        Limits_LowBatteryLevel = TextBox10.Text
        Limits_CriticalBatteryLevel = TextBox11.Text
        Limits_CriticalBatteryTemperatur = TextBox12.Text
        ' CStr of a Boolean gives "True" or "False"; after the ini round trip these are read back
        ' upper-cased, which matches the "TRUE" test in Load.
        Limitueberschreitung = CStr(CheckBox14.Checked)

        Ballons = CStr(CheckBox1.Checked)
        Helikopter = CStr(CheckBox2.Checked)
        NoFlyZone = CStr(CheckBox3.Checked)
        MapMove = CStr(CheckBox4.Checked)
        var_MapDoppelklick = CStr(CheckBox5.Checked)

        Marker_SignalVerlust = CStr(CheckBox6.Checked)
        Marker_WeitesteEntf = CStr(CheckBox7.Checked)
        Marker_HoechsteHoehe = CStr(CheckBox8.Checked)
        Marker_SchnellsteSpeed = CStr(CheckBox9.Checked)
        Marker_FlyAWay = CStr(CheckBox10.Checked)
        Marker_Foto = CStr(CheckBox11.Checked)
        Marker_AkkuTemp = CStr(CheckBox12.Checked)
        Marker_AkkuSpannung = CStr(CheckBox13.Checked)

        ' Each of the four options is stored as its own flag, not as one chosen index, so the file
        ' keeps four separate "True"/"False" values.
        Opt_nichtsUnternehmen = CStr(RadioButton1.Checked)
        Opt_FlugAnsicht = CStr(RadioButton2.Checked)
        Opt_InstrumentalAnsicht = CStr(RadioButton3.Checked)
        Opt_weitereDaten = CStr(RadioButton4.Checked)

        var_Ort = TextBox17.Text
        var_syncron = CStr(CheckBox15.Checked)

        ' This line is reached only through OK; closing by Abbrechen never sets the flag, so the
        ' caller has nothing to save.
        IniSpeichernFlag = True
    End Sub

End Class
