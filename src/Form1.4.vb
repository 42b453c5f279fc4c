' Steps through a loaded comma-separated flight log one row at a time. When the main scroll bar
' moves, the matching entry of LogZeilen is split into fields and spread over several label sets,
' gauges, warning pictures, the map position and a flight-mode indicator. Later columns are read
' only when the line is wide enough. On the first row the handler also guesses the aircraft model
' from the pack voltage, unless manual selection is set. FlyxxxOverlays draws every row of the
' same log on Form10's map as a track outline with start and end markers, then nudges Form10's
' scroll bar so that form's own change handler runs for the current row.
Imports System.Threading
Imports System.Windows.Forms
Imports System.Math

Imports WMPLib
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every change of the bar, including changes made by code, and rebuilds the display
    ''' from the row at the new position. Labels for columns that the row lacks keep whatever an
    ''' earlier row left in them.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged1(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged

        ' While MModus is 1, moving the bar changes nothing on screen, not even the position
        ' label.
        If MModus = 1 Then Exit Sub
        Try

            Dim Zeile As String = ""
            Dim Werte() As String
            Dim Serienname As String = ""
            Dim Ende As Integer = 0
            Dim x_wert As Integer = 0
            Dim y_Wert As Integer = 0
            Dim ix As Integer = 0

            Label56.Text = Format(HScrollBar1.Value, "####0")
            ' These backgrounds are cleared on each step. The battery, satellite and temperature
            ' labels are recolored further down from the new values.
            Label81.BackColor = Color.Transparent
            Label82.BackColor = Color.Transparent
            Label84.BackColor = Color.Transparent
            Label37.BackColor = Color.Transparent
            Label34.BackColor = Color.Transparent
            Label35.BackColor = Color.Transparent


            ' Index 0 is never shown when the log has more than one row. Setting Value here raises
            ' ValueChanged again, so the nested call draws row 1 and this call then continues with
            ' that same row.
            If HScrollBar1.Maximum > 1 And HScrollBar1.Value < 1 Then HScrollBar1.Value = 1
            ' LogZeilen is indexed directly by the scroll position, so the bar's Maximum must stay
            ' within the array. An index past the end throws, and the empty catch at the end drops
            ' the whole update.
            Zeile = (LogZeilen(HScrollBar1.Value))
            Label58.Text = Zeile
            ' MaxSplits is the highest field index, so a line of 27 fields gives 26, and the
            ' branches below compare against it to decide which columns exist. Reading a field the
            ' line does not have throws, and the empty catch then ends the update with only the
            ' labels filled so far.
            MaxSplits = UBound(Split(Zeile, ",", -1, CompareMethod.Binary)) 'Letzten Arrayindex ermitteln
            ReDim Werte(MaxSplits + 1)

            If Not Zeile = "" Then

                Werte = Split(Zeile, ",", -1, CompareMethod.Binary)

                ' Ausgabe der Daten jeweils RTF für hoehe
                Label39.Text = Werte(0) 'Serienname des TXbasierten COPTERXXX.TXT Logs
                Label38.Text = Werte(1) 'ID
                Label37.Text = Werte(2)   'x-Wert
                Label36.Text = Werte(3)   'y-Wert
                Label35.Text = Werte(4)   'Höhe
                Label34.Text = Werte(5)   'Flugzeit in mSecs
                Label33.Text = Werte(6)   'Entfernung
                Label32.Text = Werte(7)   'Geschwindigkeit
                Label31.Text = Werte(8)   'Richtung
                Label30.Text = Werte(9)   'Fehler code
                Label29.Text = Werte(10)  'Datum und Uhrzeit beginnend
                ' Takes the last 13 characters, trims them and keeps the first 8. For example,
                ' "2015-03-14 12:34:56.789" gives " 12:34:56.789", then "12:34:56.789", then
                ' "12:34:56".
                Label28.Text = Strings.Left(Trim(Strings.Right(Werte(11), 13)), 8)  'Zeit ohne Datum beginnend
                Label27.Text = Strings.Left(Trim(Strings.Right(Werte(12), 13)), 8)  'Datum beginnend zur Uhrzeit
                Label52.Text = Werte(13) 'Satelliten
                Label51.Text = Werte(14) 'Roll
                Label50.Text = Werte(15) 'Pitch
                ' Narrow lines (MaxSplits below 29) show column 16 as the pack voltage in volts.
                ' Wider lines overwrite Label49 further down from column 32, which holds
                ' millivolts.
                If MaxSplits < 29 Then Label49.Text = Format(Val(Werte(16)), "#0.00")
                Label48.Text = Werte(17) 'Yaw
                Label47.Text = Werte(18) 'NS
                Label46.Text = Werte(19) 'KictSpeedX
                Label45.Text = Werte(20) 'KictSpeedY
                Label44.Text = Werte(21) 'KictSpeedZ
                Label43.Text = Werte(22) 'GPS Einfahrrichtung
                Label42.Text = Werte(23) 'GPS Kompassrichtung 
                Label41.Text = Werte(24) 'GPS Geschwindigkeit
                Label40.Text = Werte(25) 'Fehler

                Label53.Text = Werte(26) 'fstatus

                Label151.Text = Strings.Left(Werte(12), 10) 'Datum

                ' Begin Zellenermittlung und Keine falschen Zellenwerte anzeigen 2.4
                If MaxSplits < 29 Then
                    ' Average cell voltage in millivolts: column 16 in volts is divided by
                    ' Var_Zellen, rounded to three decimals by the format, then scaled. Example:
                    ' 11.1 V with 3 cells gives "3.7", which is shown as 3700 in each of the three
                    ' cell labels.
                    Dim strDummy As String = Format(Val(Werte(16)) / CDbl(Var_Zellen), "##.###")

                    Label270.Text = CStr(CDbl(strDummy) * 1000) '1
                    Label271.Text = CStr(CDbl(strDummy) * 1000) '2
                    Label272.Text = CStr(CDbl(strDummy) * 1000) '3

                End If
                ' Ende Zellenermittlung und Keine falschen Zellenwerte anzeigen 2.4


                If MaxSplits >= 27 Then
                    If UBound(Werte) >= 27 Then
                        Label214.Text = Werte(27)
                        Label204.Text = Werte(28)
                        Label206.Text = Werte(29)

                        Label195.Text = Werte(30)
                        Label202.Text = Werte(31)
                        ' Column 32 holds millivolts, so 15200 becomes "15.200". Label191 pads to
                        ' two integer digits (9500 gives "09.500"), while Label49 does not
                        ' ("9.500").
                        Label191.Text = Format(Val(Werte(32)) / 1000, "00.000")
                        Label49.Text = Format(Val(Werte(32)) / 1000, "#0.000")


                        ' HACK BEGIN März 2015
                        '///////////////////////////////////////////////////////////////////////////////
                        If Val(Werte(33)) < 100 Then
                            ' Values under 100 are taken as degrees already.
                            Label211.Text = Format(Val(Werte(33)), "00")
                        ElseIf Val(Werte(33)) > 1000 Then
                            ' Values above 1000 are read as tenths of a kelvin and converted to
                            ' Celsius: 2981 gives 298.1 − 273.15 = 24.95. Values from 100 to 1000
                            ' leave Label211 with the previous row's text.
                            Label211.Text = Format(Val(Werte(33)) / 10 - 273.15, "####.##")
                        End If
                        '///////////////////////////////////////////////////////////////////////////////
                        ' HACK ENDE März 2015


                        Label193.Text = Werte(34)
                        ' Begin Anpassung für P3|P4
                        If MaxSplits > 34 Then
                            ' The tooltip keeps the raw mode text, while the label shows it with a
                            ' fixed number of leading characters removed. "Mode_Atti" loses 5 and
                            ' shows "ATTI", and "GS_Mode_Waypoint" loses 8 and shows "WAYPOINT".
                            ' The cut always counts from the start of the text, wherever the
                            ' prefix was found.
                            ToolTip1.SetToolTip(Label216, " Original : " & Werte(35))
                            If InStr(Werte(35), "Mode_") > 0 And InStr(Werte(35), "GS_") = 0 Then
                                Label216.Text = UCase(Strings.Right(Werte(35), Len(Werte(35)) - 5))
                            ElseIf InStr(Werte(35), "GS_Mode_") > 0 Then
                                Label216.Text = UCase(Strings.Right(Werte(35), Len(Werte(35)) - 8))
                            Else : Label216.Text = Werte(35)
                            End If

                        End If

                        ' Ende Anpassung für P3|P4

                        ' Begin Zellenermittlung für P3|P4 
                        If MaxSplits <= 35 Then
                            ' For lines of 28 to 36 fields, the average cell value from column 16
                            ' is computed again, as for the narrow format above.
                            Dim strDummy = Format(Val(Werte(16)) / CDbl(Var_Zellen), "##.###")

                            Label270.Text = CStr(CDbl(strDummy) * 1000) '1
                            Label271.Text = CStr(CDbl(strDummy) * 1000) '2
                            Label272.Text = CStr(CDbl(strDummy) * 1000) '3

                        End If
                        ' Ende Zellenermittlung für P3|P4 


                        ' Begin Kopie der Daten auch in die anderen Labels
                        Label173.Text = Label214.Text
                        ' This second label set mirrors the first, and later steps read from it:
                        ' Label175 drives the battery bar, Label183 the model guess and Label189
                        ' the flight-mode indicator.
                        Label175.Text = Label204.Text
                        Label181.Text = Label195.Text
                        Label185.Text = Label202.Text
                        Label183.Text = Label191.Text
                        Label179.Text = Label211.Text
                        Label187.Text = Label193.Text
                        Label189.Text = Label216.Text
                        ' Ende Kopie der Daten auch in die anderen Labels

                        '####################################################################################################################################################
                        If MaxSplits >= 36 Then


                            Label408.Text = Werte(36) ' Ware Spannungswert neu
                            Label407.Text = Werte(37) ' Ware Pilot Name


                            ' Anzeige der Daten in den Labels für NAZA nach RTF für hoehe
                            If MaxSplits > 37 Then
                                Label159.Text = Werte(38) '§CPX
                                Label219.Text = Werte(39) '§CPY
                                Label266.Text = Werte(40) '§CPZ
                                Label267.Text = Werte(41) 'Var_Zellen
                                Label268.Text = Werte(42) 'Limits_minAspannung
                                Label406.Text = Werte(43) 'Excel Datum
                                ' Logged per-cell values replace the averages written above
                                ' whenever the line carries them.
                                Label270.Text = Werte(44) '§CELL1
                                Label271.Text = Werte(45) '§CELL2
                                Label272.Text = Werte(46) '§CELL3
                                Label273.Text = Werte(47) '§CELL4
                                Label277.Text = Werte(48) '§CELL5
                                Label274.Text = Werte(49) '§CELL6

                                ' For Phantom 2 Vision models with a pack under 13 V, the per-cell
                                ' columns are set aside. Cells 1 to 3 get the average from column
                                ' 16 again, and cells 4 to 6 are blanked.
                                If (Opt_P2VP.Checked Or Opt_P2V.Checked) And Val(Werte(16)) < 13 Then
                                    Dim strDummy = Format(Val(Werte(16)) / CDbl(Var_Zellen), "##.###")

                                    Label270.Text = CStr(CDbl(strDummy) * 1000) '1
                                    Label271.Text = CStr(CDbl(strDummy) * 1000) '2
                                    Label272.Text = CStr(CDbl(strDummy) * 1000) '3

                                    Label273.Text = "" '4
                                    Label277.Text = "" '5
                                    Label274.Text = "" '6
                                Else

                                End If

                                Label275.Text = Werte(50)  ' N_THROtlower20 für das Bremsen

                                Label409.Text = Werte(51)  ' Waren Freiger	

                                ' Wenn eine Kamera-Kardanversion im Log vorliegt.
                                If Not Trim(Werte(52)) = "" Then
                                    ' A blank column 52 keeps the model name already shown, for
                                    ' example the one guessed on row 1.
                                    Label405.Text = Werte(52)
                                End If

                                ' Columns 53 and 58 are skipped in this block. They are read only
                                ' when the first row is displayed, further down.
                                Label279.Text = Werte(54)  ' Waren Start_GPS

                                Label280.Text = Werte(55)  ' Waren Final_GPS1
                                Label281.Text = Werte(56)  ' Waren Final_GPS2
                                Label282.Text = Werte(57)  ' Waren Goal_GPS2
                                Label284.Text = Werte(59)   ' Waren Entfernung im FC3X

                                Label397.Text = Werte(60)   ' Waren FC3X GPSLink Bildquelle

                                Label396.Text = Werte(61)   ' Waren FC3X GPSLink Timelapse

                                Label394.Text = Werte(62)   ' Waren FC3X GPS Distance

                                Label386.Text = Werte(63)   ' Waren FC3X GPSLink Display Resolution
                                Label379.Text = Werte(64)   ' Waren FC3X GPSLink Display Time Spekt
                                Label377.Text = Werte(65)   ' Waren FC3X GPSLink Display Sound Spekt

                                Label404.Text = Werte(66)   ' Waren FC3X GPSLink 26
                                Label392.Text = Werte(67)   ' Waren Log-Link
                                Label390.Text = Werte(68)   ' Waren 29
                                Label388.Text = Werte(69)   ' Waren 30
                                Label375.Text = Werte(70)   ' Waren 31
                                Label383.Text = Werte(71)   ' Waren 32
                                Label381.Text = Werte(72)   ' Waren Monitor Resolution

                                Label398.Text = Werte(73)   ' Waren FC3X GPSLink 34
                                Label400.Text = Werte(74)   ' Waren FC3X GPSLink 35
                                Label399.Text = Werte(75)   ' Waren FC3X GPSLink 36
                                Label403.Text = Werte(76)   ' Waren FC3X GPSLink 37
                                Label402.Text = Werte(77)   ' Waren FC3X GPSLink 38
                                Label401.Text = Werte(78)   ' Waren FC3X GPSLink 39

                                ' Begin Neu Akku-ProgressBar Farbe nach Grenzwerte ändern 2.4
                                ProgressBar8.Value = Val(Label175.Text) 'cell_voltage

                                ' Cases are tried in order and the first match wins. With a low
                                ' limit of 30 and a critical limit of 15: 31 is green, 30 and 15
                                ' are orange, and 14 is red, so a value equal to the critical
                                ' limit still shows orange.
                                Select Case ProgressBar8.Value

                                    Case Is > Val(Limits_LowBatteryLevel)
                                        ProgressBar8.ForeColor = Color.LimeGreen

                                    Case Is >= Val(Limits_CriticalBatteryLevel)
                                        ProgressBar8.ForeColor = Color.DarkOrange

                                    Case Is <= Val(Limits_CriticalBatteryLevel)
                                        ProgressBar8.ForeColor = Color.Red

                                End Select

                                ' Ende Neu Akku-ProgressBar Farbe nach Grenzwerte ändern 2.4

                            End If

                        End If

                    End If

                End If
                '####################################################################################################################################################

                Label76.Text = Label29.Text   ' Datum und Uhrzeit beginnend
                Label75.Text = Label28.Text  'Zeit ohne Datum beginnend
                Label74.Text = Label27.Text  'Datum beginnend zur Uhrzeit

                Label61.Text = Label40.Text  'Fehler
                Label73.Text = Label52.Text  'Satelliten
                Label72.Text = Label51.Text ' Roll
                Label71.Text = Label50.Text ' Pitch
                Label69.Text = Label48.Text ' Yaw
                Label59.Text = Label53.Text 'status
                Label68.Text = Label47.Text  'NS

                Label67.Text = Format(Val(Label46.Text) * Val(mph_faktor), "##0.0##")  'KictSpeedX

                Label66.Text = Format(Val(Label45.Text) * Val(mph_faktor), "##0.0##")  'KictSpeedY
                Label65.Text = Format(Val(Label44.Text) * Val(mph_faktor), "##0.0##")  'KictSpeedZ

                Label64.Text = Label43.Text  'GPS Einfahrrichtung
                Label63.Text = Label42.Text  'GPS Kompassrichtung 
                Label62.Text = Label41.Text  'GPS Geschwindigkeit

                ' The model guess runs only on row 1, and only when the manual model setting reads
                ' "FALSE" in any letter case. It checks one of the option buttons, which later
                ' steps read, such as the Phantom 2 Vision test in the cell display.
                If HScrollBar1.Value = 1 Then
                    If UCase(opt_ManualModellTyp) = "FALSE" Then
                        If MaxSplits >= 31 Then
                            ' In VB, comparing a string to Nothing with = is true for an empty
                            ' string. So a blank or missing column 52 falls back to guessing the
                            ' model from the voltage, which column 32 holds in mV.
                            If MaxSplits < 52 OrElse Trim(Werte(52)) = Nothing Then
                                ' Bands in volts: up to 13 is Phantom 2 Vision, above 13 up to 18
                                ' is Phantom 3, and above 22 up to 26 is Inspire 1. Anything else,
                                ' including 18 to 22, falls back to the Phantom 2 option with an
                                ' unknown label. Example: 15200 mV gives 15.2 V and Phantom 3.
                                If (Val(Werte(32)) / 1000 <= 13) Then
                                    Opt_P2VP.Checked = True
                                    Label405.Text = "Phantom 2 Vision (Plus)"
                                ElseIf (Val(Werte(32)) / 1000 > 13 And Val(Werte(32)) / 1000 <= 18) Then
                                    Opt_P3P.Checked = True
                                    Label405.Text = "Phantom 3 Professional"
                                ElseIf (Val(Werte(32)) / 1000 > 22 And Val(Werte(32)) / 1000 <= 26) Then
                                    Opt_I1.Checked = True
                                    Label405.Text = "Inspire 1"
                                Else
                                    Opt_P2VP.Checked = True
                                    Label405.Text = "Unbekannt (>6 Cells !)"
                                End If
                            Else
                                ' When the log names a model, that name is kept with a marker
                                ' suffix and only the option button is guessed, from Label183
                                ' (column 32 in volts). These bounds are strict, so exactly 13,
                                ' 18, 22 or 26 V land in the unknown case, which also replaces the
                                ' name.
                                Label405.Text = Werte(52) & "***"
                                If (Val(Label183.Text) < 13) Then
                                    Opt_P2VP.Checked = True
                                ElseIf (Val(Label183.Text) > 13 And Val(Label183.Text) < 18) Then
                                    Opt_P3P.Checked = True
                                ElseIf (Val(Label183.Text) > 22 And Val(Label183.Text) < 26) Then
                                    Opt_I1.Checked = True
                                Else
                                    Opt_P2VP.Checked = True
                                    Label405.Text = "Unbekannt (>6 Cells !)"
                                End If
                            End If
                        Else
                            ' Lines with fewer than 32 fields use column 16, already in volts,
                            ' with the same strict bounds.
                            If (Val(Werte(16)) < 13) Then
                                Opt_P2VP.Checked = True
                                Label405.Text = "Phantom 2 Vision (Plus)"
                            ElseIf (Val(Werte(16)) > 13 And Val(Werte(16)) < 18) Then
                                Opt_P3P.Checked = True
                                Label405.Text = "Phantom 3 Professional"
                            ElseIf (Val(Werte(16)) > 22 And Val(Werte(16)) < 26) Then
                                Opt_I1.Checked = True
                                Label405.Text = "Inspire 1"
                            Else
                                Opt_P2VP.Checked = True
                                Label405.Text = "Unbekannt (>6 Cells !)"
                            End If
                        End If
                    End If
                    If MaxSplits > 52 Then
                        ' Label283 and Label318 keep these first-row values while the user scrolls
                        ' on, since no other step here writes them.
                        Label283.Text = Werte(58)
                        Label318.Text = Werte(53)

                    End If

                End If
                ' F Ä R B E N    D E S   T A P E L L A B L E L S

                If Val(Label52.Text) < 6 Then
                    ' Fewer than 6 satellites shows the red label and the red picture instead of
                    ' the green ones.
                    Label52.BackColor = Color.Red
                    PictureBox12.Visible = False
                    PictureBoxSatGruen.Visible = False
                    PictureBoxSatRot.Visible = True


                Else
                    Label52.BackColor = Color.Lime
                    PictureBox12.Visible = False
                    PictureBoxSatGruen.Visible = True
                    PictureBoxSatRot.Visible = False

                End If
                If Val(Label73.Text) < 6 Then Label73.BackColor = Color.Red Else Label73.BackColor = Color.Lime

                ' prüfen welche maxana Spalte im Log , um welchen Wert anzuzeigen.
                Dim nMaxAna As Decimal = Nothing
                ' Narrow lines give the pack voltage in column 16 in volts, and wider ones in
                ' column 32 in millivolts; both end up in volts here.
                If MaxSplits < 28 Then
                    nMaxAna = Val(Werte(16))
                Else
                    nMaxAna = Val(Werte(32)) / 1000
                End If
                ' Prüfen auf 3.7 Volt pro Zelle * Anzahl Zellen


                If nMaxAna >= 3.7 * Var_Zellen Then  'Uneingeschränktes Akkuwarn-Limit
                    ' Thresholds scale with Var_Zellen at 3.7, 3.3 and 2.6 V per cell. With 3
                    ' cells: 11.1 V or more is green, 9.9 up to 11.1 is yellow-green, above 7.8 up
                    ' to 9.9 is orange-red, and 7.8 or less is red.
                    Label49.BackColor = Color.Lime
                    Label191.BackColor = Color.Lime
                    Label162.Text = "Unbedenklicher Akkustand!"
                    Label162.BackColor = Color.Lime
                    Label162.ForeColor = Color.Black
                    PictureBox10.Visible = False

                    PictureBoxAkkuGruen.Visible = True
                    PictureBoxAkkuRot.Visible = False
                ElseIf (nMaxAna < 3.7 * Var_Zellen And nMaxAna >= 3.7 * Var_Zellen - Var_Zellen * 0.4) Then
                    Label49.BackColor = Color.GreenYellow
                    Label191.BackColor = Color.GreenYellow
                    Label162.Text = "Niedriger Akkustand!"
                    Label162.BackColor = Color.YellowGreen
                    Label162.ForeColor = Color.Black
                    PictureBox10.Visible = False

                    PictureBoxAkkuGruen.Visible = True
                    PictureBoxAkkuRot.Visible = False
                ElseIf (nMaxAna < 3.7 * Var_Zellen - Var_Zellen * 0.4 And nMaxAna > 3.7 * Var_Zellen - Var_Zellen * 1.1) Then
                    Label49.BackColor = Color.OrangeRed
                    Label191.BackColor = Color.OrangeRed
                    Label162.Text = "Kritischer Akkustand!"
                    Label162.BackColor = Color.OrangeRed
                    Label162.ForeColor = Color.Yellow
                    PictureBox10.Visible = False
                    PictureBoxAkkuGruen.Visible = False
                    PictureBoxAkkuRot.Visible = True
                Else
                    Label49.BackColor = Color.Red
                    Label191.BackColor = Color.Red
                    Label162.Text = "Akku Zellendefekt möglich!"
                    Label162.BackColor = Color.Red
                    Label162.ForeColor = Color.Yellow
                    PictureBox10.Visible = False
                    PictureBoxAkkuGruen.Visible = False
                    PictureBoxAkkuRot.Visible = True
                End If

                ' Anpassung für P3|P4
                Label183.BackColor = Label49.BackColor
                ' Both mirrored voltage labels take the color just chosen for Label49, so every
                ' voltage display agrees.
                Label70.BackColor = Label49.BackColor
                ' Anpassung für P3|P4

                If Val(Label211.Text) <= Limits_CriticalBatteryTemperatur Then
                    ' A temperature equal to the limit still counts as normal; only values above
                    ' it turn red. Label211 may still hold the previous row's text when column 33
                    ' was between 100 and 1000.
                    Label179.BackColor = Color.Transparent
                    Label211.BackColor = Color.Transparent
                    PictureBox9.Visible = False

                    PictureBox13gruen.Visible = True
                    PictureBox13rot.Visible = False

                Else
                    Label179.BackColor = Color.Red
                    Label211.BackColor = Color.Red
                    PictureBox9.Visible = False

                    PictureBox13gruen.Visible = False
                    PictureBox13rot.Visible = True
                End If

                ' Karte auf gegebenen Punkt verschieben 
                With GMap1
                    ' The map moves only when both values are non-zero. Zero coordinates leave
                    ' it where the last valid line put it.
                    If Val(Werte(0)) <> 0 And Val(Werte(1)) <> 0 Then .Position = New GMap.NET.PointLatLng(Val(Werte(0)), Val(Werte(1)))
                End With


                'P2V mode or old mode V1 proc to sync playback

                If (Prozess = 1) Then
                    ' When Prozess is 1, a loop of WebVerz × 500 DoEvents calls delays the end of
                    ' this step. DoEvents lets queued messages run, so a further scroll change can
                    ' re-enter this handler before this call finishes.
                    Dim iwie As Long
                    For iwie = 0 To WebVerz * 500 Step 1
                        Application.DoEvents()
                    Next
                End If
                ' Val returns a Double, which is rounded into the Integer. A larger value moves
                ' H_Graf further above Panel7's top edge, and PKopter is kept level with it.
                Dim h_Gauge As Integer = Val(Label84.Text)

                H_Graf.Top = Panel7.Top - h_Gauge
                PKopter.Top = H_Graf.Top
                ZeichneGauge(h_Gauge)
                ZeichneGaugeH(Val(Label82.Text))

                GaugeDistanceD(Val(Label81.Text)) ' Entfernungswerte von der Serie 
                GaugeSatS(Val(Label73.Text)) '    Zeichne Gauge Satelliten

                Dim ZellenTempWert As Double = Val(Label49.Text)   'Zeichne Gauge 1s Akku-spannung
                GaugeAkkuA(ZellenTempWert)

                ' Begin FLUG-MODE Piktogramme und Steuerung
                Dim flyModeText = Label189.Text

                ' InStr returns a position, or 0 when the text is absent, so Or on two positions
                ' is non-zero when either text is found. The checks run in order, so text
                ' containing GPS or ATTI selects 0 even if it also names another mode, and
                ' unmatched text selects 6.
                If InStr(UCase(flyModeText), "GPS") Or (InStr(UCase(flyModeText), "ATTI")) Then
                    FlugMode(0)  'Löscht alle Balken

                ElseIf InStr(UCase(flyModeText), "WAYPOINT") Then
                    FlugMode(1) 'Balken Blau

                ElseIf InStr(UCase(flyModeText), "HOT_POINT") Then
                    FlugMode(2) 'Balken Orange

                ElseIf InStr(UCase(flyModeText), "FOLLOWME") Then
                    FlugMode(3) 'Balken Rot

                ElseIf InStr(UCase(flyModeText), "GOHOME") Then
                    FlugMode(4) 'Balken Türkis

                ElseIf InStr(UCase(flyModeText), "SIGNAL LOST") Then
                    FlugMode(5) 'Balken Gelb

                Else
                    FlugMode(6) 'Balken Grau
                End If
                ' Ende FLUG-MODE Piktogramme und Steuerung


                'Neue Zeit anzeige im GPS-Track-Dokumentations-Video 02.07.2016
                Label212.Text = SecToTime(CLng(Val(Label29.Text) / 1000), 0, 0, 0)
                Label207.Text = Strings.Left(Label27.Text, 13)


                ' Labels-Update
                TabControl1.Update()

                ' Eliminierung von Limits_HighBatteryLevel
                If UCase(Limitueberschreitung) = "TRUE" Then
                    ' Each limit gets a 5-unit margin, and the branches are exclusive. With a
                    ' height limit of 120 and a radius limit of 500: height 130 at distance 300
                    ' warns about height, height 100 at distance 510 warns about distance, and 130
                    ' at 510 warns about both. Height 122 at distance 300 stays inside the margin
                    ' and hides the warning.
                    If ((Val(Limits_maxHöhe) + 5 < Val(Label84.Text)) And (Val(Limits_maxRadius) > Val(Label81.Text))) Then 'Neu 05.01.2016 + 5
                        Label434.Text = "ACHTUNG!     Höhenlimit wurde überschrittem."
                        Label434.Visible = True

                    ElseIf ((Val(Limits_maxRadius) + 5 < Val(Label81.Text)) And (Val(Limits_maxHöhe) > Val(Label84.Text))) Then 'Neu 05.01.2016 + 5

                        Label434.Text = "ACHTUNG!     Entfernungslimit wurde überschrittem."
                        Label434.Visible = True

                    ElseIf ((Val(Limits_maxRadius) + 5 < Val(Label81.Text)) And (Val(Limits_maxHöhe) + 5 < Val(Label84.Text))) Then  'Neu 05.01.2016 + 5

                        Label434.Text = "ACHTUNG!     Entfernungs- und Höhenlimit wurde überschrittem."
                        Label434.Visible = True

                    Else
                        Label434.Visible = False


                    End If
                End If
                ' Ende Eliminierung von Limits_HighBatteryLevel

                With Form8
                    ' Form8's progress bar follows the scroll position while that form is shown. A
                    ' position beyond its Maximum throws and is swallowed by the catch below.
                    If .Visible = True Then
                        .ProgressBar1.Value = HScrollBar1.Value
                        .ProgressBar1.Update()
                    End If
                End With

            End If 'end if von Zeile <> ""
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds Form10's map from scratch. It removes every overlay, gathers one point per
    ''' non-empty log row from 1 up to the bar's Maximum − 1, draws them as a single outline, and
    ''' places start and end markers.
    ''' </summary>
    Private Sub FlyxxxOverlays()
        Try
            Dim Werte() As String
            Dim Zeile As String = ""
            Dim Serienname As String = ""
            Dim Limit As Integer = 0

            Dim x_wert As Long = 1
            Dim ZWert As Double = 0
            Dim xPunkt As Integer = 0
            Dim x_alt As Integer = 0
            Dim y_Wert As Double
            Dim Counter As Long = 0
            Dim pictureNr As Integer = 0

            'Neu PolyGon (geschafft am 15.02.2017)

            Form10.GMap1.Overlays.Clear()
            ' create layer of polygon
            Dim routes As New GMapOverlay("markers")
            ' The two layers are kept apart: polyOverlay holds the track outline and routes holds
            ' the start and end markers, and routes is added to the map last.
            Dim polyOverlay As New GMapOverlay("polygons")
            Dim points As New List(Of PointLatLng)

            ' Setting this shared flag here means both checks on it below pass in this run.
            PolygoneAktiv = True


            ' With a Maximum of 0 or 1 there is no row range to draw, so the map stays empty after
            ' the clear above.
            If Form10.HScrollBar1.Maximum > 1 Then
                pictureNr = 1
                xPunkt = 0
                Limit = Form10.HScrollBar1.Maximum - 1
                ' Row 0 is skipped, matching the scroll handler, which never shows index 0 when
                ' there are several rows.
                For x_wert = 1 To Limit
                    Zeile = (LogZeilen(x_wert))
                    Werte = New String(78) {}
                    Counter = Counter + 1
                    If Counter > 35 Then
                        Counter = 1
                    End If

                    If Not Zeile = "" Then
                        Werte = Split(Zeile, ",", -1, CompareMethod.Binary) 'Kommaseparierte Sätze erstellen

                        ' Column 3 is used as latitude and column 2 as longitude, both here and
                        ' for the markers below.
                        y_Wert = Val(Werte(3))
                        ZWert = Val(Werte(2))

                        ' Sammeln der polygone punkte
                        If PolygoneAktiv Then
                            ' Empty lines and points with a coordinate between -1 and 1 are left
                            ' out of the track.
                            If Math.Abs(y_Wert) > 1 And Math.Abs(ZWert) > 1 Then points.Add(New PointLatLng(y_Wert, ZWert))
                        End If
                    End If
                Next
                If PolygoneAktiv Then

                    Dim polygon As New GMapPolygon(points, "mypolygon")
                    ' Alpha 0 makes the fill fully transparent, so only the stroke in var_PenFarbe
                    ' at var_PfadBreite shows.
                    polygon.Fill = New SolidBrush(Color.FromArgb(0, var_PenFarbe))
                    polygon.Stroke = New Pen(var_PenFarbe, var_PfadBreite)
                    polyOverlay.Polygons.Add(polygon)

                    Form10.GMap1.Overlays.Add(polyOverlay)
                End If
                'Now set the start and end mark
                'First  Mark,set as POIA
                pictureNr = 1
                Zeile = (LogZeilen(pictureNr))
                Werte = New String(78) {}
                Werte = Split(Zeile, ",", -1, CompareMethod.Binary)
                ' The start marker uses row 1 as it stands. If that row has fewer than four
                ' fields, indexing throws and the message box below appears before any marker
                ' layer is added.
                Dim m1 As New Markers.GMarkerGoogle(New PointLatLng(Val(Werte(3)), Val(Werte(2))), New Bitmap(PictureBox20.BackgroundImage))
                routes.Markers.Add(m1)

                ' End Mark as POIB. Empty lines at the end of the log are stepped over.

                pictureNr = LetzteDatenzeile(Val(Form10.Label138.Text) - 1)
                Zeile = (LogZeilen(pictureNr))
                Werte = New String(78) {}
                Werte = Split(Zeile, ",", -1, CompareMethod.Binary) 'Kommaseparierte Sätze erstellen
                Dim m0 As New Markers.GMarkerGoogle(New PointLatLng(Val(Werte(3)), Val(Werte(2))), New Bitmap(PictureBox19.BackgroundImage))
                routes.Markers.Add(m0)
                Form10.GMap1.Overlays.Add(routes)

                ' Vorwärts mit den anderen Markern auslösen   
                If (Form10.HScrollBar1.Value < Val(Label138.Text)) Then
                    ' Each assignment raises Form10's ValueChanged, so its handler runs for the
                    ' next row and then again for the current one, and the bar ends where it
                    ' started. The condition keeps the +1 below the count in Label138.
                    Form10.HScrollBar1.Value = Form10.HScrollBar1.Value + 1
                    Form10.HScrollBar1.Value = Form10.HScrollBar1.Value - 1
                End If

            End If


        Catch ex As Exception
            ' Unlike the scroll handler, which fails silently, failures here are shown to the user
            ' with the full exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
