''' <summary>
''' Skaliert alle Steuerelemente eines Fensters mit der Fenstergröße.
''' FindAllControls merkt sich Lage, Größe und Schriftgröße jedes Steuerelements (auch der
''' verschachtelten) zur Größe des Fensters; ResizeAllControls setzt jedes davon auf seinen Anteil
''' an der aktuellen Fenstergröße.
''' </summary>
Public Class Resizer
    Private Structure ControlInfo
        Dim Bereich As Rectangle
        Dim Schriftgroesse As Single
    End Structure

    Private Gemerkt As New Dictionary(Of Control, ControlInfo)
    Private OriginalGroesse As Size

    Public Sub FindAllControls(ByVal Container As Control)
        OriginalGroesse = Container.ClientSize
        Gemerkt.Clear()
        MerkeControls(Container)
    End Sub

    Private Sub MerkeControls(ByVal Container As Control)
        For Each Cont As Control In Container.Controls
            Gemerkt(Cont) = New ControlInfo With {.Bereich = Cont.Bounds, .Schriftgroesse = Cont.Font.Size}
            MerkeControls(Cont)
        Next
    End Sub

    Public Sub ResizeAllControls(ByVal Container As Control)
        ' Ein minimiertes Fenster hat keine Fläche: dann bleibt alles, wie es ist.
        If Gemerkt.Count = 0 Or Container.ClientSize.Width = 0 Or Container.ClientSize.Height = 0 Then Exit Sub
        Dim fx As Single = Container.ClientSize.Width / OriginalGroesse.Width
        Dim fy As Single = Container.ClientSize.Height / OriginalGroesse.Height
        For Each Eintrag In Gemerkt
            Dim r As Rectangle = Eintrag.Value.Bereich
            Eintrag.Key.Bounds = New Rectangle(CInt(r.X * fx), CInt(r.Y * fy), CInt(r.Width * fx), CInt(r.Height * fy))
            Eintrag.Key.Font = New Font(Eintrag.Key.Font.FontFamily, Eintrag.Value.Schriftgroesse * Math.Min(fx, fy), Eintrag.Key.Font.Style)
        Next
    End Sub
End Class
