' Holds the program-wide settings and state as public module fields that the forms share, together
' with helpers that act on them. Main hooks an exception handler for the UI thread and runs Form1.
' Ini_Speichern writes the fields and some Form1 controls to LogAnalyzer.Ini in the program
' folder, one section at a time, and raises IniSpeichernFlag if writing fails. Log records are
' comma-separated lines in LogZeilen: ErstenUNDLetztenDatensatzAnalysieren takes a battery value
' from the first and last record, and LetzteDatenzeile finds the last filled line. The other
' helpers read text boxes line by line through EM_FMTLINES, rename and read files, start programs,
' rotate bitmaps, and scale a form and its direct children by the ratio of the current primary
' screen to X_RESOLUTION and Y_RESOLUTION.
Imports System
Imports System.IO
Imports System.Threading
Imports System.Reflection
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports System.Drawing.Image
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging.BitmapData
Imports System.Diagnostics
Imports System.Math

Module Module1

#Region "Declares"
    ''' <summary>
    ''' Unicode SendMessage, used here only with EM_FMTLINES to switch a multi-line TextBox's soft
    ''' line breaks on and off; Int32 wParam and lParam are enough for that message.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageW" ( _
        ByVal hWnd As IntPtr, _
        ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32
    ''' <summary>
    ''' EM_FMTLINES: with wParam 1 the control inserts CR CR LF at every word-wrap point of its
    ''' text, and with 0 it removes those breaks again.
    ''' </summary>
    Const EM_FMTLINES As Int32 = 200

#End Region

#Region "Variablen"
    Public PRG_Version As String = "V2.5.27"
    Public _ShotDir As String
    Public _ShotTemplate As String
    Public _ShotFile As String = "ScreenShot"
    Public PRGMode As Integer = 1
    Public T_Flag As Integer = 0
    Public FixDaten As Boolean = True
    Public StartZeit As String = ""
    Public EndZeit As String = ""
    Public S_Zeile As Long = 0
    Public E_Zeile As Long = 0
    Public Merk_Longitude As String
    Public Merk_Latitude As String
    Public Merk_BattSerNr As String
    Public Merk_Privatschutz As Boolean = False
    Public MerkeSpreadzeit As Long = 0
    Public MerkeMagZeit As Long = 0
    Public mhoehe As Integer = 0
    Public mSteigflug As Integer = 0
    Public LogVariante As Integer = 0
    Public Sprache As Integer = 0
    Public AuswertungAbMotorstart As String
    Public StartFlag As Boolean = False
    Public LogZeitpunkt As String = ""
    Public AnzahlSplits As Integer = 0
    Public SaveFileName As String = ""
    Public WegPoints As Integer = 0
    Public KMLTyp As Integer = 1
    Public Akku_Kapazität As Integer
    ''' <summary>
    ''' Overwritten by ErstenUNDLetztenDatensatzAnalysieren with field 16 of the first record times
    ''' 1000; the default 12600 equals a field value of 12.6.
    ''' </summary>
    Public Akku_Voll As Integer = 12600
    Public AkkuMaxLeer As Integer = 9900
    ''' <summary>
    ''' Set the same way from the last record, so a field of 11.1 gives this default of 11100.
    ''' </summary>
    Public Akku_Leer As Integer = 11100
    Public Akku_MinVolt As Decimal = 3.4D
    Public Anzahl_Akkuzellen As Integer = 3
    Public continuierlich As Boolean = False
    Public MModus As Integer = 0
    Public Prozess As Integer = 0
    Public PingPong As Boolean = False
    Public Kommentartext As String = ""
    Public KommentarVideopfad As String = ""
    Public KommentarBildpfad As String = ""
    Public VollstaendigerDateinameLogfile As String = ""
    Public DB_Abbruch As Boolean = False
    Public var_FPV As String
    Public var_WayPoint As String
    Public var_FollowMe As String
    Public var_Orbit As String
    Public var_FlyAWay As String
    Public var_Crash As String
    Public var_Problem As String
    ''' <summary>
    ''' Many on/off options here are strings "True"/"False", not Booleans, and Ini_Speichern writes
    ''' them into the file verbatim; any test on them is a text comparison, so letter case matters
    ''' unless compared case-insensitively.
    ''' </summary>
    Public var_syncron As String = "False"
    Public IniSpeichernFlag As Boolean = False
    Public AkkuTemperatur As Long = 0
    Public Temperaturfaktor As String
    Public StartStadt_Land As String
    Public Opt_nichtsUnternehmen As String
    Public Opt_InstrumentalAnsicht As String
    Public Opt_weitereDaten As String
    Public Ballons As String = "True"
    Public NoFlyZone As String = "True"
    Public Helikopter As String = "True"
    Public MapMove As String = "True"
    Public Marker_WeitesteEntf As String = "False"
    Public Marker_SchnellsteSpeed As String = "False"
    Public Marker_HoechsteHoehe As String = "False"
    Public Marker_SignalVerlust As String = "True"
    Public Marker_FlyAWay As String = "True"
    Public Marker_Foto As String = "False"
    Public Marker_AkkuTemp As String = "True"
    Public Marker_AkkuSpannung As String = "True"
    Public Opt_FlugAnsicht As String = "True"
    Public opt_ManualModellTyp As String
    Public opt_FensterVollbild As String = "True"
    Public opt_BildschirmVollbild As String = "False"
    Public opt_StartMonitorDiesen As String = "True"
    Public opt_StartMonitor1 As String = ""
    Public opt_StartMonitor2 As String = ""
    Public var_MapDoppelklick As String = "True"
    Public var_von As Long
    Public var_bis As Long
    Public Animation_Laeuft As Boolean
    Public var_SchrittWeite As Integer = 1
    Public var_szeile As Integer = 0
    Public var_AnalyseArt As Integer = 0
    Public AnimationsFlag As Boolean = False
    Public var_FadenkreuzArt As Integer = 0
    Public var_Ort As String = ""
    Public var_PfadBreite As String = "1"
    ''' <summary>
    ''' A string is passed to Color.FromArgb and converted implicitly to the Integer ARGB value;
    ''' Ini_Speichern writes the colour back through ToArgb as the same signed number text, and
    ''' var_KreuzFarbe below works the same way.
    ''' </summary>
    Public var_PenFarbe As Color = Color.FromArgb("-16776961") '-16776961 blau
    Public PolygoneAktiv As String = "True"
    Public var_PingPong As String = "False"
    Public var_KreuzFarbe As Color = Color.FromArgb("-65536") '-65536 für rot
    Public FlugModus As String = ""
    Public opt_AutoModellTyp As String = "True"
    Public KomplettFlugBericht As String = ""
    Public Bericht As String = ""
    Public FlugProtokoll As Boolean
    Public PlayPfad As String
    Public SyncronPlay As Boolean = False : Public Beendenflag As Boolean = False
    Public AnalyseMode As Integer = 0
    Public Datenbereichmodus As Boolean = False
    Public S_Zeitbereich As String = ""
    Public E_Zeitbereich As String = ""
    Public S_Datensatzbereich As String = ""
    Public E_Datensatzbereich As String = ""
    Public Akkudaten_P2_Zellen As String = "3"
    Public Akkudaten_P2__mAh As String = "5200"
    Public Akkudaten_P2_Volt As String
    Public Akkudaten_P2_NSP As String
    Public Akkudaten_P2_maxV As String
    Public Akkudaten_P3_Zellen As String = "4"
    Public Akkudaten_P3__mAh As String = "4480"
    Public Akkudaten_P3_Volt As String
    Public Akkudaten_P3_NSP As String
    Public Akkudaten_P3_maxV As String
    Public Akkudaten_I1_Zellen As String = "6"
    Public Akkudaten_I1__mAh As String = "5700"
    Public Akkudaten_I1_Volt As String
    Public Akkudaten_I1_NSP As String
    Public Akkudaten_I1_maxV As String
    Public Var_Zellen As String
    Public Var_Spannung As String
    Public Var_AkkuMaxV As String
    Public Limits_StandartFlugModus As String
    ''' <summary>
    ''' Flight limits are kept as text and written unchanged under [Limits] by Ini_Speichern.
    ''' </summary>
    Public Limits_maxHöhe As String = "100"
    Public Limits_maxRadius As String = "150"
    Public Limits_GoHoHöhe As String = "35"
    Public Limits_LowBatteryLevel As String = "30"
    Public Limits_CriticalBatteryLevel As String = "15"
    Public Limitueberschreitung As String = "False"
    Public Limits_CriticalBatteryTemperatur As String = "45"
    ''' <summary>
    ''' The thresholds from here through K_Motordrehzahl are strings written one to one under
    ''' [Warnungen]; they are never converted to numbers when saved.
    ''' </summary>
    Public W_AkkuTemp1 As String = "15"
    Public K_AkkuTemp1 As String = "24"
    Public W_AkkuTemp2 As String = "60"
    Public K_AkkuTemp2 As String = "69"
    Public Wk_AkkuTemp As String = "69"
    Public Kk_AkkuTemp As String = "15"
    Public K_Sats As String = "5"
    Public W_IMUTemp As String = "66"
    Public K_IMUTemp As String = "75"
    Public W_AkkuLebenszyk1 As String = "70"
    Public W_AkkuLebenszyk2 As String = "50"
    Public K_AkkuLebenszyk1 As String = "49"
    Public W_VoltSpread1 As String = "0.08"
    Public K_VoltSpread1 As String = "0.15"
    Public W_VoltSpread2 As String = "0.05"
    Public K_VoltSpread2 As String = "0.29"
    Public T_VoltSpread As String = "1.5"
    Public K_Mag1 As String = "1000"
    Public K_Mag2 As String = "2000"
    Public K_MagZeit As String = "1.5"
    Public W_AkkuCapacity As String = "850"
    Public K_AkkuCapacity As String = "500"
    Public W_AkkuCellSp As String = "3.62"
    Public K_AkkuCellSp As String = "3.50"
    Public W_Motordrehzahl As String = "1000"
    Public K_Motordrehzahl As String = "800"
    ''' <summary>
    ''' AktionScalierung compares this case-insensitively with "FALSE"; Ini_Speichern writes
    ''' Scalierung=TRUE regardless of this field.
    ''' </summary>
    Public Scalierung As String = "TRUE"
    Public StandartFensterBreite As String = "1024"
    Public StandartFensterHoehe As String = "650"
    Public MaxSplits As Integer = 27
    Public MaxDatensaetze As Integer = 8000
    ''' <summary>
    ''' Declares indices 0 to 8000, 8001 entries, so index MaxDatensaetze itself is valid; entries
    ''' never assigned are Nothing, which VB's string = treats as equal to "".
    ''' </summary>
    Public LogZeilen(8000) As String
    Public AppAuswahl As String = ""
    Public Modell As String
    Public Modell_Bezeichnung As String
    Public Modell_SNr As String
    Public Modell_Akku1SNr As String
    Public Modell_ExtenderSNr As String
    Public Modell_FunkeSNr As String
    Public Modell_KameraSNr As String
    Public Modell_Akku2SNr As String
    Public Videopfad As String
    Public Animationspfad As String
    Public FLYxxLogpfad As String
    Public Bildpfad As String
    Public ScreenShotsPfad As String
    Public LitchiLogpfad As String
    Public KMLGPXpfad As String
    Public feet_faktor As String
    Public mph_faktor As String
    Public Fahrenheit_faktor As String
    Public DB_Videopfad As String = ""
    Public DB_Bildpfad As String = ""
    ''' <summary>
    ''' Startup folder of the executable, read when the module is first used; LogAnalyzer.Ini is
    ''' created there.
    ''' </summary>
    Public sAppPath As String = Application.StartupPath
    Public Sprechblasen As Integer = 1
    Public WebVerz As Long = 2000
    Public KartenZoomWert As Integer = 17
    ''' <summary>
    ''' Taken once at module initialisation; CShort below accepts at most 32767 pixels per side.
    ''' </summary>
    Private DesktopSize As Size = System.Windows.Forms.SystemInformation.PrimaryMonitorSize
    Private StartSCREEN_Y As Int16 = CShort(DesktopSize.Height)
    Private StartSCREEN_X As Int16 = CShort(DesktopSize.Width)
    ''' <summary>
    ''' Reference resolution for SetDeviceIndependentWindow; it starts as the primary monitor size
    ''' at load, so the scale factors stay 1 unless the screen or these fields change.
    ''' </summary>
    Public X_RESOLUTION As Int16 = StartSCREEN_X
    Public Y_RESOLUTION As Int16 = StartSCREEN_Y
    Public BreakTaste As String = ""
    Public MerkeFensterBreite As Long = 1260
    Public MerkeFensterHoehe As Long = 768

