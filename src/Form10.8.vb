Partial Public Class Form10
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Builds the flight report from LogZeilen(1) up to LogZeilen(Max - 1); entry 0 is never read.
  ''' Each row is split on commas and must hold at least 79 fields, or the indexing below throws.
  ''' Output goes to three places. KomplettFlugBericht gets the start header, the mode and status
  ''' changes, and the end summary. FlugberichtGo gets one detail block per closed event. ListView3
  ''' gets one table row per closed event. If Max is 1 or less the loop does not run, and only the
  ''' summary labels are written.
  ''' </summary>
  Public Sub DetailiertenAnalyseberichtErstellenGo(ByVal Max As Object)

    ' The wait cursor is cleared only by the last statement of the method. No handler surrounds
    ' the loop, so if a conversion or an index below throws, the cursor stays on. T_Flag then
    ' keeps whatever value it had, which changes the takeoff search of the next call.
    Me.UseWaitCursor = True

    ' The loop counter is also the row number. It is printed after "DS :" in every detail block
    ' and, zero-padded, in the hidden ZNr column. It is also the value given to the scrollbar at
    ' the header and summary rows.
    Dim i As Integer = 0
    Dim K As Integer = 0
    ' Holds the raw text of the current row. An empty string here is the signal that the whole row
    ' is skipped.
    Dim MerkSaveText As String = ""
    Dim splSaveText() As String
    Dim tempDouble As Single = 0.0
    ' CLng rounds a fractional Max and throws when Max cannot be read as a number.
    Dim numberOfLines As Long = CLng(Max)

    ' The critical and warning counters are not reset here, so each event adds one to whatever
    ' number they already show.
    FlugberichtGo.Text = ""
    ' Update repaints any invalidated part of the control at once instead of waiting for the
    ' message loop, which does not run while this method is busy.
    Text_Schnellanalyse.Update()

    Dim total As Integer = 0
    ' This starts at 30 so that the first row with 1 to 29 satellites replaces it. A log with no
    ' such row reports 30 as the minimum.
    Dim anzahlSatelliten_Min As Integer = 30
    ' Running maximum of column 4 over every non-empty row. It is updated before the takeoff
    ' check, so in TRUE mode the rows before takeoff and the takeoff row itself still count. The
    ' result goes to Label335 and to the summary.
    Dim anzahlSatelliten_Max As Integer = 0
    Dim MerkSpeed As Integer = 0
    ' Largest height seen. Because tmp_Height is an Integer, the maximum is a whole number, so
    ' Label334 shows, for example, 87.00 rather than 87.40.
    Dim MerkFlughöhe As Integer = 0
    ' Largest value of column 28, not a sum of differences. It is reported as the total distance
    ' in the summary and in Label291. A row with a smaller value than an earlier one does not
    ' lower it.
    Dim MerkDistance As Integer = 0
    ' Largest tmp_Distance seen. It is shown twice in the summary and once in Label339.
    Dim Entfernung_max As Integer = 0
    ' Largest value of column 20, kept in the units of the log. The summary prints it once as it
    ' stands and once multiplied by 3.6.
    Dim MySpeed_max As Integer = 0
    Dim Holding As Integer = 0
    Dim FlyFreely As Integer = 0
    Dim FreeFly As Integer = 0
    Dim MotorFlag As Integer = 0

    ' -------------------------------------------------- Gegenstände
    Dim MerkStart_Motor_L As String = ""
    ' Each motor has its own episode state: a start time, an end time, a display name and the
    ' first value that was strictly below the limit. An empty start string means no episode is
    ' open, and every check below relies on that test.
    Dim MerkEnde_Motor_L As String = ""
    Dim MerkStart_Motor_R As String = ""
    Dim MerkEnde_Motor_R As String = ""
    Dim MerkStart_Motor_Bl As String = ""
    Dim MerkEnde_Motor_Bl As String = ""
    Dim MerkStart_Motor_Br As String = ""
    Dim MerkEnde_Motor_Br As String = ""
    ' The display name is rewritten on every in-range row at 1.5 m or more. It is not cleared when
    ' an episode closes, so a later report can carry the name from the most recent such row.
    Dim MotorFigure_L As String = ""
    Dim MotorFigure_Bl As String = ""
    Dim MotorFigure_R As String = ""
    Dim MotorFigure_Br As String = ""
    ' Integer copies of the first in-range value of each episode. They are set back to 0 on every
    ' row where the motor is outside the range.
    Dim MerkMotor_Wert_R As Integer = 0
    Dim MerkMotor_Wert_L As Integer = 0
    Dim MerkMotor_Wert_Br As Integer = 0
    Dim MerkMotor_Wert_Bl As Integer = 0

    ' Low-satellite episode state: the start and end flight times, and the satellite count of the
    ' row that opened the episode.
    Dim MerkStart_Sats_U As String = ""
    Dim MerkEnde_Sats_U As String = ""
    Dim MerkWert_Sats_U As Integer = 0

    ' One episode state serves both the high and the low battery temperature branches, so only one
    ' battery temperature episode can be open at a time.
    Dim MerkStart_Akku As String = ""
    Dim MerkEnde_Akku As String = ""
    Dim MerkWert_Akku As Integer = 0

    ' IMU temperature episode state. The condition below keeps its block active while a start time
    ' is stored, so the same block both extends and closes the episode.
    Dim MerkStart_ImuTemp As String = ""
    Dim MerkEnde_ImuTemp As String = ""
    Dim MerkWert_ImuTemp As Integer = 0

    ' Counts consecutive rows without usable coordinates or with control status 4. Only the step
    ' from 0 to 1 is used, to take the start time. It returns to 0 on every row that has both
    ' coordinates.
    Dim VerlustCountGPS_Start As Integer = 0
    Dim MerkStart_GPSCut As String = ""
    Dim MerkEnde_GPSCut As String = ""

    ' Same counting scheme for rows that have no coordinates while speed is above 0. The two
    ' counters are independent, so one row can open both episodes.
    Dim VerlustCountGoHome_Start As Integer = 0
    Dim MerkStart_AutoPilotVerlust As String = ""
    Dim MerkEnde_AutoPilotVerlust As String = ""

    ' Height episode state. The stored value is the Integer height of the row that opened the
    ' episode, and it is shown in the detail block.
    Dim MerkStart_OutHeight As String = ""
    Dim MerkEnde_OutHeight As String = ""
    Dim MerkWert_OutHeight As Integer = 0

    ' Radius episode state. The stored value is the rounded column 27 reading of the opening row,
    ' shown in both the detail block and the table.
    Dim MerkStart_OutRadius As String = ""
    Dim MerkEnde_OutRadius As String = ""
    Dim MerkWert_OutRadius As Integer = 0

    ' Pack voltage episode state. The stored value is the voltage text converted with CInt, so it
    ' keeps whole volts only.
    Dim MerkStart_LiPoZellen As String = ""
    Dim MerkEnde_LiPoZellen As String = ""
    Dim MerkWert_LiPoZellen As Integer = 0

    ' Capacity episode state. The stored value is the consumed capacity of the opening row,
    ' converted with CInt.
    Dim MerkStart_LiPoKapazu As String = ""
    Dim MerkEnde_LiPoKapazu As String = ""
    Dim MerkWert_LiPoKapazu As Integer = 0

    ' Last navigation mode written to the report. It starts at 0, so when no header seeds it, the
    ' first row with mode 1 to 4 produces a change line from the entry at index 0.
    Dim tmp_PCPFlightmode As Integer = 0
    ' Last flight mode written to the report, compared with column 73 on each non-empty row.
    Dim tmp_FlugModus_origin As Integer = 0
    ' Last copter status written to the report, compared with column 75 after CDbl on each
    ' non-empty row.
    Dim tmp_KopterStatus_origin As Integer = 0
    ' Last control status written to the report, compared with column 71 on each non-empty row.
    Dim tmp_KopterControllStatus_origin As Integer = 0

    ' Each tracked mode has an active flag, a start reading and a total. The start stores the
    ' column 28 reading at entry plus 0.1, so even an entry at 0 gives a start above 0, which is
    ' what the exit test checks. Entering at 0 and leaving at 50 stores 0.1 and adds 49.9 to the
    ' total.
    Dim FollowMe_Aktiv As Integer = 0
    Dim FollowMe_Start As Double = 0.0
    Dim FollowMeDistance As Double = 0.0
    Dim WayPoint_Aktiv As Integer = 0
    Dim WayPoint_Start As Double = 0.0
    Dim WayPointDistance As Double = 0.0
    Dim Holding_Aktiv As Integer = 0
    Dim Holding_Start As Double = 0.0
    Dim HoldingDistance As Double = 0.0
    Dim HotPoint_Aktiv As Integer = 0
    Dim HotPoint_Start As Double = 0.0
    Dim HotPointDistance As Double = 0.0
    Dim GoHome_Aktiv As Integer = 0
    Dim GoHome_Start As Double = 0.0
    Dim GoHomeDistance As Double = 0.0
    Dim Atti_Aktiv As Integer = 0
    Dim Atti_Start As Double = 0.0
    Dim AttiDistance As Double = 0.0
    Dim GpsAtti_Aktiv As Integer = 0
    Dim GpsAtti_Start As Double = 0.0
    Dim GpsAttiDistance As Double = 0.0
    Dim FreeFly_Aktiv As Integer = 0
    Dim FreeFly_Start As Double = 0.0
    Dim FreeFlyDistance As Double = 0.0
    Dim Attitude_Aktiv As Integer = 0
    Dim Attitude_Start As Double = 0.0
    Dim AttitudeDistance As Double = 0.0
    Dim Positioning_Aktiv As Integer = 0
    Dim Positioning_Start As Double = 0.0
    Dim ZielPosistionDistance As Double = 0.0

    ' The four stick texts and the hover text are rebuilt for every row from row 3 on. Every
    ' detail block written for that row reuses them.
    Dim tmp_Pitch_String As String = ""
    Dim tmp_Roll_String As String = ""
    Dim tmp_Yaw_String As String = ""
    Dim tmp_Throttle_String As String = ""
    Dim tmp_Hover As String = ""
    Dim Startzeit_1 As String = ""
    Dim Startzeit_2 As String = ""
    Dim My_Labelfix As Integer = 0
    Dim My_noLabelfix As Integer = 0
    Dim tmp_Caption As String = "No Support"
    ' STime is always derived from the flight-time column 30 and ETime from column 0, both divided
    ' by 1000 before SecToTime. Event start and end texts use STime, except in the two
    ' coordinate-loss checks, which use ETime.
    Dim STime As String
    Dim ETime As String

    ' The panel is hidden at the start, and nothing in this method shows it again.
    Panel16.Visible = False

    ' Clear removes both the items and the columns. The columns are therefore rebuilt on every
    ' call, and the table from any earlier report disappears.
    With ListView3
      .Clear()
      ' Every table row adds its subitems in this column order. The item text is the start-end
      ' range. Then come the flight time of the closing row, the severity, the problem text, the
      ' limit and the measured value, and last the latitude, the longitude and the row number.
      .Columns.Add("Zeit", 110, HorizontalAlignment.Right)
      .Columns.Add("Flugzeit", 70, HorizontalAlignment.Center)
      .Columns.Add("P-Grad", 80, HorizontalAlignment.Center)
      .Columns.Add("Problem", 290, HorizontalAlignment.Left)
      .Columns.Add("Limit", 80, HorizontalAlignment.Center)
      .Columns.Add("Ist", 80, HorizontalAlignment.Center)
      ' A width of 0 hides the last three columns. They still carry the latitude, the longitude
      ' and the zero-padded row number of every event.
      .Columns.Add("Latitude", 0, HorizontalAlignment.Left)
      .Columns.Add("Longitude", 0, HorizontalAlignment.Left)
      .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
    End With

    '---------------------------------------------------- Schnellanalyse Daten sammeln
    For i = 1 To numberOfLines - 1

      MerkSaveText = LogZeilen(i)

      ' Empty rows are skipped completely: they add no maxima, no events and no change lines. If
      ' the last row is empty, the Record-Ende summary is never written.
      If MerkSaveText <> "" Then
        '--------------------------------------------------------------------------------------------

        splSaveText = Split(MerkSaveText, ",")

        ' Val reads the leading number of a field and returns 0 for empty or non-numeric text, so
        ' a bad field silently becomes 0 instead of throwing. Val always expects a dot as the
        ' decimal separator.
        Dim tmp_Time As Long = Val(splSaveText(0))
        ' The offset time is kept as text and is used only in the end summary.
        Dim tmp_OffsetTime As String = splSaveText(1)
        ' Coordinates stay as text so the report prints them exactly as logged. The loss checks
        ' convert them with Val only for the comparison.
        Dim tmp_LogLongitude As String = splSaveText(2)
        Dim tmp_LogLatitude As String = splSaveText(3)
        Dim tmp_SatsUsed As Long = Val(splSaveText(4))
        Dim tmp_Col05 As Long = Val(splSaveText(5))
        Dim tmp_Col06 As Long = Val(splSaveText(6))
        Dim tmp_Col07 As Long = Val(splSaveText(7))
        Dim tmp_Col08 As Long = Val(splSaveText(8))
        Dim tmp_Col09 As Long = Val(splSaveText(9))
        Dim tmp_Col10 As String = splSaveText(10)
        Dim tmp_Col11 As String = splSaveText(11)
        Dim tmp_Magx As Long = Val(splSaveText(12))
        Dim tmp_Magy As Long = Val(splSaveText(13))
        Dim tmp_Magz As Long = Val(splSaveText(14))
        Dim tmp_Col15 As Long = Val(splSaveText(15))
        Dim tmp_Col16 As Long = Val(splSaveText(16))
        Dim tmp_Col17 As String = splSaveText(17)
        Dim tmp_Col18 As String = splSaveText(18)
        Dim tmp_Col19 As Long = Val(splSaveText(19))
        ' Assigning Val's Double to a Long rounds to a whole number with halves going to even.
        ' Speed, satellite count and both time columns are therefore whole numbers before any
        ' comparison or maximum.
        Dim tmp_SpeedMs As Long = Val(splSaveText(20))
        Dim tmp_Col21 As Long = Val(splSaveText(21))
        Dim tmp_Col22 As Long = Val(splSaveText(22))
        Dim tmp_Col23 As Long = Val(splSaveText(23))
        Dim tmp_Col24 As Long = Val(splSaveText(24))
        Dim tmp_Col25 As Integer = Val(splSaveText(25))
        Dim tmp_Col26 As Integer = Val(splSaveText(26))
        ' The radius check below reads column 27 again with Val, so it sees the fraction that this
        ' Integer field has dropped.
        Dim tmp_Distance As Integer = Val(splSaveText(27))
        ' The mode distance blocks also read column 28 again with Val rather than using this
        ' rounded copy, so their segments keep fractions.
        Dim tmp_Flugstrecke As Integer = Val(splSaveText(28))
        ' These fields are stored as Integer, so fractions are rounded to whole numbers with
        ' halves going to even: 12.5 becomes 12 and 13.5 becomes 14.
        Dim tmp_Height As Integer = Val(splSaveText(29))
        ' Flight time in milliseconds. Every STime is computed from it divided by 1000.
        Dim tmp_FlyTimeMs As Long = Val(splSaveText(30))
        Dim tmp_Col31 As Single = Val(splSaveText(31))
        Dim tmp_Col32 As String = splSaveText(32)
        Dim tmp_BattCell1 As String = splSaveText(33)
        Dim tmp_BattCell2 As String = splSaveText(34)
        Dim tmp_BattCell3 As String = splSaveText(35)
        Dim tmp_BattCell4 As String = splSaveText(36)
        ' Pack voltage as text. It is formatted through Val, tested against four times the cell
        ' limit, and converted with CInt when a voltage episode opens.
        Dim tmp_BattVoltage As String = splSaveText(37)
        Dim tmp_Col38 As Long = Val(splSaveText(38))
        Dim tmp_Col39 As Long = Val(splSaveText(39))
        ' Battery temperature as text. The Select Case below works on Val of it, while most detail
        ' blocks print the raw text.
        Dim tmp_BattTemp As String = splSaveText(40)
        Dim tmp_BattCapacity As String = splSaveText(41)
        ' Consumed capacity as text. The capacity check compares Val of it with the limit.
        Dim tmp_ConsumedCap As String = splSaveText(42)
        Dim tmp_Col43 As String = splSaveText(43)
        Dim tmp_BattLife As String = splSaveText(44)
        Dim tmp_BattSerNr As String = splSaveText(45)
        Dim tmp_Col46 As Long = Val(splSaveText(46))
        Dim tmp_Col47 As Long = Val(splSaveText(47))
        Dim tmp_Col48 As Long = Val(splSaveText(48))
        Dim tmp_Col49 As Single = Val(splSaveText(49))
        Dim tmp_Col50 As Single = Val(splSaveText(50))
        Dim tmp_Col51 As Single = Val(splSaveText(51))
        ' Unlike Val, CSng throws on an empty or non-numeric field and follows the current
        ' culture's decimal separator. This column must therefore always hold a number in the
        ' local format.
        Dim tmp_Col52 As Single = CSng(splSaveText(52))
        Dim tmp_Col53 As Single = Val(splSaveText(53))
        Dim tmp_Col54 As Single = Val(splSaveText(54))
        Dim tmp_Col55 As Integer = Val(splSaveText(55))
        Dim tmp_Col56 As Integer = Val(splSaveText(56))
        Dim tmp_Col57 As Integer = Val(splSaveText(57))
        Dim tmp_Col58 As Integer = Val(splSaveText(58))
        ' Motor values as Integers. Each one is checked against the motor limit in its own block
        ' below.
        Dim tmp_MotorFrontRight As Integer = Val(splSaveText(59))
        Dim tmp_MotorFrontLeft As Integer = Val(splSaveText(60))
        Dim tmp_MotorBackLeft As Integer = Val(splSaveText(61))
        Dim tmp_MotorBackRight As Integer = Val(splSaveText(62))
        Dim tmp_Col63 As Integer = Val(splSaveText(63))
        Dim tmp_Col64 As Integer = Val(splSaveText(64))
        Dim tmp_Col65 As Integer = Val(splSaveText(65))
        Dim tmp_Col66 As Integer = Val(splSaveText(66))
        ' Stick values. The sign gives the direction, and the magnitude divided by 100 gives the
        ' percentage in the stick texts.
        Dim tmp_StickAileron As Integer = Val(splSaveText(67))
        Dim tmp_StickElevator As Integer = Val(splSaveText(68))
        Dim tmp_StickThrottle As Integer = Val(splSaveText(69))
        Dim tmp_StickRudder As Integer = Val(splSaveText(70))
        ' Control status. It selects the tracked mode distance and indexes the six-entry name
        ' table in the change detection.
        Dim tmp_KopterControllStatus As Integer = Val(splSaveText(71))
        Dim tmp_IMUTemp As Integer = Val(splSaveText(72))
        ' Flight mode. Values 1 and 2 have distance trackers, and the value indexes a three-entry
        ' name table.
        Dim tmp_FlugModus As Integer = Val(splSaveText(73))
        Dim tmp_FlyMode As String = splSaveText(74)
        ' Copter status as text. The takeoff test reads it with Val, the header seeds use CInt,
        ' and the change detection uses CDbl and CInt.
        Dim tmp_KopterStatus As String = splSaveText(75)
        Dim tmp_FlyRegime As String = splSaveText(76)
        ' Navigation mode. Values 1 to 4 have distance trackers, and the value indexes a
        ' five-entry name table.
        Dim tmp_NavigationModus As Integer = Val(splSaveText(77))
        Dim tmp_NavModeText As String = splSaveText(78)

        ' ---- # Vorbereitungen für die Wegpunktliste
        Merk_Longitude = splSaveText(2)
        Merk_Latitude = splSaveText(3)
        Merk_BattSerNr = splSaveText(45)

        ' '--------------------------------------------- Satelliten Bereich

        If tmp_SatsUsed > anzahlSatelliten_Max Then
          anzahlSatelliten_Max = tmp_SatsUsed
        End If

        ' Rows with 0 satellites are ignored here, so a lost fix does not pull the minimum down to
        ' zero.
        If tmp_SatsUsed < anzahlSatelliten_Min And tmp_SatsUsed > 0 Then
          anzahlSatelliten_Min = tmp_SatsUsed
        End If

        '--------------------------------------------- Flughöhe Bereich
        If tmp_Height > MerkFlughöhe Then
          MerkFlughöhe = tmp_Height
        End If

        If tmp_Distance > Entfernung_max Then
          Entfernung_max = tmp_Distance
        End If

        If tmp_Flugstrecke > MerkDistance Then
          MerkDistance = tmp_Flugstrecke
        End If

        If tmp_SpeedMs > MySpeed_max Then
          MySpeed_max = tmp_SpeedMs
        End If

        '------------------------------------------------------------------
        '----------------------- Aufzeichnungsbeginn -----------------------
        '-------------------------------------------------------------------
        If i = 2 And UCase(AuswertungAbMotorstart) = "FALSE" Then

          ' Setting Value above Maximum throws, so the scrollbar follows only when the row lies
          ' inside its range.
          If HScrollBar1.Maximum > i Then

            ' Assigning Value raises the scrollbar's ValueChanged event, so any handler attached
            ' to it runs at this point.
            HScrollBar1.Value = i

          End If

          ' Converting to Long rounds halves to even: 12500 ms gives 12.5, which is stored as 12,
          ' while 13500 ms gives 14.
          Dim tmp_STime1 As Long = (tmp_FlyTimeMs / 1000)

          STime = SecToTime(tmp_STime1)
          ' ETime comes from column 0 and STime from the flight-time column, so the two times can
          ' differ.
          ETime = SecToTime(tmp_Time / 1000)

          tmp_Caption = Format(Val(tmp_BattTemp), "00")

          ' The start heading uses ETime from column 0, while the later "Beginn der Aufzeichnung"
          ' line uses the flight time. Each following detail line is indented by 26 spaces.
          KomplettFlugBericht = KomplettFlugBericht & ETime & "  *** Record-Start *** ( Auswertung : ALL )" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "gefundene Satelliten     :  " & Format(tmp_SatsUsed, "#0") & " SAT's" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & tmp_BattTemp & " °C" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkukapazität            :  " & tmp_BattCapacity & " mAh" & vbNewLine

          ' The "00.00" format forces two integer digits and two decimals: 14.8 prints as 14.80
          ' and 7.5 as 07.50.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 1                  :  " & tmp_BattCell1 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 2                  :  " & tmp_BattCell2 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 3                  :  " & tmp_BattCell3 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 4                  :  " & tmp_BattCell4 & " V" & vbNewLine

          ' tmp_IMUTemp is an Integer, so "##0.0#" always shows one zero decimal; 45, for example,
          ' prints as 45.0.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "IMU-Temperatur           :  " & Format(tmp_IMUTemp, "##0.0#") & " °C" & vbNewLine

          ' With "#####" a value of 0 prints as empty text, while a negative value keeps its minus
          ' sign.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(X)            :  " & Format(tmp_Magx, "#####") & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Y)            :  " & Format(tmp_Magy, "#####") & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Z)            :  " & Format(tmp_Magz, "#####") & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akku Life in %           :  " & tmp_BattLife & " %" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Navigation Modus         :  " & tmp_NavModeText & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Modus               :  " & tmp_FlyMode & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Regime              :  " & tmp_FlyRegime & vbNewLine & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & STime & "  Beginn der Aufzeichnung " & vbNewLine

          ' These values seed the change detection at the end of the loop, so later mode and
          ' status lines compare against row 2 instead of the zero defaults. CInt throws if the
          ' status field is empty or not a number.
          tmp_PCPFlightmode = tmp_NavigationModus
          tmp_FlugModus_origin = tmp_FlugModus
          tmp_KopterStatus_origin = CInt(tmp_KopterStatus)
          tmp_KopterControllStatus_origin = tmp_KopterControllStatus

        End If
        '-------------------------------------------------------------------------
        '----------------------- Fliegen Takeoff ab gehts -----------------------
        '------------------------------------------------------------------------
        If i >= 1 And UCase(AuswertungAbMotorstart) = "TRUE" And T_Flag = 0 Then

          ' Only copter status 2 or 3 starts the flight; status 1 does not. Val reads the leading
          ' number, so the text "3" qualifies and "4" does not.
          If Val(tmp_KopterStatus) >= 2 And Val(tmp_KopterStatus) < 4 Then

            If HScrollBar1.Maximum > i Then

              HScrollBar1.Value = i

            End If

            Dim tmp_STime1 As Long = (tmp_FlyTimeMs / 1000)

            STime = SecToTime(tmp_STime1)

            tmp_Caption = Format(Val(tmp_BattTemp), "00")

            ' Everything appended to KomplettFlugBericht before takeoff is discarded here,
            ' including change lines from earlier rows. Entries already added to FlugberichtGo and
            ' ListView3 for those rows remain.
            KomplettFlugBericht = ""
            ' This is set before Continue For so the takeoff header is written only once per call.
            T_Flag = 1
            ' Unlike the ALL header, this heading carries the flight time STime instead of the
            ' column 0 time.
            KomplettFlugBericht = KomplettFlugBericht & STime & "  *** Flug-Start *** ( Auswertung : ab TakeOFF )" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "gefundene Satelliten     :  " & Format(tmp_SatsUsed, "#0") & " SAT's" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & tmp_BattTemp & " °C" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkukapazität            :  " & tmp_BattCapacity & " mAh" & vbNewLine

            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 1                  :  " & tmp_BattCell1 & " V" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 2                  :  " & tmp_BattCell2 & " V" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 3                  :  " & tmp_BattCell3 & " V" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 4                  :  " & tmp_BattCell4 & " V" & vbNewLine

            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "IMU-Temperatur           :  " & Format(tmp_IMUTemp, "##0.0#") & " °C" & vbNewLine

            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(X)            :  " & Format(tmp_Magx, "#####") & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Y)            :  " & Format(tmp_Magy, "#####") & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Z)            :  " & Format(tmp_Magz, "#####") & vbNewLine

            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akku Life in %           :  " & tmp_BattLife & " %" & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Navigation Modus         :  " & tmp_NavModeText & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Modus               :  " & tmp_FlyMode & vbNewLine
            KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Regime              :  " & tmp_FlyRegime & vbNewLine & vbNewLine

            KomplettFlugBericht = KomplettFlugBericht & STime & "  Beginn der Aufzeichnung " & vbNewLine

            ' The same seeding as in the ALL header, so the first change line after takeoff
            ' compares against the takeoff row.
            tmp_PCPFlightmode = tmp_NavigationModus
            tmp_FlugModus_origin = tmp_FlugModus
            tmp_KopterStatus_origin = CInt(tmp_KopterStatus)
            tmp_KopterControllStatus_origin = tmp_KopterControllStatus

            ' The takeoff row itself skips the event checks, the change lines and the end summary.
            ' If it is the last row, no Record-Ende is written.
            Continue For

          End If

        End If

        '----------------------------------------------------------------------------- Gliederung Anfang #######################
        ' Gliederung beginnt nach den Kopterstart bzw. Flugstart (via Schubhebel)
        If i > 2 And i <= numberOfLines - 1 Then

          '----------------------------- Zeit ---------------------------------------------------------
          STime = SecToTime(tmp_FlyTimeMs / 1000)
          ETime = SecToTime(tmp_Time / 1000)

          '----------------------------- Sticks ---------------------------------------------------------
          If tmp_StickElevator > 0 Then
            ' A raw value of 6600 prints as "66% thrust". The format shows no decimals.
            tmp_Pitch_String = "Stick Forward Flight " & Format(tmp_StickElevator / 100, "##0") & "% thrust"
          ElseIf tmp_StickElevator < 0 Then
            ' The value is negated before the division so the text shows a positive number: -3300
            ' gives "33% thrust".
            tmp_Pitch_String = "Stick Backward Flight " & Format((tmp_StickElevator * -1) / 100, "##0") & "% thrust"
          Else
            tmp_Pitch_String = "neutral"
          End If

          If tmp_StickAileron > 0 Then
            tmp_Roll_String = "Stick Roll Rightflight " & Format(tmp_StickAileron / 100, "##0") & "% thrust"
          ElseIf tmp_StickAileron < 0 Then
            tmp_Roll_String = "Stick Roll Leftflight " & Format((tmp_StickAileron * -1) / 100, "##0") & "% thrust"
          Else
            tmp_Roll_String = "neutral"
          End If

          If tmp_StickRudder > 0 Then
            tmp_Yaw_String = "Stick Rotation to the right vertical axis " & Format(tmp_StickRudder / 100, "##0") & "% thrust"
          ElseIf tmp_StickRudder < 0 Then
            tmp_Yaw_String = "Stick Rotation to the left vertical axis " & Format((tmp_StickRudder * -1) / 100, "##0") & "% thrust"
          Else
            tmp_Yaw_String = "neutral"
          End If

          If tmp_StickThrottle > 0 Then
            tmp_Throttle_String = "Stick Ascend " & Format(tmp_StickThrottle / 100, "##0") & "% thrust"
          ElseIf tmp_StickThrottle < 0 Then
            tmp_Throttle_String = "Stick Descend " & Format((tmp_StickThrottle * -1) / 100, "##0") & "% thrust"
          Else
            tmp_Throttle_String = "neutral"
          End If

          ' The rudder is not part of this test. Because tmp_Height is an Integer, "greater than
          ' 2" means at least 3 m.
          If tmp_StickThrottle = 0 And tmp_StickAileron = 0 And tmp_StickElevator = 0 And tmp_Height > 2 Then
            ' "TRUE " carries a trailing space so that it has the same width as "FALSE" in the
            ' detail blocks.
            tmp_Hover = "TRUE "
          Else
            tmp_Hover = "FALSE"
          End If

          '----------------------------- Flugstrecken je Modus ---------------------------------------------------------
          If tmp_KopterControllStatus = 2 Then
            ' In this single-line If only the start is guarded; the Aktiv flag is set again on
            ' every row in the mode.
            If Positioning_Aktiv = 0 Then Positioning_Start = Val(splSaveText(28)) + 0.1
            Positioning_Aktiv = 1
          Else
            ' Start > 0 is the test for an open segment. The 0.1 added at entry makes it hold even
            ' when the reading at entry was 0.
            If Positioning_Start > 0 Then
              ' Entering the mode at a reading of 120 stores 120.1. Leaving at 180 adds 59.9 to
              ' the total, so each segment comes out 0.1 short.
              ZielPosistionDistance += Val(splSaveText(28)) - Positioning_Start
              Positioning_Start = 0
            End If
            Positioning_Aktiv = 0
          End If

          If tmp_KopterControllStatus = 1 Then
            If Attitude_Aktiv = 0 Then Attitude_Start = Val(splSaveText(28)) + 0.1
            Attitude_Aktiv = 1
          Else
            If Attitude_Start > 0 Then
              AttitudeDistance += Val(splSaveText(28)) - Attitude_Start
              Attitude_Start = 0
            End If
            Attitude_Aktiv = 0
          End If

          If tmp_KopterControllStatus = 0 Then
            If FreeFly_Aktiv = 0 Then FreeFly_Start = Val(splSaveText(28)) + 0.1
            FreeFly_Aktiv = 1
          Else
            If FreeFly_Start > 0 Then
              FreeFlyDistance += Val(splSaveText(28)) - FreeFly_Start
              FreeFly_Start = 0
            End If
            FreeFly_Aktiv = 0
          End If

          ' Navigation modes 1 to 4 each have a tracker, and mode 0 has none. Control, navigation
          ' and flight mode trackers run side by side, so one row can add to several totals at
          ' once.
          If tmp_NavigationModus = 2 Then
            If WayPoint_Aktiv = 0 Then WayPoint_Start = Val(splSaveText(28)) + 0.1
            WayPoint_Aktiv = 1
          Else
            If WayPoint_Start > 0 Then
              WayPointDistance += Val(splSaveText(28)) - WayPoint_Start
              WayPoint_Start = 0
            End If
            WayPoint_Aktiv = 0
          End If

          If tmp_NavigationModus = 3 Then
            If FollowMe_Aktiv = 0 Then FollowMe_Start = Val(splSaveText(28)) + 0.1
            FollowMe_Aktiv = 1
          Else
            If FollowMe_Start > 0 Then
              FollowMeDistance += Val(splSaveText(28)) - FollowMe_Start
              FollowMe_Start = 0
            End If
            FollowMe_Aktiv = 0
          End If

          If tmp_NavigationModus = 4 Then
            If HotPoint_Aktiv = 0 Then HotPoint_Start = Val(splSaveText(28)) + 0.1
            HotPoint_Aktiv = 1
          Else
            If HotPoint_Start > 0 Then
              HotPointDistance += Val(splSaveText(28)) - HotPoint_Start
              HotPoint_Start = 0
            End If
            HotPoint_Aktiv = 0
          End If

          If tmp_NavigationModus = 1 Then
            If GoHome_Aktiv = 0 Then GoHome_Start = Val(splSaveText(28)) + 0.1
            GoHome_Aktiv = 1
          Else
            If GoHome_Start > 0 Then
              GoHomeDistance += Val(splSaveText(28)) - GoHome_Start
              GoHome_Start = 0
            End If
            GoHome_Aktiv = 0
          End If

          ' Flight modes 1 and 2 use the same start-and-close scheme on column 73.
          If tmp_FlugModus = 1 Then
            If Atti_Aktiv = 0 Then Atti_Start = Val(splSaveText(28)) + 0.1
            Atti_Aktiv = 1
          Else
            If Atti_Start > 0 Then
              AttiDistance += Val(splSaveText(28)) - Atti_Start
              Atti_Start = 0
            End If
            Atti_Aktiv = 0
          End If

          If tmp_FlugModus = 2 Then
            If GpsAtti_Aktiv = 0 Then GpsAtti_Start = Val(splSaveText(28)) + 0.1
            GpsAtti_Aktiv = 1
          Else
            If GpsAtti_Start > 0 Then
              GpsAttiDistance += Val(splSaveText(28)) - GpsAtti_Start
              GpsAtti_Start = 0
            End If
            GpsAtti_Aktiv = 0
          End If

          '------------------------- fl --------------------------------------------------------
          If tmp_MotorFrontLeft <= Val(W_Motordrehzahl) And tmp_MotorFrontLeft > 50 Then

            ' Below this height an open episode is neither extended nor closed; it stays open
            ' until the motor leaves the range.
            If tmp_Height >= 1.5 Then

              ' A value exactly at the limit keeps the episode open, but it blanks the motor name
              ' and stores no value. If the first row of an episode equals the limit, the reported
              ' value therefore stays 0.
              If tmp_MotorFrontLeft < Val(W_Motordrehzahl) Then
                MotorFigure_L = "Motor Front Left"

                If MerkStart_Motor_L = "" Then

                  ' Only the first value of the episode is kept; later, lower values do not
                  ' replace it.
                  MerkMotor_Wert_L = tmp_MotorFrontLeft

                End If

              Else

                MotorFigure_L = ""

              End If

              ' The start time is taken on the first in-range row at 1.5 m or more, even when that
              ' row's value equals the limit.
              If MerkStart_Motor_L = "" Then

                MerkStart_Motor_L = STime

              End If

            End If
          Else

            ' The episode closes on the first row outside the range, whatever the height. The
            ' other three motors are shown with values from this closing row, and the flagged
            ' motor with its stored value. An episode still open on the last row is not reported.
            If MerkStart_Motor_L <> "" Then

              ' The end time is the flight time of the first row outside the range, so the
              ' reported interval includes that row.
              MerkEnde_Motor_L = STime

              ' The row number after "DS :" belongs to the closing row, not the opening row.
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Motor_L & " - " & MerkEnde_Motor_L & vbNewLine & _
              " * Motordrehzahl <= Limit (" & W_Motordrehzahl & ") *  Motor läuft zu langsam DS : " & Format(i, "####0") & vbNewLine & vbNewLine

              ' This name is empty when the last in-range row at 1.5 m or more was exactly at the
              ' limit.
              FlugberichtGo.Text = FlugberichtGo.Text & "Motordrehzahl <= Limit      : " & MotorFigure_L & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Right      : " & Format(tmp_MotorFrontRight, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Left       : " & Format(MerkMotor_Wert_L, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Right       : " & Format(tmp_MotorBackRight, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Left        : " & Format(tmp_MotorBackLeft, "####0") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              ' The current label text is read back with Val, so a label that does not start with
              ' a number restarts the count at 1.
              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              ' Update repaints the label at once, so the count is visible while the loop is still
              ' running.
              Counter_Criticals.Update()

              With ListView3
                ' Details is set on each add; the view does not change after the first event.
                .View = View.Details
                With .Items.Add(MerkStart_Motor_L & " - " & MerkEnde_Motor_L)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Motordrehzahl " & MotorFigure_L & " <= Limit")
                  .SubItems.Add(W_Motordrehzahl)
                  ' "#0.0#" adds one zero decimal to an Integer: 980 shows as 980.0.
                  .SubItems.Add(Format(MerkMotor_Wert_L, "#0.0#"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  ' "0000" zero-pads the row number: 37 becomes 0037, while 12345 keeps all five
                  ' digits.
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            ' This reset runs on every row outside the range, so the next episode starts with
            ' empty start, end and value.
            MotorFlag = 0
            MerkStart_Motor_L = ""
            MerkEnde_Motor_L = ""
            MerkMotor_Wert_L = 0

          End If

          '------------------------- fr --------------------------------------------------------
          If tmp_MotorFrontRight <= Val(W_Motordrehzahl) And tmp_MotorFrontRight > 50 Then

            ' tmp_Height is an Integer, so the 1.5 m test passes from 2 m on. A height of 1 leaves
            ' an episode untouched, and a height of 2 opens or extends it.
            If tmp_Height >= 1.5 Then
              If tmp_MotorFrontRight < Val(W_Motordrehzahl) Then
                MotorFigure_R = "Motor Front Right"

                If MerkStart_Motor_R = "" Then

                  MerkMotor_Wert_R = tmp_MotorFrontRight

                End If

              Else

                MotorFigure_R = ""

              End If

              If MerkStart_Motor_R = "" Then

                MerkStart_Motor_R = STime

              End If
            End If

          Else

            ' The closing row is the first one where front-right is 50 or less or above the limit,
            ' at any height.
            If MerkStart_Motor_R <> "" Then

              MerkEnde_Motor_R = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Motor_R & " - " & MerkEnde_Motor_R & vbNewLine & _
              " * Motordrehzahl <= Limit (" & W_Motordrehzahl & ") *  Motor läuft zu langsam DS : " & Format(i, "####0") & vbNewLine & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Motordrehzahl <= Limit      : " & MotorFigure_R & vbNewLine
              ' The front-right value is the stored first value here, while the other three motors
              ' show the closing row's values.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Right      : " & Format(MerkMotor_Wert_R, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Left       : " & Format(tmp_MotorFrontLeft, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Right       : " & Format(tmp_MotorBackRight, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Left        : " & Format(tmp_MotorBackLeft, "####0") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_Motor_R & " - " & MerkEnde_Motor_R)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Motordrehzahl " & MotorFigure_R & " <= Limit")
                  .SubItems.Add(W_Motordrehzahl)
                  .SubItems.Add(Format(MerkMotor_Wert_R, "#0.0#"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            MotorFlag = 0
            MerkStart_Motor_R = ""
            MerkEnde_Motor_R = ""
            MerkMotor_Wert_R = 0

          End If

          '------------------------- bl --------------------------------------------------------
          If tmp_MotorBackLeft <= Val(W_Motordrehzahl) And tmp_MotorBackLeft > 50 Then

            If tmp_Height >= 1.5 Then
              If tmp_MotorBackLeft < Val(W_Motordrehzahl) Then
                MotorFigure_Bl = "Motor Back Left"
                If MerkStart_Motor_Bl = "" Then
                  MerkMotor_Wert_Bl = tmp_MotorBackLeft
                End If
              Else
                MotorFigure_Bl = ""
              End If
              If MerkStart_Motor_Bl = "" Then
                MerkStart_Motor_Bl = STime
              End If
            End If
          Else

            If MerkStart_Motor_Bl <> "" Then

              MerkEnde_Motor_Bl = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Motor_Bl & " - " & MerkEnde_Motor_Bl & vbNewLine & _
              " * Motordrehzahl <= Limit (" & W_Motordrehzahl & ") *  Motor läuft zu langsam DS : " & Format(i, "####0") & vbNewLine & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Motordrehzahl <= Limit      : " & MotorFigure_Bl & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Right      : " & Format(tmp_MotorFrontRight, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Left       : " & Format(tmp_MotorFrontLeft, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Right       : " & Format(tmp_MotorBackRight, "####0") & vbNewLine
              ' The back-left value is the stored first value; the others come from the closing
              ' row.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Left        : " & Format(MerkMotor_Wert_Bl, "####0") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_Motor_Bl & " - " & MerkEnde_Motor_Bl)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Motordrehzahl " & MotorFigure_Bl & " <= Limit")
                  .SubItems.Add(W_Motordrehzahl)
                  .SubItems.Add(Format(MerkMotor_Wert_Bl, "#0.0#"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            MotorFlag = 0
            MerkStart_Motor_Bl = ""
            MerkEnde_Motor_Bl = ""
            MerkMotor_Wert_Bl = 0

          End If

          '------------------------- br --------------------------------------------------------
          If tmp_MotorBackRight <= Val(W_Motordrehzahl) And tmp_MotorBackRight > 50 Then

            If tmp_Height >= 1.5 Then
              If tmp_MotorBackRight < Val(W_Motordrehzahl) Then
                MotorFigure_Br = "Motor Back Right"

                If MerkStart_Motor_Br = "" Then

                  MerkMotor_Wert_Br = tmp_MotorBackRight

                End If

              Else

                MotorFigure_Br = ""
              End If

              If MerkStart_Motor_Br = "" Then

                MerkStart_Motor_Br = STime

              End If
            End If
          Else
            If MerkStart_Motor_Br <> "" Then
              MerkEnde_Motor_Br = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Motor_Br & " - " & MerkEnde_Motor_Br & vbNewLine & _
              " * Motordrehzahl <= Limit (" & W_Motordrehzahl & ") *  Motor läuft zu langsam DS : " & Format(i, "####0") & vbNewLine & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Motordrehzahl <= Limit      : " & MotorFigure_Br & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Right      : " & Format(tmp_MotorFrontRight, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Front Left       : " & Format(tmp_MotorFrontLeft, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Right       : " & Format(MerkMotor_Wert_Br, "####0") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Motor Back Left        : " & Format(tmp_MotorBackLeft, "####0") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_Motor_Br & " - " & MerkEnde_Motor_Br)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Motordrehzahl " & MotorFigure_Br & " <= Limit")
                  .SubItems.Add(W_Motordrehzahl)
                  .SubItems.Add(Format(MerkMotor_Wert_Br, "#0.0#"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            MotorFlag = 0
            MerkStart_Motor_Br = ""
            MerkEnde_Motor_Br = ""
            MerkMotor_Wert_Br = 0

          End If

          '------------------------- Satelliten  Anzahl --------------------------------------------------------
          If tmp_SatsUsed <= Val(K_Sats) And tmp_SatsUsed > 1 Then

            If MerkStart_Sats_U = "" Then

              MerkStart_Sats_U = STime
              ' The count from the opening row is kept, not the lowest count seen during the
              ' episode.
              MerkWert_Sats_U = tmp_SatsUsed

            End If

          Else

            ' The first row outside the range closes the episode. Its flight time becomes the end
            ' time, and its values fill the block, apart from the stored count.
            If MerkStart_Sats_U <> "" Then

              MerkEnde_Sats_U = STime

              ' The heading shows the start and end flight times, and UCase puts the label text in
              ' capitals.
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Sats_U & " - " & MerkEnde_Sats_U & UCase(" * wenig Satelliten *") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(MerkWert_Sats_U, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              ' Low satellites count as a warning, not as a critical event.
              Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
              Counter_Warnungen.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_Sats_U & " - " & MerkEnde_Sats_U)
                  .SubItems.Add(STime)
                  .SubItems.Add("Warning")
                  .SubItems.Add("Satellitenanzahl < Mindestvorgabe ")
                  .SubItems.Add(K_Sats)
                  .SubItems.Add(Format(MerkWert_Sats_U, "#0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            MerkStart_Sats_U = ""
            MerkEnde_Sats_U = ""
            MerkWert_Sats_U = 0

          End If

          ' Select Case takes the first matching case, so where the two limits overlap the high
          ' branch wins. Temperatures of 0 or below match neither limit case. Both branches share the
          ' same start and value variables, so a high phase followed by a low phase keeps the
          ' first start time and the first value.
          Select Case Val(tmp_BattTemp)
            '------------------------- Akku Temperatur HIGH --------------------------------------------------------
            Case Is > Wk_AkkuTemp

              ' The first reading is stored as an Integer, rounded from Val of the text.
              If MerkStart_Akku = "" Then

                MerkStart_Akku = STime
                MerkWert_Akku = Val(tmp_BattTemp)

              End If

              ' Reported when the last row is itself in this range. An excursion that ends before
              ' the last row is reported by Case Else on the first row back in the normal range.
              If i = numberOfLines - 1 And MerkStart_Akku <> "" Then

                ' Start and end times are the same when the episode opened on this last row.
                MerkEnde_Akku = STime

                FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Akku & " - " & MerkEnde_Akku & " * Akkutemperatur >= Limit (" & Wk_AkkuTemp & " ) *" & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         :  " & Format(tmp_SatsUsed, "00") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
                ' The detail block prints the stored first value, while the table row prints the
                ' temperature of the last row.
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & Format(MerkWert_Akku, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

                Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")

                Counter_Criticals.Update()

                With ListView3
                  .View = View.Details
                  With .Items.Add(MerkStart_Akku & " - " & MerkEnde_Akku)
                    .SubItems.Add(STime)
                    .SubItems.Add("Critical")
                    .SubItems.Add("Akkutemperatur zu hoch ")
                    .SubItems.Add(Wk_AkkuTemp)
                    .SubItems.Add(Format(Val(tmp_BattTemp), "##0"))
                    .SubItems.Add(tmp_LogLatitude)
                    .SubItems.Add(tmp_LogLongitude)
                    .SubItems.Add(Format(i, "0000"))
                  End With
                  .Update()
                End With

                MerkStart_Akku = ""
                MerkEnde_Akku = ""
                MerkWert_Akku = 0

              End If

              '------------------------- Akku Temperatur LOW --------------------------------------------------------
            Case 1 To Kk_AkkuTemp

              ' The low branch covers 1 up to Kk_AkkuTemp inclusive. With a limit of 10, a reading
              ' of 10 matches. A reading of 10.4 falls to Case Else when the high limit is above
              ' it, and 0.5 matches neither limit branch.
              If MerkStart_Akku = "" Then
                MerkStart_Akku = STime
                MerkWert_Akku = Val(tmp_BattTemp)
              End If

              If i = numberOfLines - 1 And MerkStart_Akku <> "" Then

                MerkEnde_Akku = STime

                FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Akku & " - " & MerkEnde_Akku & " * Akkutemperatur <= Limit (" & Kk_AkkuTemp & " ) *" & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         :  " & Format(tmp_SatsUsed, "00") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & Format(MerkWert_Akku, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

                Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                Counter_Criticals.Update()

                With ListView3
                  .View = View.Details
                  With .Items.Add(MerkStart_Akku & " - " & MerkEnde_Akku)
                    .SubItems.Add(STime)
                    .SubItems.Add("Critical")
                    .SubItems.Add("Akkutemperatur zu gering ")
                    .SubItems.Add(Kk_AkkuTemp)
                    .SubItems.Add(Format(Val(tmp_BattTemp), "##0"))
                    .SubItems.Add(tmp_LogLatitude)
                    .SubItems.Add(tmp_LogLongitude)
                    .SubItems.Add(Format(i, "0000"))
                  End With
                  .Update()
                End With

                MerkStart_Akku = ""
                MerkEnde_Akku = ""
                MerkWert_Akku = 0

              End If

            ' Case Else takes normal readings, readings of 0 or below, and readings between 0 and
            ' 1. Any of these closes an open battery temperature episode.
            Case Else

              ' An open episode closes on the first row back in the normal range.
              If MerkStart_Akku <> "" Then

                MerkEnde_Akku = STime

                ' High or low is decided by comparing the stored first value with the low limit.
                ' With Kk_AkkuTemp at 10, a stored 45 is reported as too high and a stored 5 as
                ' too low.
                If MerkWert_Akku > Kk_AkkuTemp Then
                  FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Akku & " - " & MerkEnde_Akku & " * Akkutemperatur >= Limit (" & Wk_AkkuTemp & " ) *" & vbNewLine
                Else
                  FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_Akku & " - " & MerkEnde_Akku & " * Akkutemperatur <= Limit (" & Kk_AkkuTemp & " ) *" & vbNewLine
                End If
                FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         :  " & Format(tmp_SatsUsed, "00") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & Format(MerkWert_Akku, "##0.0#") & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
                FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

                Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
                Counter_Criticals.Update()

                With ListView3
                  .View = View.Details
                  With .Items.Add(MerkStart_Akku & " - " & MerkEnde_Akku)
                    .SubItems.Add(STime)
                    .SubItems.Add("Critical")
                    If MerkWert_Akku > Kk_AkkuTemp Then
                      .SubItems.Add("Akkutemperatur zu hoch ")
                      .SubItems.Add(Wk_AkkuTemp)
                    Else
                      .SubItems.Add("Akkutemperatur zu gering ")
                      .SubItems.Add(Kk_AkkuTemp)
                    End If
                    ' Unlike the two last-row reports, this table row shows the stored first value
                    ' rather than the current one.
                    .SubItems.Add(Format(MerkWert_Akku, "##0"))
                    .SubItems.Add(tmp_LogLatitude)
                    .SubItems.Add(tmp_LogLongitude)
                    .SubItems.Add(Format(i, "0000"))
                  End With
                  .Update()
                End With

                MerkStart_Akku = ""
                MerkEnde_Akku = ""
                MerkWert_Akku = 0

              End If

          End Select

          '------------------------- Imu Temperatur --------------------------------------------------------
          If (tmp_IMUTemp > Val(K_IMUTemp) And tmp_IMUTemp > 0) Or MerkStart_ImuTemp <> "" Then

            If MerkStart_ImuTemp = "" Then

              MerkStart_ImuTemp = STime

              MerkWert_ImuTemp = tmp_IMUTemp

            End If

            ' An open episode also closes on the first row back at or below the limit.
            If (i = numberOfLines - 1 Or Not (tmp_IMUTemp > Val(K_IMUTemp) And tmp_IMUTemp > 0)) And MerkStart_ImuTemp <> "" Then

              ' On a last-row close while still above the limit, the end time is that row's flight
              ' time. On a normal close it is the flight time of the first row back at or below
              ' the limit.
              MerkEnde_ImuTemp = STime

              ' The entry shows the IMU temperature of the closing row, which on a normal close is
              ' already at or below the limit.
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_ImuTemp & " - " & MerkEnde_ImuTemp & " * IMU-Temperatur >= Limit (" & K_IMUTemp & ") * " & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_ImuTemp & " - " & MerkEnde_ImuTemp)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Prozessortemperatur zu hoch ")
                  .SubItems.Add(K_IMUTemp)
                  .SubItems.Add(Format(tmp_IMUTemp, "##0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

              MerkStart_ImuTemp = ""
              MerkEnde_ImuTemp = ""
              MerkWert_ImuTemp = 0

            End If
          End If

          '------------------------- Flughöhe --------------------------------------------------------
          If tmp_Height > Val(Limits_maxHöhe) Then
            If MerkStart_OutHeight = "" Then
              MerkStart_OutHeight = STime
              MerkWert_OutHeight = tmp_Height
            End If

            ' An episode still open on the last row is reported from that row, with the end time
            ' equal to that row's flight time.
            If i = numberOfLines - 1 And MerkStart_OutHeight <> "" Then

              MerkEnde_OutHeight = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_OutHeight & " - " & MerkEnde_OutHeight & " * Flughöhe >= Limit (" & Limits_maxHöhe & ") *" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              ' The detail block shows the height from the opening row, while the table row shows
              ' the height at closing.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(MerkWert_OutHeight, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
              Counter_Warnungen.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_OutHeight & " - " & MerkEnde_OutHeight)
                  .SubItems.Add(STime)
                  .SubItems.Add("Warning")
                  .SubItems.Add("Flughöhe >= Limit ")
                  .SubItems.Add(Limits_maxHöhe)
                  .SubItems.Add(Format(tmp_Height, "##0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

              MerkStart_OutHeight = ""
              MerkEnde_OutHeight = ""
              MerkWert_OutHeight = 0

            End If
          Else
            ' The first row at or below the limit closes the episode. Its values fill the detail
            ' block, except for the stored height.
            If MerkStart_OutHeight <> "" Then
              MerkEnde_OutHeight = STime
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_OutHeight & " - " & MerkEnde_OutHeight & " * Flughöhe >= Limit (" & Limits_maxHöhe & ") *" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(MerkWert_OutHeight, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
              Counter_Warnungen.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_OutHeight & " - " & MerkEnde_OutHeight)
                  .SubItems.Add(STime)
                  .SubItems.Add("Warning")
                  .SubItems.Add("Flughöhe >= Limit ")
                  .SubItems.Add(Limits_maxHöhe)
                  .SubItems.Add(Format(tmp_Height, "##0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With
            End If
            MerkStart_OutHeight = ""
            MerkEnde_OutHeight = ""
            MerkWert_OutHeight = 0
          End If

          '------------------------- max. Radius --------------------------------------------------------
          If Val(splSaveText(27)) > Val(Limits_maxRadius) And Val(splSaveText(27)) > 0 Then

            If MerkStart_OutRadius = "" Then
              MerkStart_OutRadius = STime
              ' CInt rounds halves to even.
              MerkWert_OutRadius = CInt(Val(splSaveText(27)))
            End If

            If i = numberOfLines - 1 And MerkStart_OutRadius <> "" Then

              ' An episode opened on the last row reports identical start and end times.
              MerkEnde_OutRadius = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_OutRadius & " - " & MerkEnde_OutRadius & " * Entfernung zum HomePoint >= Limit (" & Limits_maxRadius & ") *" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              ' The detail block shows the stored opening distance, and the table's Ist column
              ' shows the same stored value.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(MerkWert_OutRadius, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
              Counter_Warnungen.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_OutRadius & " - " & MerkEnde_OutRadius)
                  .SubItems.Add(STime)
                  .SubItems.Add("Warning")
                  .SubItems.Add("Entfernung zum HomePoint >= Limit ")
                  .SubItems.Add(Limits_maxRadius)
                  .SubItems.Add(Format(MerkWert_OutRadius, "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

              MerkStart_OutRadius = ""
              MerkEnde_OutRadius = ""
              MerkWert_OutRadius = 0

            End If
          Else
            ' The first row at or below the radius limit closes the episode, and the reset below
            ' clears the state.
            If MerkStart_OutRadius <> "" Then
              MerkEnde_OutRadius = STime
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_OutRadius & " - " & MerkEnde_OutRadius & " * Entfernung zum HomePoint >= Limit (" & Limits_maxRadius & ") *" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(MerkWert_OutRadius, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Warnungen.Text = Format(Val(Counter_Warnungen.Text) + 1, "##0")
              Counter_Warnungen.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_OutRadius & " - " & MerkEnde_OutRadius)
                  .SubItems.Add(STime)
                  .SubItems.Add("Warning")
                  .SubItems.Add("Entfernung zum HomePoint >= Limit ")
                  .SubItems.Add(Limits_maxRadius)
                  .SubItems.Add(Format(MerkWert_OutRadius, "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With
            End If
            MerkStart_OutRadius = ""
            MerkEnde_OutRadius = ""
            MerkWert_OutRadius = 0
          End If

          '------------------------- LiPoZellen --------------------------------------------------------
          If Val(tmp_BattVoltage) < 4 * Val(K_AkkuCellSp) And Val(tmp_BattVoltage) > 0 Then

            ' Output from Debug.WriteLine appears only in builds compiled with the DEBUG symbol.
            Debug.WriteLine(Format(Val(tmp_BattVoltage), "####.##"))

            If MerkStart_LiPoZellen = "" Then
              MerkStart_LiPoZellen = STime
              ' CInt on the text rounds to whole volts and throws when the field is not a plain
              ' number.
              MerkWert_LiPoZellen = CInt(tmp_BattVoltage)
            End If

            If i = numberOfLines - 1 And MerkStart_LiPoZellen <> "" Then
              ' The start time is that of the first qualifying row anywhere earlier in the run,
              ' even if the voltage recovered in between.
              MerkEnde_LiPoZellen = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_LiPoZellen & " - " & MerkEnde_LiPoZellen & UCase(" * Gesamtspannung kritisch *") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              ' The stored value is an Integer, so this prints whole volts with zero decimals: 14
              ' shows as 14.00.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(MerkWert_LiPoZellen), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_LiPoZellen & " - " & MerkEnde_LiPoZellen)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Gesamtspannung kritisch")
                  ' The Limit column shows the per-cell limit, not the pack threshold derived from
                  ' it.
                  .SubItems.Add(K_AkkuCellSp)
                  ' The voltage is divided by 4 for the per-cell average and then rounded by
                  ' "###0", so 14.8 V shows as 4.
                  .SubItems.Add(Format(Val(tmp_BattVoltage) / 4, "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

              MerkStart_LiPoZellen = ""
              MerkEnde_LiPoZellen = ""
              MerkWert_LiPoZellen = 0

            End If
          End If

          '------------------------- LiPo Kapazität --------------------------------------------------------
          If Val(tmp_ConsumedCap) <= Val(K_AkkuCapacity) And Val(tmp_ConsumedCap) > 0 Then

            If MerkStart_LiPoKapazu = "" Then
              MerkStart_LiPoKapazu = STime
              ' CInt rounds the text to a whole number and throws when it is not a plain number.
              MerkWert_LiPoKapazu = CInt(tmp_ConsumedCap)
            End If

            If i = numberOfLines - 1 And MerkStart_LiPoKapazu <> "" Then
              ' The start may come from a much earlier row, because nothing clears it before the
              ' last row.
              MerkEnde_LiPoKapazu = STime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_LiPoKapazu & " - " & MerkEnde_LiPoKapazu & UCase(" * Akku Kapazität kritisch *") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              ' "###0.0#" shows one zero decimal for the stored Integer: 1850 prints as 1850.0.
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & Format(MerkWert_LiPoKapazu, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_LiPoKapazu & " - " & MerkEnde_LiPoKapazu)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Akku Kapazität kritisch")
                  .SubItems.Add(K_AkkuCapacity)
                  .SubItems.Add(Format(Val(tmp_ConsumedCap), "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

              MerkStart_LiPoKapazu = ""
              MerkEnde_LiPoKapazu = ""
              MerkWert_LiPoKapazu = 0

            End If
          End If

          '------------------------- Keine Longitude bzw. Latitude oder Empfang - I_F(optional)= 4 --------------------------------------------------------
          If Math.Abs(Val(tmp_LogLongitude)) < 1 Or Math.Abs(Val(tmp_LogLatitude)) < 1 Or tmp_KopterControllStatus = 4 Then
            VerlustCountGPS_Start = VerlustCountGPS_Start + 1
            If VerlustCountGPS_Start = 1 Then
              MerkStart_GPSCut = ETime
            End If
          Else

            ' The episode closes on the first row with both coordinates at 1 or above in absolute
            ' value and a control status other than 4.
            If MerkStart_GPSCut <> "" Then

              ' The end time is also ETime, so this interval is in the column 0 timebase, while
              ' the table's Flugzeit column holds STime.
              MerkEnde_GPSCut = ETime

              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_GPSCut & " - " & MerkEnde_GPSCut & UCase(" * GPS/Funk Signalverlust *") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              ' "##" prints a control status of 0 as empty text.
              FlugberichtGo.Text = FlugberichtGo.Text & "Control:modeSwitch          : " & Format(tmp_KopterControllStatus, "##") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_GPSCut & " - " & MerkEnde_GPSCut)
                  .SubItems.Add(STime)
                  .SubItems.Add("Critical")
                  .SubItems.Add("Signalverlust ")
                  ' The Limit column carries fixed text rather than a configured value, and the
                  ' Ist column shows 0 for this event.
                  .SubItems.Add("zul.Koordinate")
                  .SubItems.Add(Format(0, "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            ' This reset runs on every row with coordinates, which also sets the counter back to 0
            ' for the next loss.
            MerkStart_GPSCut = ""
            MerkEnde_GPSCut = ""
            VerlustCountGPS_Start = 0

          End If

          '------------------------- keine Koordinaten oder Speed > 0 --------------------------------------------------------
          If (Math.Abs(Val(tmp_LogLongitude)) < 1 Or Math.Abs(Val(tmp_LogLatitude)) < 1) And tmp_SpeedMs > 0 Then
            VerlustCountGoHome_Start = VerlustCountGoHome_Start + 1
            If VerlustCountGoHome_Start = 1 Then
              ' Start and end use ETime, as in the loss check above.
              MerkStart_AutoPilotVerlust = ETime
            End If
          Else
            If MerkStart_AutoPilotVerlust <> "" Then
              MerkEnde_AutoPilotVerlust = ETime
              FlugberichtGo.Text = FlugberichtGo.Text & MerkStart_AutoPilotVerlust & " - " & MerkEnde_AutoPilotVerlust & UCase(" * Flug im GoHome-Mode *") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "erkannte Satelliten         : " & Format(tmp_SatsUsed, "00") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugzeit (min:sek)     : " & STime & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Longitude              : " & tmp_LogLongitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Latitude               : " & tmp_LogLatitude & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Height (m)             : " & Format(tmp_Height, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Distance (m)           : " & Format(tmp_Distance, "###0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Speed (km/h)           : " & Format(tmp_SpeedMs, "##0.0#") & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Flugmodus              : " & tmp_FlyMode & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Spannung (V)      : " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Capacity (mAh)    : " & tmp_ConsumedCap & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. Akku-Temperatur (°C)   : " & tmp_BattTemp & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "akt. IMU-Temperatur (°C)    : " & Format(tmp_IMUTemp, "##0.0#") & vbNewLine

              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Elevator              : " & tmp_Pitch_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Aileron               : " & tmp_Roll_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Rudder                : " & tmp_Yaw_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "Stick_Throttle              : " & tmp_Throttle_String & vbNewLine
              FlugberichtGo.Text = FlugberichtGo.Text & "is hovering                 : " & tmp_Hover & vbNewLine & vbNewLine

              ' This entry adds to Counter_Criticals, while its table row carries the severity
              ' Hinweis.
              Counter_Criticals.Text = Format(Val(Counter_Criticals.Text) + 1, "##0")
              Counter_Criticals.Update()

              With ListView3
                .View = View.Details
                With .Items.Add(MerkStart_AutoPilotVerlust & " - " & MerkEnde_AutoPilotVerlust)
                  .SubItems.Add(STime)
                  .SubItems.Add("Hinweis")
                  .SubItems.Add("GoHome Flugmodus ")
                  ' The Limit column holds a dash string because this event has no configured
                  ' limit.
                  .SubItems.Add("-------")
                  .SubItems.Add(Format(0, "###0"))
                  .SubItems.Add(tmp_LogLatitude)
                  .SubItems.Add(tmp_LogLongitude)
                  .SubItems.Add(Format(i, "0000"))
                End With
                .Update()
              End With

            End If

            MerkStart_AutoPilotVerlust = ""
            MerkEnde_AutoPilotVerlust = ""
            VerlustCountGoHome_Start = 0

          End If

          '------------------------------------------------------------------------------------ Ende Gliederung

        End If


        ' The change lines run for every non-empty row, including rows 1 and 2 and rows before
        ' takeoff. A navigation value outside 0 to 4 throws when indexing the table.
        If tmp_NavigationModus <> tmp_PCPFlightmode Then

          ' STime is recomputed here because the blocks above may not have set it for rows 1 and
          ' 2.
          STime = SecToTime(tmp_FlyTimeMs / 1000)

          ' Each table is declared inside its own If block, so each one has its own size and the
          ' tables do not clash.
          Dim tmp_Tag_String(4) As String
          tmp_Tag_String(0) = "FreeFly       " '# F
          tmp_Tag_String(1) = "GoHome        " '# A
          tmp_Tag_String(2) = "Waypoint      " '# P
          tmp_Tag_String(3) = "FollowMe      " '# F
          tmp_Tag_String(4) = "HotPoint/Orbit" '# P

          ' A change from mode 0 to 2 prints "FreeFly" and then "Waypoint". The "0000.00" format
          ' pads the height, so 35 becomes 0035.00.
          KomplettFlugBericht = KomplettFlugBericht & STime & " Navigationsmodus von " & tmp_Tag_String(tmp_PCPFlightmode) & "   ---> " & tmp_Tag_String(tmp_NavigationModus) & _
                                "   [ HÖHE: " & Format(tmp_Height, "0000.00") & "m , ENTF: " & Format(tmp_Distance, "0000.00") & "m ]" & vbNewLine

          ' Storing the new mode makes the next change line start from it, so each switch is
          ' reported once.
          tmp_PCPFlightmode = tmp_NavigationModus

        End If


        ' A flight mode value outside 0 to 2 throws when indexing the table.
        If tmp_FlugModus <> tmp_FlugModus_origin Then

          STime = SecToTime(tmp_FlyTimeMs / 1000)

          Dim tmp_Tag_String(2) As String
          tmp_Tag_String(0) = "NULL        " '# n
          tmp_Tag_String(1) = "Atti        " '# G
          tmp_Tag_String(2) = "GPS-Atti    " '# S

          ' The origin is the last reported flight mode, so a switch from 1 to 2 prints Atti and
          ' then GPS-Atti.
          KomplettFlugBericht = KomplettFlugBericht & STime & "        Flugmodus von " & tmp_Tag_String(tmp_FlugModus_origin) & "     ---> " & tmp_Tag_String(tmp_FlugModus) & _
                                "     [ HÖHE: " & Format(tmp_Height, "0000.00") & "m , ENTF: " & Format(tmp_Distance, "0000.00") & "m ]" & vbNewLine

          tmp_FlugModus_origin = tmp_FlugModus
        End If

        ' CDbl throws on empty or non-numeric status text, and a status outside 0 to 4 throws when
        ' indexing the table.
        If CDbl(tmp_KopterStatus) <> tmp_KopterStatus_origin Then

          STime = SecToTime(tmp_FlyTimeMs / 1000)

          ' Statuses 2 and 3 in this table are the values that trigger the takeoff header in TRUE
          ' mode.
          Dim tmp_Tag_String(4) As String
          tmp_Tag_String(0) = "AUS           " '# 0
          tmp_Tag_String(1) = "engineStart   " '# 1
          tmp_Tag_String(2) = "asstTakeOff   " '# 2
          tmp_Tag_String(3) = "autoTakeOff   " '# 3
          tmp_Tag_String(4) = "autoLanding   " '# 4

          ' The old status comes from the stored Integer and the new one from CInt of the text. A
          ' switch from 2 to 4 prints asstTakeOff and then autoLanding.
          KomplettFlugBericht = KomplettFlugBericht & STime & "     Kopterstatus von " & tmp_Tag_String(tmp_KopterStatus_origin) & "   ---> " & tmp_Tag_String(CInt(tmp_KopterStatus)) & _
                                "   [ HÖHE: " & Format(tmp_Height, "0000.00") & "m , ENTF: " & Format(tmp_Distance, "0000.00") & "m ]" & vbNewLine

          tmp_KopterStatus_origin = CInt(tmp_KopterStatus)

        End If

        ' A control status outside 0 to 5 throws when indexing the table.
        If tmp_KopterControllStatus <> tmp_KopterControllStatus_origin Then

          STime = SecToTime(tmp_FlyTimeMs / 1000)

          ' Indexes 4 and 5 both print NULL, so a change between them gives a line whose two names
          ' match.
          Dim tmp_Tag_String(5) As String
          tmp_Tag_String(0) = "F               "
          tmp_Tag_String(1) = "A               "
          tmp_Tag_String(2) = "P               "
          tmp_Tag_String(3) = "OFF             "
          tmp_Tag_String(4) = "NULL            "
          tmp_Tag_String(5) = "NULL            "

          KomplettFlugBericht = KomplettFlugBericht & STime & "  Steuerungsmodus von " & tmp_Tag_String(tmp_KopterControllStatus_origin) & " ---> " & tmp_Tag_String(tmp_KopterControllStatus) & " [ HÖHE: " & Format(tmp_Height, "0000.00") & "m , ENTF: " & Format(tmp_Distance, "0000.00") & "m ]" & vbNewLine

          ' Stored so the next row compares against the new control status.
          tmp_KopterControllStatus_origin = tmp_KopterControllStatus
        End If

        '------------------------------------------- komplettFlugbericht -----------------------------------------------------


        If i = numberOfLines - 1 Then

          ' The end summary is written only on the last row index, and only when that row is
          ' non-empty and is not the takeoff row.
          If HScrollBar1.Maximum > i Then

            HScrollBar1.Value = i

          End If

          Dim tmp_STime1 As Long = (tmp_FlyTimeMs / 1000)

          STime = SecToTime(tmp_STime1)
          ETime = SecToTime(tmp_Time / 1000)

          KomplettFlugBericht = KomplettFlugBericht & vbNewLine

          ' The end heading carries the flight time of the last row.
          KomplettFlugBericht = KomplettFlugBericht & STime & "  *** Record-Ende ***" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "gefundene Satelliten     :  " & Format(tmp_SatsUsed, "#0") & " SAT's" & vbNewLine
          ' "#0.0#" shows at least one decimal: 31 prints as 31.0 and 31.25 as 31.25.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkutemperatur           :  " & Format(Val(tmp_BattTemp), "#0.0#") & " °C" & vbNewLine
          ' "#####" prints a consumed capacity of 0 as empty text.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkukapazität            :  " & Format(Val(tmp_ConsumedCap), "#####") & " mAh" & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akkuspannung             :  " & Format(Val(tmp_BattVoltage), "00.00") & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 1                  :  " & tmp_BattCell1 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 2                  :  " & tmp_BattCell2 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 3                  :  " & tmp_BattCell3 & " V" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Zelle 4                  :  " & tmp_BattCell4 & " V" & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "IMU-Temperatur           :  " & Format(tmp_IMUTemp, "##0.0#") & " °C" & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(X)            :  " & Format(tmp_Magx, "#####") & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Y)            :  " & Format(tmp_Magy, "#####") & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Magnetfeld(Z)            :  " & Format(tmp_Magz, "#####") & vbNewLine

          ' Unlike the start header, the summary formats battery life through Val, so 87 prints as
          ' 87.0.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Akku Life in %           :  " & Format(Val(tmp_BattLife), "##0.0#") & " %" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Navigation Modus         :  " & tmp_NavModeText & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Modus               :  " & tmp_FlyMode & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flug Regime              :  " & tmp_FlyRegime & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Hoehe               :  " & Format(MerkFlughöhe, "###0") & " m" & vbNewLine
          ' The maximum speed is printed here as it stands in the log. The maxima section below
          ' converts it to km/h.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Geschwindigkeit     :  " & Format(MySpeed_max, "###0") & " m/s" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "max. Endfernung          :  " & Format(Entfernung_max, "###0") & " m" & vbNewLine
          ' STime here is the last row's flight time, rounded to whole seconds through the Long
          ' above.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugzeit                 :  " & STime & " min" & vbNewLine
          ' This line uses the same value and format that Label291 receives after the loop.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "Flugstrecke gesamt       :  " & Format(MerkDistance, "###0.00") & " m" & vbNewLine
          ' OffsetTime is in milliseconds and is divided by 1000 before formatting.
          KomplettFlugBericht = KomplettFlugBericht & Space(26) & "OffsetTime               :  " & SecToTime(Val(tmp_OffsetTime) / 1000) & " m" & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & vbNewLine & vbNewLine
          ' The maxima cover every non-empty row, including rows before takeoff in TRUE mode,
          ' because they are updated before the takeoff check.
          KomplettFlugBericht = KomplettFlugBericht & "*** Maximale Werte während des Fluges  ***" & vbNewLine & vbNewLine

          ' Only the maximum satellite count is printed here; the minimum goes only to Label337.
          KomplettFlugBericht = KomplettFlugBericht & "    maximal gefundene Satelliten : " & Format(anzahlSatelliten_Max, "#0") & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    maximale Entfernung zum HP   : " & Format(Entfernung_max, "#0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    gesamte Flugstrecke          : " & Format(MerkDistance, "#0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    maximale erreichte Flughöhe  : " & Format(MerkFlughöhe, "#0") & "m" & vbNewLine
          ' Converts m/s to km/h: 12 * 3600 / 1000 = 43.2.
          KomplettFlugBericht = KomplettFlugBericht & "    maximal erreichter Speed     : " & Format((MySpeed_max * 60 * 60) / 1000, "##0.0#") & "km/h" & vbNewLine & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & "*** Sonstiges                          ***" & vbNewLine & vbNewLine

          ' "####0" rounds to whole meters, so a segment total of 59.9 prints as 60. Segments
          ' still open on the last row are not included.
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im P-Mode (Positioning ) : " & Format(ZielPosistionDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im F-Mode (IOC)          : " & Format(FreeFlyDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im A-Mode (Attitude)     : " & Format(AttitudeDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im FollowMe-Mode         : " & Format(FollowMeDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im HotPoint-Mode         : " & Format(HotPointDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im GoHome-Mode           : " & Format(GoHomeDistance, "####0") & "m" & vbNewLine
          KomplettFlugBericht = KomplettFlugBericht & "    Flugstrecke im WayPoint-Mode         : " & Format(WayPointDistance, "####0") & "m" & vbNewLine

          KomplettFlugBericht = KomplettFlugBericht & vbNewLine & vbNewLine
          ' Nothing follows this heading in KomplettFlugBericht. The events themselves are in
          ' FlugberichtGo and ListView3.
          KomplettFlugBericht = KomplettFlugBericht & "*** Auffälligkeiten während des Fluges ***" & vbNewLine

          ' This assumes the scrollbar range contains 1; otherwise the assignment throws.
          HScrollBar1.Value = 1

        End If

      End If
    Next

    '----------------------------------------- End Of Record ausgeben
    Label335.Text = Format(anzahlSatelliten_Max, "#0")
    ' Shows 30 when no row reported 1 to 29 satellites.
    Label337.Text = Format(anzahlSatelliten_Min, "#0")
    ' "####0.00" adds two zero decimals to the Integer maximum: 250 shows as 250.00.
    Label339.Text = Format(Entfernung_max, "####0.00")
    ' The largest column 28 reading, printed with two decimals as in the summary line.
    Label291.Text = Format(MerkDistance, "###0.00")
    ' The height maximum is an Integer, so its two decimals are always 00.
    Label334.Text = Format(MerkFlughöhe, "###0.00")
    ' Same m/s to km/h conversion as in the summary: 10 gives 36.
    Label294.Text = Format((MySpeed_max * 60 * 60) / 1000, "##0.0#")
    ' Reset so that the next call looks for takeoff again.
    T_Flag = 0
    ' Cleared only when the loop finishes without an exception.
    Me.UseWaitCursor = False

  End Sub

End Class
