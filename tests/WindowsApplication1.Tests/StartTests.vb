Imports System.IO
Imports WindowsApplication1

''' <summary>
''' Each test runs inside Ui.Run, so the program's forms and timers live on that module's single UI
''' thread, and the program starts from a fresh folder.
''' </summary>
Public Class StartTests

    ''' <summary>Runs Sub Main; Nach runs in the running program's main window once it is shown (its Load
    ''' has run) and no dialog is open, then the window is closed as "Beenden" would.</summary>
    Friend Shared Sub Starte(ByVal Nach As Action)
        ' Nach runs inside Main's message loop, so its exception is kept here and rethrown only
        ' after Main has returned.
        Dim Fehler As Exception = Nothing
        Dim Gezeigt As Boolean = False
        ' Reading Formen.Form1 creates the default instance if there is none yet, so the Shown
        ' handler is attached before Main runs.
        AddHandler Formen.Form1.Shown, Sub() Gezeigt = True
        Dim Einmal As New Timer With {.Interval = 200}
        AddHandler Einmal.Tick, Sub()
                                    ' The tick is skipped while any modal dialog is open; Ui's
                                    ' answering timer closes such dialogs, and a later tick then
                                    ' runs Nach.
                                    If Not Gezeigt OrElse Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal) Then Exit Sub
                                    ' Stopped before Nach runs, so a second tick cannot run Nach
                                    ' again while it is still busy.
                                    Einmal.Stop()
                                    Try
                                        Nach()
                                    Catch ex As Exception
                                        Fehler = ex
                                    Finally
                                        ' Reached even when Nach throws, so the window is closed
                                        ' in either case.
                                        Beendenflag = True
                                        Formen.Form1.Close()
                                    End Try
                                End Sub
        Einmal.Start()
        Module1.Main()
        Einmal.Dispose()
        ' Reset so the next Starte begins with the flag cleared.
        Beendenflag = False
        ' The original exception stays reachable as InnerException.
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.Message, Fehler)
    End Sub

    <Fact>
    Public Sub Start_zeigt_Hauptfenster_und_Beenden_speichert_das_Getippte()
        Ui.Run(Sub()
                   Dim Ordner = NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344")
                   Dim Fenster As Form1 = Nothing
                   Starte(Sub()
                              Fenster = Formen.Form1
                              Assert.Equal(6, Formen.Form1.PanelVCTechDE.Top)     ' Form1_Load ran to the end of its layout
                              Formen.Form1.TextBox31.Text = "4"
                              Formen.Form1.TextBox30.Text = "5200"
                              Formen.Form1.Opt_AttiMode.Checked = True
                              Ini_Speichern()                                    ' what "Beenden" saves before it ends
                          End Sub)
                   ' Read after Starte has returned and the window is closed, so this is what
                   ' Ini_Speichern wrote.
                   Dim Ini = File.ReadAllText(Path.Combine(Ordner, "LogAnalyzer.Ini"))
                   Assert.Contains("Akkudaten_P2_Zellen=4", Ini)
                   Assert.Contains("Akkudaten_P2__mAh=5200", Ini)
                   Assert.Contains("Limits_StandartFlugModus=ATTI", Ini)

                   Starte(Sub()
                              ' A new window shows that the values checked below were read back
                              ' from the INI and not kept in the old form.
                              Assert.NotSame(Fenster, Formen.Form1)
                              Assert.Equal("4", Formen.Form1.TextBox31.Text)
                              Assert.Equal("5200", Formen.Form1.TextBox30.Text)
                              Assert.True(Formen.Form1.Opt_AttiMode.Checked)
                          End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub Gewaehltes_Modell_gilt_nach_Beenden_und_neuem_Start()
        Ui.Run(Sub()
                   NeuerProgrammOrdner("Feetfaktor=0.3048", "Speedfaktor=1.609344")
                   ' Each pair is an option name and the cell count expected after a restart, for
                   ' example Opt_P3A with "4".
                   For Each Wahl In {("Opt_P2V", "3"), ("Opt_P2VP", "3"), ("Opt_P3A", "4"), ("Opt_P3P", "4"), ("Opt_I1", "6")}
                       ' A function rather than a value, because each Starte has its own Form1;
                       ' Find with True also searches nested containers.
                       Dim Option_ = Function() CType(Formen.Form1.Controls.Find(Wahl.Item1, True)(0), RadioButton)
                       Starte(Sub()
                                  Option_().Checked = True
                                  Ini_Speichern()
                              End Sub)
                       ' Cleared so the check below can pass only if the new start sets it again.
                       Var_Zellen = Nothing
                       Starte(Sub()
                                  Assert.True(Option_().Checked, Wahl.Item1)
                                  Assert.Equal(Wahl.Item2, Var_Zellen)           ' cells of the model's battery
                              End Sub)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Erster_Start_zeigt_Lizenz_Willkommen_und_Einstellungen()
        Ui.Run(Sub()
                   NeuerProgrammOrdner()
                   Starte(Sub() Assert.True(Formen.Form1.Visible))
                   ' Dialogs are logged by their form name and message boxes as "title: text ->
                   ' answer", hence Equal here and StartsWith below.
                   Assert.Equal("Lizenzvereinbarung", Meldungen(0))
                   Assert.StartsWith("Erster Start: Herzlich Willkommen!", Meldungen(1))
                   Assert.Equal("Einstellungen", Meldungen(2))
               End Sub)
    End Sub
End Class
