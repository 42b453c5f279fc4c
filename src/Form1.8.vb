' Handles the main form's menu and button events. It captures the form's client area into numbered
' image files, switches the telemetry panels between German and English, sets window opacity from
' a group of checked menu items, and scans the loaded rows in LogZeilen (count taken from Label57)
' for peak altitude and speed. The capture handlers fill the shared fields _ShotDir, _ShotFile and
' _ShotTemplate, and the folder-opening menu item later reuses _ShotDir. Analysis menu items set
' var_AnalyseArt before calling Analysiere, and the animation item sets MModus to 1 only while
' Animation runs.
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The language handlers in this file always make one of these two panels visible and hide the
    ''' other, and set the matching WeiterDE/weiterENG button and menu check marks along with them.
    ''' </summary>
    Friend WithEvents PanelVCTechDE As System.Windows.Forms.Panel
    Friend WithEvents PanelVCTechUK As System.Windows.Forms.Panel

    Private Sub Button17_Click_1(sender As Object, e As EventArgs)

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val yields 0 for empty or non-numeric text, so "", "abc" and "-3" are all replaced by
        ' "1", and the step width is never left below one.
        If Val(StepWert.Text) <= 0 Then
            StepWert.Text = "1"
        End If
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button24_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub AxWindowsMediaPlayer1_Enter(sender As System.Object, e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter
    End Sub
    Private Sub AxWindowsMediaPlayer1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.VisibleChanged
    End Sub
    Private Sub Button13_Click_2(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button14_Click_1(sender As Object, e As EventArgs) Handles Button14.Click
        ' The button stays disabled while the capture runs. It is enabled again after both success
        ' and failure, because the Catch takes every error before this handler's last line.
        Button14.Enabled = False


        Try
            _ShotDir = Bildpfad
            _ShotFile = System.IO.Path.GetFileName(T_OpenFileName.Text)
            ' Drops the last four characters, which removes a three-letter extension and its dot:
            ' "flight.csv" becomes "flight". A name shorter than four characters makes Left throw,
            ' and that error lands in the Catch below.
            _ShotFile = Microsoft.VisualBasic.Left(_ShotFile, Len(_ShotFile) - 4)
            _ShotTemplate = System.IO.Path.Combine(_ShotDir, _ShotFile)

            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)

            ' The search pattern is the base name, four wildcard characters for the counter, and
            ' the extension taken from the selected format's text, for example "flight????.Png".
            Dim format As String = _ShotFile + "????." + cmbSaveAs.SelectedItem.ToString
            Dim ExistingFiles As String() = IO.Directory.GetFiles(_ShotDir, format)

            Dim counter As Integer = 0
            If ExistingFiles.Length > 0 Then
                ' The sort is by string, and it orders the numbers correctly because every counter
                ' is written with exactly four digits.
                Array.Sort(ExistingFiles)

                ' The four characters after the template in the last sorted name give the highest
                ' number used so far. With flight0000.Png and flight0003.Png present, counter
                ' becomes 4 and the new file is flight0004.Png. If those characters are not
                ' digits, Integer.Parse throws and the error message is shown instead of saving.
                counter = Integer.Parse(ExistingFiles(ExistingFiles.Length - 1).Substring(_ShotTemplate.Length, 4)) + 1
            End If
            ' The client area is converted to screen coordinates because CopyFromScreen reads
            ' pixels from the screen, not from the form. Whatever lies on top of the form at that
            ' moment ends up in the image, including other windows.
            Dim bounds As Rectangle = Me.RectangleToScreen(Me.ClientRectangle)

            Using bitmap As New Bitmap(bounds.Width, bounds.Height)
                Using GFX As Graphics = Graphics.FromImage(bitmap)

                    GFX.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)

                    ' The combo box items have to be ImageFormat objects for this cast to succeed.
                    ' The same object supplies both the file extension (through ToString) and the
                    ' encoder passed to Save.
                    Dim imageFormat As ImageFormat = CType(cmbSaveAs.SelectedItem, ImageFormat)

                    ' ToString("0000") pads the counter to four digits, so 4 becomes "0004", and
                    ' the names stay sortable for the next capture.
                    bitmap.Save(_ShotTemplate & counter.ToString("0000") & "." & imageFormat.ToString(), imageFormat)

                End Using
            End Using

            MsgBox("Bild erfolgreich gespeichert!", MsgBoxStyle.Information, "Info")
        Catch
            ' Every failure in the block ends in this one message, whether it comes from cutting
            ' the name, searching the folder, parsing the counter or saving the file.
            MsgBox("Fehler beim speichern des Bildes aufgetreten", MsgBoxStyle.Critical, "Fehler")
        End Try
        Button14.Enabled = True
    End Sub

    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        ' Process.Start with a folder path opens that folder in the shell's file browser.
        Process.Start(Bildpfad)
    End Sub


    Private Sub cmbSaveAs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSaveAs.SelectedIndexChanged

    End Sub

    Private Sub Button26_Click_1(sender As Object, e As EventArgs) Handles Button26.Click

        ' ShowDialog is modal, so this handler waits until Form7 is closed.
        Form7.ShowDialog()

    End Sub

    Private Sub Button19_Click_2(sender As Object, e As EventArgs) Handles Button19.Click
        ' Switches to the English set. The telemetry panel, the Weiter button, the model panel and
        ' the menu check marks are flipped together so they stay in agreement.
        PanelVCTechDE.Visible = False
        PanelVCTechUK.Visible = True
        WeiterDE.Visible = False
        weiterENG.Visible = True

        PanelModellDE.Visible = False
        PanelModellUK.Visible = True

        TelemetriedatenDEToolStripMenuItem.Checked = False
        TelemetriedatenENGToolStripMenuItem.Checked = True

    End Sub

    Private Sub Button20_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label216_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label216_TextChanged(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Switches back to the German set, including the model panels. It also brings the German
    ''' telemetry panel to the front and repaints it at once with Update, so the panel shows above
    ''' overlapping controls before the handler returns.
    ''' </summary>
    Private Sub Button21_Click_1(sender As Object, e As EventArgs) Handles Button21.Click
        PanelVCTechDE.Visible = True
        PanelVCTechUK.Visible = False
        WeiterDE.Visible = True
        weiterENG.Visible = False

        PanelModellDE.Visible = True
        PanelModellUK.Visible = False

        TelemetriedatenDEToolStripMenuItem.Checked = True
        TelemetriedatenENGToolStripMenuItem.Checked = False


        PanelVCTechDE.BringToFront()
        PanelVCTechDE.Update()
    End Sub

    Private Sub Label200_Click(sender As Object, e As EventArgs) Handles Label200.Click

    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub Button22_Click_1(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button22_Click_2(sender As Object, e As EventArgs) Handles Button22.Click
        BreakTaste = "Escape"
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VideoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VideoToolStripMenuItem.Click
        ' Toggles the video panel. Both full-screen menu items are disabled while the panel is
        ' shown and enabled again once it is hidden.
        Panel4.Visible = Not Panel4.Visible

        If Panel4.Visible = True Then
            VollbildansichtAusschaltenToolStripMenuItem.Enabled = False
            VollbildansichtEinschaltenToolStripMenuItem.Enabled = False
        Else
            VollbildansichtAusschaltenToolStripMenuItem.Enabled = True
            VollbildansichtEinschaltenToolStripMenuItem.Enabled = True
        End If
    End Sub
    Private Sub LadenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LadenToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Finds the highest value in the third comma-separated field of rows 1 to Val(Label57.Text) of
    ''' LogZeilen. That value, scaled by feet_faktor, becomes the range of the altitude scroll bar
    ''' Hoehenanzeige.
    ''' </summary>
    Private Sub ErmittelnHoechstwerte()

        ' A row with fewer than three fields is skipped. Any other error ends the whole scan in the
        ' empty Catch, and the scroll bar keeps its old range.
        Try
            Dim Zeile As String = ""
            Dim Summe As Integer = 0

            Dim laenge As Integer = 0
            Dim tempints As Integer = 0
            ' Rows are numbered from 1, so index 0 of LogZeilen is never read. If Label57 is empty
            ' or non-numeric, laenge is 0 and the loop does not run.
            laenge = Val(Label57.Text)
            For tempints = 1 To laenge
                Zeile = LogZeilen(tempints) ' GPS-Zeile aus der LogZeilenTABELLE lesen und in der Variablen Zeile ablegen
                ' This array sized by MaxSplits is replaced by the result of Split, so its size
                ' does not limit how many fields a row can have.
                Dim Spalten(MaxSplits) As String ' Tabelle fuer Spalten anlegen
                If Zeile <> "" Then
                    Spalten = Split(Zeile, ",")

                    ' Val returns a Double while Summe is an Integer, so a reading of 12.6 is
                    ' stored rounded to 13. Summe starts at 0, so negative readings never raise
                    ' it.
                    If Spalten.Length > 2 AndAlso Val(Spalten(2)) > Summe Then
                        Summe = Val(Spalten(2))
                    End If

                End If
            Next tempints

            ' Int truncates the scaled peak, and 5 is added on top. A peak of 120 with feet_faktor
            ' "3.28" gives Int(393.6) + 5 = 398. With no positive values the range is 0 to 5.
            Hoehenanzeige.Maximum = Int(Summe * Val(feet_faktor)) + 5
            Hoehenanzeige.Minimum = 0

            ' The label shows the same top value that was just set as the scroll bar's maximum.
            Label459.Text = Int(Summe * Val(feet_faktor)) + 5


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the main view for a loaded log: it shows the tab control, the file name box and
    ''' three panels, records the app label, and resets the scroll bar. The extra column labels are
    ''' shown only when a row has more than 28 fields.
    ''' </summary>
    Private Sub ZeigeDaten(ByVal Splits As Integer)

        TabControl1.Visible = True
        T_OpenFileName.Enabled = True
        Panel3.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        AppAuswahl = "Litchi for all Phantoms ab Phantom 2 Vision sowie Inspire 1"

        ' The position is moved back to 1 only when the bar's Maximum exceeds 1.
        If HScrollBar1.Maximum > 1 Then
            HScrollBar1.Value = 1
        End If

        'Elemente Einblenden

        If Splits > 28 Then

            ' With 29 or more fields this whole set of extra labels is shown; with 28 or fewer,
            ' the branch below hides the same labels. Both branches store Splits in AnzahlSplits.
            Label191.Visible = True
            Label196.Visible = True
            Label193.Visible = True
            Label194.Visible = True
            Label195.Visible = True
            Label198.Visible = True

            Label202.Visible = True
            Label203.Visible = True
            Label204.Visible = True
            Label205.Visible = True
            Label206.Visible = True
            Label209.Visible = True
            Label211.Visible = True
            Label213.Visible = True
            Label214.Visible = True
            Label215.Visible = True
            Label216.Visible = True
            Label217.Visible = True
            Label192.Visible = True


            Label174.Visible = True
            Label173.Visible = True
            Label190.Visible = True
            Label189.Visible = True
            Label176.Visible = True
            Label175.Visible = True
            Label178.Visible = True
            Label177.Visible = True
            Label180.Visible = True
            Label179.Visible = True
            Label182.Visible = True
            Label181.Visible = True
            Label186.Visible = True
            Label185.Visible = True
            Label184.Visible = True
            Label183.Visible = True
            Label188.Visible = True
            Label187.Visible = True

            AnzahlSplits = Splits

        ElseIf Splits <= 28 Then

            Label191.Visible = False
            Label196.Visible = False
            Label193.Visible = False
            Label194.Visible = False
            Label195.Visible = False
            Label198.Visible = False

            Label202.Visible = False
            Label203.Visible = False
            Label204.Visible = False
            Label205.Visible = False
            Label206.Visible = False
            Label209.Visible = False
            Label211.Visible = False
            Label213.Visible = False
            Label214.Visible = False
            Label215.Visible = False
            Label216.Visible = False
            Label217.Visible = False
            Label192.Visible = False


            Label174.Visible = False
            Label173.Visible = False
            Label190.Visible = False
            Label189.Visible = False
            Label176.Visible = False
            Label175.Visible = False
            Label178.Visible = False
            Label177.Visible = False
            Label180.Visible = False
            Label179.Visible = False
            Label182.Visible = False
            Label181.Visible = False
            Label186.Visible = False
            Label185.Visible = False
            Label184.Visible = False
            Label183.Visible = False
            Label188.Visible = False
            Label187.Visible = False

            AnzahlSplits = Splits

        End If

    End Sub

    Private Sub LogFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogFileToolStripMenuItem.Click

        ' Opens the GPS window modally, unlike the menu items further down that open it with Show.
        GPSAnzeige.ShowDialog()

    End Sub

    Private Sub KeineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeineToolStripMenuItem.Click

        ' Every opacity item follows the same order: set Opacity, clear all check marks through
        ' ClearAllMenuTransparentForm1Checked, then check itself. Swapping the last two steps
        ' would leave no item checked. Opacity 1 is fully opaque, and the items below step down
        ' from 0.7 to 0.3.
        Me.Opacity = 1
        ClearAllMenuTransparentForm1Checked()
        KeineToolStripMenuItem.Checked = True
        Me.Refresh()

    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        Me.Opacity = 0.7
        ClearAllMenuTransparentForm1Checked()
        ToolStripMenuItem14.Checked = True
        Me.Refresh()

    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click

        Me.Opacity = 0.6
        ClearAllMenuTransparentForm1Checked()
        ToolStripMenuItem13.Checked = True
        Me.Refresh()

    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click

        Me.Opacity = 0.5
        ClearAllMenuTransparentForm1Checked()
        ToolStripMenuItem12.Checked = True
        Me.Refresh()


    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click

        Me.Opacity = 0.4
        ClearAllMenuTransparentForm1Checked()
        ToolStripMenuItem11.Checked = True
        Me.Refresh()

    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click

        Me.Opacity = 0.3
        ClearAllMenuTransparentForm1Checked()
        ToolStripMenuItem10.Checked = True
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Unchecks all six opacity items, so only the item the caller checks afterwards stays marked.
    ''' </summary>
    Private Sub ClearAllMenuTransparentForm1Checked()

        ToolStripMenuItem10.Checked = False
        ToolStripMenuItem11.Checked = False
        ToolStripMenuItem12.Checked = False
        ToolStripMenuItem13.Checked = False
        ToolStripMenuItem14.Checked = False
        KeineToolStripMenuItem.Checked = False
        Me.Refresh()

    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click

    End Sub

    Private Sub BildanimationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim TempWERT2 As Integer = HScrollBar1.Maximum - 1

        ' MModus is 1 only while Animation runs and is set back to 0 after it returns. If
        ' Animation throws, the reset is skipped.
        MModus = 1
        Animation()
        MModus = 0


    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click

    End Sub

    Private Sub FlugInEarthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugInEarthToolStripMenuItem.Click

        Dim pfad As String = System.AppDomain.CurrentDomain.BaseDirectory

        Dim KMLgoogleEarth As String = ""


        ' This is plain string concatenation, so KMLGPXpfad has to end with a path separator for
        ' the file to lie inside that folder.
        KMLgoogleEarth = KMLGPXpfad + "DJILogAnalyzer.kml"


        Try

            ' A zero handle from StartApplication is treated as failure to load and leads to the
            ' message below.
            Dim GEWindows As IntPtr = StartApplication(KMLgoogleEarth)

            If Not GEWindows.Equals(IntPtr.Zero) Then
                ' HWND_TOPMOST keeps the window above other windows. SWP_NOMOVE and SWP_NOSIZE
                ' make SetWindowPos ignore the zero position and size arguments, so only the
                ' z-order changes.
                WinApi.SetWindowPos(GEWindows, _
                                    New IntPtr(WinApi.SWP_WndFlags.HWND_TOPMOST), _
                                    0, 0, 0, 0, WinApi.SWP_WndFlags.SWP_NOMOVE Or WinApi.SWP_WndFlags.SWP_NOSIZE)
            Else
                MessageBox.Show("Fehler Google Earth konnte nicht geladen werden!", "Info")
            End If

        Catch ex As Exception
            ' The error is rethrown as a plain Exception that carries only the message, so the
            ' original exception type and stack trace are not passed on.
            Throw New Exception(ex.Message.ToString)
        End Try

    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub TelemetriedatenDEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TelemetriedatenDEToolStripMenuItem.Click

        ' Shows the German telemetry view from the menu. Unlike Button21, it leaves the model
        ' panels unchanged.
        PanelVCTechDE.Visible = True
        PanelVCTechUK.Visible = False
        WeiterDE.Visible = True
        weiterENG.Visible = False


        PanelVCTechDE.BringToFront()
        PanelVCTechDE.Update()

        TelemetriedatenDEToolStripMenuItem.Checked = True
        TelemetriedatenENGToolStripMenuItem.Checked = False

    End Sub

    Private Sub TelemetriedatenENGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TelemetriedatenENGToolStripMenuItem.Click

        ' Shows the English telemetry view from the menu and, like its German counterpart, leaves
        ' the model panels unchanged.
        PanelVCTechDE.Visible = False
        PanelVCTechUK.Visible = True
        WeiterDE.Visible = False
        weiterENG.Visible = True

        PanelVCTechUK.BringToFront()
        PanelVCTechUK.Update()

        TelemetriedatenDEToolStripMenuItem.Checked = False
        TelemetriedatenENGToolStripMenuItem.Checked = True

    End Sub
    Private Sub MaxFlughöheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaxFlughöheToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' Finds the row with the highest value in the fifth field across rows 1 to Val(Label57.Text),
    ''' moves HScrollBar1 to that row and highlights the speed labels.
    ''' </summary>
    Private Sub MaxGeschwindigkeitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaxGeschwindigkeitToolStripMenuItem.Click

        Dim Zeile As String = ""
        Dim Summe As Integer
        Dim laenge As Integer = Val(Label57.Text)
        Dim tempints As Integer
        Dim Spalten() As String
        ' Marker stays 0 if no row has a fifth field greater than 0, and the scroll bar then goes
        ' to position 0.
        Dim Marker As Integer

        For tempints = 1 To laenge
            Zeile = LogZeilen(tempints) ' GPS-Zeile aus der LogZeilenTABELLE lesen und in der Variablen Zeile ablegen
            ReDim Spalten(MaxSplits)

            If Zeile <> "" Then
                Spalten = Split(Zeile, ",")

                ' Every non-empty row needs at least five fields, or Spalten(4) throws, and this
                ' handler has no Try. The test is strictly greater, so among equal peaks the first
                ' row wins: values 3, 7, 7 in rows 1 to 3 set Marker to 2.
                If Val(Spalten(4)) > Summe Then
                    Summe = Val(Spalten(4))
                    Marker = tempints
                End If

                ' After the loop, Label58 shows the last non-empty row read, not the peak row.
                Label58.Text = Zeile
            End If

        Next

        ' Marker has to lie between the bar's Minimum and Maximum, otherwise assigning Value
        ' throws.
        HScrollBar1.Value = Marker

        ' Only Label82 and Label35 are set to yellow. Their neighbours are set to transparent so
        ' that an earlier highlight does not remain.
        Label82.BackColor = Color.Yellow
        Label81.BackColor = Color.Transparent
        Label84.BackColor = Color.Transparent

        Label35.BackColor = Color.Yellow
        Label34.BackColor = Color.Transparent
        Label37.BackColor = Color.Transparent

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Dim result As MsgBoxResult
        ' Ini_Speichern writes the settings before End, because End stops the program at once
        ' without running the form's closing events.
        result = MsgBox("Wirklich beenden?", MsgBoxStyle.YesNo, " Programm beenden")
        If result = MsgBoxResult.Yes Then
            Ini_Speichern()
            End

        End If

    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click

        ' Show opens Form4 without blocking, so this handler returns immediately.
        Form4.Show()

    End Sub

    Private Sub HScrollBar1_Click(sender As Object, e As EventArgs) Handles HScrollBar1.Click

    End Sub

    Private Sub HScrollBar1_CursorChanged(sender As Object, e As EventArgs) Handles HScrollBar1.CursorChanged

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' Show and Update come first because PerformClick raises Click only when the button can be
        ' selected, which requires its form to be visible.
        GPSAnzeige.Show()
        GPSAnzeige.Update()
        GPSAnzeige.Button2.PerformClick()

    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        GPSAnzeige.Show()
        GPSAnzeige.Update()
        GPSAnzeige.Button3.PerformClick()

    End Sub

    Private Sub AkkudatenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AkkudatenToolStripMenuItem1.Click

        TabControl1.SelectedTab = TabPage6

    End Sub

    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click

        ' Analysiere reads var_AnalyseArt, so it has to be set before the call. This item uses 3,
        ' and the list items below use 6, 2 and 4.
        var_AnalyseArt = 3

        ' The icon of the corresponding button is copied into PictureBox7.
        PictureBox7.Image = Button5.Image

        Analysiere()

        ' The format "####0" prints at least one digit, so an empty list shows "0" and 1234
        ' entries show "1234".
        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub

    Private Sub ListeDerFlugkoordinatenImATTIModusToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ListeDerFlugkoordinatenImATTIModusToolStripMenuItem1.Click
        var_AnalyseArt = 6

        PictureBox7.Image = Button23.Image

        Analysiere()

        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub

    Private Sub FotokoordinatenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FotokoordinatenToolStripMenuItem.Click

        var_AnalyseArt = 2

        PictureBox7.Image = Button4.Image

        Analysiere()

        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub

    Private Sub ListeDerFlugkoordinatenImGoHomeModusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDerFlugkoordinatenImGoHomeModusToolStripMenuItem.Click
        var_AnalyseArt = 4

        PictureBox7.Image = Button18.Image

        Analysiere()

        Label462.Text = Format(ListView1.Items.Count, "####0")
        TabControl1.SelectedTab = TabPage8

    End Sub

    Private Sub LogdateiAnalysierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogdateiAnalysierenToolStripMenuItem.Click
        ' The settings dialog is modal, so SetzeOverlays runs only after it closes. The ini file
        ' is written only when IniSpeichernFlag is set, and the flag is then cleared, so the next
        ' close writes only if the flag is set again.
        Einstellungen.ShowDialog()
        SetzeOverlays()
        If IniSpeichernFlag = True Then
            Ini_Speichern()
            IniSpeichernFlag = False
        End If


    End Sub

    Private Sub LadenUndAnzeigenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LadenUndAnzeigenToolStripMenuItem.Click

        ' _ShotDir is assigned by the capture handlers in this file; before any capture it still
        ' has its initial value.
        Process.Start(_ShotDir)
    End Sub

    Private Sub BMPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BMPToolStripMenuItem.Click

        ' Setting Text is relied on to select the matching ImageFormat item, because the capture
        ' code reads SelectedItem rather than Text. PerformClick then runs the capture only if
        ' Button14 is visible and enabled.
        cmbSaveAs.Text = "BMP"
        Button14.PerformClick()

    End Sub

    Private Sub GIFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GIFToolStripMenuItem.Click

        cmbSaveAs.Text = "GIF"
        Button14.PerformClick()

    End Sub

    Private Sub PNGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PNGToolStripMenuItem.Click
        cmbSaveAs.Text = "PNG"
        Button14.PerformClick()

    End Sub

    Private Sub JPGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JPGToolStripMenuItem.Click
        ' Runs the same capture steps as Button14 directly instead of through PerformClick. It
        ' therefore works even when Button14 cannot be clicked, and it does not disable any button
        ' during the capture.
        cmbSaveAs.Text = "JPEG"
        Try
            _ShotDir = Bildpfad
            _ShotFile = System.IO.Path.GetFileName(T_OpenFileName.Text)
            _ShotFile = Microsoft.VisualBasic.Left(_ShotFile, Len(_ShotFile) - 4)
            _ShotTemplate = System.IO.Path.Combine(_ShotDir, _ShotFile)

            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)

            Dim format As String = _ShotFile + "????." + cmbSaveAs.SelectedItem.ToString
            Dim ExistingFiles As String() = IO.Directory.GetFiles(_ShotDir, format)

            Dim counter As Integer = 0
            If ExistingFiles.Length > 0 Then
                Array.Sort(ExistingFiles)

                counter = Integer.Parse(ExistingFiles(ExistingFiles.Length - 1).Substring(_ShotTemplate.Length, 4)) + 1
            End If
            Dim bounds As Rectangle = Me.RectangleToScreen(Me.ClientRectangle)

            Using bitmap As New Bitmap(bounds.Width, bounds.Height)
                Using GFX As Graphics = Graphics.FromImage(bitmap)

                    GFX.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)

                    Dim imageFormat As ImageFormat = CType(cmbSaveAs.SelectedItem, ImageFormat)

                    bitmap.Save(_ShotTemplate & counter.ToString("0000") & "." & imageFormat.ToString(), imageFormat)

                End Using
            End Using

            MsgBox("Bild erfolgreich gespeichert!", MsgBoxStyle.Information, "Info")
        Catch
            MsgBox("Fehler beim speichern des Bildes aufgetreten", MsgBoxStyle.Critical, "Fehler")
        End Try

    End Sub

    Private Sub WMFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WMFToolStripMenuItem.Click
        cmbSaveAs.Text = "WMF"
        Button14.PerformClick()

    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        Form7.ShowDialog()
    End Sub

    Private Sub Button17_Click_2(sender As Object, e As EventArgs) Handles Button17.Click

        ' Each click starts AnimationErstellen directly; no state in this file is set beforehand.
        AnimationErstellen()

    End Sub

End Class
