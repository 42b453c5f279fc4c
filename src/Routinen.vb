Imports System.IO

''' <summary>
''' Allgemeine Hilfsroutinen für Zeiten, Datei- und Pfadnamen.
''' </summary>
Module Routinen

    ''' <summary>
    ''' Sekunden als "mm:ss". Die Minuten laufen über 59 weiter (75 min 30 s gibt "75:30"),
    ''' Bruchteile einer Sekunde fallen weg (754.9 gibt "12:34"). Stunde, Minute und Sekunde
    ''' werden von den Aufrufern immer als 0 übergeben und nicht gebraucht.
    ''' </summary>
    Public Function SecToTime(ByVal Sekunden As Double, Optional ByVal Stunde As Long = 0, Optional ByVal Minute As Long = 0, Optional ByVal Sekunde As Long = 0) As String
        Dim Gesamt As Long = CLng(Int(Sekunden))
        Return Format(Gesamt \ 60, "00") & ":" & Format(Gesamt Mod 60, "00")
    End Function

    ''' <summary>
    ''' Dauer in Sekunden zwischen zwei Uhrzeiten "HH:MM:SS".
    ''' </summary>
    Public Function TimeDiff(ByVal StartZeit As String, ByVal EndZeit As String) As Long
        Return CLng((TimeSpan.Parse(EndZeit) - TimeSpan.Parse(StartZeit)).TotalSeconds)
    End Function

    ''' <summary>
    ''' Der Dateiname ohne Verzeichnis; mit OhneEndung = True auch ohne Dateiendung.
    ''' </summary>
    Public Function FileOnly(ByVal Pfad As String, Optional ByVal OhneEndung As Boolean = False) As String
        Dim Name As String = Mid(Pfad, Math.Max(InStrRev(Pfad, "\"), InStrRev(Pfad, "/")) + 1)
        If OhneEndung And InStrRev(Name, ".") > 0 Then Name = Strings.Left(Name, InStrRev(Name, ".") - 1)
        Return Name
    End Function

    ''' <summary>
    ''' Das Verzeichnis einer Datei, ohne Trennzeichen am Ende.
    ''' </summary>
    Public Function PathOnly(ByVal Pfad As String) As String
        Return Strings.Left(Pfad, Math.Max(Math.Max(InStrRev(Pfad, "\"), InStrRev(Pfad, "/")) - 1, 0))
    End Function

    Public Function FileExists(ByVal Pfad As String) As Boolean
        Return File.Exists(Pfad)
    End Function

    ''' <summary>
    ''' Das Verzeichnis des Programms (sAppPath, dort liegt auch LogAnalyzer.Ini).
    ''' </summary>
    Public Function AppPath() As String
        Return sAppPath
    End Function

End Module
