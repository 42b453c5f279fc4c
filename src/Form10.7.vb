' Runs a quick analysis over the flight log rows held in LogZeilen and reports every row that
' crosses a limit. Schnellanalyse splits each non-empty row into comma-separated fields and tests
' selected fields against limit values read through Val from members such as K_Sats, W_AkkuTemp1
' or Limits_maxRadius. Each hit adds one row to ListView2 and raises the Warnungen or Criticals
' counter label. Per-category NS_ counters record whether a check fired at all. After the loop
' they become a JA/NEIN text summary in Text_Schnellanalyse, following five ZeigeGraph_P calls.
' Panel17 and the wait cursor frame the run, and T_Flag is set to 0 at the end.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs LogZeilen filled and Label138 holding the number of split rows before it is called.
    ''' Results are written only to controls (ListView2, the two counter labels, Label291,
    ''' Text_Schnellanalyse); nothing is returned. The method runs entirely on the UI thread, so it
    ''' repaints controls by hand with Update while it works.
    ''' </summary>
    Sub Schnellanalyse()
        ' -------------------------------------------------------------------
        ' Erstellt eine Schnellanalyse und erkennt die wichtigsten Parameter
        ' -------------------------------------------------------------------
        UseWaitCursor = True
        ' Label433 gets the mode title; its Update, like the others below, repaints at once
        ' because the message loop is blocked until the method returns.
        Label433.Text = "Schnellanalyse"
        ' Both counters are reset here. Both counters are stored as label text and updated by
        ' parsing that text with Val and adding one.
        Counter_Warnungen.Text = "0"
        Counter_Criticals.Text = "0"
        ' Without these Update calls the title and labels would keep their old text until the
        ' whole analysis had finished.
        Label433.Update()
        Label432.Update()
        ' Panel17 is shown for the duration of the analysis and hidden again after the summary
        ' text is built.
        Panel17.Visible = True
        Panel17.Update()
        ' LoopVar is the index into LogZeilen. It is also written to the hidden ZNr column and
        ' compared with MaxSplits - 1 to find the last row.
        Dim LoopVar As Integer = 0
        Dim ZeilenText As String = ""
        Dim Zelle() As String
        ' Each NS_ counter counts list entries of one category for this run only. The summary
        ' tests each one only for being greater than zero, so the exact count is not shown.
        Dim NS_SatCount As Integer = 0
        Dim NS_HomeP As Integer = 0
        Dim NS_Height As Integer = 0
        Dim NS_Magnetmodule As Integer = 0
        Dim NS_Battery As Integer = 0
        Dim NS_Temperature As Integer = 0
        Dim NS_Capacity As Integer = 0
        Dim NS_Cell1 As Integer = 0
        Dim NS_Cell2 As Integer = 0
        Dim NS_Cell3 As Integer = 0
        Dim NS_Cell4 As Integer = 0
        Dim NS_VoltSpread As Integer = 0
        Dim NS_MotorVR As Integer = 0
        Dim NS_MotorVL As Integer = 0
        Dim NS_MotorHL As Integer = 0
        Dim NS_MotorHR As Integer = 0
        Dim NS_SinkSpeed As Integer = 0
        Dim NS_GoHo As Integer = 0
        ' The summary box is emptied first, so the old summary does not stay visible while the new
        ' rows are scanned.
        Text_Schnellanalyse.Text = ""
        Text_Schnellanalyse.Update()
        ' Switching to the Analyse tab before the loop lets the user watch the list and counters
        ' fill in.
        TabControl2.SelectedTab = Analyse
        TabControl2.Update()
        ' Val of an empty or non-numeric Label138 gives 0. The loop then runs from 1 to -1, does
        ' not execute, and only the graphs and an all-NEIN summary are produced.
        MaxSplits = Val(Label138.Text)
        ' Panel16 is hidden for the analysis view; this method never shows it again.
        Panel16.Visible = False
        With ListView2
            ' Clear removes both the items and the columns, so the columns are rebuilt here on
            ' each run. Their order fixes the subitem positions used by every entry below.
            .Clear()
            .Columns.Add("Zeit", 80, HorizontalAlignment.Left)
            .Columns.Add("P-Grad", 80, HorizontalAlignment.Center)
            .Columns.Add("Problem", 250, HorizontalAlignment.Left)
            .Columns.Add("Limit", 80, HorizontalAlignment.Center)
            .Columns.Add("Ist", 80, HorizontalAlignment.Center)
            ' Latitude, Longitude and ZNr have width 0. They are invisible in the list but still
            ' carried as subitems 5 to 7 of each item for code that reads the selected entry.
            .Columns.Add("Latitude", 0, HorizontalAlignment.Left)
            .Columns.Add("Longitude", 0, HorizontalAlignment.Left)
            .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
        End With
        ' Index 0 of LogZeilen is never analysed; the loop starts at 1 and stops at MaxSplits - 1.
        ' For example, MaxSplits 500 scans rows 1 to 499.
        For LoopVar = 1 To MaxSplits - 1
            ZeilenText = LogZeilen(LoopVar)
            ' Empty rows are skipped silently. Any non-empty row must split into at least 79
            ' fields, because fields up to index 78 are read below; a shorter row raises
            ' IndexOutOfRangeException.
            If ZeilenText <> "" Then
                ' Fields are purely positional after a plain comma split. Each Dim below takes a
                ' fixed index, so the column layout of the log text must match these indexes
                ' exactly.
                Zelle = Split(ZeilenText, ",")
                ' Val reads the leading number of a field, always with a period as decimal
                ' separator, and yields 0 for empty or non-numeric text. Assigning the Double to
                ' Long or Integer rounds it, for example "3.7" becomes 4.
                Dim Mikros As Long = Val(Zelle(0))
                Dim TimeStr As String = Zelle(1)
                ' Field 2 is taken as longitude and field 3 as latitude. In the list they are
                ' written in the other order, latitude in subitem 5 and longitude in subitem 6.
                Dim Longitude As String = Zelle(2)
                Dim Latitude As String = Zelle(3)
                Dim Satellites As Long = Val(Zelle(4))
                Dim GPS_Err As Long = Val(Zelle(5))
                Dim Barometer As Long = Val(Zelle(6))
                Dim IMU As Long = Val(Zelle(7))
                Dim Compass As Long = Val(Zelle(8))
                Dim RC As Long = Val(Zelle(9))
                Dim Gimbal As String = Zelle(10)
                Dim VPS As String = Zelle(11)
                Dim Motor1 As Long = Val(Zelle(12))
                Dim Motor2 As Long = Val(Zelle(13))
                Dim Motor3 As Long = Val(Zelle(14))
                ' MagWert comes from field 15 and drives the magnet-module check further down.
                Dim MagWert As Long = Val(Zelle(15))
                Dim Motor17 As Long = Val(Zelle(16))
                Dim GoHome As String = Zelle(17)
                Dim Connection As String = Zelle(18)
                ' SinkSpeed is the only value in the checks kept as a Double, so its fractional
                ' part survives for the 3 and 3.5 comparisons.
                Dim SinkSpeed As Double = Val(Zelle(19))
                Dim BattSpannung As Long = Val(Zelle(20))
                Dim BattVerbrauch As Long = Val(Zelle(21))
                Dim BattKapazität As Long = Val(Zelle(22))
                Dim BattKapazität_soll As Long = Val(Zelle(23))
                Dim BattTemp1 As Long = Val(Zelle(24))
                Dim BattTemp2 As Integer = Val(Zelle(25))
                Dim BattSerial As Integer = Val(Zelle(26))
                Dim Home_Entfernung As String = Zelle(27)
                Dim NAZA_Err As Integer = Val(Zelle(28))
                ' UltraSonicHeight is an Integer, so a field of "1.6" becomes 2. It feeds the
                ' height, motor and GoHome checks.
                Dim UltraSonicHeight As Integer = Val(Zelle(29))
                Dim FlyTime As Long = Val(Zelle(30))
                Dim CenterBatteryVoltage As Single = Val(Zelle(31))
                Dim BatteryVoltage As String = Zelle(32)
                Dim Battery1Voltage As String = Zelle(33)
                Dim Battery2Voltage As String = Zelle(34)
                Dim Battery3Voltage As String = Zelle(35)
                Dim Battery4Voltage As String = Zelle(36)
                Dim Battery5Voltage As String = Zelle(37)
                ' Battery12Voltage is a Long, so a fractional field is rounded before the spread
                ' check, for example "12.6" becomes 13 and "0.4" becomes 0.
                Dim Battery12Voltage As Long = Val(Zelle(38))
                Dim Battery34Voltage As Long = Val(Zelle(39))
                ' AkkuTemp stays a string and is parsed again with Val at each temperature
                ' comparison.
                Dim AkkuTemp As String = Zelle(40)
                Dim Battery8Voltage As String = Zelle(41)
                ' AkkuKapazität stays a string. The warning entry shows this raw text, while the
                ' critical entry shows it reformatted.
                Dim AkkuKapazität As String = Zelle(42)
                Dim Battery10Voltage As String = Zelle(43)
                Dim Battery11Voltage As String = Zelle(44)
                Dim Battery12Voltage2 As String = Zelle(45)
                Dim Reserve_1 As Long = Val(Zelle(46))
                Dim Reserve_2 As Long = Val(Zelle(47))
                Dim Reserve_3 As Long = Val(Zelle(48))
                Dim Longitude_Homepoint As Single = Val(Zelle(49))
                Dim Latitude_Homepoint As Single = Val(Zelle(50))
                Dim Height_Homepoint As Single = Val(Zelle(51))
                Dim CenterBatteryTemp As Integer = Val(Zelle(52))
                Dim IMUState1 As Integer = Val(Zelle(53))
                Dim Voltage_Fehler As Integer = Val(Zelle(54))
                Dim Current_Leistung As Integer = Val(Zelle(55))
                Dim v_Nord As Integer = Val(Zelle(56))
                Dim v_Ost As Integer = Val(Zelle(57))
                Dim v_Vertikal As Integer = Val(Zelle(58))
                ' Fields 59 to 62 are the four per-motor values, checked one by one against
                ' K_Motordrehzahl.
                Dim MotorVR As Integer = Val(Zelle(59))
                Dim MotorVL As Integer = Val(Zelle(60))
                Dim MotorHL As Integer = Val(Zelle(61))
                Dim MotorHR As Integer = Val(Zelle(62))
                Dim Motor_setState As Integer = Val(Zelle(63))
                Dim BeiLandung As Integer = Val(Zelle(64))
                Dim Current_3 As Integer = Val(Zelle(65))
                Dim Current_17 As Integer = Val(Zelle(66))
                Dim GPSSignal As Integer = Val(Zelle(67))
                Dim Compass_Error As Integer = Val(Zelle(68))
                Dim Compass_State As Integer = Val(Zelle(69))
                Dim BatteryCellDisconnect As Integer = Val(Zelle(70))
                Dim WindWarning As Integer = Val(Zelle(71))
                ' IMU_Temp from field 72 is compared against W_IMUTemp and K_IMUTemp.
                Dim IMU_Temp As Integer = Val(Zelle(72))
                Dim FlyC_Version As Integer = Val(Zelle(73))
                Dim SN_of_A2 As String = Zelle(74)
                Dim SN_of_Flyc As String = Zelle(75)
                Dim SN_of_Preflight As String = Zelle(76)
                ' GoHomeFlag from field 77 triggers both GoHome entries only when it equals
                ' exactly 1.
                Dim GoHomeFlag As Integer = Val(Zelle(77))
                ' Field 78 is the highest index read, which sets the 79-field minimum per row.
                Dim New_parameter As String = Zelle(78)
                ' FlyTime is printed as a whole number with no group separators, e.g. 125000 gives
                ' "125000".
                Dim TimeStr1 As String = Format(FlyTime, "#########0")
                Dim TimeStr2 As String = "   "
                ' VB's / always yields a Double, so SecToTime receives fractional seconds, e.g.
                ' FlyTime 1500 passes 1.5. The Zeit column then reads the raw value, three spaces
                ' and SecToTime's text.
                Dim TimeStr3 As String = TimeStr1 + TimeStr2 + SecToTime((FlyTime / 1000), 0, 0, 0)

                ' ---------------------------------------------------------------------
                ' Testroutinen beginnen
                ' ----------------------------------------------------------------------
                If Satellites < Val(K_Sats) Then  ' Check Start of Satellites
                    ' The test is strict, so a count equal to Val(K_Sats) passes. With K_Sats "6",
                    ' a row with 5 satellites is logged as Critical. Every qualifying row gets its
                    ' own entry, so a long stretch with few satellites produces many list rows.
                    NS_SatCount += 1
                    ' The counter lives only in the label text. It is read back with Val,
                    ' increased by one and written with "##0", e.g. "41" becomes "42". Larger
                    ' counts keep all their digits.
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    ' Repainting the counter after every hit lets it count up visibly during the
                    ' scan.
                    Counter_Criticals.Update()
                    With ListView2
                        ' Details view is what shows the subitems as separate columns. It is set
                        ' again for each entry.
                        .View = View.Details
                        ' Items.Add returns the new ListViewItem. The SubItems.Add calls that
                        ' follow must stay in the same order as the column headers, because
                        ' position alone decides the column.
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("zu wenig Satelliten")  ' colunn[2]
                        ' Subitem 3 carries the limit text exactly as stored, and subitem 4
                        ' carries the formatted measured value.
                        MyItem.SubItems.Add(K_Sats)             ' colunn[3]
                        MyItem.SubItems.Add(Format(Satellites, "#0")) ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        ' ZNr is the row index padded to four digits, e.g. row 42 becomes "0042".
                        ' It ties an entry back to its LogZeilen row.
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Home_Entfernung is a string parsed with Val. Only values strictly above
                ' Val(Limits_maxRadius) are logged, so a distance equal to the limit gives no
                ' entry.
                If Val(Home_Entfernung) > Val(Limits_maxRadius) Then      ' MaxDistance Start
                    NS_HomeP += 1
                    ' Distance hits count as warnings, and each qualifying row raises the counter
                    ' again.
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Flugentfernung zum HomePoint >= Limit")  ' colunn[2]
                        MyItem.SubItems.Add(Limits_maxRadius)   ' colunn[3]
                        ' "###0" rounds to a whole number, e.g. 152.6 shows as "153".
                        MyItem.SubItems.Add(Format(Val(Home_Entfernung), "###0"))   ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If                          ' MaxDistance End

                ' Height compares the rounded integer UltraSonicHeight against
                ' Val(Limits_maxHöhe), strictly greater.
                If UltraSonicHeight > Val(Limits_maxHöhe) Then          ' MaxHeight Start
                    NS_Height += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Flughöhe >= Limit")  ' colunn[2]
                        MyItem.SubItems.Add(Limits_maxHöhe)     ' colunn[3]
                        MyItem.SubItems.Add(Format(UltraSonicHeight, "###0"))   ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If                          ' MaxHeight End

                ' The Warning branch fires when the temperature lies inside either inclusive
                ' range, W_AkkuTemp1..W_AkkuTemp2 or K_AkkuTemp1..K_AkkuTemp2. The two Critical
                ' branches are reached only when neither range matches. With ranges 50-60 and
                ' 60-70, a value of 65 is therefore logged as Warning.
                If ((Val(AkkuTemp) >= Val(W_AkkuTemp1)) And (Val(AkkuTemp) <= Val(W_AkkuTemp2))) Or ((Val(AkkuTemp) >= Val(K_AkkuTemp1)) And (Val(AkkuTemp) <= Val(K_AkkuTemp2))) Then
                    ' NS_Battery is shared by all three temperature branches. Because of the
                    ' ElseIf chain, each row adds at most one temperature entry.
                    NS_Battery += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Akkutemparatur hoch!") ' colunn[2]
                        ' The Limit column lists both ranges in one text, e.g. "(50-60) und
                        ' (60-70)".
                        MyItem.SubItems.Add("(" + W_AkkuTemp1 + "-" + W_AkkuTemp2 + ")" + " und " + "(" + K_AkkuTemp1 + "-" + K_AkkuTemp2 + ")") ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(AkkuTemp), "###0")) ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                ElseIf Val(AkkuTemp) >= Val(Wk_AkkuTemp) Then
                    ' Critical-high is checked with >= against Wk_AkkuTemp, but only for values
                    ' outside both ranges above.
                    NS_Battery += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Akkutemparatur kritisch!") ' colunn[2]
                        MyItem.SubItems.Add(Wk_AkkuTemp)        ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(AkkuTemp), "###0")) ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                ElseIf Val(AkkuTemp) <= Val(Kk_AkkuTemp) Then
                    ' Critical-low uses <= against Kk_AkkuTemp. An empty AkkuTemp field parses to
                    ' 0 and lands here whenever Kk_AkkuTemp is 0 or higher and no earlier branch
                    ' matched.
                    NS_Battery += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Akkutemparatur zu niedrig!") ' colunn[2]
                        MyItem.SubItems.Add(Kk_AkkuTemp)        ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(AkkuTemp), "###0")) ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If
                '=================================================================================================================

                If (IMU_Temp > Val(W_IMUTemp)) And (IMU_Temp <= Val(K_IMUTemp)) Then
                    ' Warning band is (W_IMUTemp, K_IMUTemp], and anything above K_IMUTemp is
                    ' critical. With 60 and 70, a value of 65 or 70 warns, 71 is critical, and 60
                    ' gives nothing.
                    NS_Temperature += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Prozessortemparatur >= Limit")  ' colunn[2]
                        MyItem.SubItems.Add(W_IMUTemp)        ' colunn[3]
                        MyItem.SubItems.Add(Format(IMU_Temp, "###0"))   ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                ElseIf IMU_Temp > Val(K_IMUTemp) Then
                    ' Reached only for values above K_IMUTemp, since the Warning branch already
                    ' took everything up to and including it.
                    NS_Temperature += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Prozessortemparatur >= Limit")  ' colunn[2]
                        MyItem.SubItems.Add(K_IMUTemp)        ' colunn[3]
                        MyItem.SubItems.Add(Format(IMU_Temp, "###0"))   ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' A MagWert of zero skips the magnet check. An entry is made
                ' only when the value lies strictly between K_Mag2 and K_Mag1 and MerkeMagZeit has
                ' reached K_MagZeit.
                If MagWert > 0 Then
                    If (MagWert < Val(K_Mag1)) And (MagWert > Val(K_Mag2)) And (MerkeMagZeit >= Val(K_MagZeit)) Then
                        ' MerkeMagZeit and K_MagZeit are not changed in this method, so the time
                        ' condition has the same result for every row of this run.
                        NS_Magnetmodule += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Wert <> Magnetfeldbereich ")  ' colunn[2]
                            ' The Limit column shows the pair as K_Mag1 then K_Mag2, joined by a
                            ' dash.
                            MyItem.SubItems.Add(K_Mag1 + "-" + K_Mag2)        ' colunn[3]
                            MyItem.SubItems.Add(Format(MagWert, "###0"))   ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If
                '==========================================================================================================================
                If Val(AkkuKapazität) > 0 Then
                    ' Both bounds are inclusive, and the Warning branch is tested first. With W 30
                    ' and K 15, values 20 and 15 give Warning, and 10 gives Critical.
                    If (Val(AkkuKapazität) <= Val(W_AkkuCapacity)) And (Val(AkkuKapazität) >= Val(K_AkkuCapacity)) Then
                        NS_Capacity += 1
                        Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                        Counter_Warnungen.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Warning")         ' colunn[1]
                            ' "###0.0#" prints at least one decimal, e.g. 30 becomes "30.0" and
                            ' 12.5 stays "12.5".
                            MyItem.SubItems.Add("Akku Kapazität <= " + Format(Val(W_AkkuCapacity), "###0.0#"))  ' colunn[2]
                            MyItem.SubItems.Add(W_AkkuCapacity)        ' colunn[3]
                            MyItem.SubItems.Add(AkkuKapazität)   ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    ElseIf Val(AkkuKapazität) <= Val(K_AkkuCapacity) Then
                        ' Only values strictly below K_AkkuCapacity reach here, because equality
                        ' was already taken by the Warning branch.
                        NS_Capacity += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Akku Kapazität <= " + Format(Val(K_AkkuCapacity), "###0.0#"))  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCapacity)        ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(AkkuKapazität), "####0"))   ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If

                '==============================================================================
                If (Val(Battery1Voltage) <= Val(W_AkkuCellSp)) And (Val(Battery1Voltage) > Val(K_AkkuCellSp)) Then
                    ' Warning band is (K_AkkuCellSp, W_AkkuCellSp]. With 3.3 and 3.6, a cell at
                    ' 3.5 warns and 3.3 or lower is critical.
                    NS_Cell1 += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Zellspannung [1] zu gering")  ' colunn[2]
                        ' Both cell branches put K_AkkuCellSp into the Limit column.
                        MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                        ' "#0.0#" keeps one to two decimals, e.g. 3 becomes "3.0" and 3.456
                        ' becomes "3.46".
                        MyItem.SubItems.Add(Format(Val(Battery1Voltage), "#0.0#"))       ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                ElseIf Val(Battery1Voltage) <= Val(K_AkkuCellSp) Then
                    NS_Cell1 += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Zellspannung [1] zu gering")  ' colunn[2]
                        MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(Battery1Voltage), "#0.0#"))       ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                '==============================================================================
                If Val(Battery2Voltage) > 0 Then
                    If (Val(Battery2Voltage) <= Val(W_AkkuCellSp)) And (Val(Battery2Voltage) > Val(K_AkkuCellSp)) Then
                        NS_Cell2 += 1
                        Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                        Counter_Warnungen.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Warning")          ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [2] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery2Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    ElseIf Val(Battery2Voltage) <= Val(K_AkkuCellSp) Then
                        NS_Cell2 += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [2] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery2Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If

                ' Same rule as for cell 2, applied to cell 3 with the same limits.
                If Val(Battery3Voltage) > 0 Then
                    If (Val(Battery3Voltage) <= Val(W_AkkuCellSp)) And (Val(Battery3Voltage) > Val(K_AkkuCellSp)) Then
                        NS_Cell3 += 1
                        Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                        Counter_Warnungen.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Warning")          ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [3] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery3Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    ElseIf Val(Battery3Voltage) <= Val(K_AkkuCellSp) Then
                        NS_Cell3 += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [3] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery3Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If

                ' Same rule as for cell 2, applied to cell 4 with the same limits.
                If Val(Battery4Voltage) > 0 Then
                    If (Val(Battery4Voltage) <= Val(W_AkkuCellSp)) And (Val(Battery4Voltage) > Val(K_AkkuCellSp)) Then
                        NS_Cell4 += 1
                        Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                        Counter_Warnungen.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Warning")          ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [4] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery4Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    ElseIf Val(Battery4Voltage) <= Val(K_AkkuCellSp) Then
                        NS_Cell4 += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Zellspannung [4] zu gering")  ' colunn[2]
                            MyItem.SubItems.Add(K_AkkuCellSp)    ' colunn[3]
                            MyItem.SubItems.Add(Format(Val(Battery4Voltage), "#0.0#"))       ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If

                ' A rounded spread of 0 skips this check, so any field below 0.5 gives no entry.
                If Not Battery12Voltage = 0 Then
                    ' Both bands are inclusive and also need MerkeSpreadzeit >= T_VoltSpread.
                    ' T_VoltSpread is compared directly, without Val. MerkeSpreadzeit is not
                    ' updated in this method.
                    If (Battery12Voltage >= Val(W_VoltSpread1)) And (Battery12Voltage <= Val(W_VoltSpread2)) And (MerkeSpreadzeit >= T_VoltSpread) Then
                        NS_VoltSpread += 1
                        Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                        Counter_Warnungen.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)      ' colunn[0]
                            MyItem.SubItems.Add("Warning")          ' colunn[1]
                            MyItem.SubItems.Add("Spannungsdifferenz der Zellen sind auffällig")  ' colunn[2]
                            MyItem.SubItems.Add(W_VoltSpread1 + "-" + W_VoltSpread2) ' colunn[3]
                            ' Battery12Voltage is already a whole number, so "#0.0#" shows e.g. 13
                            ' as "13.0".
                            MyItem.SubItems.Add(Format(Battery12Voltage, "#0.0#"))     ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    ElseIf (Battery12Voltage >= Val(K_VoltSpread1)) And (Battery12Voltage <= Val(K_VoltSpread2)) And (MerkeSpreadzeit >= T_VoltSpread) Then
                        ' The critical band is tested only when the warning band did not match, so
                        ' a value inside both bands is logged as Warning.
                        NS_VoltSpread += 1
                        Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                        Counter_Criticals.Update()
                        With ListView2
                            .View = View.Details
                            Dim MyItem = .Items.Add(TimeStr3)      ' colunn[0]
                            MyItem.SubItems.Add("Critical")         ' colunn[1]
                            MyItem.SubItems.Add("Spannungsdifferenz der Zellen sind zu groß")  ' colunn[2]
                            MyItem.SubItems.Add(K_VoltSpread1 + "-" + K_VoltSpread2) ' colunn[3]
                            MyItem.SubItems.Add(Format(Battery12Voltage, "#0.0#"))     ' colunn[4]
                            MyItem.SubItems.Add(Latitude)           ' colunn[5]
                            MyItem.SubItems.Add(Longitude)          ' colunn[6]
                            MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                        End With
                    End If
                End If

                ' UltraSonicHeight is an Integer, so > 1.5 means a height of 2 or more. Motor
                ' values below Val(K_Motordrehzahl) are ignored near the ground, where a stopped
                ' motor is expected.
                If (MotorVR < Val(K_Motordrehzahl)) And (UltraSonicHeight > 1.5) Then
                    NS_MotorVR += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Motordrehzahl rechts vorne zu niedrig")     ' colunn[2]
                        MyItem.SubItems.Add(K_Motordrehzahl)   ' colunn[3]
                        ' Val on an Integer turns it into text and back, giving the same number;
                        ' "#0.0#" then shows e.g. 1200 as "1200.0".
                        MyItem.SubItems.Add(Format(Val(MotorVR), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Same rule as for the front-right motor, applied to the front-left value.
                If (MotorVL < Val(K_Motordrehzahl)) And (UltraSonicHeight > 1.5) Then
                    NS_MotorVL += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Motordrehzahl links vorne zu niedrig")     ' colunn[2]
                        MyItem.SubItems.Add(K_Motordrehzahl)   ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(MotorVL), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Same rule again for the rear-right motor. The list is checked in the order VR,
                ' VL, HR, HL, the same order the summary uses.
                If (MotorHR < Val(K_Motordrehzahl)) And (UltraSonicHeight > 1.5) Then
                    NS_MotorHR += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Motordrehzahl rechts hinten zu niedrig")     ' colunn[2]
                        MyItem.SubItems.Add(K_Motordrehzahl)   ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(MotorHR), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Same rule for the rear-left motor.
                If (MotorHL < Val(K_Motordrehzahl)) And (UltraSonicHeight > 1.5) Then
                    NS_MotorHL += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Motordrehzahl links hinten zu niedrig")     ' colunn[2]
                        MyItem.SubItems.Add(K_Motordrehzahl)   ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(MotorHL), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                '================================================================================================================
                '================================================================================================================

                If (SinkSpeed > 3) And (SinkSpeed <= 3.5) Then
                    ' The sink-speed bands use fixed literals, not limit fields. Warning covers
                    ' (3, 3.5] and Critical covers values above 3.5. So 3.2 and 3.5 warn, 3.6 is
                    ' critical, and 3 or less, including negative values, gives nothing.
                    NS_SinkSpeed += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("Sinkgeschwindigkeit <= 3.5m/s")   ' colunn[2]
                        ' The Limit column holds fixed text here, because no limit field is
                        ' involved.
                        MyItem.SubItems.Add("<3.5")        ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(SinkSpeed), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                ElseIf (SinkSpeed > 3.5) Then
                    NS_SinkSpeed += 1
                    Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                    Counter_Criticals.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Critical")         ' colunn[1]
                        MyItem.SubItems.Add("Sinkgeschwindigkeit > 3.5m/s (Absturz??)")   ' colunn[2]
                        MyItem.SubItems.Add(">3.5")        ' colunn[3]
                        MyItem.SubItems.Add(Format(Val(SinkSpeed), "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Fires only when GoHomeFlag is exactly 1 and the integer height is strictly above
                ' Val(Limits_GoHoHöhe).
                If (UltraSonicHeight > Val(Limits_GoHoHöhe)) And (GoHomeFlag = 1) Then
                    NS_GoHo += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Warning")          ' colunn[1]
                        MyItem.SubItems.Add("GoHome Höhe >= Limit")   ' colunn[2]
                        MyItem.SubItems.Add(Limits_GoHoHöhe)        ' colunn[3]
                        MyItem.SubItems.Add(Format(UltraSonicHeight, "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                If (GoHomeFlag = 1) Then
                    ' Every row with GoHomeFlag 1 adds a second entry marked "Hinweis" and still
                    ' raises the Warnungen counter. A GoHome row above the height limit therefore
                    ' yields two entries and two increments.
                    NS_GoHo += 1
                    Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
                    Counter_Warnungen.Update()
                    With ListView2
                        .View = View.Details
                        Dim MyItem = .Items.Add(TimeStr3)       ' colunn[0]
                        MyItem.SubItems.Add("Hinweis")          ' colunn[1]
                        MyItem.SubItems.Add("Flug im GoHome Mode")   ' colunn[2]
                        MyItem.SubItems.Add(Limits_GoHoHöhe)        ' colunn[3]
                        MyItem.SubItems.Add(Format(UltraSonicHeight, "#0.0#"))     ' colunn[4]
                        MyItem.SubItems.Add(Latitude)           ' colunn[5]
                        MyItem.SubItems.Add(Longitude)          ' colunn[6]
                        MyItem.SubItems.Add(Format(LoopVar, "0000"))  ' colunn[7]
                    End With
                End If

                ' Fehlermeldung NAZA
                If (LoopVar = MaxSplits - 1) Then
                    ' NAZA_Err is shown only from the row at index MaxSplits - 1. This sits inside
                    ' the non-empty-row branch, so if that last row is empty, Label291 keeps
                    ' whatever text it had.
                    Label291.Text = Format(NAZA_Err, "####0")
                End If
            End If
        Next

        ' The graphs are drawn once, after every row has been checked, in the order Zellen, Motor,
        ' Hoehe, Velocity, Control.
        ZeigeGraph_P("Zellen")
        ZeigeGraph_P("Motor")
        ZeigeGraph_P("Hoehe")
        ' Label315 is hidden between the height and velocity graphs and is not shown again in this
        ' method.
        Label315.Visible = False
        Label315.Update()
        ZeigeGraph_P("Velocity")
        ZeigeGraph_P("Control")

        ' The first assignment replaces the old summary; every later statement appends to the Text
        ' property. Each line reads JA when its NS_ counter is above zero and NEIN otherwise.
        Text_Schnellanalyse.Text = vbCrLf + vbCrLf
        ' The sections are fixed here and are independent of the P-Grad of the list entries.
        ' Motors and cells are listed under KRITISCH, and satellites under WARNUNG, although their
        ' list entries are Critical.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  KRITISCH" + vbCrLf + vbCrLf
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Motordrehzahl [VR] unter Limit     "
        If NS_MotorVR > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Front-left motor line, from NS_MotorVL.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Motordrehzahl [VL] unter Limit     "
        If NS_MotorVL > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Rear-right motor line, from NS_MotorHR.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Motordrehzahl [HR] unter Limit     "
        If NS_MotorHR > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Rear-left motor line, from NS_MotorHL.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Motordrehzahl [HL] unter Limit     "
        If NS_MotorHL > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' NS_Cell1 counts both warning and critical cell-1 entries, so a single warning already
        ' gives JA.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Zellenspannung [1] unter Limit     "
        If NS_Cell1 > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Cell 2 line; cells skipped by the zero guard always read NEIN.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Zellenspannung [2] unter Limit     "
        If NS_Cell2 > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Cell 3 line, with the same rule as cell 2.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Zellenspannung [3] unter Limit     "
        If NS_Cell3 > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' Cell 4 line, with the same rule as cell 2.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Zellenspannung [4] unter Limit     "
        If NS_Cell4 > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            ' The two extra blank lines before the next heading are appended only in this NEIN
            ' branch. With JA, the WARNUNG heading follows on the very next line.
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf + vbCrLf + vbCrLf
        End If

        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  WARNUNG" + vbCrLf + vbCrLf
        ' NS_SatCount grows only in the satellite check, once per row with too few satellites.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  zu wenig Satelliten                "
        If NS_SatCount > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' JA when any sink-speed entry was made, whether warning or critical, since both branches
        ' raise NS_SinkSpeed.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Sinkgeschwindigkeit über 2m/s      "
        If NS_SinkSpeed > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + ": NEIN" + vbCrLf
        End If

        ' NS_Battery includes the low-temperature branch as well, so a cold battery also yields JA
        ' on this line.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Akku-Temperatur >= Limit         "
        If NS_Battery > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : NEIN" + vbCrLf
        End If

        ' JA when either capacity branch fired for any row with a capacity above zero.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Akku-Kapazität <= Limit         "
        If NS_Capacity > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "   : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "   : NEIN" + vbCrLf
        End If

        ' Counts both spread bands. As with cell 4, the blank-line spacing before HINWEIS is
        ' appended only in the NEIN branch.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Zellspannungdifferenz >= Limit   "
        If NS_VoltSpread > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : NEIN" + vbCrLf + vbCrLf + vbCrLf
        End If

        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  HINWEIS" + vbCrLf + vbCrLf
        ' The HINWEIS section takes distance, height and magnet results, although their list
        ' entries are Warning or Critical.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Entfernung >= Limit              "
        If NS_HomeP > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : NEIN" + vbCrLf
        End If

        ' NS_Height comes from the Limits_maxHöhe check only, not from the GoHome height check.
        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  Höhe >= Limit                    "
        If NS_Height > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : NEIN" + vbCrLf
        End If

        Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  MagMod <> Limit                  "
        ' NS_Magnetmodule stays 0 when every MagWert was 0, because those rows skip the magnet
        ' check entirely.
        If NS_Magnetmodule > 0 Then
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : JA" + vbCrLf
        Else
            Text_Schnellanalyse.Text = Text_Schnellanalyse.Text + "  : NEIN" + vbCrLf
        End If

        ' Fertig
        T_Flag = 0
        ' T_Flag is reset just before this. Panel17 then disappears and the form repaints before
        ' the cursor returns to normal.
        Panel17.Visible = False
        Panel17.Update()
        ' Refresh repaints the whole form at once, including the graphs and the summary box.
        Me.Refresh()
        ' The cursor is restored last, so the user sees the busy state until everything has been
        ' drawn.
        UseWaitCursor = False

    End Sub

End Class
