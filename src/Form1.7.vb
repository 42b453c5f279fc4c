' Scans the comma-separated log lines in LogZeilen and, depending on var_AnalyseArt, either fills
' ListView1 with the lines that match one kind of event or, in mode 0, runs every check, fills the
' count labels and writes a text report into Flugbericht. Analysiere reads form-level state set
' elsewhere: LogZeilen, WegPoints, MaxSplits, FlugModus, the unit factors, the Limits_ values and
' Var_Zellen. These must be filled before it is called. Each line is split once and its values are
' scaled and formatted. The checks then run in a fixed order, and that order decides which check
' gets to list a line, while running totals of value changes go to Label237 to Label239.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes one pass over the log lines. For modes 1 to 8 it first gives ListView1 the columns its
    ''' check fills. Then, for each line, it parses the fields and updates the running totals. It
    ''' runs the signal-lost, GPS, ATTI, temperature and battery-level checks, then the unknown-mode
    ''' and photo checks, and in mode 0 it adds to the report. Each check runs only in its own mode
    ''' or in mode 0.
    ''' </summary>
    Private Sub Analysiere()

        Dim TEMPfaktor As Integer = 0
        Dim DISTfaktor As Integer = 0
        Dim HDPfaktor As Integer = 0
        Dim BATTERY_CELLS As Integer = 14
        ' SATS and BODE collect the mode-0 report entries for low satellite count and low voltage
        ' per cell.
        Dim SATS As String = ""
        Dim BODE As String = ""
        Dim CELLS As String = "3.7"
        Dim Height As String = ""
        Dim LatitudeP0 As String = ""
        Dim LongitudeP0 As String = ""
        Dim LatitudeP As String = ""
        Dim LongitudeP As String = ""
        Dim GesamtMinus As Integer = 0
        Dim GesamtPlus As Integer = 0
        Dim LastHDP As Integer = 0
        Dim LastDistance As Integer = 0
        Dim i2 As Integer = 0
        ' WegPoints is taken as the number of entries in LogZeilen. The loop reads indexes 1 to
        ' WegPoints - 1, so entry 0 is never analysed.
        Dim zeilen_gesamt As Integer = WegPoints
        Dim zeile As String = ""
        Dim text() As String
        ' bericht collects the height entries and berichtZivilState the radius entries. Only
        ' bericht decides the report colours.
        Dim bericht As String = ""
        Dim berichtZivilState As String = ""
        Dim call1 As String = ""
        Dim call2 As String = ""
        Dim s1, s2, s3, s4, s5, s6, s7, s8 As String
        Dim Breitengrad As String
        Dim Längengrad As String
        Dim FlugZeit As String
        ' Temp and Akku start as "0" and are overwritten only when MaxSplits reaches their field,
        ' so otherwise they stay "0" for every line.
        Dim Temp As String = "0"
        Dim Akku As String = "0"

        ' Refresh paints the panel at once, because the loop below runs on the UI thread and the
        ' form cannot repaint until it ends. The panel is hidden again after the loop.
        Panel15.Visible = True
        Panel15.Refresh()

        ' Mode 0 resets the report box and the count labels. ListView1 is not cleared in this
        ' mode, yet the checks below still add rows to it, so those rows are added to whatever
        ' columns and items it already holds.
        If var_AnalyseArt = 0 Then
            Flugbericht.Text = ""
            Label240.Text = ""
            Label242.Text = ""
            Label244.Text = ""
            Label246.Text = ""
            Label259.Text = ""
            Label261.Text = ""
        End If

        '' ----------- Trace Auswertung für Liste anlegen --------------
        If var_AnalyseArt = 1 Then
            ' ListView.Clear removes columns as well as items, so each list mode rebuilds its
            ' header. Zeile, BGrad and LGrad have width 0, so they are hidden but still hold the
            ' line index and fields 0 and 1 of each row.
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugmode", 150, HorizontalAlignment.Left)
            End With
        End If

        '' ----------- Fotoauswertung für Liste anlegen --------------
        If var_AnalyseArt = 2 Then
            ' Photo rows add only seven cells, so this layout has no Flugmode column.
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
            End With
        End If

        '' ----------- GPS-Modus-Flüge für Liste anlegen --------------
        If var_AnalyseArt = 3 Then
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugmode", 150, HorizontalAlignment.Left)
            End With
        End If

        '' ----------- ATTI-Modus-Flüge für Liste anlegen --------------
        If var_AnalyseArt = 4 Then
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugmode", 150, HorizontalAlignment.Left)
            End With
        End If

        '' ----------- SIGNAL LOST/GOHOME/FAIL -Modus-Flüge für Liste anlegen --------------
        If var_AnalyseArt = 5 Then
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugmode", 150, HorizontalAlignment.Left)
            End With
        End If

        '' ----------- GPS/ATTI-Mix-Modus-Flüge für Liste anlegen --------------
        If var_AnalyseArt = 6 Then
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Sat", 40, HorizontalAlignment.Center)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
                .Columns.Add("Entf", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugmode", 150, HorizontalAlignment.Left)
            End With
        End If

        '' ----------- Temperaturproleme für Liste anlegen --------------
        If var_AnalyseArt = 7 Then
            ' Follows the cell order of the temperature check: temperature, flight time, battery
            ' value, voltage, then s1 under Höhe.
            With ListView1
                .Clear()
                .View = View.Details
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Temperatur", 60, HorizontalAlignment.Right)
                .Columns.Add("Flugzeit", 60, HorizontalAlignment.Right)
                .Columns.Add("Akku Rest", 60, HorizontalAlignment.Right)
                .Columns.Add("Spannung", 60, HorizontalAlignment.Right)
                .Columns.Add("Höhe", 60, HorizontalAlignment.Right)
            End With
        End If

        '' ----------- AKKU-Energieproleme für Liste anlegen --------------
        If var_AnalyseArt = 8 Then
            ' View is not set here, but each row added by the battery-level check sets
            ' View.Details itself.
            With ListView1
                .Clear()
                .Columns.Add("Zeile", 0, HorizontalAlignment.Right)
                .Columns.Add("Uhrzeit", 70, HorizontalAlignment.Right)
                .Columns.Add("BGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("LGrad", 0, HorizontalAlignment.Right)
                .Columns.Add("Flugzeit", 60, HorizontalAlignment.Right)
                .Columns.Add("Akku Rest", 60, HorizontalAlignment.Right)
            End With
        End If

        ''ENDE 

        Dim LetzterBreitengrad As String = ""
        ' LetzterBreitengrad and LetzterLängengrad hold fields 0 and 1 of the last listed row,
        ' across all checks.
        Dim LetzterLängengrad As String = ""

        ' Counters per check: last_warn6 signal lost, last_warn2 GPS, last_warn3 ATTI, last_warn1
        ' temperature, last_warn5 battery level, last_warn7 unknown mode, last_warn9 photo. Only
        ' five of them reach labels, and only in mode 0.
        Dim last_warn1 As Integer = 0
        Dim last_warn2 As Integer = 0
        Dim last_warn3 As Integer = 0
        Dim last_warn4 As Integer = 0

        Dim last_warn5 As Integer = 0
        Dim last_warn6 As Integer = 0
        Dim last_warn7 As Integer = 0

        Dim last_warn9 As Integer = 0

        ' Split replaces this array, so z1 is sized by each line's own field count. The guards
        ' below test MaxSplits, not the length of z1, so each non-empty line needs at least 26
        ' fields, plus as many as MaxSplits implies for the guarded fields.
        Dim z1(MaxSplits) As String
        ProgressBar2.Minimum = 0
        ' Maximum equals the last loop index, so the bar is full on the final line.
        ProgressBar2.Maximum = zeilen_gesamt - 1
        For i2 = 1 To zeilen_gesamt - 1
            ProgressBar2.Value = i2
            zeile = LogZeilen(i2)
            ' Empty lines are skipped entirely: they add no totals, rows or report entries.
            If zeile <> "" Then
                z1 = Split(zeile, ",")

                ' Fields 2 to 9 are multiplied by the factor strings and formatted with two
                ' decimals in the current culture. s1 (field 2) fills the Höhe cell and s4 (field
                ' 5) the Entf cell. Example: a raw 12.3 with factor "1" gives "12.30".
                s1 = Format(Val(z1(2)) * Val(feet_faktor), "##0.00")
                s2 = Format(Val(z1(3)) * Val(feet_faktor), "##0.00")
                s3 = Format(Val(z1(4)) * Val(mph_faktor), "##0.0#")
                s4 = Format(Val(z1(5)) * Val(feet_faktor), "##0.00")
                s5 = Format(Val(z1(6)) * Val(feet_faktor), "##0.00")
                s6 = Format(Val(z1(7)) * Val(feet_faktor), "##0.00")
                s7 = Format(Val(z1(8)) * Val(mph_faktor), "##0.0#")
                s8 = Format(Val(z1(9)) * Val(feet_faktor), "##0.00")

                ' Field 13 fills the Sat cell and the report's satellite test. Field 16 fills the
                ' Spannung cell and the per-cell voltage test.
                Dim AnzeigeSats As String = z1(13)
                Dim AnzeigeSpannung As String = z1(16)

                Dim Flightzeit As String = z1(24)
                Dim Akkustand As String = z1(25)

                ' Fields 0 and 1 fill BGrad and LGrad and are the key of the shared dedup rule.
                Breitengrad = z1(0)
                Längengrad = z1(1)

                ' The time cell is the last 13 characters of field 11. A shorter field is taken
                ' whole.
                Dim ZeitML As String = Microsoft.VisualBasic.Right(z1(11), 13)
                Dim GesZeit As Long
                ' Field 10 is divided by 1000 and CLng rounds to the nearest whole number, with
                ' ties going to even: 125600 gives 126, 2500 gives 2.
                GesZeit = CLng(Val(z1(10)) / 1000)

                Dim GesMin As Long = 0
                Dim GesSec As Long = 0
                Dim GesML As Long = 0

                ' FlugZeit is the string SecToTime returns for those seconds. It is shown with "
                ' min" in the temperature and battery rows.
                FlugZeit = SecToTime(GesZeit, GesMin, GesSec, GesML)

                ' Values above 99 are divided by 100 and formatted with "#0.0#", so a raw 4550
                ' becomes "45.5". Smaller values are used as they stand.
                If MaxSplits >= 28 Then
                    Akku = z1(28)
                    If Val(Akku) > 99 Then Akku = Format(Val(Akku) / 100, "#0.0#")
                End If

                ' Temp follows the same divide-by-100 rule from field 33. FlugModus comes from
                ' field 35 only when MaxSplits is 35 or more; otherwise it keeps, for every line,
                ' the value it held before this method ran.
                If MaxSplits >= 33 Then
                    Temp = z1(33)
                    If Val(Temp) > 99 Then Temp = Format(Val(Temp) / 100, "#0.0#")
                    If MaxSplits >= 35 Then FlugModus = z1(35)
                End If

                'Gesamt-Höhendifferenzen berechnen
                If s4 <> LastHDP Then
                    ' The string s4 is compared numerically with the Integer LastHDP, and LastHDP
                    ' stores s4 rounded by CInt. So GesamtMinus sums the absolute changes of s4,
                    ' with each sum rounded into an Integer. Example: with LastHDP 0 and s4
                    ' "12.40", GesamtMinus becomes 12 and LastHDP 12. A repeated "12.40" still
                    ' differs from 12, adds 0.4 and rounds back to 12.
                    If LastHDP > s4 Then
                        GesamtMinus = GesamtMinus + (LastHDP - s4)
                    Else
                        GesamtMinus = GesamtMinus + (s4 - LastHDP)
                    End If
                    LastHDP = CInt(s4)
                End If

                'Gesamt-Abstandsdifferenzen berechnen
                If s1 <> LastDistance Then
                    ' Same scheme for s1 into GesamtPlus, with LastDistance holding the rounded
                    ' previous s1.
                    If LastDistance > s1 Then
                        GesamtPlus = GesamtPlus + (LastDistance - s1)
                    Else
                        GesamtPlus = GesamtPlus + (s1 - LastDistance)
                    End If
                    LastDistance = CInt(s1)
                End If

                ' Written on every non-empty line, so after the loop these show the sums over all
                ' lines: Label237 both sums, Label238 the s4 sum, Label239 the s1 sum.
                Label237.Text = Format(GesamtMinus + GesamtPlus, "####0")
                Label238.Text = Format(GesamtMinus, "####0")
                Label239.Text = Format(GesamtPlus, "####0")

                '+++++++++++++++++++++++ HIER DIE GESAMMTE BERECHNUNG DER WARNUNGEN VORNEHMEN +++++++++++++++++++++++

                '++++++++++++++++++++++++++++++++++++++++++ SIGNAL LOST/GOHOME/FAIL Warnung -----------------------------------------------------------------------------------------------------------------------------------
                If var_AnalyseArt = 4 Or var_AnalyseArt = 0 Then
                    ' InStr returns a position, or 0 when the text is absent, and Or combines the
                    ' positions bitwise, so the test holds when any term occurs. UCase makes the
                    ' match case-insensitive, and any mode containing FAIL matches. Runs in mode 4
                    ' and mode 0.
                    If (InStr(UCase(FlugModus), "SIGNAL LOST") Or InStr(UCase(FlugModus), "GOHOME") Or InStr(UCase(FlugModus), "FAIL")) Then
                        ' Label464 is set whenever the condition holds, even if the row is then
                        ' skipped. After the loop it therefore holds the caption of the last match
                        ' in reading order.
                        Label464.Text = "Signal Lost, GoHome, FAIL"
                        ' Dedup rule: a row is listed only when fields 0 and 1 differ from the
                        ' last listed row. LetzterBreitengrad and LetzterLängengrad are shared by
                        ' every check, so when one log line matches several checks, only the first
                        ' check lists and counts it. Later checks only set Label464. Consecutive lines with equal
                        ' fields 0 and 1 also collapse into one row.
                        If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                            LetzterBreitengrad = Breitengrad
                            LetzterLängengrad = Längengrad
                            With ListView1
                                .View = View.Details
                                ' The item text, shown in the hidden Zeile column, is the line
                                ' index; 0 is the image index.
                                Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                lvitem.SubItems.Add(ZeitML)
                                lvitem.SubItems.Add(Breitengrad)
                                lvitem.SubItems.Add(Längengrad)
                                lvitem.SubItems.Add(AnzeigeSats)
                                lvitem.SubItems.Add(s1 & " m")
                                lvitem.SubItems.Add(s4 & " m")
                                ' The Flugmode cell is added only when MaxSplits covers field 35.
                                ' When the upper-cased field contains GS_MODE_ anywhere, its first
                                ' 8 characters are cut off, so "GS_MODE_GPS_ATTI" shows as
                                ' "GPS_ATTI".
                                If MaxSplits > 34 Then
                                    If InStr(UCase(z1(35)), "GS_MODE_") Then
                                        lvitem.SubItems.Add(Microsoft.VisualBasic.Right(z1(35), Microsoft.VisualBasic.Len(z1(35)) - 8))
                                    Else
                                        lvitem.SubItems.Add(z1(35))
                                    End If
                                End If
                                lvitem = Nothing
                                ' Counted only when a row is actually listed. The first listed row
                                ' enables the button, and nothing here disables it again.
                                last_warn6 = last_warn6 + 1
                                If var_AnalyseArt = 0 Then
                                    Label240.Text = Format(last_warn6, "#####0")
                                End If
                                Button18.Enabled = True

                            End With
                        End If
                    End If
                End If
                '++++++++++++++++++++++++++++++++++++++++++ GPS-Modus Warnung -----------------------------------------------------------------------------------------------------------------------------------
                If var_AnalyseArt = 5 Or var_AnalyseArt = 0 Then
                    ' And binds tighter than Or, so the ATTI exclusion applies only to the ORBIT
                    ' term. "GPS_ATTI" matches through GPS, while "ORBIT_ATTI" does not. Runs in
                    ' mode 5 and mode 0.
                    If (InStr(UCase(FlugModus), "GPS") Or InStr(UCase(FlugModus), "WAYPOINT") Or InStr(UCase(FlugModus), "HOT_POINT") Or InStr(UCase(FlugModus), "ORBIT") And InStr(UCase(FlugModus), "ATTI") = 0) Then
                        Label464.Text = "GPS/WAYPOINT/ORBIT-Flugmode"
                        If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                            LetzterBreitengrad = Breitengrad
                            LetzterLängengrad = Längengrad
                            With ListView1
                                .View = View.Details
                                Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                lvitem.SubItems.Add(ZeitML)
                                lvitem.SubItems.Add(Breitengrad)
                                lvitem.SubItems.Add(Längengrad)
                                lvitem.SubItems.Add(AnzeigeSats)
                                lvitem.SubItems.Add(s1 & " m")
                                lvitem.SubItems.Add(s4 & " m")
                                If MaxSplits > 34 Then
                                    If InStr(UCase(z1(35)), "GS_MODE_") Then
                                        lvitem.SubItems.Add(Microsoft.VisualBasic.Right(z1(35), Microsoft.VisualBasic.Len(z1(35)) - 8))
                                    Else
                                        lvitem.SubItems.Add(z1(35))
                                    End If
                                End If

                                lvitem = Nothing
                                last_warn2 = last_warn2 + 1
                                If var_AnalyseArt = 0 Then
                                    Label242.Text = Format(last_warn2, "#####0")
                                End If
                                Button9.Enabled = True

                            End With
                        End If
                    End If
                End If
                '++++++++++++++++++++++++++++++++++++++++++ ATTI-Modus Warnung -----------------------------------------------------------------------------------------------------------------------------------
                If var_AnalyseArt = 6 Or var_AnalyseArt = 0 Then
                    ' The position of ATTI is combined by bitwise And with the Boolean test, which
                    ' is -1 when GPS is absent and 0 otherwise. So "P-ATTI" matches and "GPS_ATTI"
                    ' does not. Runs in mode 6 and mode 0.
                    If (InStr(UCase(FlugModus), "ATTI") And InStr(UCase(FlugModus), "GPS") = 0) Then
                        Label464.Text = "ATTI-Flugmode"
                        If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                            LetzterBreitengrad = Breitengrad
                            LetzterLängengrad = Längengrad
                            With ListView1
                                .View = View.Details
                                Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                lvitem.SubItems.Add(ZeitML)
                                lvitem.SubItems.Add(Breitengrad)
                                lvitem.SubItems.Add(Längengrad)
                                lvitem.SubItems.Add(AnzeigeSats)
                                lvitem.SubItems.Add(s1 & " m")
                                lvitem.SubItems.Add(s4 & " m")
                                If MaxSplits > 34 Then
                                    If InStr(UCase(z1(35)), "GS_MODE_") Then
                                        lvitem.SubItems.Add(Microsoft.VisualBasic.Right(z1(35), Microsoft.VisualBasic.Len(z1(35)) - 8))
                                    Else
                                        lvitem.SubItems.Add(z1(35))
                                    End If
                                End If

                                lvitem = Nothing
                                last_warn3 = last_warn3 + 1
                                If var_AnalyseArt = 0 Then
                                    Label244.Text = Format(last_warn3, "#####0")
                                End If
                                Button23.Enabled = True

                            End With
                        End If
                    End If
                End If
                '++++++++++++++++++++++++++++++++++++++++++ Temperaturproblem -----------------------------------------------------------------------------------------------------------------------------------
                If var_AnalyseArt = 7 Or var_AnalyseArt = 0 Then
                    ' Matches when Temp is at or above the limit, both read with Val. Runs in mode
                    ' 7 and mode 0.
                    If Val(Temp) >= Val(Limits_CriticalBatteryTemperatur) Then
                        Label464.Text = "AKKU-Temperatur-Problem"
                        If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                            LetzterBreitengrad = Breitengrad
                            LetzterLängengrad = Längengrad
                            With ListView1
                                .View = View.Details
                                Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                lvitem.SubItems.Add(ZeitML)
                                lvitem.SubItems.Add(Breitengrad)
                                lvitem.SubItems.Add(Längengrad)
                                ' The five visible cells match the mode 7 header, so s1 lands
                                ' under Höhe.
                                lvitem.SubItems.Add(Temp & " °C")
                                lvitem.SubItems.Add(FlugZeit & " min")
                                lvitem.SubItems.Add(Akku & "%")
                                lvitem.SubItems.Add(AnzeigeSpannung & "V")
                                lvitem.SubItems.Add(s1 & " m")
                                lvitem = Nothing

                                ' No label shows this count; only the button state reflects it.
                                last_warn1 = last_warn1 + 1
                                Button20.Enabled = True

                            End With
                        End If
                    End If
                End If
                '++++++++++++++++++++++++++++++++++++++++++ Energieproblem -----------------------------------------------------------------------------------------------------------------------------------
                If var_AnalyseArt = 8 Or var_AnalyseArt = 0 Then
                    ' Matches when Akku is at or below the limit. When MaxSplits is below 28, Akku
                    ' stays "0", so every line matches any limit of zero or more. Runs in mode 8
                    ' and mode 0.
                    If Val(Akku) <= Val(Limits_CriticalBatteryLevel) Then
                        Label464.Text = "AKKU Spannungsproblem"
                        If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                            LetzterBreitengrad = Breitengrad
                            LetzterLängengrad = Längengrad
                            With ListView1
                                .View = View.Details
                                Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                lvitem.SubItems.Add(ZeitML)
                                lvitem.SubItems.Add(Breitengrad)
                                lvitem.SubItems.Add(Längengrad)
                                ' The cell order matches the mode 8 header: flight time, then
                                ' battery value.
                                lvitem.SubItems.Add(FlugZeit & " min")
                                lvitem.SubItems.Add(Akku & "%")
                                lvitem = Nothing

                                last_warn5 = last_warn5 + 1
                                Button24.Enabled = True

                            End With
                        End If
                    End If
                End If

                'Ausnahmefall Abfrage
                If InStr(UCase(zeile), UCase("flightmode")) = 0 Then

                    '++++++++++++++++++++++++++++++++++++++++++ Unklarer Flugmodus -----------------------------------------------------------------------------------------------------------------------------------
                    If (var_AnalyseArt = 1 Or var_AnalyseArt = 0) And MaxSplits > 34 Then
                        ' Reached only for lines whose text has no "flightmode" in any case, and
                        ' only when MaxSplits is above 34. A FlugModus containing none of these
                        ' terms, including an empty one, is listed as unknown. Runs in mode 1 and
                        ' mode 0.
                        If InStr(UCase(FlugModus), "ATTI") = 0 And _
                           InStr(UCase(FlugModus), "GPS") = 0 And _
                           InStr(UCase(FlugModus), "WAYPOINT") = 0 And _
                           InStr(UCase(FlugModus), "HOT_POINT") = 0 And _
                           InStr(UCase(FlugModus), "ORBIT") = 0 And _
                           InStr(UCase(FlugModus), "GOHOME") = 0 And _
                           InStr(UCase(FlugModus), "SIGNAL LOST") = 0 And _
                           InStr(UCase(FlugModus), "FAIL") = 0 Then

                            Label464.Text = "Unbekannter Flugmodus"
                            If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                                LetzterBreitengrad = Breitengrad
                                LetzterLängengrad = Längengrad
                                With ListView1
                                    .View = View.Details

                                    Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                    lvitem.SubItems.Add(ZeitML)
                                    lvitem.SubItems.Add(Breitengrad)
                                    lvitem.SubItems.Add(Längengrad)
                                    lvitem.SubItems.Add(AnzeigeSats)
                                    lvitem.SubItems.Add(s1 & " m")
                                    lvitem.SubItems.Add(s4 & " m")
                                    ' z1(35) is read here without its own guard because the
                                    ' enclosing test already requires MaxSplits above 34.
                                    If InStr(UCase(z1(35)), "GS_MODE_") Then
                                        lvitem.SubItems.Add(Microsoft.VisualBasic.Right(z1(35), Microsoft.VisualBasic.Len(z1(35)) - 8))
                                    Else
                                        lvitem.SubItems.Add(z1(35))
                                    End If
                                    lvitem = Nothing

                                    last_warn7 = last_warn7 + 1
                                    If var_AnalyseArt = 0 Then
                                        Label261.Text = Format(last_warn7, "#####0")
                                    End If
                                    Button10.Enabled = True

                                End With
                            End If
                        End If
                    End If
                End If

                ' A line whose field 27 reads above 0 counts as a photo line. Unlike the
                ' unknown-mode check, this runs for lines containing "flightmode" too. Rows are
                ' listed in mode 2 and counted into Label259 in mode 0. Button4 is enabled on any
                ' match, even if dedup then skips the row.
                If MaxSplits >= 27 Then
                    If Val(z1(27)) > 0 Then
                        If var_AnalyseArt = 2 Or var_AnalyseArt = 0 Then
                            Label464.Text = "Ausgelöste Foto-Koordinaten"
                            Button4.Enabled = True
                            If Breitengrad <> LetzterBreitengrad Or Längengrad <> LetzterLängengrad Then
                                LetzterBreitengrad = Breitengrad
                                LetzterLängengrad = Längengrad
                                With ListView1
                                    .View = View.Details

                                    Dim lvitem As ListViewItem = .Items.Add(Format(i2, "#####"), 0)
                                    lvitem.SubItems.Add(ZeitML)
                                    lvitem.SubItems.Add(Breitengrad)
                                    lvitem.SubItems.Add(Längengrad)
                                    lvitem.SubItems.Add(AnzeigeSats)
                                    lvitem.SubItems.Add(s1 & " m")
                                    lvitem.SubItems.Add(s4 & " m")
                                    lvitem = Nothing

                                    last_warn9 = last_warn9 + 1
                                    If var_AnalyseArt = 0 Then
                                        Label259.Text = Format(last_warn9, "#####0")
                                    End If

                                End With
                            End If
                        End If
                    End If
                    ' Sorry is hidden when MaxSplits reaches 27 and shown otherwise. Each
                    ' non-empty line sets it the same way while MaxSplits stays fixed.
                    Sorry.Visible = False
                Else
                    Sorry.Visible = True
                End If

                ' Report entries are built only in mode 0 and only from lines that do not contain
                ' "datetime".
                If var_AnalyseArt = 0 Then
                    'Flugbericht schreiben
                    'Wenn max Höhe überschritten: Eintragen
                    If InStr(zeile, "datetime") = 0 Then
                        ' The placeholder is removed before new entries are added, so it never
                        ' ends up ahead of a real one. It is restored below while nothing has been
                        ' found.
                        If bericht = "Keine Auffälligkeiten!" Then bericht = ""
                        ' Allows 10 units of slack over the limit. The entry ends with the limit
                        ' minus s1, which is negative here: a limit of "120" and s1 of "135.00"
                        ' write -15.
                        If Val(s1) > Val(Limits_maxHöhe) + 10 Then bericht = bericht & ZeitML & vbTab & Breitengrad & vbTab & Längengrad & vbTab & vbTab + Format(Limits_maxHöhe - s1, "###") & vbNewLine
                        ' Same rule for s4 against Limits_maxRadius, collected in
                        ' berichtZivilState.
                        If Val(s4) > Val(Limits_maxRadius) + 10 Then berichtZivilState = berichtZivilState & ZeitML & vbTab & Breitengrad & vbTab & Längengrad & vbTab & vbTab + Format(Limits_maxRadius - s4, "###") & vbNewLine

                        'Wenn zu wenige SAtelliten: Eintragen
                        If Val(AnzeigeSats) < 6 Then If InStr(zeile, "datetime") = 0 Then SATS = SATS & ZeitML & vbTab & Breitengrad & vbTab & Längengrad & vbTab & vbTab + Format(Val(AnzeigeSats), "###") & vbNewLine

                        'Wenn Spannung zu klein: Eintragen
                        If Val(AnzeigeSpannung) / Val(Var_Zellen) < 3.7 Then If InStr(zeile, "datetime") = 0 Then BODE = BODE & ZeitML & vbTab & Breitengrad & vbTab & Längengrad & vbTab & vbTab & Format(Val(AnzeigeSpannung) / Val(Var_Zellen), "#0.0#") & vbNewLine

                        ' Only bericht decides the colours: green while no height entry exists,
                        ' red once one does. Because bericht only grows, the final colour shows
                        ' whether any line exceeded the height limit. Satellite entries (fewer
                        ' than 6) and voltage entries (field 16 divided by Var_Zellen below 3.7,
                        ' e.g. 14.4 over "4" gives 3.6) do not affect it.
                        If bericht = "" Or bericht = "Keine Auffälligkeiten!" Then
                            Flugbericht.BackColor = Color.Lime
                            Flugbericht.ForeColor = Color.Black
                            bericht = "Keine Auffälligkeiten!"
                        Else
                            Flugbericht.BackColor = Color.OrangeRed
                            Flugbericht.ForeColor = Color.Yellow
                        End If
                    End If
                End If

            End If
        Next

        ' The report lists the height entries, a line break, then the radius, satellite and
        ' voltage entries. Each entry already ends in a line break, so the three later groups run
        ' on without separators.
        If var_AnalyseArt = 0 Then Flugbericht.Text = bericht & vbNewLine & berichtZivilState & SATS & BODE

        ' Hides the progress panel shown before the loop.
        Panel15.Visible = False

    End Sub

End Class