#End Region

#Region "DLLs"
    ''' <summary>
    ''' P/Invoke wrapper for SetWindowPos together with the flag values passed to it.
    ''' </summary>
    Public Class WinApi
        <DllImport("user32.dll", EntryPoint:="SetWindowPos")> _
        Public Shared Sub SetWindowPos(ByVal hwnd As IntPtr,
        ByVal hWndInsertAfter As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer,
        ByVal cy As Integer, ByVal wFlags As Integer)
        End Sub

        ''' <summary>
        ''' HWND_TOPMOST, passed as hWndInsertAfter (IntPtr -1), places a window above all
        ''' non-topmost windows; SWP_NOSIZE and SWP_NOMOVE make SetWindowPos ignore cx/cy and x/y,
        ''' and can be combined with Or.
        ''' </summary>
        Enum SWP_WndFlags As Integer
            HWND_TOPMOST = -1
            SWP_NOSIZE = &H1
            SWP_NOMOVE = &H2
        End Enum
    End Class

#End Region

#Region "Image-Rotation"

    ''' <summary>
    ''' Rotates the passed bitmap in place and returns the same object. 90, 180 and 270 use
    ''' RotateFlip, and for 90 and 270 width and height swap, e.g. 640x480 becomes 480x640. Any
    ''' other angle, 0 included, goes to Case Else.
    ''' </summary>
    Public Function ImageRotate(bitmap As Bitmap, angle As Single) As Bitmap
        Select Case angle
            Case 90
                bitmap.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Case 180
                bitmap.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Case 270
                bitmap.RotateFlip(RotateFlipType.Rotate270FlipNone)
            Case Else

                ' The bitmap is drawn onto its own surface, turned about its centre; its size
                ' stays unchanged, so parts rotated outside the frame are cut off and uncovered
                ' areas keep their earlier pixels.
                Dim Width As Single = bitmap.Width
                Dim Height As Single = bitmap.Height
                Using graphic As Graphics = Graphics.FromImage(bitmap)
                    ' The transforms act on each point in reverse order: move the centre to the
                    ' origin, rotate by angle degrees (clockwise on screen), move back; for
                    ' 800x600 the pivot is (400, 300).
                    graphic.TranslateTransform(Width / 2, Height / 2)
                    graphic.RotateTransform(angle)
                    graphic.TranslateTransform(-Width / 2, -Height / 2)
                    graphic.DrawImage(bitmap, New Point(0, 0))
                End Using
        End Select

        Return bitmap
    End Function
#End Region

#Region "Aufzeichnen und Abspeichern der ALLG-Einstellungen in LogAnalyzer.Ini"
    ''' <summary>
    ''' FileMode.Create replaces any existing LogAnalyzer.Ini completely, so each save has to write
    ''' every key again. IniSpeichernFlag is cleared first and set only in the Catch, so after the
    ''' call it shows whether the save failed.
    ''' </summary>
    Public Sub Ini_Speichern()
        Dim lines As FileStream = Nothing
        Dim Datei As StreamWriter = Nothing
        IniSpeichernFlag = False
        Try
            Dim Pfad As String = sAppPath + "\LogAnalyzer.Ini"
            lines = New FileStream(Pfad, FileMode.Create)
            Datei = New StreamWriter(lines) 'Führt den Substream aus

            ' Layout: a title line without a key, then [Section] headers with key=value lines,
            ' each section closed by an empty line.
            Datei.WriteLine("GPS LogAnalyzer Einstellungen.")
            Datei.WriteLine("")  ' schreiben einer leeren Datei zeile
            Datei.WriteLine("[Verzeichnisse]")
            Datei.WriteLine("Videoverzeichnis=" & Videopfad)
            Datei.WriteLine("Bildverzeichnis=" & Bildpfad)
            Datei.WriteLine("Animationsverzeichnis=" & Animationspfad)
            Datei.WriteLine("Logverzeichnis=" & LitchiLogpfad)
            Datei.WriteLine("Flyxxxverzeichnis=" & FLYxxLogpfad)
            Datei.WriteLine("KMLGPXVerzeichnis=" & KMLGPXpfad)
            Datei.WriteLine("")
            Datei.WriteLine("[Umrechnungsfaktoren]")
            Datei.WriteLine("Feetfaktor=" & feet_faktor)
            Datei.WriteLine("Speedfaktor=" & mph_faktor)
            Datei.WriteLine("Temperaturfaktor=" & Temperaturfaktor)
            Datei.WriteLine("Fahrenheitsfaktor=" & Fahrenheit_faktor)
            Datei.WriteLine("")
            Datei.WriteLine("[Programm]")
            ' Format "0" writes the integer as plain digits, e.g. Sprechblasen 1 gives
            ' "Sprechblasen=1".
            Datei.WriteLine("Sprechblasen=" & Format(Sprechblasen, "0"))
            Datei.WriteLine("Ansicht=" & Format(Ansicht, "0"))
            Datei.WriteLine("")
            Datei.WriteLine("[Limits]")
            Datei.WriteLine("Limits_maxHöhe=" & Limits_maxHöhe)
            Datei.WriteLine("Limits_maxRadius=" & Limits_maxRadius)
            Datei.WriteLine("Limits_GoHoHöhe=" & Limits_GoHoHöhe)
            Datei.WriteLine("Limits_LowBatteryLevel=" & Limits_LowBatteryLevel)
            Datei.WriteLine("Limits_CriticalBatteryLevel=" & Limits_CriticalBatteryLevel)
            Datei.WriteLine("Limits_CriticalBatteryTemperatur=" & Limits_CriticalBatteryTemperatur)
            'gewünschten Modus sichern
            If Form1.Opt_GPSMode.Checked = True Then
                ' The Text of the checked radio button is stored, not an index; if none of the
                ' three is checked, no Limits_StandartFlugModus line is written at all.
                Datei.WriteLine("Limits_StandartFlugModus=" & Form1.Opt_GPSMode.Text)
            ElseIf Form1.Opt_AttiMode.Checked = True Then
                Datei.WriteLine("Limits_StandartFlugModus=" & Form1.Opt_AttiMode.Text)
            ElseIf Form1.Opt_ManualMode.Checked = True Then
                Datei.WriteLine("Limits_StandartFlugModus=" & Form1.Opt_ManualMode.Text)
            End If
            Datei.WriteLine("Limitueberschr=" & Limitueberschreitung)

            Datei.WriteLine("")
            Datei.WriteLine("[Quality]")
            ' Int drops any fraction and "0000" pads to four digits: 500 gives "0500", 2000 gives
            ' "2000", and longer values print in full.
            Datei.WriteLine("WebVerz=" & Format(Int(WebVerz), "0000"))
            ' "00" pads to two digits: zoom 5 gives "05", 17 gives "17".
            Datei.WriteLine("KartenZoomWert=" & Format(KartenZoomWert, "00"))

            Datei.WriteLine("")
            Datei.WriteLine("[Modell]")
            ' The key Modell_Bezeichnung is filled from the field Modell, not from the field
            ' Modell_Bezeichnung.
            Datei.WriteLine("Modell_Bezeichnung=" & Modell)
            Datei.WriteLine("Modell_SNr=" & Modell_SNr)
            Datei.WriteLine("Modell_Akku1SNr=" & Modell_Akku1SNr)
            Datei.WriteLine("Modell_ExtenderSNr=" & Modell_ExtenderSNr)
            Datei.WriteLine("Modell_FunkeSNr=" & Modell_FunkeSNr)
            Datei.WriteLine("Modell_KameraSNr=" & Modell_KameraSNr)
            Datei.WriteLine("Modell_Akku2SNr=" & Modell_Akku2SNr)
            Datei.WriteLine("")
            'Akku-Konfigurationen
            Datei.WriteLine("[Akku]")
            ' Cell counts and capacities come straight from Form1's text boxes as typed, not from
            ' the Akkudaten_* fields; the keys of the third pack are spelled with a lower-case i1.
            Datei.WriteLine("Akkudaten_P2_Zellen=" & Form1.TextBox31.Text)
            Datei.WriteLine("Akkudaten_P2__mAh=" & Form1.TextBox30.Text)
            Datei.WriteLine("Akkudaten_P3_Zellen=" & Form1.TextBox21.Text)
            Datei.WriteLine("Akkudaten_P3__mAh=" & Form1.TextBox20.Text)
            Datei.WriteLine("Akkudaten_i1_Zellen=" & Form1.TextBox26.Text)
            Datei.WriteLine("Akkudaten_i1__mAh=" & Form1.TextBox25.Text)
            Datei.WriteLine("")

            ' ***** Einstellungen für das Aussehen und Betriebsweise der Karte
            Datei.WriteLine("[Ansicht]")
            Datei.WriteLine("AnzeigeBallons=" & Ballons)
            Datei.WriteLine("AnzeigeHelikopter=" & Helikopter)
            Datei.WriteLine("AnzeigeNoFlyZone=" & NoFlyZone)
            Datei.WriteLine("")
            Datei.WriteLine("[Marker]")
            ' Markers are saved by number, so this order fixes the mapping: Marker1 is
            ' Marker_SignalVerlust, Marker2 Marker_WeitesteEntf, through Marker8
            ' Marker_AkkuSpannung.
            Datei.WriteLine("Marker1=" & Marker_SignalVerlust)
            Datei.WriteLine("Marker2=" & Marker_WeitesteEntf)
            Datei.WriteLine("Marker3=" & Marker_HoechsteHoehe)
            Datei.WriteLine("Marker4=" & Marker_SchnellsteSpeed)
            Datei.WriteLine("Marker5=" & Marker_FlyAWay)
            Datei.WriteLine("Marker6=" & Marker_Foto)
            Datei.WriteLine("Marker7=" & Marker_AkkuTemp)
            Datei.WriteLine("Marker8=" & Marker_AkkuSpannung)
            Datei.WriteLine("")
            Datei.WriteLine("[TAB Auswahl]")
            Datei.WriteLine("Nichtsunternehmen=" & Opt_nichtsUnternehmen)
            Datei.WriteLine("Flugansicht=" & Opt_FlugAnsicht)
            Datei.WriteLine("Instrumentalansicht=" & Opt_InstrumentalAnsicht)
            Datei.WriteLine("weiteredaten=" & Opt_weitereDaten)
            Datei.WriteLine("PlayMap=" & MapMove)
            Datei.WriteLine("MapDoppelklick=" & var_MapDoppelklick)

            Datei.WriteLine("")
            Datei.WriteLine("[Fadenkreuz]")
            Datei.WriteLine("FlugPfadAktive=" & PolygoneAktiv)
            Datei.WriteLine("PfadBreite=" & var_PfadBreite)
            ' ToArgb returns a signed 32-bit value, so opaque colours come out as negative
            ' numbers; the same text can be passed back to Color.FromArgb.
            Datei.WriteLine("PenFarbe=" & var_PenFarbe.ToArgb.ToString)
            Datei.WriteLine("KreuzFarbe=" & var_KreuzFarbe.ToArgb.ToString)

            Datei.WriteLine("")
            Datei.WriteLine("[Sonstiges]")
            Datei.WriteLine("PingPong=" & var_PingPong)

            Datei.WriteLine("StartOrt=" & var_Ort)
            Datei.WriteLine("ManualModellTyp=" & opt_ManualModellTyp)
            Datei.WriteLine("AutoModellTyp=" & opt_AutoModellTyp)

            Datei.WriteLine("FensterVollbild=" & opt_FensterVollbild)
            Datei.WriteLine("BildschirmVollbild=" & opt_BildschirmVollbild)
            Datei.WriteLine("StartMonitorDiesen=" & opt_StartMonitorDiesen)
            Datei.WriteLine("StartMonitor1=" & opt_StartMonitor1)
            Datei.WriteLine("StartMonitor2=" & opt_StartMonitor2)

            Datei.WriteLine("Syncron=" & var_syncron)
            ' Always written as TRUE, whatever Scalierung holds.
            Datei.WriteLine("Scalierung=TRUE")
            Datei.WriteLine("")
            'Akku-Grenzwerte und Warnungen
            Datei.WriteLine("[Warnungen]")
            Datei.WriteLine("W_AkkuTemp1=" & W_AkkuTemp1)
            Datei.WriteLine("W_AkkuTemp2=" & W_AkkuTemp2)
            Datei.WriteLine("K_AkkuTemp1=" & K_AkkuTemp1)
            Datei.WriteLine("K_AkkuTemp2=" & K_AkkuTemp2)
            Datei.WriteLine("WK_AkkuTemp=" & Wk_AkkuTemp)
            Datei.WriteLine("KK_AkkuTemp=" & Kk_AkkuTemp)
            Datei.WriteLine("K_Sats=" & K_Sats)
            Datei.WriteLine("W_IMUTemp=" & W_IMUTemp)
            Datei.WriteLine("K_IMUTemp=" & K_IMUTemp)
            Datei.WriteLine("W_AkkuLebenszyk1=" & W_AkkuLebenszyk1)
            Datei.WriteLine("W_AkkuLebenszyk2=" & W_AkkuLebenszyk2)
            Datei.WriteLine("K_AkkuLebenszyk1=" & K_AkkuLebenszyk1)
            Datei.WriteLine("W_VoltSpread1=" & W_VoltSpread1)
            Datei.WriteLine("W_VoltSpread2=" & W_VoltSpread2)
            Datei.WriteLine("K_VoltSpread1=" & K_VoltSpread1)
            Datei.WriteLine("K_VoltSpread2=" & K_VoltSpread2)
            Datei.WriteLine("T_VoltSpread=" & T_VoltSpread)
            Datei.WriteLine("K_Mag1=" & K_Mag1)
            Datei.WriteLine("K_Mag2=" & K_Mag2)
            Datei.WriteLine("K_MagZeit=" & K_MagZeit)
            Datei.WriteLine("W_AkkuCapacity=" & W_AkkuCapacity)
            Datei.WriteLine("K_AkkuCapacity=" & K_AkkuCapacity)
            Datei.WriteLine("W_AkkuCellSp=" & W_AkkuCellSp)
            Datei.WriteLine("K_AkkuCellSp=" & K_AkkuCellSp)
            Datei.WriteLine("W_Motordrehzahl=" & W_Motordrehzahl)
            Datei.WriteLine("K_Motordrehzahl=" & K_Motordrehzahl)

            Datei.WriteLine("StandartFensterBreite=" & StandartFensterBreite)
            Datei.WriteLine("StandartFensterHoehe=" & StandartFensterHoehe)
            'Auswertung ab Motorstart
            Datei.WriteLine("AuswertungAbMotorstart=" & AuswertungAbMotorstart)

            '-----------------------------------------------------------------

            Datei.Close()

        Catch ex As Exception
            ' Shows the full exception text including the stack trace; the flag set after it tells
            ' callers the file may be missing or incomplete.
            MsgBox("Fehler beim schreiben der Ini-Datei!" & vbCrLf & ex.ToString, MsgBoxStyle.Exclamation)
            Debug.WriteLine(ex.ToString)
            IniSpeichernFlag = True
        Finally
            ' On success Close has already run; Dispose covers the error path, and the empty Catch
            ' stops a cleanup error from escaping the Finally.
            Try
                If Datei IsNot Nothing Then Datei.Dispose()
                If lines IsNot Nothing Then lines.Dispose()
            Catch
            End Try
        End Try
    End Sub
