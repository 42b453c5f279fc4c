Imports System.IO
Imports WindowsApplication1

Public Class EinstellungenTests

    <Fact>
    Public Sub Erster_Start_OK_speichert_das_Getippte_und_der_naechste_Start_liest_es()
        Ui.Run(Sub()
                   Dim Ordner = NeuerProgrammOrdner()
                   ' Answers each dialog the first start opens. Any form other than the settings
                   ' dialog gets OK. The settings dialog gets the typed values and a Button1
                   ' click, and the INI assertions below show that this saves them.
                   Ui.Dialog = Sub(f)
                                   Dim E = TryCast(f, Einstellungen)
                                   If E Is Nothing Then f.DialogResult = DialogResult.OK : Exit Sub
                                   E.TextBox2.Text = "/TMP/BILDER"
                                   E.TextBox7.Text = "120"
                                   E.TextBox15.Text = "1.8"                     ' Temperaturfaktor
                                   E.CheckBox1.Checked = False
                                   E.Button1.PerformClick()
                               End Sub
                   StartTests.Starte(Sub()
                                         ' Windows activates the shown window; Xvfb has no window manager to do it.
                                         GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Formen.Form1, {EventArgs.Empty})
                                         Ui.Warte(300)
                                     End Sub)
                   ' Feetfaktor and Speedfaktor are never typed, so their lines check that saving
                   ' on the first start writes these values too. AnzeigeBallons=False comes from
                   ' unchecking CheckBox1.
                   Dim Ini = File.ReadAllText(Path.Combine(Ordner, "LogAnalyzer.Ini"))
                   Assert.Contains("Bildverzeichnis=/TMP/BILDER", Ini)
                   Assert.Contains("Limits_maxHöhe=120", Ini)
                   Assert.Contains("Feetfaktor=0.3048", Ini)
                   Assert.Contains("Speedfaktor=1.609344", Ini)
                   Assert.Contains("AnzeigeBallons=False", Ini)

                   ' The globals are cleared, and Ballons is set to the opposite of the saved
                   ' value, so every value asserted after the second start can only have come from
                   ' reading the INI file.
                   Bildpfad = "" : Limits_maxHöhe = "" : feet_faktor = "" : Ballons = "True" : Temperaturfaktor = ""
                   ' Disposed so the second start shows a new settings form instead of the one
                   ' closed in the first start.
                   Formen.Einstellungen.Dispose()
                   ' Baseline for the final assertion: any message added during the second start
                   ' fails the test.
                   Dim Vorher = Meldungen.Count
                   StartTests.Starte(Sub()
                                         ' Form1_Paint shows or hides the balloons; the window is painted first.
                                         Formen.Form1.Refresh()
                                         Assert.False(Formen.Form1.Ballon1.Visible)
                                     End Sub)
                   Assert.Equal("/TMP/BILDER", Bildpfad)
                   Assert.Equal("120", Limits_maxHöhe)
                   Assert.Equal("0.3048", feet_faktor)
                   Assert.Equal("1.8", Temperaturfaktor)
                   Assert.Equal(Vorher, Meldungen.Count)      ' no first-start dialogs on the second start
               End Sub)
    End Sub

    <Fact>
    Public Sub Abbrechen_aendert_nichts()
        Ui.Run(Sub()
                   ' The INI is pre-filled with both values. The settings dialog is reached
                   ' through LogdateiAnalysierenToolStripMenuItem below.
                   Dim Ordner = NeuerProgrammOrdner("Feetfaktor=0.3048", "Limits_maxHöhe=100")
                   StartTests.Starte(Sub()
                                         Ui.Dialog = Sub(f)
                                                         ' CType instead of TryCast, so any dialog other than
                                                         ' the settings form fails the test with an
                                                         ' InvalidCastException. The assertions check that
                                                         ' neither the global, the feet factor nor the INI
                                                         ' took the typed 5 after Button2.
                                                         Dim E = CType(f, Einstellungen)
                                                         E.TextBox7.Text = "5"
                                                         E.TextBox13.Text = "1"
                                                         E.Button2.PerformClick()
                                                     End Sub
                                         Formen.Form1.LogdateiAnalysierenToolStripMenuItem.PerformClick()
                                     End Sub)
                   Assert.Equal("100", Limits_maxHöhe)
                   Assert.Equal("0.3048", feet_faktor)
                   Assert.False(File.ReadAllText(Path.Combine(Ordner, "LogAnalyzer.Ini")).Contains("Limits_maxHöhe=5"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Extras_Einstellungen_neues_Hoehenlimit_gilt_im_naechsten_Bericht()
        LitchiJobTests.MitLog(LitchiJobTests.Daten("flug.csv"),
               Sub()
                   ' TabPage4 is selected as a user would before pressing Button27. The first
                   ' report uses the limit from the fresh program folder and shows a photo entry
                   ' but no height-limit warning.
                   Formen.Form1.TabControl1.SelectedTab = Formen.Form1.TabPage4
                   Formen.Form1.Button27.PerformClick()
                   Assert.Contains("FOTO NR.1", Formen.Form1.Flugbericht.Text)
                   Assert.DoesNotContain("HÖHENLIMIT", Formen.Form1.Flugbericht.Text)
                   Ui.Dialog = Sub(f)
                                   CType(f, Einstellungen).TextBox7.Text = "50"
                                   CType(f, Einstellungen).Button1.PerformClick()
                               End Sub
                   ' The menu item opens the settings dialog, answered above with 50 and Button1.
                   ' The next report must use the new limit without a restart, and the value must
                   ' also reach the INI in sAppPath.
                   Formen.Form1.LogdateiAnalysierenToolStripMenuItem.PerformClick()
                   Formen.Form1.Button27.PerformClick()
                   Assert.Contains(" Limit(50) um 11m überschritten", Formen.Form1.Flugbericht.Text)
                   Assert.Contains("Limits_maxHöhe=50", File.ReadAllText(Path.Combine(sAppPath, "LogAnalyzer.Ini")))
               End Sub)
    End Sub
End Class
