' Builds a text flight analysis from the comma-separated rows in LogZeilen. A start and end
' summary is appended to KomplettFlugBericht, and time ranges of unusual conditions are written
' into the Flugbericht text box. Each row is split into fields, scaled by feet_faktor and
' mph_faktor, and tested against many conditions: signal fields, missing GPS, few satellites,
' photo and video flags, motor state, cell voltage, battery temperature, height limit and
' coordinate length. Each condition keeps its own start timestamp. The first matching row opens a
' phase, and the next non-matching row closes it, appends an entry with the time span and clears
' the start. Which fields are read depends on the form-wide MaxSplits. A phase still open when the
' loop ends is not reported, except battery temperature, which is closed at row WegPoints - 1.
Imports System.Data.OleDb
Imports System.Media
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Convert
Imports System.Math
Imports System.Drawing.Color
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub DetailiertenAnalyseberichtErstellen(ByVal MS)
        Dim zaehler As Integer = 0
        Dim AktCount As Integer = 0
        Dim a_leweiteS As String = ""
        Dim Lesezeile As String()
        Dim WertProZelle As Single = 0
        ReDim Lesezeile(CInt(MS))
        ' Flugbericht is cleared here, but KomplettFlugBericht is never reset in this method. Each
        ' call therefore adds its start and end summary to whatever that field already holds.
        Flugbericht.Text = ""

        Dim Flugzeitstart As String = ""
        Dim Flugzeitende As String = ""
        Dim FlugzeitDistanz As String = ""
        Dim Aktuelle_GCS_Zeit As String = ""

        ' Each condition below uses a Start/Ende pair of timestamps. An empty Start means no phase
        ' is open, and Ende is set only in the row that closes the phase.
        Dim Anz_Sat_Alt As Integer = 0
        Dim Anz_Sat_Zeit_Min_Start As String = ""
        Dim Anz_Sat_Zeit_Min_Ende As String = ""

        Dim UpLink_Anz_Sat As Integer = 0
        Dim UpLinkSignal_Zeit_Min_Start As String = ""
        Dim UpLinkSignal_Zeit_Min_Ende As String = ""

        ' Counters such as GPS_Ausfall_Zaehler count rows in an open phase. Only the value 1
        ' matters: it is the moment the start time is taken.
        Dim GPS_Ausfall_Zaehler As Integer = 0
        Dim GPS_Ausfall_Zeit_Min_Start As String = ""
        Dim GPS_Ausfall_Zeit_Min_Ende As String = ""

        Dim Ungueltige_Zaehler As Integer = 0
        Dim Ungueltige_Zeit_Min_Start As String = ""
        Dim Ungueltige_Zeit_Min_Ende As String = ""

        ' MaxHöhe keeps the highest scaled height seen while a height phase is open.
        Dim MaxHöhe As Integer = 0
        Dim MaxHöheZeitStart As String = ""
        Dim MaxHöheZeitEnde As String = ""

        ' AkkuTemperaturMax is set from the row that opens a temperature phase and is not raised
        ' by later rows of the same phase.
        Dim AkkuTemperaturMax As Integer = 0
        Dim AkkuTemperatur_Zeit_Min_Start As String = ""
        Dim AkkuTemperatur_Zeit_Min_Ende As String = ""

        Dim Gefahr_Zaehler As Integer = 0
        Dim GefahrZeitMin_Start As String = ""
        Dim GefahrZeitMin_Ende As String = ""

        Dim DownLink_Zaehler As Integer = 0
        Dim DownLinkSignal_Zeit_Min_Start As String = ""
        Dim DownLinkSignal_Zeit_Min_Ende As String = ""

        Dim MotorStart As String = ""
        Dim MotorEnde As String = ""
        Dim FotoZeitMin_Start As String = ""
        Dim FotoZeitMin_Ende As String = ""
        Dim Video_Start As String = ""
        Dim Video_Ende As String = ""
        Dim AkkuSpannkritisch_Start As String = ""
        Dim AkkuSpannkritisch_Ende As String = ""
        ' Flugmodus_Alt holds the last mode reported, and Flugmodus holds the mode parsed from the
        ' current row.
        Dim Flugmodus_Alt As String = ""
        Dim Flugmodus As String = ""
        ' FotoNr and Videonr count phases, not rows, so one run of flagged rows gets one number.
        Dim FotoNr As Integer = 0
        Dim Videonr As Integer = 0

        Dim AkkuTemperaturText As String = "No Support"
        ' Rows 1 to WegPoints of LogZeilen are read, and index 0 is not. Empty rows are skipped
        ' before any state changes, so they neither open nor close a phase.
        For zaehler = 1 To WegPoints
            a_leweiteS = LogZeilen(zaehler)
            If a_leweiteS = "" Then Continue For
            ' Fields 0 to 26 are read without a guard, so every non-empty row needs at least 27
            ' fields. The later guards test the form-wide MaxSplits, not the length of the row in
            ' hand, so a shorter row raises IndexOutOfRangeException at the first field it lacks.
            Lesezeile = Split(a_leweiteS, ",")
            Dim AktuellerBreitengrad As String = Lesezeile(0)
            Dim AktuellerLängengrad As String = Lesezeile(1)
            ' Val reads the leading number of a text and gives 0 when there is none. A factor text
            ' with no number turns every scaled value into 0. With a factor of 2, "12.5" becomes
            ' 25.
            Dim AktuelleHoehe As Double = Val(Lesezeile(2)) * Val(feet_faktor)
            Dim AktuelleDistanz As Double = Val(Lesezeile(3)) * Val(feet_faktor)
            ' CLng rounds to the nearest whole number and sends halves to the even neighbour, so a
            ' scaled 2.5 gives 2 and 3.5 gives 4.
            Dim AktuelleGeschwindigkeit As Long = CLng(Val(Lesezeile(4)) * Val(mph_faktor))
            Dim AktuellerDistanzUP As Long = CLng(Val(Lesezeile(5)) * Val(feet_faktor))
            Dim AktuellerDistanzSeitlich As Long = CLng(Val(Lesezeile(6)) * Val(feet_faktor))
            Dim AktuellerDistanzHoehe As Long = CLng(Val(Lesezeile(7)) * Val(feet_faktor))
            Dim AktuellerVelocity As Long = CLng(Val(Lesezeile(8)) * Val(mph_faktor))
            Dim AktuelleMaxDistanz As Long = CLng(Val(Lesezeile(9)) * Val(feet_faktor))
            ' Field 10 is divided by 1000 before rounding. 65500 gives 65.5, which CLng rounds to
            ' 66, while 64500 gives 64.5 and then 64.
            Dim AktuelleMaxZeit As Long = CLng(Val(Lesezeile(10)) / 1000)
            Dim AktFlugzeit_Min_Sek As String = SecToTime(AktuelleMaxZeit, 0, 0, 0)
            ' Only the last 13 characters of field 11 are kept. Every entry later uses the trimmed
            ' first nine of these as the time it shows and passes to TimeDiff.
            Dim AktuellerZeitpunkt As String = Strings.Right(Lesezeile(11), 13)
            ' An empty or non-numeric satellite field gives 0, which the satellite check below
            ' treats as fewer than 6.
            Dim AktuelleAnzahlSatelliten As Integer = CInt(Val(Lesezeile(13)))
            Dim AktuelleDroneSpannung As Long = CLng(Val(Lesezeile(14)))
            Dim AktuelleBatteryPower As Long = CLng(Val(Lesezeile(15)))
            Dim AktuelleBatteryCell As Long = CLng(Val(Lesezeile(16)))
            Dim Flugmodus_Old As String = Lesezeile(17)
            Dim Flugmodus_New As String = Lesezeile(18)
            Dim AkkuKapazität As Long = CLng(Val(Lesezeile(19)))
            Dim AkkuLadeZyklen As Long = CLng(Val(Lesezeile(20)))
            Dim Live_TIME_ACGT_PHOTOING As Long = CLng(Val(Lesezeile(21)))
            Dim Live_TIME_ACGT_Video_Run As Long = CLng(Val(Lesezeile(22)))

            Dim GSart As Long = CLng(Val(Lesezeile(23)))
            Dim HS_Max_Torelance As Long = CLng(Val(Lesezeile(24)))
            Dim LimitHoehe As Integer = CInt(Val(Lesezeile(25)))
            ' LimitWeite comes from field 26. The uplink check only opens a phase while it is
            ' above 0.
            Dim LimitWeite As Integer = CInt(Val(Lesezeile(26)))



            ' Fields beyond 26 are read only after a MaxSplits test. The values parsed in this
            ' block exist only inside it.
            If MaxSplits > 31 Then
                Dim BatMinWerte As Single = CSng(Val(Lesezeile(32)) / 1000)
                If (MaxSplits > 36) Then
                    Dim SetGSart As Integer = CInt(Val(Lesezeile(36)))
                    Dim ANZAHL_DER_ZELLEN As Integer = CInt(Val(Lesezeile(37)))
                End If
                If (MaxSplits > 78) Then
                    Dim Zelle_01 As Long = CLng(Val(Lesezeile(38)))
                    Dim Zelle_02 As Long = CLng(Val(Lesezeile(39)))
                    Dim Zelle_03 As Long = CLng(Val(Lesezeile(40)))
                    Dim Zelle_04 As Long = CLng(Val(Lesezeile(41)))
                    Dim Zelle_05 As Long = CLng(Val(Lesezeile(42)))
                    Dim Zelle_06 As Long = CLng(Val(Lesezeile(43)))

                    Dim VoltsAvgCell_01 As Long = CLng(Val(Lesezeile(44)))
                    Dim VoltsAvgCell_02 As Long = CLng(Val(Lesezeile(45)))
                    Dim VoltsAvgCell_03 As Long = CLng(Val(Lesezeile(46)))
                    Dim VoltsAvgCell_04 As Long = CLng(Val(Lesezeile(47)))
                    Dim VoltsAvgCell_05 As Long = CLng(Val(Lesezeile(48)))
                    Dim VoltsAvgCell_06 As Long = CLng(Val(Lesezeile(49)))
                    Dim VoltsAvgCell_07 As Integer = CInt(Val(Lesezeile(50)))
                    Dim VoltsAvgCell_ALL As String = Lesezeile(52)

                    Dim AktueleAkkuTemp As Long = CLng(Val(Lesezeile(66)))
                    Dim AktueleGesVoltage As Long = CLng(Val(Lesezeile(73)))
                    Dim Live_DroneModeName As String = Lesezeile(75)
                    Dim AktuelleMotor1 As Long = CLng(Val(Lesezeile(76)))
                    Dim AktuelleMotor2 As Long = CLng(Val(Lesezeile(77)))
                    Dim AktuelleMotor3 As Long = CLng(Val(Lesezeile(78)))
                End If
            End If

            ' AkkuTemperaturText holds the temperature text printed in every interval entry.
            ' Readings under 100 are taken as °C and rounded by "00", so 25.6 gives "26". It
            ' starts as "No Support".
            If MaxSplits > 32 Then
                If Val(Lesezeile(33)) < 100 Then
                    AkkuTemperaturText = Format((Val(Lesezeile(33))), "00")
                ElseIf Val(Lesezeile(33)) > 1000 Then
                    ' Above 1000 the value is read as tenths of a kelvin: 2981 gives 298.1 −
                    ' 273.15 = 24.95, shown as "24.95".
                    AkkuTemperaturText = Format(((Val(Lesezeile(33)) / 10) - 273.15), "####.##")
                End If
            Else
                ' With 32 or fewer columns the text is set back to "No Support" on every row.
                AkkuTemperaturText = "No Support"

            End If

            ' Both coordinate texts must be shorter than 12 characters for the row to be analysed.
            ' A row where one text is exactly 12 long and neither exceeds 12 skips every check and
            ' only closes an open invalid-coordinate phase.
            If Len(AktuellerBreitengrad) < 12 And Len(AktuellerLängengrad) < 12 Then


                ' The start block is written only when row 1 is non-empty and has short enough
                ' coordinates. Otherwise no start block appears at all.
                If zaehler = 1 Then ' Start ??
                    ' Value is set only when Maximum is above the row number, which keeps it
                    ' inside the bar's range. An out-of-range Value makes the scroll bar throw
                    ' ArgumentOutOfRangeException.
                    If HScrollBar1.Maximum > zaehler Then HScrollBar1.Value = zaehler
                    ' MinWerte uses slots 1 to 6. Anzahl_Akkuzellen must lie from 1 to 6: a larger
                    ' count indexes past the array, and 0 makes the division infinite or
                    ' undefined, which CInt rejects.
                    Dim MinWerte(6) As Integer ' bei der Phantom-4-Pro sind 4 Zellen üblich, kann aber auch 6 sein!
                    If (MaxSplits > 48) Then
                        ' With more than 48 columns, the six cell fields 44 to 49 are taken as
                        ' they stand.
                        MinWerte(1) = CInt(Val(Lesezeile(44)))
                        MinWerte(2) = CInt(Val(Lesezeile(45)))
                        MinWerte(3) = CInt(Val(Lesezeile(46)))
                        MinWerte(4) = CInt(Val(Lesezeile(47)))
                        MinWerte(5) = CInt(Val(Lesezeile(48)))
                        MinWerte(6) = CInt(Val(Lesezeile(49)))
                        ' When the first cell field is 0, the total in field 32 is split evenly
                        ' instead. 15200 over 4 cells gives 3800 per cell, printed below as 3.8 V.
                        If (MinWerte(1) = 0) Then
                            For j As Integer = 1 To Anzahl_Akkuzellen
                                MinWerte(j) = CInt(Val(Lesezeile(32)) / Anzahl_Akkuzellen)
                            Next

                        End If
                    Else
                        ' Without cell fields, the total is split over the cells: field 32, or
                        ' field 16 when MaxSplits is 32 or less. Slots above Anzahl_Akkuzellen
                        ' stay 0 and print as 0.0 V.
                        For j As Integer = 1 To Anzahl_Akkuzellen
                            If (MaxSplits > 32) Then
                                MinWerte(j) = CInt(Val(Lesezeile(32)) / Anzahl_Akkuzellen)
                            Else
                                MinWerte(j) = CInt(Val(Lesezeile(16)) / Anzahl_Akkuzellen)
                            End If
                        Next
                    End If

                    ' The start block goes to KomplettFlugBericht. Detail lines are indented by 26
                    ' spaces so they sit below the timestamp prefix.
                    KomplettFlugBericht = KomplettFlugBericht & AktuellerZeitpunkt & "  " & AktFlugzeit_Min_Sek & "  *** Werte Flug-Start ***" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "gefundene Satelliten     :  " & Format(AktuelleAnzahlSatelliten, "#0") & " SAT's" & vbCrLf
                    If MaxSplits > 32 Then
                        ' Temperature uses the same split as AkkuTemperaturText. Under 100 is
                        ' printed as it stands, above 1000 is converted from tenths of a kelvin,
                        ' and 100 to 1000 prints no line.
                        If Val(Lesezeile(33)) < 100 Then
                            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & Format(Val(Lesezeile(33)), "#0.0#") & " °C" & vbCrLf
                        ElseIf Val(Lesezeile(33)) > 1000 Then
                            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & Format(((Val(Lesezeile(33)) / 10) - 273.15), "#0.0#") & " °C" & vbCrLf
                        End If
                        ' The "#####" format prints nothing for 0, so a capacity of 0 leaves the
                        ' value blank.
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkukapazität            :  " & Format(Val(Lesezeile(31)), "#####") & " mAh" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & " V" & vbCrLf
                        ' Each cell value is divided by 1000, so 3800 prints as 3.8 and 3750 as
                        ' 3.75.
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 1                  :  " & Format(MinWerte(1) / 1000, "#0.0#") & " V" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 2                  :  " & Format(MinWerte(2) / 1000, "#0.0#") & " V" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 3                  :  " & Format(MinWerte(3) / 1000, "#0.0#") & " V" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 4                  :  " & Format(MinWerte(4) / 1000, "#0.0#") & " V" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 5                  :  " & Format(MinWerte(5) / 1000, "#0.0#") & " V" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 6                  :  " & Format(MinWerte(6) / 1000, "#0.0#") & " V" & vbCrLf & vbCrLf
                    Else
                        ' With 32 or fewer columns only field 16 is printed, without division.
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(AktuelleBatteryCell, "#0.0#") & " V" & vbCrLf & vbCrLf
                    End If

                    KomplettFlugBericht = KomplettFlugBericht & AktuellerZeitpunkt & "  " & AktFlugzeit_Min_Sek & "  Starten der Motoren und Beginn der Flugaufzeichnung " & vbCrLf
                End If
                ' The mode comes from field 35. The first five characters ("Mode_") or the first
                ' eight ("GS_Mode_") are dropped by length and the rest is upper-cased, so
                ' "Mode_gps" gives "GPS" and "GS_Mode_wp" gives "WP".
                If MaxSplits > 34 Then
                    ' InStr returns a position, and And with the second test's True (-1) keeps
                    ' that position. The branch therefore runs when "Mode_" occurs and "GS_" does
                    ' not.
                    If (InStr(Lesezeile(35), "Mode_") And (InStr(Lesezeile(35), "GS_") = 0)) Then
                        Flugmodus = UCase(Strings.Right(Lesezeile(35), Len(Lesezeile(35)) - 5))
                    ElseIf (InStr(Lesezeile(35), "GS_Mode_") <> 0) Then
                        Flugmodus = UCase(Strings.Right(Lesezeile(35), Len(Lesezeile(35)) - 8))
                    Else
                        ' Any other text is kept unchanged and not upper-cased. The change test
                        ' below compares upper-cased names, so a difference in case alone never
                        ' counts as a change.
                        Flugmodus = Lesezeile(35)
                    End If
                End If

                ' Flugmodus_Alt starts empty, so the first valid row always reports a change from
                ' "" to the current mode. When MaxSplits is 34 or less, Flugmodus stays "" and no
                ' change is ever reported.
                If UCase(Flugmodus) <> UCase(Flugmodus_Alt) Then
                    ' The entry shows the mode before and after, together with the scaled height
                    ' and AktuellerDistanzUP of the row where the change is first seen.
                    KomplettFlugBericht = KomplettFlugBericht & AktuellerZeitpunkt & "  " & AktFlugzeit_Min_Sek & "  " & "Flugmodus geändert von " & Flugmodus_Alt & " ---> " & Flugmodus & " " & "In einer Höhe von " & Format(AktuelleHoehe, "##0.0#") & "m und Distanz von " & Format(AktuellerDistanzUP, "###0.0#") & "m" & vbCrLf
                    ' Only the reported mode is stored, so a mode that flips back and forth gives
                    ' one entry per flip.
                    Flugmodus_Alt = Flugmodus
                End If

                ' The end summary is written at row WegPoints - 1, not at the last row. The last
                ' row is still checked for anomalies afterwards, and those entries go to
                ' Flugbericht only.
                If zaehler = WegPoints - 1 Then

                    If HScrollBar1.Maximum > zaehler Then HScrollBar1.Value = zaehler
                    KomplettFlugBericht = KomplettFlugBericht & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & AktuellerZeitpunkt & "  " & AktFlugzeit_Min_Sek & "  *** Werte Flug-Ende ***" & vbCrLf
                    ' The satellite count and battery values here come from row WegPoints - 1.
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "gefundene Satelliten     :  " & Format(AktuelleAnzahlSatelliten, "#0") & " SAT's" & vbCrLf
                    If MaxSplits > 32 Then
                        If Val(Lesezeile(33)) < 100 Then
                            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & Format(Val(Lesezeile(33)), "#0.0#") & " °C" & vbCrLf
                        ElseIf Val(Lesezeile(33)) > 1000 Then
                            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & Format(((Val(Lesezeile(33)) / 10) - 273.15), "#0.0#") & " °C" & vbCrLf
                        End If
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkukapazität            :  " & Format(Val(Lesezeile(31)), "#####") & " mAh" & vbCrLf
                        ' "##" prints nothing for 0, so a remaining charge of 0 leaves the value
                        ' blank.
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Rest Akku Kapazität      :  " & Format(Val(Lesezeile(28)), "##") & " %" & vbCrLf
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & " V" & vbCrLf
                    End If

                    ' Only logs with fewer than 27 columns get this undivided field-16 voltage
                    ' line.
                    If MaxSplits < 27 Then
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(AktuelleBatteryCell, "#0.0#") & " V" & vbCrLf
                    End If

                    ' The end cell values are read from label texts. Val takes their leading
                    ' number and the result is divided by 1000, so "3750" prints as 3.75 and
                    ' non-numeric text as 0.0.
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 1                  :  " & Format(Val(Label270.Text) / 1000, "#0.0#") & " V" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 2                  :  " & Format(Val(Label271.Text) / 1000, "#0.0#") & " V" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 3                  :  " & Format(Val(Label272.Text) / 1000, "#0.0#") & " V" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 4                  :  " & Format(Val(Label273.Text) / 1000, "#0.0#") & " V" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 5                  :  " & Format(Val(Label277.Text) / 1000, "#0.0#") & " V" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 6                  :  " & Format(Val(Label274.Text) / 1000, "#0.0#") & " V" & vbCrLf

                    ' These lines take fields 6 to 9 of this row, scaled like the per-row values.
                    ' "###0" rounds to whole units.
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Hoehe               :  " & Format(Val(Lesezeile(6)) * Val(feet_faktor), "###0") & " m" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Aufstiegshoehe      :  " & Format(Val(Lesezeile(7)) * Val(feet_faktor), "###0") & " m" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Geschwindigkeit     :  " & Format(Val(Lesezeile(8)) * Val(mph_faktor), "###0") & " km/h" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Endfernung          :  " & Format(Val(Lesezeile(9)) * Val(feet_faktor), "###0") & " m" & vbCrLf
                    ' Flight time and distance lines copy the label texts unchanged.
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugzeit                 :  " & Flugzeit.Text & " min" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugstrecke gesamt       :  " & Label237.Text & " m" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugstrecke X/Y-Richtung :  " & Label238.Text & " m" & vbCrLf
                    KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugstrecke Z-Richtung   :  " & Label239.Text & " m" & vbCrLf
                    ' Charge cycles come from field 34. "##0" still prints 0 as "0".
                    If MaxSplits > 33 Then
                        KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Anzahl Ladezyklus        :  " & Format(Val(Lesezeile(34)), "##0") & vbCrLf
                    End If
                    KomplettFlugBericht = KomplettFlugBericht & vbCrLf & vbCrLf
                    ' This heading ends the KomplettFlugBericht part. The anomaly entries
                    ' themselves are written to Flugbericht.Text.
                    KomplettFlugBericht = KomplettFlugBericht & "*** Erkannte Auffälligkeiten im Flug ***" & vbCrLf & vbCrLf
                    ' Setting Value to 1 without a range test needs the bar's Minimum at most 1
                    ' and Maximum at least 1; otherwise the scroll bar throws.
                    HScrollBar1.Value = 1


                End If


                ' Field 77 below 15 marks a weak phase. Gefahr_Zaehler counts the rows in the
                ' phase, and the start time is taken when it reaches 1.
                If MaxSplits > 77 Then

                    If (Val(Lesezeile(77)) < 15) Then
                        Gefahr_Zaehler = Gefahr_Zaehler + 1
                        If (Gefahr_Zaehler = 1) Then
                            GefahrZeitMin_Start = AktuellerZeitpunkt
                        End If
                    Else
                        ' Comparing with "" by > is true for any non-empty string, so this tests
                        ' whether a phase is open.
                        If GefahrZeitMin_Start > "" Then
                            GefahrZeitMin_Ende = AktuellerZeitpunkt
                            ' The end comes from the first row at or above 15, so the duration
                            ' covers the whole weak phase.
                            Dim Dauer As Integer = TimeDiff(Trim(Strings.Left(GefahrZeitMin_Start, 9)), Trim(Strings.Left(GefahrZeitMin_Ende, 9)))
                            ' TimeDiff receives the trimmed first nine characters of both
                            ' timestamps. Its Integer result is printed as seconds with "####0".
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(GefahrZeitMin_Start, 9)) & " - " & Trim(Strings.Left(GefahrZeitMin_Ende, 9)) & UCase("  * Uplink - Signal * ") & vbCrLf & "Schwaches Signal <=15% " & Format(Dauer, "####0") & " Sek" & vbCrLf
                            ' The detail lines describe the row that ends the phase, not the one
                            ' that began it.
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf
                        End If
                        ' The counter and both times are reset on every non-weak row, whether or
                        ' not a phase was open.
                        Gefahr_Zaehler = 0
                        GefahrZeitMin_Start = ""
                        GefahrZeitMin_Ende = ""
                    End If

                End If

                ' Down Link Signal

                If MaxSplits > 76 Then

                    ' Field 76 under 15 opens a downlink phase. It is handled like the field-77
                    ' phase above, with its own counter and times.
                    If (Val(Lesezeile(76)) < 15) Then
                        DownLink_Zaehler = DownLink_Zaehler + 1
                        If (DownLink_Zaehler = 1) Then
                            DownLinkSignal_Zeit_Min_Start = AktuellerZeitpunkt
                        End If

                    Else

                        If DownLinkSignal_Zeit_Min_Start > "" Then
                            DownLinkSignal_Zeit_Min_Ende = AktuellerZeitpunkt
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(DownLinkSignal_Zeit_Min_Start, 9)), Trim(Strings.Left(DownLinkSignal_Zeit_Min_Ende, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(DownLinkSignal_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(DownLinkSignal_Zeit_Min_Ende, 9)) & UCase("  * Downlink-Signal *") & vbCrLf & "Schwaches Signal <=15% " & Format(Dauer_, "####0") & " Sek" & vbCrLf & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf
                        End If
                        DownLink_Zaehler = 0
                        DownLinkSignal_Zeit_Min_Start = ""
                        DownLinkSignal_Zeit_Min_Ende = ""
                    End If
                End If


                ' GPS Signal
                If Math.Abs(Val(AktuellerBreitengrad)) < 1 Or Math.Abs(Val(AktuellerLängengrad)) < 1 Then
                    GPS_Ausfall_Zaehler = GPS_Ausfall_Zaehler + 1
                    If (GPS_Ausfall_Zaehler = 1) Then
                        GPS_Ausfall_Zeit_Min_Start = AktuellerZeitpunkt
                    End If
                Else
                    If GPS_Ausfall_Zeit_Min_Start > "" Then
                        GPS_Ausfall_Zeit_Min_Ende = AktuellerZeitpunkt
                        Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(GPS_Ausfall_Zeit_Min_Start, 9)), Trim(Strings.Left(GPS_Ausfall_Zeit_Min_Ende, 9)))
                        ' The entry prints the span and TimeDiff's seconds, then the closing row's
                        ' values.
                        Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(GPS_Ausfall_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(GPS_Ausfall_Zeit_Min_Ende, 9)) & UCase("  * GPS-Ausfall *") & vbCrLf & "Kein GPS-Signal für " & Format(Dauer_, "####0") & " Sek." & vbCrLf & "oder " & vbCrLf & "GPS Koordinaten fehlerhaft!oder " & vbCrLf & "Downlinksignal verloren!" & vbCrLf
                        ' This block has no MaxSplits test, yet it reads fields 28, 31 and 32.
                        ' Closing a GPS phase therefore needs rows with at least 33 fields.
                        Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf
                    End If
                    GPS_Ausfall_Zaehler = 0
                    GPS_Ausfall_Zeit_Min_Start = ""
                    GPS_Ausfall_Zeit_Min_Ende = ""
                End If

                ' Fewer than 6 satellites opens a phase, and Anz_Sat_Alt keeps the count of the
                ' opening row. Rows with 5, 3 and then 7 satellites report 5 when the 7 closes the
                ' phase.
                If AktuelleAnzahlSatelliten < 6 Then
                    If Anz_Sat_Zeit_Min_Start = "" Then
                        Anz_Sat_Alt = AktuelleAnzahlSatelliten
                        Anz_Sat_Zeit_Min_Start = AktuellerZeitpunkt
                    End If
                Else
                    ' The satellite entry gives the span and the opening count only. No
                    ' closing-row values are listed.
                    If Anz_Sat_Zeit_Min_Start > "" Then
                        Anz_Sat_Zeit_Min_Ende = AktuellerZeitpunkt
                        Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(Anz_Sat_Zeit_Min_Start, 9)), Trim(Strings.Left(Anz_Sat_Zeit_Min_Ende, 9)))
                        Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(Anz_Sat_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(Anz_Sat_Zeit_Min_Ende, 9)) & UCase("  * Zu wenig Satelliten *") & vbCrLf & "Es wurden nur " & Format(Anz_Sat_Alt, "#0") & " Satelliten gefunden" & vbCrLf & vbCrLf
                    End If
                    Anz_Sat_Alt = 0
                    Anz_Sat_Zeit_Min_Start = ""
                    Anz_Sat_Zeit_Min_Ende = ""
                End If

                ' Uplink Signal
                If MaxSplits > 76 Then
                    ' The uplink phase needs all three conditions at once: fewer than 6
                    ' satellites, field 76 below 5 and LimitWeite above 0. Any one of them failing
                    ' closes the phase.
                    If AktuelleAnzahlSatelliten < 6 And (Val(Lesezeile(76)) < 5) And (LimitWeite > 0) Then
                        If (UpLinkSignal_Zeit_Min_Start = "") Then
                            UpLink_Anz_Sat = AktuelleAnzahlSatelliten
                            UpLinkSignal_Zeit_Min_Start = AktuellerZeitpunkt
                        End If
                    Else

                        If (UpLinkSignal_Zeit_Min_Start > "") Then
                            UpLinkSignal_Zeit_Min_Ende = AktuellerZeitpunkt
                            ' No duration is computed here. The entry shows the span and the
                            ' field-76 value of the closing row, formatted with "#0".
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(UpLinkSignal_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(UpLinkSignal_Zeit_Min_Ende, 9)) & vbCrLf & "UpLinkSignal unterbrochen (Signal<5%) (ist " & Format(Val(Lesezeile(76)), "#0") & "% )" & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf
                        End If
                        UpLink_Anz_Sat = 0
                        UpLinkSignal_Zeit_Min_Start = ""
                        UpLinkSignal_Zeit_Min_Ende = ""
                    End If
                End If


                'Foto

                If MaxSplits > 26 Then
                    ' Field 27 equal to 1 marks a photo, and consecutive rows with 1 form one
                    ' photo. The sequence 0, 1, 1, 0, 1, 0 reports photos 1 and 2.
                    If (Val(Lesezeile(27)) = 1) Then
                        If (FotoZeitMin_Start = "") Then
                            FotoNr = FotoNr + 1
                            FotoZeitMin_Start = AktuellerZeitpunkt
                        End If
                    Else
                        If (FotoZeitMin_Start > "") Then
                            FotoZeitMin_Ende = AktuellerZeitpunkt
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(FotoZeitMin_Start, 9)), Trim(Strings.Left(FotoZeitMin_Ende, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(FotoZeitMin_Start, 9)) & " - " & Trim(Strings.Left(FotoZeitMin_Ende, 9)) & vbCrLf & UCase(" * Foto Nr." & Format(FotoNr, "###0") & " ausgelöst *") & vbCrLf & vbCrLf

                        End If
                        FotoZeitMin_Start = ""
                        FotoZeitMin_Ende = ""
                    End If
                End If

                'Video

                If MaxSplits > 36 Then
                    ' Field 37 equal to 1 marks recording, and each run of such rows gets the next
                    ' Videonr, in the same way photos are counted.
                    If (Val(Lesezeile(37)) = 1) Then
                        If (Video_Start = "") Then
                            Videonr = Videonr + 1
                            Video_Start = AktuellerZeitpunkt
                        End If
                    Else
                        If (Video_Start > "") Then
                            Video_Ende = AktuellerZeitpunkt
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(Video_Start, 9)), Trim(Strings.Left(Video_Ende, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(Video_Start, 9)) & " - " & Trim(Strings.Left(Video_Ende, 9)) & vbCrLf & UCase(" * Video Nr." & Format(Videonr, "##0") & " gedreht *") & vbCrLf & vbCrLf
                        End If
                        Video_Start = ""
                        Video_Ende = ""
                    End If
                End If

                'MotorFail
                If MaxSplits > 35 Then
                    ' A motor phase needs field 36 at 0 while field 26 is above 0. A row with
                    ' field 26 at 0 closes the phase or never opens it.
                    If (Val(Lesezeile(36)) = 0) And (Val(Lesezeile(26)) > 0) Then ' 09.03.2018 (Lesezeile(26) can 0 be)
                        If MotorStart = "" Then
                            MotorStart = AktuellerZeitpunkt
                        End If
                    Else
                        ' The motor entry prints the span, then the closing row's values.
                        If (MotorStart > "") Then
                            MotorEnde = AktuellerZeitpunkt
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(MotorStart, 9)), Trim(Strings.Left(MotorEnde, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(MotorStart, 9)) & " - " & Trim(Strings.Left(MotorEnde, 9)) & vbCrLf & UCase(" * Motorenausfall *") & vbCrLf & " mind. 1 Motor ausgefallen " & vbCrLf & vbCrLf

                            Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf
                        End If
                        MotorStart = ""
                        MotorEnde = ""
                    End If
                End If

                If MaxSplits < 32 Then
                    ' Without field 32 the per-cell value comes from field 16, otherwise from
                    ' field 32. Either value is divided by Anzahl_Akkuzellen.
                    WertProZelle = CSng(Val(Lesezeile(16)) / Anzahl_Akkuzellen)
                Else
                    WertProZelle = CSng(Val(Lesezeile(32)) / Anzahl_Akkuzellen)
                End If

                ' A value of 3.3 or less opens a phase, so 13.2 over 4 cells, exactly 3.3, already
                ' counts. The phase closes at the first row above 3.3.
                If WertProZelle <= 3.3 Then
                    If (AkkuSpannkritisch_Start = "") Then
                        AkkuSpannkritisch_Start = AktuellerZeitpunkt
                    End If
                Else
                    If (AkkuSpannkritisch_Start > "") Then
                        AkkuSpannkritisch_Ende = AktuellerZeitpunkt
                        Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(AkkuSpannkritisch_Start, 9)), Trim(Strings.Left(AkkuSpannkritisch_Ende, 9)))
                        ' This entry gives only the span, without the closing row's values.
                        Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(AkkuSpannkritisch_Start, 9)) & " - " & Trim(Strings.Left(AkkuSpannkritisch_Ende, 9)) & vbCrLf & UCase(" * Akkuspannung kritisch *") & vbCrLf & " Zellenspannung <=3.3V " & vbCrLf & vbCrLf
                    End If
                    AkkuSpannkritisch_Start = ""
                    AkkuSpannkritisch_Ende = ""
                End If

                If (MaxSplits > 32) Then
                    ' Unlike the text at the top of the loop, this conversion treats every value
                    ' above 99 as tenths of a kelvin. AkkuTemperatur is not declared in this
                    ' method, so after the loop it holds the last converted reading.
                    If Val(Lesezeile(33)) > 99 Then
                        ' Readings above 99 are taken as tenths of a kelvin, as at the top of the
                        ' loop, and rounded to whole degrees, so 3031 gives 29.95 and then
                        ' 30.
                        AkkuTemperatur = CLng((Val(Lesezeile(33)) / 10) - 273.15)
                    Else
                        ' Values up to 99 are taken as degrees and rounded by CLng.
                        AkkuTemperatur = CLng(Val(Lesezeile(33)))
                    End If

                    ' A reading above Val(Limits_CriticalBatteryTemperatur) opens a phase, and
                    ' AkkuTemperaturMax keeps that first reading. With a limit of 50 and readings
                    ' 53, 58 and 45, the entry reports 3.0°C over the limit.
                    If (AkkuTemperatur > Val(Limits_CriticalBatteryTemperatur)) Then
                        If (AkkuTemperatur_Zeit_Min_Start = "") Then
                            AkkuTemperaturMax = CInt(AkkuTemperatur)
                            AkkuTemperatur_Zeit_Min_Start = AktuellerZeitpunkt
                        End If
                    Else
                        If (AkkuTemperatur_Zeit_Min_Start > "") Then
                            AkkuTemperatur_Zeit_Min_Ende = AktuellerZeitpunkt
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Start, 9)), Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Ende, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Ende, 9)) & vbCrLf & UCase(" * Akku-Temperatur über Limit *") & vbCrLf & " Es wurde(n) " & Format(AkkuTemperaturMax - Val(Limits_CriticalBatteryTemperatur), "#0.0") & "°C über Limit gemessen" & vbCrLf & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                            Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf

                        End If

                        ' Any row at or below the limit clears the phase, open or not.
                        AkkuTemperaturMax = 0
                        AkkuTemperatur_Zeit_Min_Start = ""
                        AkkuTemperatur_Zeit_Min_Ende = ""
                    End If


                    ' A phase still open at row WegPoints - 1 is closed here and reported with
                    ' that row's values, so heat lasting to the end of the log is still listed. A
                    ' phase opened on the final row is not reported.
                    If zaehler = WegPoints - 1 And AkkuTemperatur_Zeit_Min_Start <> "" Then
                        AkkuTemperatur_Zeit_Min_Ende = AktuellerZeitpunkt
                        Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Start, 9)), Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Ende, 9)))
                        Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(AkkuTemperatur_Zeit_Min_Ende, 9)) & vbCrLf & UCase(" * Akku-Temperatur über Limit *") & vbCrLf & " Es wurde(n) " & Format(AkkuTemperaturMax - Val(Limits_CriticalBatteryTemperatur), "#0.0") & "°C über Limit gemessen" & vbCrLf & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Flugzeit (min:sek)     : " & AktFlugzeit_Min_Sek & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Längengrad             : " & AktuellerLängengrad & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Breitengrad            : " & AktuellerBreitengrad & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Höhe (m)               : " & Format(AktuelleHoehe, "###0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Entfernung (m)         : " & Format(AktuellerDistanzUP, "###0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Geschwindigkeit (km/h) : " & Format(AktuelleGeschwindigkeit, "##0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Flugmodus              : " & Flugmodus & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Spannung (V)      : " & Format(Val(Lesezeile(32)) / 1000, "#0.0#") & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Kapazität (mAh)   : " & Lesezeile(31) & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Rest-Enegie (%)   : " & Lesezeile(28) & vbCrLf
                        Flugbericht.Text = Flugbericht.Text & "akt. Akku-Temperatur (°C)   : " & AkkuTemperaturText & vbCrLf & vbCrLf

                        AkkuTemperaturMax = 0
                        AkkuTemperatur_Zeit_Min_Start = ""
                        AkkuTemperatur_Zeit_Min_Ende = ""
                    End If
                End If
                ' AktuelleHoehe is already scaled by feet_faktor and is compared with Val of
                ' Limits_maxHöhe.
                If (AktuelleHoehe) > Val(Limits_maxHöhe) Then
                    If (MaxHöheZeitStart = "") Then
                        ' CInt rounds the scaled height and sends halves to the even neighbour.
                        MaxHöhe = CInt(AktuelleHoehe)
                        MaxHöheZeitStart = AktuellerZeitpunkt
                    End If
                    If (AktuelleHoehe > MaxHöhe) Then MaxHöhe = CInt(AktuelleHoehe)
                Else
                    If (MaxHöheZeitStart > "") Then
                        MaxHöheZeitEnde = AktuellerZeitpunkt
                        ' The entry text depends on the peak. Above 710 it reports the excess over
                        ' 710, above 305 the excess over 304, and otherwise the excess over
                        ' Limits_maxHöhe. With a limit of 120, a peak of 150 gives 30m and a peak
                        ' of 400 gives 96m.
                        If (MaxHöhe > 710) Then
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(MaxHöheZeitStart, 9)), Trim(Strings.Left(MaxHöheZeitEnde, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(MaxHöheZeitStart, 9)) & " - " & Trim(Strings.Left(MaxHöheZeitEnde, 9)) & vbCrLf & UCase(" * Max.Höhe überschritten *") & vbCrLf & " max. Zulässige Höhe (710m) um " & Format((MaxHöhe) - 710, "#0") & "m überschritten" & vbCrLf & " nur mit (AE)Aufstiegsgenehmigung zulässig" & vbCrLf & vbCrLf
                        ElseIf (MaxHöhe > 305) Then
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(MaxHöheZeitStart, 9)), Trim(Strings.Left(MaxHöheZeitEnde, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(MaxHöheZeitStart, 9)) & " - " & Trim(Strings.Left(MaxHöheZeitEnde, 9)) & vbCrLf & UCase(" * Höhenlimit überschritten *") & vbCrLf & " 304 Höhenmeter um " & Format((MaxHöhe) - 304, "#0") & "m überschritten" & vbCrLf & vbCrLf
                        Else
                            Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(MaxHöheZeitStart, 9)), Trim(Strings.Left(MaxHöheZeitEnde, 9)))
                            Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(MaxHöheZeitStart, 9)) & " - " & Trim(Strings.Left(MaxHöheZeitEnde, 9)) & vbCrLf & UCase(" * Höhenlimit überschritten *") & vbCrLf & " Limit(" & Limits_maxHöhe & ") um " & Format((MaxHöhe) - Val(Limits_maxHöhe), "#0") & "m überschritten" & vbCrLf & vbCrLf

                        End If
                    End If
                    ' The peak and both times reset on every row at or below the limit.
                    MaxHöhe = 0
                    MaxHöheZeitStart = ""
                    MaxHöheZeitEnde = ""

                End If

            Else
                ' Here at least one coordinate text is 12 or more characters long. Only lengths
                ' over 12 open an invalid-coordinate phase.
                If Len(AktuellerBreitengrad) > 12 Or Len(AktuellerLängengrad) > 12 Then
                    Ungueltige_Zaehler = Ungueltige_Zaehler + 1
                    If (Ungueltige_Zaehler = 1) Then
                        Ungueltige_Zeit_Min_Start = AktuellerZeitpunkt
                    End If
                Else
                    ' This branch is reached only by rows whose longer coordinate text is exactly
                    ' 12 characters. Only such a row closes an open invalid-coordinate phase.
                    If Ungueltige_Zeit_Min_Start > "" Then
                        Ungueltige_Zeit_Min_Ende = AktuellerZeitpunkt
                        Dim Dauer_ As Integer = TimeDiff(Trim(Strings.Left(Ungueltige_Zeit_Min_Start, 9)), Trim(Strings.Left(Ungueltige_Zeit_Min_Ende, 9)))
                        Flugbericht.Text = Flugbericht.Text & Trim(Strings.Left(Ungueltige_Zeit_Min_Start, 9)) & " - " & Trim(Strings.Left(Ungueltige_Zeit_Min_Ende, 9)) & vbCrLf & UCase(" * Ungültige Weltkoordinate *") & vbCrLf & " Ursache unbekannt " & Format(Dauer_, "####0") & " Sek" & vbCrLf & vbCrLf

                    End If
                    ' The counter and times reset on every row that reaches this branch.
                    Ungueltige_Zaehler = 0
                    Ungueltige_Zeit_Min_Start = ""
                    Ungueltige_Zeit_Min_Ende = ""

                End If
            End If


        Next
        If FlugProtokoll = True Then

        Else

        End If

    End Sub


End Class
