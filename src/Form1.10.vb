' Loads the program's settings file from the application folder into form-level fields and into
' the radio buttons and text boxes that show them. If the file is missing, the licence dialog, a
' welcome message and the settings dialog run first, and the same file is then opened and read.
' Each line is upper-cased and compared with a fixed chain of key prefixes, and the text after the
' matched key becomes the value. Reading stops silently at the first exception, so keys after a
' bad line keep their earlier values. A minimum for WebVerz is enforced afterwards in every case.
Imports System.Math
Imports System.IO
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Form1
  Inherits System.Windows.Forms.Form
#Region "Menu"
  ''' <summary>
  ''' INI Datei öffnen
  ''' Alle Verzeichnisse und Pfade beziehen
  ''' </summary>
  Private Sub LoadIni()
    'LogAnalyzer-IniFile überprüfen -> ist keine vorhanden ersten start durchführen
    If FileExists(sAppPath & "\LogAnalyzer.Ini") = False Then 'wird einmalig ausgeführt
      ' ======================================
      ' erster start des Programms und keine ini Datei vorhanden
      'Programminfo und bitte einstellungen modifizieren
      ' ======================================
      Lizenzvereinbarung.ShowDialog()
      ' The licence dialog and the settings dialog are modal, so this message appears only after
      ' the licence dialog closes, and the settings dialog opens only after it is dismissed.
      MsgBox("Herzlich Willkommen!" & vbNewLine & vbNewLine & "Dies ist der erste Start des LogAnalyzer " & PRG_Version & vbNewLine & "Bitte legen sie zuerst die von LogAnalyzer unbedingt notwendigen Einstellungen fest.", MsgBoxStyle.OkOnly, "Erster Start")
      ' Reading continues below once the settings dialog closes. If the file still does not exist
      ' then, the open fails, the Catch swallows the error, and every field keeps the value it had
      ' before this call.
      Einstellungen.ShowDialog()
    End If
    'если ini есть то его грузим
    Dim reader As StreamReader = Nothing
    ' Any exception inside this block ends the read loop immediately and is ignored by the empty
    ' Catch, for example a missing file or a CInt, CDbl or CBool conversion of a malformed value.
    ' Lines after the failing one are never processed.
    Try
      ' FileMode.Open requires the file to exist and throws otherwise. The stream is closed
      ' through the reader in the Finally block, not on its own.
      Dim IniFile As New FileStream(sAppPath & "\LogAnalyzer.Ini", FileMode.Open) 'Datei öffnen
      ' Until this assignment succeeds, reader stays Nothing, and the Finally block checks for
      ' that before closing.
      reader = New StreamReader(IniFile)
      ' Holds one upper-cased line of the file at a time. Every branch below both matches and
      ' slices this same string.
      Dim eintrag As String = ""

      ' Peek returns -1 only at end of stream, so every line is visited once, in file order. A key
      ' that appears twice ends with the later value.
      Do While reader.Peek <> -1   'Dateiende noch nicht erreicht
        ' The whole line is upper-cased, not only the key, so every stored value is upper-case
        ' too, paths included. This is why the Select Case comparisons below test upper-case
        ' literals.
        eintrag = UCase(reader.ReadLine()) 'Eintrag einlesen
        'Videosverzeichniss
        If InStr(eintrag, UCase("Videoverzeichnis="), CompareMethod.Binary) <> 0 Then
          ' Each value is taken as the line length minus the key length, counted from the right.
          ' For "Videoverzeichnis=D:\Videos" (26 characters) the key is 17 characters, so the last
          ' 9, "D:\VIDEOS", are kept. This holds only when the key starts the line.
          Videopfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Videoverzeichnis="))
          'Bildverzeichniss
        ElseIf InStr(eintrag, UCase("Bildverzeichnis="), CompareMethod.Binary) <> 0 Then
          ' InStr matches the key anywhere in the line and the first matching ElseIf wins. A key
          ' that contains another key as a substring must therefore be tested before it, or be
          ' anchored the way Ansicht is.
          Bildpfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Bildverzeichnis="))
          'Animationverzeichniss
        ElseIf InStr(eintrag, UCase("Animationsverzeichnis="), CompareMethod.Binary) <> 0 Then
          Animationspfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Animationsverzeichnis="))
          'Flyverzeichniss
        ElseIf InStr(eintrag, UCase("Flyxxxverzeichnis="), CompareMethod.Binary) <> 0 Then
          ' The key really reads "Flyxxx" and must be spelled exactly that way in the file to be
          ' recognized.
          FLYxxLogpfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Flyxxxverzeichnis="))
          'KMLPfad 
        ElseIf InStr(eintrag, UCase("KMLGPXVerzeichnis="), CompareMethod.Binary) <> 0 Then
          KMLGPXpfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("KMLGPXVerzeichnis="))
          'Litchiverzeichniss
        ElseIf InStr(eintrag, UCase("Logverzeichnis="), CompareMethod.Binary) <> 0 Then
          ' The "Logverzeichnis=" key fills LitchiLogpfad, not a general log path.
          LitchiLogpfad = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Logverzeichnis="))
          'Speedfaktor mph oder kmh 1= kmh
        ElseIf InStr(eintrag, UCase("Speedfaktor="), CompareMethod.Binary) <> 0 Then
          ' For "Speedfaktor=1.609", Len is 17 and the key is 12 characters, so Right returns
          ' "1.609". The value is stored as text, and any conversion comes from the field's
          ' declared type.
          mph_faktor = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Speedfaktor="))
          'Speedfaktor feet oder meter 
        ElseIf InStr(eintrag, UCase("Feetfaktor="), CompareMethod.Binary) <> 0 Then
          feet_faktor = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Feetfaktor="))
          'Sprechblasen anzeigen
        ElseIf InStr(eintrag, UCase("Sprechblasen="), CompareMethod.Binary) <> 0 Then
          ' Val reads leading digits and returns 0 for a value that does not start with a number,
          ' so a malformed entry turns the option off instead of raising an error.
          Sprechblasen = Val(Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Sprechblasen=")))
          'View angezeigte daten
        ElseIf InStr(eintrag, UCase("Ansicht="), CompareMethod.Binary) = 1 Then
          ' This test alone requires the key at position 1. "ANSICHT=" also occurs inside
          ' "FLUGANSICHT=" and "INSTRUMENTALANSICHT=", which would otherwise be caught here first.
          Ansicht = Val(Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Ansicht=")))
          'Limits_maxHöhe
        ElseIf InStr(eintrag, UCase("Limits_maxHöhe="), CompareMethod.Binary) <> 0 Then
          Limits_maxHöhe = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_maxHöhe="))
          'Limits_Radius
        ElseIf InStr(eintrag, UCase("Limits_maxRadius="), CompareMethod.Binary) <> 0 Then
          Limits_maxRadius = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_maxRadius="))
          'Limits GoHo Höhe
        ElseIf InStr(eintrag, UCase("Limits_GoHoHöhe="), CompareMethod.Binary) <> 0 Then
          Limits_GoHoHöhe = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_GoHoHöhe="))
          'Limits_LowBatteryLevel
        ElseIf InStr(eintrag, UCase("Limits_LowBatteryLevel="), CompareMethod.Binary) <> 0 Then
          Limits_LowBatteryLevel = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_LowBatteryLevel="))
          'Limits_CriticalBatteryLevel
        ElseIf InStr(eintrag, UCase("Limits_CriticalBatteryLevel="), CompareMethod.Binary) <> 0 Then
          Limits_CriticalBatteryLevel = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_CriticalBatteryLevel="))
          'Limits_StandartFlugModus
        ElseIf InStr(eintrag, UCase("Limits_StandartFlugModus="), CompareMethod.Binary) <> 0 Then
          ' The mode is stored first, and the matching radio button is then checked so the window
          ' reflects the file.
          Limits_StandartFlugModus = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_StandartFlugModus="))
          ' Only GPS, ATTI and MANUAL are recognized. Any other text keeps the stored string but
          ' leaves the radio buttons as they were.
          Select Case Limits_StandartFlugModus
            Case "GPS"
              Opt_GPSMode.Checked = True
            Case "ATTI"
              Opt_AttiMode.Checked = True
            Case "MANUAL"
              Opt_ManualMode.Checked = True
          End Select
          'KarteZoomWert
        ElseIf InStr(eintrag, UCase("KartenZoomWert="), CompareMethod.Binary) <> 0 Then
          ' Val returns 0 for a non-numeric value, so this path does not raise an exception.
          KartenZoomWert = Val(Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("KartenZoomWert=")))
          'WebVerzoegerung
        ElseIf InStr(eintrag, UCase("WebVerz="), CompareMethod.Binary) <> 0 Then
          ' Any value below 100, including 0 from a non-numeric entry, is raised to 100 in the
          ' Finally block after reading.
          WebVerz = Val(Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("WebVerz=")))
          'Modell Bezeichnung
        ElseIf InStr(eintrag, UCase("Modell_Bezeichnung="), CompareMethod.Binary) <> 0 Then
          ' Because the line was upper-cased, the stored model name is upper-case, and each case
          ' below applies UCase to its literal so the two compare equal.
          Modell = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_Bezeichnung="))
          ' A model name outside these five leaves every model radio button unchanged while Modell
          ' still holds the unknown text.
          Select Case Modell
            Case UCase("DJI Phantom 2 Vision")
              Opt_P2V.Checked = True
            Case UCase("DJI Phantom 2 Vision (Plus)")
              Opt_P2VP.Checked = True
            Case UCase("DJI Phantom 3 Advanced")
              Opt_P3A.Checked = True
            Case UCase("DJI Phantom 3 Professional")
              Opt_P3P.Checked = True
            Case UCase("DJI Inspire 1")
              Opt_I1.Checked = True
          End Select
          'Modell Serie Nummer
        ElseIf InStr(eintrag, UCase("Modell_SNr="), CompareMethod.Binary) <> 0 Then
          ' Each serial number is kept in its field and also copied into the text box that
          ' displays it, so the form shows the loaded value without a separate refresh step.
          Modell_SNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_SNr="))
          TextBox14.Text = Modell_SNr
          'Modell Akku1 Serie Nummer
        ElseIf InStr(eintrag, UCase("Modell_Akku1SNr="), CompareMethod.Binary) <> 0 Then
          Modell_Akku1SNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_Akku1SNr="))
          TextBox7.Text = Modell_Akku1SNr
          'Modell Extender Serie Nummer
        ElseIf InStr(eintrag, UCase("Modell_ExtenderSNr="), CompareMethod.Binary) <> 0 Then
          Modell_ExtenderSNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_ExtenderSNr="))
          TextBox1.Text = Modell_ExtenderSNr
          'Modell Funke Serie Nummer
        ElseIf InStr(eintrag, UCase("Modell_FunkeSNr="), CompareMethod.Binary) <> 0 Then
          Modell_FunkeSNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_FunkeSNr="))
          TextBox5.Text = Modell_FunkeSNr
          'Modell Kamera Serie Nummer 
        ElseIf InStr(eintrag, UCase("Modell_KameraSNr="), CompareMethod.Binary) <> 0 Then
          Modell_KameraSNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_KameraSNr="))
          TextBox8.Text = Modell_KameraSNr
          'Modell 2Akku Serie Nummer  
        ElseIf InStr(eintrag, UCase("Modell_Akku2SNr="), CompareMethod.Binary) <> 0 Then
          Modell_Akku2SNr = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Modell_Akku2SNr="))
          TextBox6.Text = Modell_Akku2SNr

          'Patch bei fehler im Typ
        ElseIf InStr(eintrag, UCase("Akkudaten_P1_Zellen="), CompareMethod.Binary) <> 0 Then

        ElseIf InStr(eintrag, UCase("Akkudaten_P1__mAh="), CompareMethod.Binary) <> 0 Then

          'Akkudaten Phantom 2 Zellenzahl
        ElseIf InStr(eintrag, UCase("Akkudaten_P2_Zellen="), CompareMethod.Binary) <> 0 Then
          ' Here the text box is filled first and the field is then read back from it, so both
          ' hold the same upper-cased text.
          TextBox31.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_P2_Zellen="))
          Akkudaten_P2_Zellen = TextBox31.Text
          'Akkudaten Phantom 2 mAh 
        ElseIf InStr(eintrag, UCase("Akkudaten_P2__mAh="), CompareMethod.Binary) <> 0 Then
          TextBox30.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_P2__mAh="))
          Akkudaten_P2__mAh = TextBox30.Text
          'Akkudaten Phantom 3 Zellenzahl
        ElseIf InStr(eintrag, UCase("Akkudaten_P3_Zellen="), CompareMethod.Binary) <> 0 Then
          TextBox21.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_P3_Zellen="))
          Akkudaten_P3_Zellen = TextBox21.Text
          'Akkudaten Phantom 3 mAh
        ElseIf InStr(eintrag, UCase("Akkudaten_P3__mAh="), CompareMethod.Binary) <> 0 Then
          TextBox20.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_P3__mAh="))
          Akkudaten_P3__mAh = TextBox20.Text
          'Akkudaten Inspire 1 Zellenzahl 
        ElseIf InStr(eintrag, UCase("Akkudaten_i1_Zellen="), CompareMethod.Binary) <> 0 Then
          ' The key is written with a lower-case "i1", but UCase on both the line and the key
          ' makes that spelling irrelevant.
          TextBox26.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_i1_Zellen="))
          Akkudaten_I1_Zellen = TextBox26.Text
          'Akkudaten Inspire 1 mAh
        ElseIf InStr(eintrag, UCase("Akkudaten_i1__mAh="), CompareMethod.Binary) <> 0 Then
          TextBox25.Text = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Akkudaten_i1__mAh="))
          Akkudaten_I1__mAh = TextBox25.Text
        ElseIf InStr(eintrag, UCase("Temperaturfaktor="), CompareMethod.Binary) <> 0 Then
          Temperaturfaktor = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Temperaturfaktor="))
        ElseIf InStr(eintrag, UCase("AnzeigeBallons="), CompareMethod.Binary) <> 0 Then
          ' The raw text is assigned directly, so any conversion to a number or Boolean comes from
          ' the declared type of Ballons. A failing implicit conversion would end the loop through
          ' the Catch.
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("AnzeigeBallons="))
          Ballons = hh
        ElseIf InStr(eintrag, UCase("AnzeigeHelikopter="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("AnzeigeHelikopter="))
          Helikopter = hh
        ElseIf InStr(eintrag, UCase("AnzeigeNoFlyZone="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("AnzeigeNoFlyZone="))
          NoFlyZone = hh
        ElseIf InStr(eintrag, UCase("Marker1="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker1="))
          ' Marker1 to Marker8 map by number to the named marker fields in this fixed order, so
          ' renumbering a key in the file moves its value to a different marker.
          Marker_SignalVerlust = hh
        ElseIf InStr(eintrag, UCase("Marker2="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker2="))
          Marker_WeitesteEntf = hh
        ElseIf InStr(eintrag, UCase("Marker3="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker3="))
          Marker_HoechsteHoehe = hh
        ElseIf InStr(eintrag, UCase("Marker4="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker4="))
          Marker_SchnellsteSpeed = hh
        ElseIf InStr(eintrag, UCase("Marker5="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker5="))
          Marker_FlyAWay = hh
        ElseIf InStr(eintrag, UCase("Marker6="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker6="))
          Marker_Foto = hh
        ElseIf InStr(eintrag, UCase("Marker7="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker7="))
          Marker_AkkuTemp = hh
        ElseIf InStr(eintrag, UCase("Marker8="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Marker8="))
          Marker_AkkuSpannung = hh
        ElseIf InStr(eintrag, UCase("Limitueberschr="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limitueberschr="))
          Limitueberschreitung = hh
        ElseIf InStr(eintrag, UCase("Nichtsunternehmen="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Nichtsunternehmen="))
          ' The display options in this group are stored as read, subject only to the implicit
          ' conversion of each field's declared type.
          Opt_nichtsUnternehmen = hh
        ElseIf InStr(eintrag, UCase("Flugansicht="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Flugansicht="))
          Opt_FlugAnsicht = hh
        ElseIf InStr(eintrag, UCase("Instrumentalansicht="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Instrumentalansicht="))
          Opt_InstrumentalAnsicht = hh
        ElseIf InStr(eintrag, UCase("weiteredaten="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("weiteredaten="))
          Opt_weitereDaten = hh
        ElseIf InStr(eintrag, UCase("PlayMap="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("PlayMap="))
          ' The key in the file is "PlayMap", while the value goes into MapMove.
          MapMove = hh
        ElseIf InStr(eintrag, UCase("MapDoppelklick="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("MapDoppelklick="))
          var_MapDoppelklick = hh
        ElseIf InStr(eintrag, UCase("Syncron="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Syncron="))
          var_syncron = hh
        ElseIf InStr(eintrag, UCase("Scalierung="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Scalierung="))
          Scalierung = hh
        ElseIf InStr(eintrag, UCase("FlugPfadAktive="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("FlugPfadAktive="))
          ' The key is "FlugPfadAktive", but the value is stored in PolygoneAktiv.
          PolygoneAktiv = hh
        ElseIf InStr(eintrag, UCase("PfadBreite="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("PfadBreite="))
          var_PfadBreite = hh
        ElseIf InStr(eintrag, UCase("PenFarbe="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("PenFarbe="))
          ' The value must be a signed 32-bit ARGB integer. For example, -16777216 gives opaque
          ' black. Text that CInt cannot convert throws, which ends reading of all later lines.
          var_PenFarbe = Drawing.Color.FromArgb(CInt(hh))
        ElseIf InStr(eintrag, UCase("KreuzFarbe="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("KreuzFarbe="))
          var_KreuzFarbe = Drawing.Color.FromArgb(CInt(hh))
          'Batterietemperatur
        ElseIf InStr(eintrag, UCase("Limits_CriticalBatteryTemperatur="), CompareMethod.Binary) <> 0 Then
          ' This check must stay ahead of any key that this one contains. None of the earlier
          ' Limits_ keys is a substring of it, so this position is safe.
          Limits_CriticalBatteryTemperatur = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("Limits_CriticalBatteryTemperatur="))
        ElseIf InStr(eintrag, UCase("PingPong="), CompareMethod.Binary) <> 0 Then
          ' The text is kept in var_PingPong and converted separately for PingPong. CBool accepts
          ' "TRUE" and "FALSE" in any case, as well as numbers, where 0 is False and anything else
          ' is True.
          var_PingPong = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("PingPong="))
          PingPong = CBool(var_PingPong)
        ElseIf InStr(eintrag, UCase("StartOrt="), CompareMethod.Binary) <> 0 Then
          ' The start location is stored as upper-cased text like every other value.
          var_Ort = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StartOrt="))
        ElseIf InStr(eintrag, UCase("ManualModellTyp="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("ManualModellTyp="))
          ' The window and monitor options below are stored as read and not applied to the form
          ' here.
          opt_ManualModellTyp = hh
        ElseIf InStr(eintrag, UCase("AutoModellTyp="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("AutoModellTyp="))
          opt_AutoModellTyp = hh
        ElseIf InStr(eintrag, UCase("FensterVollbild="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("FensterVollbild="))
          opt_FensterVollbild = hh
        ElseIf InStr(eintrag, UCase("BildschirmVollbild="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("BildschirmVollbild="))
          opt_BildschirmVollbild = hh
        ElseIf InStr(eintrag, UCase("StartMonitorDiesen="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StartMonitorDiesen="))
          opt_StartMonitorDiesen = hh
        ElseIf InStr(eintrag, UCase("StartMonitor1="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StartMonitor1="))
          opt_StartMonitor1 = hh
        ElseIf InStr(eintrag, UCase("StartMonitor2="), CompareMethod.Binary) <> 0 Then
          Dim hh = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StartMonitor2="))
          opt_StartMonitor2 = hh

          'Warnschwelle Akku Temperatur
        ElseIf InStr(eintrag, UCase("W_AkkuTemp1="), CompareMethod.Binary) <> 0 Then
          ' The warning and critical thresholds from here onward are stored as the text after
          ' their key, with no range check or ordering check between the W_ and K_ values.
          W_AkkuTemp1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuTemp1="))
        ElseIf InStr(eintrag, UCase("K_AkkuTemp1="), CompareMethod.Binary) <> 0 Then
          K_AkkuTemp1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_AkkuTemp1="))
        ElseIf InStr(eintrag, UCase("W_AkkuTemp2="), CompareMethod.Binary) <> 0 Then
          W_AkkuTemp2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuTemp2="))
        ElseIf InStr(eintrag, UCase("K_AkkuTemp2="), CompareMethod.Binary) <> 0 Then
          K_AkkuTemp2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_AkkuTemp2="))
        ElseIf InStr(eintrag, UCase("WK_AkkuTemp="), CompareMethod.Binary) <> 0 Then
          Wk_AkkuTemp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("WK_AkkuTemp="))
        ElseIf InStr(eintrag, UCase("KK_AkkuTemp="), CompareMethod.Binary) <> 0 Then
          Kk_AkkuTemp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("KK_AkkuTemp="))

          'Warnschwelle Sats
        ElseIf InStr(eintrag, UCase("K_Sats="), CompareMethod.Binary) <> 0 Then
          ' Only a critical threshold exists for the satellite count.
          K_Sats = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_Sats="))

          'Warnschwelle IMU Temp
        ElseIf InStr(eintrag, UCase("W_IMUTemp="), CompareMethod.Binary) <> 0 Then
          W_IMUTemp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_IMUTemp="))
        ElseIf InStr(eintrag, UCase("K_IMUTemp="), CompareMethod.Binary) <> 0 Then
          K_IMUTemp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_IMUTemp="))

          'Warn und Kritzwerte Akku Zyklenzahl
        ElseIf InStr(eintrag, UCase("W_AkkuLebenszyk1="), CompareMethod.Binary) <> 0 Then
          ' The cycle-count warnings come in two levels but only a single critical value.
          W_AkkuLebenszyk1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuLebenszyk1="))
        ElseIf InStr(eintrag, UCase("W_AkkuLebenszyk2="), CompareMethod.Binary) <> 0 Then
          W_AkkuLebenszyk2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuLebenszyk2="))
        ElseIf InStr(eintrag, UCase("K_AkkuLebenszyk1="), CompareMethod.Binary) <> 0 Then
          K_AkkuLebenszyk1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_AkkuLebenszyk1="))

          'Warn und Kritzwerte Batteriespannungsabweichung          
        ElseIf InStr(eintrag, UCase("W_VoltSpread1="), CompareMethod.Binary) <> 0 Then
          W_VoltSpread1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_VoltSpread1="))
        ElseIf InStr(eintrag, UCase("K_VoltSpread1="), CompareMethod.Binary) <> 0 Then
          K_VoltSpread1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_VoltSpread1="))
        ElseIf InStr(eintrag, UCase("W_VoltSpread2="), CompareMethod.Binary) <> 0 Then
          W_VoltSpread2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_VoltSpread2="))
        ElseIf InStr(eintrag, UCase("K_VoltSpread2="), CompareMethod.Binary) <> 0 Then
          K_VoltSpread2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_VoltSpread2="))
        ElseIf InStr(eintrag, UCase("T_VoltSpread="), CompareMethod.Binary) <> 0 Then
          ' T_VoltSpread is read alongside the spread limits but kept in its own field.
          T_VoltSpread = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("T_VoltSpread="))

          'Kompass Magnetfeldabweichung
        ElseIf InStr(eintrag, UCase("K_Mag1="), CompareMethod.Binary) <> 0 Then
          K_Mag1 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_Mag1="))
        ElseIf InStr(eintrag, UCase("K_Mag2="), CompareMethod.Binary) <> 0 Then
          K_Mag2 = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_Mag2="))
        ElseIf InStr(eintrag, UCase("K_MagZeit="), CompareMethod.Binary) <> 0 Then
          ' K_MagZeit is stored next to the two magnetic field limits and, like them, is not
          ' range-checked.
          K_MagZeit = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_MagZeit="))

          'Akku Capacitäts Abweichung        
        ElseIf InStr(eintrag, UCase("W_AkkuCapacity="), CompareMethod.Binary) <> 0 Then
          W_AkkuCapacity = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuCapacity="))
        ElseIf InStr(eintrag, UCase("K_AkkuCapacity="), CompareMethod.Binary) <> 0 Then
          K_AkkuCapacity = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_AkkuCapacity="))

          'Akku CellenSpannung

        ElseIf InStr(eintrag, UCase("W_AkkuCellSp="), CompareMethod.Binary) <> 0 Then
          W_AkkuCellSp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_AkkuCellSp="))
        ElseIf InStr(eintrag, UCase("K_AkkuCellSp="), CompareMethod.Binary) <> 0 Then
          K_AkkuCellSp = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_AkkuCellSp="))

          'Motordrehzahl
        ElseIf InStr(eintrag, UCase("W_Motordrehzahl="), CompareMethod.Binary) <> 0 Then
          W_Motordrehzahl = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("W_Motordrehzahl="))
        ElseIf InStr(eintrag, UCase("K_Motordrehzahl="), CompareMethod.Binary) <> 0 Then
          K_Motordrehzahl = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("K_Motordrehzahl="))
          'Standart Fensergröße 
        ElseIf InStr(eintrag, UCase("StandartFensterBreite="), CompareMethod.Binary) <> 0 Then
          ' For "StandartFensterBreite=800", the text "800" converts to 800, which is below 1024,
          ' so the stored width becomes "1024". A non-numeric value makes CDbl throw and stops
          ' reading.
          StandartFensterBreite = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StandartFensterBreite="))
          If CDbl(StandartFensterBreite) < 1024 Then
            StandartFensterBreite = CStr(1024)
          End If

        ElseIf InStr(eintrag, UCase("StandartFensterHoehe="), CompareMethod.Binary) <> 0 Then
          ' The height is treated the same way with a lower limit of 650, so "500" becomes "650".
          ' The value is kept as text afterwards.
          StandartFensterHoehe = Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("StandartFensterHoehe="))
          If CDbl(StandartFensterHoehe) < 650 Then
            StandartFensterHoehe = CStr(650)
          End If
          'Standart Auswertung Ab motorstart 
        ElseIf InStr(eintrag, UCase("AuswertungAbMotorstart="), CompareMethod.Binary) <> 0 Then
          ' UCase repeats what the line conversion has already done, so the stored value is
          ' upper-case either way.
          AuswertungAbMotorstart = UCase(Microsoft.VisualBasic.Right(eintrag, Len(eintrag) - Len("AuswertungAbMotorstart=")))
        End If
      Loop
      ' Repaints the form once after the loop so the radio buttons and text boxes set above show
      ' their loaded state. It is skipped when an exception leaves the loop early.
      Me.Refresh()
    Catch ex As Exception
    Finally
      ' Closing the reader also closes the FileStream it wraps. When the open failed, reader is
      ' still Nothing and nothing needs closing, but the WebVerz minimum below is still enforced.
      If reader IsNot Nothing Then reader.Close()
      '=======Maximale Ladezeit setzen (bei verzögerungen im Ladevorgang mit älteren Ladegeräten z.B.=========================
      If WebVerz < 100 Then WebVerz = 100
      '=======================================================================================================================
    End Try
  End Sub
#End Region
End Class
