''' <summary>
''' Report window: shows the global Bericht read-only and prints it. The text is taken from
''' Bericht each time the window is shown, also when a new report is shown while it is open.
''' </summary>
Public Class Form5

    ' Lines still to print and the next one, kept across the pages of one print job.
    Private DruckZeilen() As String
    Private DruckZeile As Integer
    Private ReadOnly DruckSchrift As New Font("Courier New", 7.0!)

    ' Form1 and Form10 call Show() after each new report, also while this window is open.
    Public Shadows Sub Show()
        TextBox1.Text = Bericht
        TextBox1.Select(0, 0)
        MyBase.Show()
        Me.Activate()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        DruckZeilen = TextBox1.Text.Replace(vbCr, "").Split(CChar(vbLf))
        DruckZeile = 0
    End Sub

    ''' <summary>
    ''' Prints as many lines as fit between the margins and asks for another page while lines
    ''' are left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim y As Single = e.MarginBounds.Top
        Dim Zeilenhoehe As Single = DruckSchrift.GetHeight(e.Graphics)
        Do While DruckZeile < DruckZeilen.Length AndAlso y + Zeilenhoehe <= e.MarginBounds.Bottom
            e.Graphics.DrawString(DruckZeilen(DruckZeile), DruckSchrift, Brushes.Black, e.MarginBounds.Left, y)
            y += Zeilenhoehe
            DruckZeile += 1
        Loop
        e.HasMorePages = DruckZeile < DruckZeilen.Length
    End Sub

End Class
