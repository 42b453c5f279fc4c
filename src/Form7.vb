' Shows a PNG picked at load time and plays a numbered PNG frame sequence from that file's folder.
' Loading sets PlayPfad, which the play handler lists and reads frames from. Playback keeps its
' position in the shared AniPos, so stopping and playing again resumes, while restart zeroes it
' first. The play loop yields with Application.DoEvents, which lets the stop button set s_stop
' mid-loop; the loop polls that flag before and after each frame's delay.
Imports System.Windows.Forms.Cursor
Public Class Form7

    ''' <summary>
    ''' Shared, so the position survives closing and reopening this form.
    ''' </summary>
    Shared AniPos As Integer
    Dim s_stop As Boolean      ' TRUE zum Verlassen

    Private Sub Form7_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Icon = Form1.Icon   ' Symbol in Systemleiste

        Update()

        ''''Anzeige des Bildes aus Datei ''''''''''''''''''''''''''''''''''''''''''''''''

        OpenFileDialog1.InitialDirectory = Animationspfad
        OpenFileDialog1.Filter = "All files (*.*)|*.*|PNG files (*.png)|*.png"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then Exit Sub

        ' UCase makes the check case-insensitive; only names ending in .png pass.
        If UCase(OpenFileDialog1.FileName) = "" Or Strings.Right(UCase(OpenFileDialog1.FileName), 4) <> ".PNG" Then
            MsgBox("Ungültiges Dateiformat!" & vbCrLf & "Das Laden dieser Datei ist nicht möglich.")
            Exit Sub
        End If

        Try
            Dim File1 As String = ""
            File1 = OpenFileDialog1.FileName
            PictureBox2.Image = System.Drawing.Bitmap.FromFile(File1)
            PictureBox1.Image = System.Drawing.Bitmap.FromFile(File1)
            ' Button22 lists and loads frames from PlayPfad, so it must be set here before
            ' playing.
            PlayPfad = PathOnly(File1)
            Update()
        Catch ex As IO.DirectoryNotFoundException
            MsgBox("Der Ordner " & Animationspfad & " existiert nicht!", MsgBoxStyle.Critical, "Ordner nicht gefunden !")
            Exit Sub
        Catch ex As IO.FileNotFoundException
            MsgBox("Die Datei \Animation" & Format(1, "0000") & ".png existiert am angegebenen Ort nicht!", MsgBoxStyle.Critical, "Datei nicht gefunden !")
            Exit Sub
        Catch ex As IO.IOException
            Exit Sub
        Catch ex As Exception
            Exit Sub
        Finally
        End Try

    End Sub

  
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Prozess = 0
        Me.Close()

    End Sub

    Private Sub Form7_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles looping.CheckedChanged

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim bildNummer As Integer
        bildNummer = 1
        ' Only Animationspfad gets a default here; the listing below still reads PlayPfad.
        If Animationspfad = "" Then
            Animationspfad = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "LogAnalyzer Animation")
            If (Not System.IO.Directory.Exists(Animationspfad)) Then
                System.IO.Directory.CreateDirectory(Animationspfad)
                Animationspfad = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "LogAnalyzer Animation")
            End If
        End If
        Dim filelist1 As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles _
                    (PlayPfad)


        ' Closing stays disabled while this handler plays. It is re-enabled at the end or by Stop.
        ' Play and restart stay disabled until the end, so no second loop starts inside this one.
        Button1.Enabled = False
        Button22.Enabled = False
        Button20.Enabled = False

        ' The count is held as a string and converted back to a number implicitly where it is
        ' used.
        Dim dateiAnzahl As String = Val(CStr(filelist1.Count))


        ' Focus moves to the stop button, so the keyboard can stop playback.
        Me.ActiveControl = Button21
        ' Frames play from Animation0001.Png up to the folder's total file count minus one. Other
        ' files in the folder also count toward that limit.
        For bildNummer = AniPos + 1 To dateiAnzahl - 1

            If s_stop Then
                s_stop = False
                Exit For
            End If

            ' With 11 files in the folder, frame 3 reads "Bild  0003  von  0010".
            Label1.Text = "Bild  " & Format(bildNummer, "0000") & "  von  " & (Format(CDbl(dateiAnzahl - 1), "0000"))

            Try
                ' Frame names come from the counter, so a missing number is skipped silently by
                ' the empty catches below.
                PictureBox1.Image = System.Drawing.Bitmap.FromFile(System.IO.Path.Combine(PlayPfad, "Animation" & Format(bildNummer, "0000") & ".Png"))

            Catch ex As IO.DirectoryNotFoundException
                MsgBox("Der Ordner " & PathOnly(PictureBox1.Tag) & " existiert nicht!", MsgBoxStyle.Critical, "Ordner nicht gefunden !")
            Catch ex As IO.FileNotFoundException
            Catch ex As IO.IOException
            Catch ex As Exception
            Finally
            End Try

            Dim Valocity As Integer
            Valocity = HScrollBar1.Value

            ' The delay is Valocity+1 DoEvents passes; each pass processes pending clicks, which
            ' is how Button21 can set s_stop while this handler runs.
            For z = 0 To Valocity
                Application.DoEvents()
            Next

            If s_stop Then
                s_stop = False
                AniPos = 0
                Exit For
            End If

            ' Resetting the counter at the last frame keeps the loop running until stopped.
            If bildNummer = dateiAnzahl - 1 And looping.Checked = True Then
                bildNummer = 1
            End If

        Next

        ' After a full run the counter ends one past the limit: with 11 files AniPos becomes 11,
        ' so a later Play runs 12 To 10 and shows nothing until restart resets AniPos.
        AniPos = CInt(bildNummer)
        Button1.Enabled = True
        Button22.Enabled = True
        Button20.Enabled = True
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Only raises the flag; the loop notices it at its next check.
        s_stop = True
        Prozess = 0
        Button1.Enabled = True
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        AniPos = 0
        ' PerformClick runs the play handler from AniPos 0, i.e. from frame 1.
        Button22.PerformClick()
    End Sub
End Class
