''' <summary>
''' Help on the video sync: TextBox1 holds the text (Module1.GetTxTLines2 reads it too).
''' </summary>
Public Class Form9

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
