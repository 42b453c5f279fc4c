Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread, as the program runs (the forms' default instances belong to
''' the thread that uses them), with LogAnalyzer.Ini in a folder of the test's own, and answers
''' the program's message boxes and modal dialogs.
''' </summary>
Friend Module Ui
    Private ReadOnly Auftraege As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>Each message box and dialog the program showed: "title: text -> answer".</summary>
    Public ReadOnly Meldungen As New List(Of String)
    ''' <summary>Answers for the next message boxes; when empty, Yes (or OK).</summary>
    Public ReadOnly Antworten As New Queue(Of DialogResult)
    ''' <summary>Works a modal dialog (not a message box) that the program opens; when Nothing,
    ''' the dialog is closed with OK.</summary>
    Public Dialog As Action(Of Form)

    ''' <summary>The program's default form instances (My.Forms), as the program's code addresses them.</summary>
    Public ReadOnly Property Formen As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal Test As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each Auftrag In Auftraege.GetConsumingEnumerable()
                                          Auftrag()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim Fehler As Exception = Nothing
        Meldungen.Clear()
        Antworten.Clear()
        Dialog = Nothing
        Using Fertig As New ManualResetEventSlim()
            Auftraege.Add(Sub()
                              Dim Waechter As New System.Windows.Forms.Timer With {.Interval = 100}
                              AddHandler Waechter.Tick, AddressOf BeantworteMeldungen
                              Waechter.Start()
                              Try
                                  Test()
                              Catch ex As Exception
                                  Fehler = ex
                              Finally
                                  Waechter.Dispose()
                                  For Each Fenster As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                      Fenster.Dispose()
                                  Next
                                  ' Mono's libgdiplus can crash (a double free) when the finalizer thread frees
                                  ' a font while this thread draws text: the fonts of this test's windows are
                                  ' freed now, while nothing draws, and not during a later test.
                                  For Each Feld In Formen.GetType().GetFields()
                                      If GetType(Form).IsAssignableFrom(Feld.FieldType) Then Feld.SetValue(Formen, Nothing)
                                  Next
                                  GC.Collect()
                                  GC.WaitForPendingFinalizers()
                                  Fertig.Set()
                              End Try
                          End Sub)
            If Not Fertig.Wait(TimeSpan.FromMinutes(5)) Then Throw New TimeoutException("The test did not end within 5 minutes; its messages and dialogs: " & String.Join(" | ", Meldungen.ToArray()))
        End Using
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.ToString(), Fehler)
    End Sub

    Private Sub BeantworteMeldungen(sender As Object, e As EventArgs)
        For Each Fenster As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not Fenster.Modal Then Continue For
            If Fenster.GetType().Name = "MessageBoxForm" Then
                Dim Antwort As DialogResult = If(Antworten.Count > 0, Antworten.Dequeue(), DialogResult.Yes)
                Dim Text = Fenster.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(Fenster)
                Meldungen.Add(Fenster.Text & ": " & Convert.ToString(Text) & " -> " & Antwort.ToString())
                Fenster.DialogResult = Antwort
            Else
                Meldungen.Add(Fenster.Name)
                If Dialog Is Nothing Then Fenster.DialogResult = DialogResult.OK Else Dialog(Fenster)
            End If
        Next
    End Sub

    ''' <summary>Lets the program's message loop run for a while (timers, painting).</summary>
    Public Sub Warte(ByVal Millisekunden As Integer)
        Dim Ende As Date = Now.AddMilliseconds(Millisekunden)
        Do While Now < Ende
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>A fresh program folder (sAppPath) holding LogAnalyzer.Ini with the given lines, if any.</summary>
    Public Function NeuerProgrammOrdner(ParamArray IniZeilen() As String) As String
        Dim Ordner As String = Path.Combine(Path.GetTempPath(), "LogAnalyzerTest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Ordner)
        If IniZeilen.Length > 0 Then File.WriteAllLines(Path.Combine(Ordner, "LogAnalyzer.Ini"), IniZeilen)
        Module1.sAppPath = Ordner
        ' As in a freshly started program, no folder is set yet. A folder left by an earlier test
        ' (read back upper-cased, or relative to its working folder) may not exist here, and Mono's
        ' file dialog then opens in a missing folder and stops at a message box of its own.
        Videopfad = Nothing : Bildpfad = Nothing : Animationspfad = Nothing
        LitchiLogpfad = Nothing : FLYxxLogpfad = Nothing : KMLGPXpfad = Nothing
        Return Ordner
    End Function

    ''' <summary>Answers a file dialog (Mono's open/save dialog) as a user does: types the path
    ''' into its file name box and presses its Open/Save button.</summary>
    Public Sub DateiAngeben(ByVal Dialog As Form, ByVal Pfad As String)
        Dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Pfad
        CType(Dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Loads a log in the running main window through Datei > Flugdatei laden > Litchi.</summary>
    Public Sub LadeLitchiLog(ByVal Pfad As String)
        Dialog = Sub(f) DateiAngeben(f, Pfad)
        Formen.Form1.LitchiLOGLadenToolStripMenuItem.PerformClick()
        Dialog = Nothing
    End Sub
End Module
