' Handlers for the map form's side windows and readouts. The first handler reads a number from
' Label442 and picks one of 31 background images for the Vorwaerts window. Three buttons each show
' or close a floating window (Seitlich, Vorwaerts, Draufsicht). Each window is pinned near the
' right edge of GMap1: Vorwaerts sits below Seitlich, and Draufsicht sits to its left. A click on
' Fadenkreuz toggles two line controls.
Imports GMap.NET
Imports System.Drawing.Imaging
Imports System.Math
Imports GMap.NET.WindowsForms
Imports GMap.NET.Internals
Imports GMap.NET.WindowsForms.Markers
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Private Sub Label442_TextChanged(sender As Object, e As EventArgs) Handles Label442.TextChanged
        ' Skips the update while the window is disposed or hidden, so a later text change is what
        ' refreshes it once it is visible again.
        If Not Vorwaerts.IsDisposed Then
            If Vorwaerts.Visible Then
                ' Val reads the first three characters up to the first non-numeric one, and the
                ' result is divided by 3 and truncated. For example, "47 " gives 47, then 15.67,
                ' then case 15. Text with no leading number gives 0. A negative value matches no
                ' case, so the image stays unchanged.
                Select Case CInt(Int(Val(Strings.Left(Label442.Text, 3)) / 3))
                    Case 0 : Vorwaerts.BackgroundImage = GP.rueck0.BackgroundImage
                    Case 1 : Vorwaerts.BackgroundImage = GP.rueck1.BackgroundImage
                    Case 2 : Vorwaerts.BackgroundImage = GP.rueck2.BackgroundImage
                    Case 3 : Vorwaerts.BackgroundImage = GP.rueck3.BackgroundImage
                    Case 4 : Vorwaerts.BackgroundImage = GP.rueck4.BackgroundImage
                    Case 5 : Vorwaerts.BackgroundImage = GP.rueck5.BackgroundImage
                    Case 6 : Vorwaerts.BackgroundImage = GP.rueck6.BackgroundImage
                    Case 7 : Vorwaerts.BackgroundImage = GP.rueck7.BackgroundImage
                    Case 8 : Vorwaerts.BackgroundImage = GP.rueck8.BackgroundImage
                    Case 9 : Vorwaerts.BackgroundImage = GP.rueck9.BackgroundImage
                    Case 10 : Vorwaerts.BackgroundImage = GP.rueck10.BackgroundImage
                    Case 11 : Vorwaerts.BackgroundImage = GP.rueck11.BackgroundImage
                    Case 12 : Vorwaerts.BackgroundImage = GP.rueck12.BackgroundImage
                    Case 13 : Vorwaerts.BackgroundImage = GP.rueck13.BackgroundImage
                    Case 14 : Vorwaerts.BackgroundImage = GP.rueck14.BackgroundImage
                    Case 15 : Vorwaerts.BackgroundImage = GP.rueck15.BackgroundImage
                    Case 16 : Vorwaerts.BackgroundImage = GP.rueck16.BackgroundImage
                    Case 17 : Vorwaerts.BackgroundImage = GP.rueck17.BackgroundImage
                    Case 18 : Vorwaerts.BackgroundImage = GP.rueck18.BackgroundImage
                    Case 19 : Vorwaerts.BackgroundImage = GP.rueck19.BackgroundImage
                    Case 20 : Vorwaerts.BackgroundImage = GP.rueck20.BackgroundImage
                    Case 21 : Vorwaerts.BackgroundImage = GP.rueck21.BackgroundImage
                    Case 22 : Vorwaerts.BackgroundImage = GP.rueck22.BackgroundImage
                    Case 23 : Vorwaerts.BackgroundImage = GP.rueck23.BackgroundImage
                    Case 24 : Vorwaerts.BackgroundImage = GP.rueck24.BackgroundImage
                    Case 25 : Vorwaerts.BackgroundImage = GP.rueck25.BackgroundImage
                    Case 26 : Vorwaerts.BackgroundImage = GP.rueck26.BackgroundImage
                    Case 27 : Vorwaerts.BackgroundImage = GP.rueck27.BackgroundImage
                    Case 28 : Vorwaerts.BackgroundImage = GP.rueck28.BackgroundImage
                    Case 29 : Vorwaerts.BackgroundImage = GP.rueck29.BackgroundImage
                    ' Any reading of 90 or more gives 30 or higher and uses the last image.
                    Case Is > 29 : Vorwaerts.BackgroundImage = GP.rueck30.BackgroundImage
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached elsewhere.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label443_Click(sender As Object, e As EventArgs) Handles Label443.Click
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' A visible window is closed. Otherwise it is repositioned and shown.
        If Not Seitlich.IsDisposed AndAlso Seitlich.Visible Then
            Seitlich.Close()
        Else
            ' Hiding first means the window moves while hidden and appears directly at its new
            ' place.
            Seitlich.Hide()
            Seitlich.Top = Me.Top + GMap1.Top
            ' Puts the window's right edge 10 px inside GMap1's right edge. For example, form left
            ' 100, map left 20, map width 800 and window width 200 give 710, with a right edge at
            ' 910.
            Seitlich.Left = Me.Left + GMap1.Left + GMap1.Width - (Seitlich.Width + 10)
            Seitlich.Show()
        End If
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If Not Vorwaerts.IsDisposed AndAlso Vorwaerts.Visible Then
            Vorwaerts.Close()
        Else
            Vorwaerts.Hide()
            ' Stacks this window 5 px below where Seitlich's bottom would be, using Seitlich's
            ' current height whether or not it is shown.
            Vorwaerts.Top = Me.Top + GMap1.Top + Seitlich.Height + 5
            Vorwaerts.Left = Me.Left + GMap1.Left + GMap1.Width - (Vorwaerts.Width + 10)
            Vorwaerts.Show()
        End If
    End Sub

    Private Sub Label447_Click(sender As Object, e As EventArgs) Handles Label447.Click
    End Sub

    Private Sub Label442_Click(sender As Object, e As EventArgs) Handles Label442.Click
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles L8.Click
    End Sub

    Private Sub Label68_Click(sender As Object, e As EventArgs) Handles Label68.Click
    End Sub

    Private Sub Button25_Click_1(sender As Object, e As EventArgs) Handles Button25.Click
        If Not Draufsicht.IsDisposed AndAlso Draufsicht.Visible Then
            Draufsicht.Close()
        Else
            Draufsicht.Hide()
            Draufsicht.Top = Me.Top + GMap1.Top
            ' Two (width + 10) steps minus 5 put this window one slot further left. If its width W
            ' equals Seitlich's, its right edge lands 5 px left of Seitlich's left edge (mapRight
            ' − W − 15 against mapRight − W − 10).
            Draufsicht.Left = Me.Left + GMap1.Left + GMap1.Width - (Draufsicht.Width + 10) - (Draufsicht.Width + 10) + 5
            Draufsicht.Show()
        End If
    End Sub

    Private Sub PictureBox40_Click(sender As Object, e As EventArgs) Handles PictureBox40.Click
    End Sub

    Private Sub Label68_ImeModeChanged(sender As Object, e As EventArgs) Handles Label68.ImeModeChanged
    End Sub

    ''' <summary>
    ''' Empty tiles get no handling here, so the map's own behaviour applies.
    ''' </summary>
    Private Sub GMap1_OnEmptyTileError(zoom As Integer, pos As GMap.NET.GPoint) Handles GMap1.OnEmptyTileError
    End Sub

    Private Sub Positionskreuz_Click(sender As Object, e As EventArgs) Handles Fadenkreuz.Click
        ' Each line flips its own state, so the two stay in step only if they started with the
        ' same visibility.
        Fadenkreuz_h.Visible = Not Fadenkreuz_h.Visible
        Fadenkreuz_v.Visible = Not Fadenkreuz_v.Visible

    End Sub


    Private Sub Label424_Click(sender As Object, e As EventArgs) Handles Label424.Click

    End Sub

    Private Sub Label438_Click(sender As Object, e As EventArgs) Handles Label438.Click

    End Sub
    ''' <summary>
    ''' Like the other handlers without a Handles clause, this has no effect unless attached
    ''' elsewhere.
    ''' </summary>
    Private Sub PictureBox42_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox42_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' An empty handler, so key previews on Label68 get no extra processing here.
    ''' </summary>
    Private Sub Label68_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Label68.PreviewKeyDown
    End Sub
End Class