#End Region

#Region "Grundeinstellungen der blanko Layouts G+W"

    ''' <summary>
    ''' Applies Scalierung to seven forms: "FALSE" in any letter case gives a fixed single border
    ''' with no maximise button; any other text, empty included, makes the form resizable with a
    ''' maximise button.
    ''' </summary>
    Public Sub AktionScalierung(ByVal Flag As String)

        ' Using the default form instance creates the form if it does not exist yet.
        With Form10
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With

        With Form11
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With

        With Form12
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With

        With Form13
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With

        With Form14
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If

        End With

        With Form15
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With

        With Form18
            If UCase(Scalierung) = "FALSE" Then
                .FormBorderStyle = FormBorderStyle.FixedSingle
                .MaximizeBox = False
            Else
                .FormBorderStyle = FormBorderStyle.Sizable
                .MaximizeBox = True
            End If
        End With
    End Sub
#End Region

#Region "Funktionen"
    ''' <summary>
    ''' Returns the lines of a multi-line TextBox as they appear on screen, wrapped lines split at
    ''' their wrap points. Soft breaks are switched on only while Text is read and switched off
    ''' right after, so the box's content ends up as it was.
    ''' </summary>
    Public Function tbGetLines(ByVal oTextBox As System.Windows.Forms.TextBox) As String()
        SendMessage(oTextBox.Handle, EM_FMTLINES, 1, 0)
        Dim Inhalt As String = oTextBox.Text
        SendMessage(oTextBox.Handle, EM_FMTLINES, 0, 0)
        ' Hard breaks are CR LF and soft ones CR CR LF; removing every CR leaves one LF per break,
        ' e.g. "ab" CR CR LF "cd" CR LF "ef" gives "ab", "cd", "ef". Text that ends with a break
        ' yields an empty last element.
        Inhalt = Inhalt.Replace(vbCr, "")
        tbGetLines = Inhalt.Split(CChar(vbLf))
    End Function

    ''' <summary>
    ''' Stores field 16 of record e as Akku_Voll and of record l as Akku_Leer, each times 1000. Each
    ''' record passes through Form1.BufferDS and is read back before it is split at commas. An empty
    ''' record leaves the earlier value; a non-empty record with fewer than 17 fields throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Sub ErstenUNDLetztenDatensatzAnalysieren(ByVal e As Integer, ByVal l As Integer)
        '--1--Erster-Datensatz--------------------------------------------------
        Dim merk_er_Datensatz As String = LogZeilen(e)
        Dim merk_l_Datensatz As String = LogZeilen(l)
        Dim aufteilung_1_DS(40) As String 'Splittdefinition
        Dim content As String = ""
        Form1.BufferDS.Text = LogZeilen(e)
        content = Form1.BufferDS.Text
        aufteilung_1_DS = New String(40) {}
        If content <> "" Then
            aufteilung_1_DS = Split(content, ",")
            ' Val reads the leading number with '.' as the decimal point, whatever the culture,
            ' and gives 0 for text that does not start with a number; "12.45" gives 12450, and
            ' CInt rounds any remaining fraction to the nearest integer, halves to even.
            Akku_Voll = CInt(Val(aufteilung_1_DS(16)) * 1000) 'momentane Restkapazität in mA
        End If
        '--2--Letzter-Datensatz-------------------------------------------------
        Form1.BufferDS.Text = LogZeilen(l)
        content = Form1.BufferDS.Text
        aufteilung_1_DS = New String(40) {}
        If content <> "" Then
            aufteilung_1_DS = Split(content, ",")
            Akku_Leer = CInt(Val(aufteilung_1_DS(16)) * 1000) 'momentane Restkapazität in mA
        End If
        '--------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' The handler is attached before Application.Run so that, for the whole run, exceptions on the
    ''' UI thread reach GeneralErrorHandler instead of the default dialog; Run returns when Form1
    ''' closes.
    ''' </summary>
    Public Sub Main()
        AddHandler Application.ThreadException, AddressOf GeneralErrorHandler
        Application.Run(Form1)
    End Sub

    ''' <summary>
    ''' Renames the file at path Video to the name Datei; RenameFile takes only a bare file name as
    ''' its second argument, not a path. Any failure, such as a missing file, a name already taken
    ''' or an invalid name, returns False instead of throwing.
    ''' </summary>
    Public Function UmbennenenDateiFile(ByVal Datei As String, ByVal Video As String) As Boolean
        Try
            My.Computer.FileSystem.RenameFile(Video, Datei)
            UmbennenenDateiFile = True
        Catch ex As Exception
            UmbennenenDateiFile = False
        End Try
    End Function

    ''' <summary>
    ''' Counterpart of UmbennenenDateiFile with the roles swapped: the file at path Datei gets the
    ''' name Video, and False on any failure.
    ''' </summary>
    Public Function UmbennenenVideoFile(ByVal Datei As String, ByVal Video As String) As Boolean
        Try
            My.Computer.FileSystem.RenameFile(Datei, Video)
            UmbennenenVideoFile = True
        Catch ex As Exception
            UmbennenenVideoFile = False
        End Try
    End Function


    Public Sub SelectMonitor()
    End Sub

    ''' <summary>
    ''' Shows the message and stack trace of an exception left unhandled on the UI thread. Yes
    ''' returns and the program goes on with the next message; No closes Form1, ignoring any error
    ''' from that, and then ends the message loop with Application.Exit.
    ''' </summary>
    Private Sub GeneralErrorHandler(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Dim nachfrage As String = "Unerwarteter Anwendungsfehler: " + vbCrLf + e.Exception.Message.ToString + vbCrLf + vbCrLf + "Source: " + e.Exception.StackTrace.ToString + vbCrLf + vbCrLf + "Bitte kontaktieren Sie den Hersteller" + vbCrLf + vbCrLf + "JA=Weiter  NEIN=Programm beenden"

        Dim result As MsgBoxResult

        result = MsgBox(nachfrage, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Fehler...")
        If result = MsgBoxResult.No Then
            Try
                Form1.Close()
            Catch
            End Try
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' The index of the last line of LogZeilen, at or before Index, that holds data: empty lines at
    ''' the end of a log are stepped over, down to line 1. An Index below 1 is returned as it is.
    ''' </summary>
    Public Function LetzteDatenzeile(ByVal Index As Integer) As Integer
        Do While Index > 1 AndAlso LogZeilen(Index) = ""
            Index = Index - 1
        Loop
        Return Index
    End Function

    ''' <summary>
    ''' Same steps as tbGetLines, applied to GPSAnzeige.GPSOriginal.
    ''' </summary>
    Public Function GetTxTLines(ByVal oTextBox As System.Windows.Forms.TextBox) As String()
        SendMessage(GPSAnzeige.GPSOriginal.Handle, EM_FMTLINES, 1, 0)
        Dim Inhalt As String = GPSAnzeige.GPSOriginal.Text
        SendMessage(GPSAnzeige.GPSOriginal.Handle, EM_FMTLINES, 0, 0)
        Inhalt = Inhalt.Replace(vbCr, "")
        GetTxTLines = Inhalt.Split(CChar(vbLf))
    End Function

    ''' <summary>
    ''' Same steps as tbGetLines, applied to Form9.TextBox1.
    ''' </summary>
    Public Function GetTxTLines2(ByVal oTextBox As System.Windows.Forms.TextBox) As String()
        SendMessage(Form9.TextBox1.Handle, EM_FMTLINES, 1, 0)
        Dim Inhalt As String = Form9.TextBox1.Text
        SendMessage(Form9.TextBox1.Handle, EM_FMTLINES, 0, 0)
        Inhalt = Inhalt.Replace(vbCr, "")
        GetTxTLines2 = Inhalt.Split(CChar(vbLf))
    End Function

    ''' <summary>
    ''' Reads a whole text file, taking the encoding from a byte-order mark when there is one, and
    ''' removes the first NUL character. On Error Resume Next turns each failure into a jump to the
    ''' next statement, so an unreadable file returns Nothing instead of throwing; an empty
    ''' file_name also returns Nothing.
    ''' </summary>
    Public Function GetFileContents(ByVal file_name As String) As String
        On Error Resume Next
        Dim reader As StreamReader
        Dim contents_str As String
        Dim bad_point As Long
        Dim small_len As Long

        ' Read the file.

        If file_name <> "" Then
            reader = New StreamReader(file_name, True)
            contents_str = reader.ReadToEnd()
            ' InStr is 1-based and returns 0 when there is no NUL.
            bad_point = InStr(contents_str, Chr(0))
            If bad_point > 0 Then
                Debug.WriteLine("Punkt gefunden an Position : " & Format(bad_point, "####0"))
                Debug.WriteLine(Mid(contents_str, bad_point, 16))
                ' Example: "AB" & Chr(0) & "CD" gives bad_point 3, temp1 "AB" and temp2 the last 5
                ' - 3 = 2 characters "CD", so the result is "ABCD"; any later NUL stays in the
                ' text.
                small_len = bad_point - 1
                Dim temp1 As String = Left(contents_str, small_len)
                Dim temp2 As String = Right(contents_str, Len(contents_str) - (Len(temp1) + 1))
                contents_str = temp1 & temp2
                reader.Close()
                Debug.WriteLine(contents_str)
                GetFileContents = contents_str
                Exit Function
            Else
                reader.Close()
                GetFileContents = contents_str
            End If

        Else

        End If
    End Function

    ''' <summary>
    ''' Starts a program and returns its main window handle once the program waits for input, or
    ''' IntPtr.Zero when starting or waiting fails. WaitForInputIdle throws for a process without a
    ''' message loop, such as a console program, so such programs also give IntPtr.Zero.
    ''' </summary>
    Public Function StartApplication(ByVal ApplicationName As String) As IntPtr
        Dim AnwendungsProzess As New Process()
        Try
            With AnwendungsProzess
                .StartInfo.FileName = ApplicationName
                .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                .Start()
                .WaitForInputIdle()
                Return .MainWindowHandle
            End With

        Catch
            Return IntPtr.Zero
        Finally
            ' Runs after the return value has been taken; disposing the Process object releases
            ' only its handle, and the started program keeps running.
            AnwendungsProzess.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' X and Y hold the last scale factors computed by SetDeviceIndependentWindow; Ansicht is saved
    ''' under [Programm] by Ini_Speichern.
    ''' </summary>
    Public X, Y As Single
    Public Ansicht As Integer

    ''' <summary>
    ''' Scales a form, passed late-bound as Object, by the ratio of the current primary screen to
    ''' X_RESOLUTION/Y_RESOLUTION, keeps its centre in place, then scales each direct child control;
    ''' controls nested inside containers are not visited here. With On Error GoTo and Resume Next,
    ''' any failing statement is skipped and the rest still run.
    ''' </summary>
    Public Sub SetDeviceIndependentWindow(ByRef FormName As Object)
        'Feststellen der prozentualen Werte zur Übertragung auf den zu ändernden Monitor
        On Error GoTo ErrorFlag
        ' Example: X_RESOLUTION 1280 on a screen 1920 wide gives X = 1.5.
        X = CSng(Screen.PrimaryScreen.Bounds.Width / CSng(X_RESOLUTION))
        Y = CSng(Screen.PrimaryScreen.Bounds.Height / CSng(Y_RESOLUTION))

        Dim Cont As Control
        For Each Cont In FormName.Controls
            ' Only lists child control names in the debug output before anything changes.
            Debug.WriteLine(Cont.Name)
        Next Cont

        ' Factors of exactly 1 on both axes mean the screen matches the reference size, so nothing
        ' is changed.
        If X = 1.0# And Y = 1.0# Then
            Exit Sub
        End If

        Dim OH As Integer = FormName.Height
        Dim OW As Integer = FormName.Width

        ' Example: height 600 at Y 1.5 becomes 900, so Shr is 300 and Top moves up by 150, growing
        ' the form equally on both sides; factors below 1 give negative differences and move the
        ' form down and to the right.
        FormName.Height = FormName.Height * Y
        FormName.Width = FormName.Width * X
        Dim Shr As Integer = FormName.Height - OH
        Dim Sbr As Integer = FormName.Width - OW

        FormName.Left = FormName.Left - Sbr / 2
        FormName.Top = FormName.Top - Shr / 2

        ' Only PictureBox goes to ControlResize2, which leaves its font alone; every other type,
        ' listed or not, ends in ControlResize1.
        For Each Cont In FormName.Controls
            If TypeOf Cont Is TextBox Then
                ControlResize1(Cont, X, Y)
            Else
                If TypeOf Cont Is Label Then
                    ControlResize1(Cont, X, Y)
                Else
                    If TypeOf Cont Is CheckBox Then
                        ControlResize1(Cont, X, Y)
                    Else
                        If TypeOf Cont Is Button Then
                            ControlResize1(Cont, X, Y)
                        Else
                            If TypeOf Cont Is ListBox Then
                                ControlResize1(Cont, X, Y)
                            Else
                                If TypeOf Cont Is PictureBox Then
                                    ControlResize2(Cont, X, Y)
                                Else
                                    If TypeOf Cont Is GroupBox Then
                                        ControlResize1(Cont, X, Y)
                                    Else
                                        If TypeOf Cont Is RadioButton Then
                                            ControlResize1(Cont, X, Y)
                                        Else
                                            If TypeOf Cont Is Form Then
                                                ControlResize1(Cont, X, Y)
                                            Else
                                                If TypeOf Cont Is Panel Then
                                                    ControlResize1(Cont, X, Y)
                                                Else
                                                    If TypeOf Cont Is TabControl Then
                                                        ControlResize1(Cont, X, Y)
                                                    Else
                                                        If TypeOf Cont Is TabPage Then
                                                            ControlResize1(Cont, X, Y)
                                                        Else
                                                            If TypeOf Cont Is HScrollBar Then
                                                                ControlResize1(Cont, X, Y)
                                                            Else
                                                                If TypeOf Cont Is ComboBox Then
                                                                    ControlResize1(Cont, X, Y)
                                                                Else
                                                                    If TypeOf Cont Is MenuStrip Then
                                                                        ControlResize1(Cont, X, Y)
                                                                    Else
                                                                        If TypeOf Cont Is NumericUpDown Then
                                                                            ControlResize1(Cont, X, Y)
                                                                        Else
                                                                            If TypeOf Cont Is ProgressBar Then
                                                                                ControlResize1(Cont, X, Y)
                                                                            Else
                                                                                If TypeOf Cont Is GMap.NET.WindowsForms.GMapControl Then
                                                                                    ControlResize1(Cont, X, Y)
                                                                                Else
                                                                                    ControlResize1(Cont, X, Y)
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next Cont
        Exit Sub
ErrorFlag:
        Resume Next
    End Sub

    ''' <summary>
    ''' Scales the font by X only, so text follows the width: 8.25 pt at X 1.5 becomes 12.375 pt,
    ''' always in points. Bounds scale per axis, e.g. Left 10 and Width 100 become 15 and 150;
    ''' SetBounds takes Integers, so the Single products are rounded by implicit conversion. It
    ''' returns nothing and is called like a Sub.
    ''' </summary>
    Public Function ControlResize1(ByRef Control As Control, ByRef X As Single, ByRef Y As Single)
        With Control
            .Font = New Font(.Font.FontFamily, .Font.Size * X, .Font.Style, GraphicsUnit.Point)
            .SetBounds(.Left * X, .Top * Y, .Width * X, .Height * Y)
        End With
    End Function

    ''' <summary>
    ''' Same bounds scaling as ControlResize1 but without creating a new font, so the control's text
    ''' size stays unchanged.
    ''' </summary>
    Public Function ControlResize2(ByRef Control As Control, ByRef X As Single, ByRef Y As Single)
        With Control
            .SetBounds(.Left * X, .Top * Y, .Width * X, .Height * Y)
        End With
    End Function

#End Region

End Module
