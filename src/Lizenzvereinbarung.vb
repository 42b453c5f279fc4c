''' <summary>
''' Shows the program's terms (freeware). Opened at the first start and from Hilfe >
''' Lizenzvereinbarung; OK closes it. The callers do not read the result.
''' </summary>
Public Class Lizenzvereinbarung

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
