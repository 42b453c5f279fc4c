' Shows one comma-separated log record at a time. Moving HScrollBar1 picks a line from LogZeilen,
' splits it into fields and writes each field into a label, then uses those labels to set the map
' position, climb arrows, motor and hover warnings and the arrow indicators. Many of the written
' labels have TextChanged handlers in this class that colour them against threshold values and
' copy their text to more labels, so one scrollbar move sets off these handlers in the order the
' labels are assigned. Later checks read label text rather than the split fields, so they rely on
' the assignments having run first. State shared with the rest of the form includes LogZeilen,
' MaxSplits, mSteigflug, Merk_Privatschutz and the Merk_ values, all declared outside these
' methods.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the record LogZeilen(Value - 1) for the current scrollbar position, so Value 5 shows
    ''' LogZeilen(4). Nothing is updated while MModus is 1. The Update() calls after each assignment
    ''' repaint the control at once, so the display follows the scrollbar while it is being dragged.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        If MModus = 1 Then Exit Sub
        ' Any exception ends the handler at the failing statement, and the empty Catch at the end
        ' hides it. Controls not yet reached keep the values of the previous record. Examples are
        ' a Value past the end of LogZeilen, a line with fewer than 79 fields, or non-integer text
        ' in the hover check.
        Try

            Dim LogZeile As String = ""
            Dim LogFeld() As String
            Dim DiffString As String = ""
            Dim tempalt As Integer = 0
            Dim tempneu As Integer = 0
            Dim tempdiff As Integer = 0
            Dim tempzus As Integer = 0
            Dim n As Integer = 0
            Dim i As Integer = 0

            HScrollBar1.Update()
            ' The lowest position shown is 2, so LogZeilen(0) is never shown through this handler.
            ' Setting Value inside ValueChanged raises the event again. The nested call sees Value
            ' 2 and runs through the whole record before the outer call continues.
            If HScrollBar1.Value < 2 Then HScrollBar1.Value = 2
            If HScrollBar1.Maximum > 2 And HScrollBar1.Value < 2 Then HScrollBar1.Value = 2
            ' Label278 turns lime only after moving past the first shown record.
            If HScrollBar1.Value > 2 Then
                Label278.BackColor = Color.Lime
            Else
                Label278.BackColor = Color.Transparent
            End If

            Panel17.Update()


            ' HScrollBar3 is kept at the same position. If its Maximum is smaller than this value,
            ' the setter throws and the rest of the record is not shown.
            HScrollBar3.Value = HScrollBar1.Value 'Datalogger
            HScrollBar3.Update()

            LogZeile = LogZeilen(HScrollBar1.Value - 1) ' LogFile wird beim Einlesen gefuellt 
            Label139.Text = Format(HScrollBar1.Value, "######0")
            TextBox2.Text = Format(HScrollBar1.Value, "######0")
            TextBox2.Update()
            Label139.Update()
            ' MaxSplits is not local, so the highest field index of the current line stays
            ' available after this handler ends. A line with 79 fields gives 78.
            MaxSplits = UBound(Split(LogZeile, ",")) 'z.B. 60 Spalten
            ReDim LogFeld(MaxSplits + 1) 'z.B.61 Spalten
            ' For an empty line no label is written. The motor, hover and arrow checks below still
            ' run, on whatever text the labels kept from earlier records.
            If LogZeile <> "" Then
                ' Fields are read by fixed position up to index 78, so a line needs at least 79
                ' comma-separated fields for every label to be filled.
                LogFeld = Split(LogZeile, ",") 'Zeile in einzelne Felder zerlegen; 
                ' The Merk_ values always store the raw fields 2, 3 and 45, even when
                ' Merk_Privatschutz masks them on screen.
                Merk_Longitude = LogFeld(2)
                Merk_Latitude = LogFeld(3)
                Merk_BattSerNr = LogFeld(45)
                Label86.Text = LogFeld(0) 'AP
                Label86.Update()
                Label85.Text = LogFeld(1) 'AT
                Label85.Update()
                ' When Merk_Privatschutz is True, fields 2, 3 and 45 are replaced by runs of '#'
                ' characters. Otherwise they are cut to their first 15 characters.
                If Merk_Privatschutz = False Then
                    Label84.Text = Microsoft.VisualBasic.Left(LogFeld(2), 15)
                    Label84.Update()
                    Label83.Text = Microsoft.VisualBasic.Left(LogFeld(3), 15)
                    Label83.Update()
                    ' Label154 is the battery serial number (field 45) on the Energie tab; it also
                    ' mirrors Label25 through Label25_TextChanged.
                    Label154.Text = Microsoft.VisualBasic.Left(LogFeld(45), 15)
                    Label154.Update()
                Else
                    Label84.Text = "###############"
                    Label84.Update()
                    Label83.Text = "###############"
                    Label83.Update()
                    Label154.Text = "###############"
                    Label154.Update()
                End If
                Label82.Text = LogFeld(4) 'HomeAltitude
                Label82.Update()
                Label81.Text = LogFeld(5)  'ARM 3
                Label81.Update()
                Label62.Text = LogFeld(6) 'ControlMode
                Label62.Update()
                Label183.Text = LogFeld(7) 'LastMessage
                Label183.Update()
                Label189.Text = LogFeld(8) 'LastMessage1
                Label189.Update()
                Label80.Text = LogFeld(9) 'BattLevel
                Label80.Update()  'heilig
                Label79.Text = LogFeld(10) 'BattemV
                Label79.Update()
                Label78.Text = LogFeld(11) 'CCcurrent
                Label78.Update()
                Label77.Text = LogFeld(12) 'OSDSignal
                Label77.Update()
                Label76.Text = LogFeld(13) 'OSDPower
                Label76.Update()
                Label75.Text = LogFeld(14) 'SAT
                Label75.Update() 'heilig
                Label74.Text = LogFeld(15) 'KK
                Label74.Update()  'heilig
                Label181.Text = LogFeld(16) 'Waytotal
                Label181.Update()
                Label185.Text = LogFeld(17) 'Waytogo
                Label185.Update()
                Label73.Text = LogFeld(18) 'Motorstatus
                Label73.Update()
                Label72.Text = LogFeld(19) 'RCrollingduty
                Label72.Update()
                Label71.Text = LogFeld(20) 'RCnicktingduty
                Label71.Update()
                Label70.Text = LogFeld(21) 'RCyawingduty
                Label70.Update()
                Label69.Text = LogFeld(22) 'RCthrottle
                Label69.Update()
                Label68.Text = LogFeld(23) 'RCswitchA
                Label68.Update()
                Label175.Text = LogFeld(24) 'RCswitchB
                Label175.Update()
                Label177.Text = LogFeld(25) 'RCswitchC
                Label177.Update()
                Label179.Text = LogFeld(26) 'RCswitchD
                Label179.Update()
                ' Val reads the leading number and ignores trailing text. The format keeps at
                ' least one integer digit and two decimals, so "8.123456" becomes "8.12". The
                ' decimal sign follows the current culture.
                Label67.Text = Format(Val(LogFeld(27)), "###0.00") 'Longitude
                Label67.Update()
                Label66.Text = Format(Val(LogFeld(28)), "###0.00") 'Latitude
                Label66.Update()
                Label65.Text = LogFeld(29) 'Höhe
                Label65.Update()
                Label64.Text = LogFeld(30) 'Timer 
                Label64.Update()
                ' Field 30 is divided by 1000 before SecToTime, so 90500 is passed as 90.5.
                ZeigeMAPZeit.Text = SecToTime(Val(LogFeld(30)) / 1000, 0, 0, 0)
                ZeigeMAPZeit.Update()
                Label63.Text = LogFeld(31) 'Ampere 
                Label63.Update()


                Label61.Text = LogFeld(32) 'UBat 
                Label61.Update()
                ' Label59, Label173, Label187 and Label3 get fields 33 to 36. Each assignment that
                ' changes the text runs its TextChanged handler below, which colours the label
                ' against W_AkkuCellSp and K_AkkuCellSp and copies the text to a summary label.
                Label59.Text = LogFeld(33) 'BL1
                Label59.Update()  'heilig
                Label173.Text = LogFeld(34) 'BL2
                Label173.Update()  'heilig
                Label187.Text = LogFeld(35) 'BL3
                Label187.Update()
                Label3.Text = LogFeld(36) 'BL4
                Label3.Update()
                Label11.Text = LogFeld(37) 'BL5
                Label11.Update()
                Label7.Text = LogFeld(38) 'BL6
                Label7.Update()
                Label15.Text = LogFeld(39) 'Motor1
                Label15.Update()
                ' Label5 (field 40) is coloured by Label5_TextChanged. It is also read further
                ' down to place TempZeiger, so it must be set before that point.
                Label5.Text = LogFeld(40) 'Motor 2 ; Akku1-Temperatur
                Label5.Update()
                Label13.Text = LogFeld(41) 'Motor3
                Label13.Update()
                Label1.Text = LogFeld(42) 'Motor4
                Label1.Update()
                Label9.Text = LogFeld(43) 'Motor5
                Label9.Update()
                Label17.Text = LogFeld(44) 'Motor6 Lebensdauer 
                Label17.Update()
                If Merk_Privatschutz = False Then
                    Label25.Text = LogFeld(45) 'Zustand Motor1 Versorgungsspannung-Motor 1; Akku 1 SerienNr
                    Label25.Update()
                Else
                    Label25.Text = "#############"
                    Label25.Update()
                End If
                Label21.Text = LogFeld(46) 'Versorgungsspannung-Motor 2; Akku2 Ser.Nr 
                Label21.Update()
                Label29.Text = LogFeld(47) 'Versorgungsspannung-Motor 3; Akku3 Ser.Nr
                Label29.Update()
                Label23.Text = LogFeld(48) 'Versorgungsspannung-Motor 4;  
                Label23.Update()
                Label31.Text = LogFeld(49) 'Versorgungsspannung-Motor 5; 
                Label31.Update()
                Label39.Text = LogFeld(50) 'Versorgungsspannung-Motor 6; 
                Label39.Update() 'heilig
                Label47.Text = LogFeld(51) 'Zustand Motor4
                Label47.Update()
                Label37.Text = LogFeld(52) 'Zustand Motor1  Akku1-Strom
                Label37.Update()
                Label45.Text = LogFeld(53) 'Zustand Motor2  Akku2-Strom
                Label45.Update()
                Label53.Text = LogFeld(54) 'Zustand Motor3  Akku3-Strom
                Label53.Update()
                Label55.Text = LogFeld(55) 'Zustand Motor 4
                Label55.Update()
                Label19.Text = LogFeld(56) 'Zustand Motor5
                Label19.Update()
                Label27.Text = LogFeld(57) 'Zustand Motor6
                Label27.Update()
                Label35.Text = LogFeld(58) 'Empfangsstärke   Akku1-Load
                Label35.Update()
                Label43.Text = LogFeld(59) ' Akku2-Load
                Label43.Update()
                Label51.Text = LogFeld(60) 'Motor1 Drehzahl Akku3-Load
                Label51.Update()
                Label113.Text = LogFeld(61) 'Motor2 Drehzahl Akku4-Load 
                Label113.Update()
                Label118.Text = LogFeld(62) 'Motor3 Drehzahl Akku5-Load
                Label118.Update()
                Label126.Text = LogFeld(63) 'Motor4 Drehzahl Akku6-Load
                Label126.Update()
                Label122.Text = LogFeld(64) 'Motor5 Drehzahl Akku1-Lifetime
                Label122.Update()
                Label130.Text = LogFeld(65) 'Motor6 Drehzahl Akku2-Lifetime
                Label130.Update()
                Label134.Text = LogFeld(66) 'Motor1 Temperatur Akku3-Lifetime
                Label134.Update()
                Label116.Text = LogFeld(67) 'Motor2 Temperatur
                Label116.Update()
                Label124.Text = LogFeld(68) 'Motor3 Temperatur
                Label124.Update()
                Label132.Text = LogFeld(69) 'Motor4 Temperatur
                Label132.Update()
                Label33.Text = LogFeld(70) 'Motor5 Temperatur
                Label33.Update()
                Label41.Text = LogFeld(71) 'Motor6 Temperatur
                Label41.Update()
                Label49.Text = LogFeld(72) 'Volt 
                Label49.Update()
                Label57.Text = LogFeld(73) 'Amp  Akku6-Lifetime
                Label57.Update()
                Label120.Text = LogFeld(74) 'Versorgungsspannung-Motor 1
                Label120.Update()
                Label128.Text = LogFeld(75) 'BoatReturn Alarm
                Label128.Update()
                Label136.Text = LogFeld(76) 'Modus
                Label136.Update()
                Label140.Text = LogFeld(77) 'ANzahl der Satelliten
                Label140.Update()
                Label142.Text = LogFeld(78) 'Anzahl Ausfall
                Label142.Update()



                With GMap1
                    ' The map moves only when both values are non-zero. Zero or missing
                    ' coordinates leave the map at the last position. Field 3 is used as latitude
                    ' and field 2 as longitude.
                    If Val(LogFeld(3)) <> 0 And Val(LogFeld(2)) <> 0 Then
                        .Position = New GMap.NET.PointLatLng(Val(LogFeld(3)), Val(LogFeld(2)))
                        .ShowCenter = False
                    End If
                    .Update()
                End With


                ' mhoehe and mSteigflug keep their values between calls. Starting from mSteigflug
                ' 10, a new height of 12 shows the up arrow and stores 12. A height of 11 shows
                ' the down arrow and stores 11. A height of 11 after 10 matches only the third
                ' branch and hides both arrows without storing. An equal height changes nothing.
                ' Any drop shows the down arrow, while a rise must be more than 1 to show the up
                ' arrow.
                mhoehe = Val(Label65.Text)
                If mhoehe > mSteigflug + 1 Then
                    aufwaerts.Visible = True
                    abwaerts.Visible = False
                    mSteigflug = mhoehe
                ElseIf mhoehe < mSteigflug Then
                    abwaerts.Visible = True
                    aufwaerts.Visible = False
                    mSteigflug = mhoehe
                ElseIf mhoehe < mSteigflug - 0.5 Or mhoehe > mSteigflug + 0.5 Then
                    aufwaerts.Visible = False
                    abwaerts.Visible = False
                End If
                aufwaerts.Update()
                abwaerts.Update()


                ' Label263 and Label366 are read later as the height thresholds for the motor
                ' alerts (1.5) and the hover notice (0.5). These copies sit inside the
                ' non-empty-line branch, so an empty line leaves the old height in place.
                Label263.Text = Label65.Text 'Satbild
                Label263.Update()
                Label366.Text = Label65.Text 'Kamerastart
                Label366.Update()
                Label383.Text = Label65.Text 'liveZielfliegen
                Label383.Update()

                ZeigeMAPZeit.Text = SecToTime(Val(LogFeld(30)) / 1000, 0, 0, 0)

                ' Form.ActiveForm is Nothing when no form of the application has focus, so
                ' Form12.Label3 is updated only while the application is in the foreground. Form12
                ' is used through its default instance.
                If Form.ActiveForm IsNot Nothing AndAlso Form.ActiveForm.Visible = True Then
                    Form12.Label3.Text = ZeigeMAPZeit.Text
                    Form12.Label3.Update()
                End If
                ' Field 0 is divided by 1000 before conversion, but field 1 is passed as it is.
                Label412.Text = SecToTime(Val(LogFeld(0)) / 1000, 0, 0, 0)
                Label409.Text = SecToTime(Val(LogFeld(1)), 0, 0, 0)


                ZeigeMAPZeit.Update()
                Label412.Update()
                Label409.Update()
                Label414.Text = Format(Val(LogFeld(20)), "###0.0") 'Neigung / Nicken RCnicktingduty
                Label414.Update()

                ' Only a field value of exactly 1 gives lime. Empty or non-numeric text reads as 0
                ' and gives goldenrod.
                If Val(LogFeld(77)) = 1 Then
                    Label341.BackColor = Color.Lime ' aktiv
                    Label341.ForeColor = Color.Black
                Else
                    Label341.BackColor = Color.Goldenrod ' warten
                    Label341.ForeColor = Color.Black
                End If
                Label341.Update()

                ' Compares Label51, Label43, Label113 and Label118 (fields 60, 59, 61, 62). If all
                ' four are equal, all eight boxes are hidden. Otherwise each box depends on its
                ' own comparison. For example, 1000, 1000, 1200, 1200 shows PictureBox9,
                ' PictureBox14 and PictureBox13 and hides the rest.
                If (Val(Label51.Text) = Val(Label43.Text)) And (Val(Label51.Text) = Val(Label113.Text)) And (Val(Label51.Text) = Val(Label118.Text)) Then
                    PictureBox9.Visible = False
                    PictureBox10.Visible = False
                    PictureBox15.Visible = False
                    PictureBox12.Visible = False
                    PictureBox14.Visible = False
                    PictureBox13.Visible = False
                    PictureBox16.Visible = False
                    PictureBox11.Visible = False
                    PictureBox9.Update()
                    PictureBox10.Update()
                    PictureBox15.Update()
                    PictureBox12.Update()
                    PictureBox14.Update()
                    PictureBox13.Update()
                    PictureBox16.Update()
                    PictureBox11.Update()
                Else
                    If Val(Label113.Text) > Val(Label51.Text) And Val(Label118.Text) > Val(Label43.Text) Then
                        PictureBox9.Visible = True
                    Else
                        PictureBox9.Visible = False
                    End If
                    PictureBox9.Update()
                    If Val(Label51.Text) > Val(Label113.Text) And Val(Label43.Text) > Val(Label118.Text) Then
                        PictureBox10.Visible = True
                    Else
                        PictureBox10.Visible = False
                    End If
                    PictureBox10.Update()
                    If Val(Label43.Text) > Val(Label51.Text) And Val(Label118.Text) > Val(Label113.Text) Then
                        PictureBox15.Visible = True
                    Else
                        PictureBox15.Visible = False
                    End If
                    PictureBox15.Update()
                    If Val(Label51.Text) > Val(Label43.Text) And Val(Label113.Text) > Val(Label118.Text) Then
                        PictureBox12.Visible = True
                    Else
                        PictureBox12.Visible = False
                    End If
                    PictureBox12.Update()
                    If Val(Label118.Text) > Val(Label51.Text) Then
                        PictureBox14.Visible = True
                    Else
                        PictureBox14.Visible = False
                    End If
                    PictureBox14.Update()
                    If Val(Label113.Text) > Val(Label43.Text) Then
                        PictureBox13.Visible = True
                    Else
                        PictureBox13.Visible = False
                    End If
                    PictureBox13.Update()
                    If Val(Label43.Text) > Val(Label113.Text) Then
                        PictureBox16.Visible = True
                    Else
                        PictureBox16.Visible = False
                    End If
                    PictureBox16.Update()
                    If Val(Label51.Text) > Val(Label118.Text) Then
                        PictureBox11.Visible = True
                    Else
                        PictureBox11.Visible = False
                    End If
                    PictureBox11.Update()
                End If

                ' TempZeiger is placed only at a form size of exactly 1262 by 768. Its Left is
                ' (442 + Label5 × 1.5) × X, so Label5 "20" gives 472 before multiplying by X.
                If Me.Width = 1262 And Me.Height = 768 Then
                    TempZeiger.Visible = True
                    TempZeiger.Left = (442 + Val(Label5.Text) * 1.5) * X
                    TempZeiger.Update()
                Else
                    TempZeiger.Visible = False
                    TempZeiger.Update()
                End If

            End If
            '*************************************** Ausfallhinweis Motor

            M_text.Text = ""
            ' Each of the four labels is checked against W_Motordrehzahl, and its name is added to
            ' M_text, which starts empty on every call. A value of 800 against 1000 with Label118
            ' non-zero adds " RBack ". Red and yellow are set only when Label263 is at least 1.5.
            ' Below that height a low label keeps whatever colours it had. It is reset to
            ' transparent only once its value is above the threshold or Label118 is zero.
            If Val(Label118.Text) <= W_Motordrehzahl And Val(Label118.Text) <> 0 Then
                M_text.Text = M_text.Text + " RBack "
                If Val(Label263.Text) >= 1.5 Then
                    Label118.BackColor = Color.Red
                    Label118.ForeColor = Color.Yellow
                End If
            Else
                Label118.BackColor = Color.Transparent
                Label118.ForeColor = Color.Black
            End If
            Label118.Update()
            M_text.Update()


            ' Same check for Label43. If Label118 is 800, Label43 is 1200, Label51 is 900 and the
            ' threshold is 1000, M_text ends as " RBack  LFront ".
            If Val(Label43.Text) <= W_Motordrehzahl And Val(Label118.Text) <> 0 Then
                M_text.Text = M_text.Text + " RFront "
                If Val(Label263.Text) >= 1.5 Then
                    Label43.BackColor = Color.Red
                    Label43.ForeColor = Color.Yellow
                End If
            Else
                Label43.BackColor = Color.Transparent
                Label43.ForeColor = Color.Black
            End If
            Label43.Update()
            M_text.Update()

            If Val(Label51.Text) <= W_Motordrehzahl And Val(Label118.Text) <> 0 Then
                M_text.Text = M_text.Text + " LFront "
                If Val(Label263.Text) >= 1.5 Then
                    Label51.BackColor = Color.Red
                    Label51.ForeColor = Color.Yellow
                End If
            Else
                Label51.BackColor = Color.Transparent
                Label51.ForeColor = Color.Black
            End If
            Label51.Update()
            M_text.Update()

            If Val(Label113.Text) <= W_Motordrehzahl And Val(Label118.Text) <> 0 Then
                M_text.Text = M_text.Text + " LBack "
                If Val(Label263.Text) >= 1.5 Then
                    Label113.BackColor = Color.Red
                    Label113.ForeColor = Color.Yellow
                End If
            Else
                Label113.BackColor = Color.Transparent
                Label113.ForeColor = Color.Black
            End If
            Label113.Update()
            M_text.Update()
            ' Unlike the per-label checks, zero values count here. At a height of at least 1.5, a
            ' reading of 0 on any of the four labels shows Hinweis_Motorausfall.
            If (Val(Label118.Text) <= Val(W_Motordrehzahl) Or Val(Label43.Text) <= Val(W_Motordrehzahl) Or Val(Label51.Text) <= Val(W_Motordrehzahl) Or Val(Label113.Text) <= Val(W_Motordrehzahl)) And Val(Label263.Text) >= 1.5 Then
                Hinweis_Motorausfall.Visible = True
            Else
                Hinweis_Motorausfall.Visible = False
            End If
            Hinweis_Motorausfall.Update()
            '******************************************************************* Ausfallhinweis Motor Ende

            '******************************************************************* Hover - Hinweis 

            If Convert.ToInt16(Label116.Text) = 0 And Convert.ToInt16(Label124.Text) = 0 And Convert.ToInt16(Label132.Text) = 0 And Convert.ToInt16(Label33.Text) = 0 Then
                ' The hover notice needs all of these: Label116, Label124, Label132 and Label33
                ' all zero; Label366 above 0.5; Label140 outside 1 to 4; and Label351 below 1.
                ' Convert.ToInt16 throws on empty or non-integer text, and then the arrow section
                ' below is skipped for this call.
                If Val(Label366.Text) > 0.5 Then
                    If (Convert.ToInt16(Label140.Text) < 1 Or Convert.ToInt16(Label140.Text) > 4) And Val(Label351.Text) < 1 Then
                        hover.Visible = True
                    Else
                        hover.Visible = False
                    End If
                Else
                    hover.Visible = False
                End If
            Else
                hover.Visible = False
            End If
            hover.Update()
            '************************************************************ Ende hover

            '************************************************************* Pfeiltasten

            'Pfeil rechts

            If Val(Label443.Text) > 0 And Val(Label446.Text) > 0 Then
                ' Label440 to Label447 are only read in this handler. Each right arrow needs one
                ' of Label442 or Label443 and one of Label446 or Label447 to be positive: R2 needs
                ' 443 and 446, R10 needs 443 and 447, R8 needs 442 and 447, and R5 needs 442 and
                ' 446.
                R2.Visible = True
            Else
                R2.Visible = False
            End If

            If Val(Label443.Text) > 0 And Val(Label447.Text) > 0 Then
                R10.Visible = True
            Else
                R10.Visible = False
            End If

            If Val(Label442.Text) > 0 And Val(Label447.Text) > 0 Then
                R8.Visible = True
            Else
                R8.Visible = False
            End If

            If Val(Label442.Text) > 0 And Val(Label446.Text) > 0 Then
                R5.Visible = True
            Else
                R5.Visible = False
            End If

            'Pfeil links


            If Val(Label440.Text) > 0 And Val(Label444.Text) > 0 Then
                ' The left arrows pair Label440 or Label441 with Label444 or Label445 in the same
                ' way: L10 needs 440 and 444, L2 needs 440 and 445, L5 needs 441 and 445, and L8
                ' needs 441 and 444.
                L10.Visible = True
            Else
                L10.Visible = False
            End If

            If Val(Label440.Text) > 0 And Val(Label445.Text) > 0 Then
                L2.Visible = True
            Else
                L2.Visible = False
            End If

            If Val(Label441.Text) > 0 And Val(Label445.Text) > 0 Then
                L5.Visible = True
            Else
                L5.Visible = False
            End If

            If Val(Label441.Text) > 0 And Val(Label444.Text) > 0 Then
                L8.Visible = True
            Else
                L8.Visible = False
            End If

            'Pfeil rot
            If (Val(Label441.Text) > 95 And Val(Label445.Text) > 85) Or Val(Label128.Text) = 1 Then
                ' Both comparisons are strict, so 96 and 85 is not enough, while 96 and 86 shows
                ' the arrow. Label128 (field 75) equal to 1 shows both red arrows whatever the
                ' other values are.
                PfeilRotLinks.Visible = True
            Else
                PfeilRotLinks.Visible = False
            End If

            If (Val(Label442.Text) > 95 And Val(Label447.Text) > 85) Or Val(Label128.Text) = 1 Then
                PfeilRotRechts.Visible = True
            Else
                PfeilRotRechts.Visible = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Label31 holds field 49. The copy into Label158 runs only when Label31's text changes.
    ''' </summary>
    Private Sub Label31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.TextChanged
        Label158.Text = Label31.Text
        Label158.Update()
    End Sub

    ''' <summary>
    ''' Copies field 50 from Label39 into Label152 whenever it changes.
    ''' </summary>
    Private Sub Label39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.TextChanged
        Label152.Text = Label39.Text
        Label152.Update()
    End Sub
    ''' <summary>
    ''' Copies field 51 from Label47 into Label148 whenever it changes.
    ''' </summary>
    Private Sub Label47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.TextChanged
        Label148.Text = Label47.Text
        Label148.Update()
    End Sub
    ''' <summary>
    ''' The branches are tested in order, so a value exactly equal to W1 turns orange, not
    ''' transparent, and a value equal to K1 turns red. With W1 3.6 and K1 3.3: 3.5 gives orange,
    ''' 3.2 gives red and 3.8 gives transparent. Values of 0.1 or less, including empty text, match
    ''' no branch and keep their previous colours. The text is then copied to Label200.
    ''' </summary>
    Private Sub Label59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59.TextChanged ' BatterieLebenszeit  1

        Dim Wert1, W1, K1 As Single
        Wert1 = Val(Label59.Text)
        W1 = Val(W_AkkuCellSp)
        K1 = Val(K_AkkuCellSp)
        If Wert1 <= W1 And Wert1 > K1 Then
            Label59.ForeColor = Color.Black
            Label59.BackColor = Color.Orange
        ElseIf Wert1 <= K1 And Wert1 > 0.1 Then
            Label59.ForeColor = Color.Yellow
            Label59.BackColor = Color.Red
        ElseIf Wert1 >= W1 Then
            Label59.ForeColor = Color.Black
            Label59.BackColor = Color.Transparent
        End If
        Label59.Update()
        Label200.Text = Label59.Text 'Batteriezeile im Hauptmenue
        Label200.Update()
    End Sub
    ''' <summary>
    ''' Both comparisons are strict here. A value exactly equal to K1 matches no branch and keeps
    ''' its colours, and one equal to W1 becomes transparent. Label198 receives the text.
    ''' </summary>
    Private Sub Label173_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label173.TextChanged

        Dim Wert1, W1, K1 As Single
        Wert1 = Val(Label173.Text)
        W1 = Val(W_AkkuCellSp)
        K1 = Val(K_AkkuCellSp)
        If Wert1 < W1 And Wert1 > K1 Then
            Label173.ForeColor = Color.Black
            Label173.BackColor = Color.Orange
        ElseIf Wert1 < K1 And Wert1 > 0.1 Then
            Label173.ForeColor = Color.Yellow
            Label173.BackColor = Color.Red
        ElseIf Wert1 >= W1 Then
            Label173.ForeColor = Color.Black
            Label173.BackColor = Color.Transparent
        End If

        Label198.Text = Label173.Text
        Label198.Update()
    End Sub
    ''' <summary>
    ''' The orange test is strict at W1, but the red test includes K1. So a value equal to W1
    ''' becomes transparent and one equal to K1 becomes red. Label196 receives the text.
    ''' </summary>
    Private Sub Label187_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label187.TextChanged

        Dim Wert1, W1, K1 As Single
        Wert1 = Val(Label187.Text)
        W1 = Val(W_AkkuCellSp)
        K1 = Val(K_AkkuCellSp)
        If Wert1 < W1 And Wert1 > K1 Then
            Label187.ForeColor = Color.Black
            Label187.BackColor = Color.Orange
        ElseIf Wert1 <= K1 And Wert1 > 0.1 Then
            Label187.ForeColor = Color.Yellow
            Label187.BackColor = Color.Red
        ElseIf Wert1 >= W1 Then
            Label187.ForeColor = Color.Black
            Label187.BackColor = Color.Transparent
        End If

        Label196.Text = Label187.Text
        Label196.Update()
    End Sub
    ''' <summary>
    ''' Uses the same strict limits as Label173_TextChanged, so a value equal to K1 keeps its old
    ''' colours. Label192 receives the text.
    ''' </summary>
    Private Sub Label3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.TextChanged

        Dim Wert1, W1, K1 As Single
        Wert1 = Val(Label3.Text)
        W1 = Val(W_AkkuCellSp)
        K1 = Val(K_AkkuCellSp)

        If Wert1 < W1 And Wert1 > K1 Then
            Label3.ForeColor = Color.Black
            Label3.BackColor = Color.Orange
        ElseIf Wert1 < K1 And Wert1 > 0.1 Then
            Label3.ForeColor = Color.Yellow
            Label3.BackColor = Color.Red
        ElseIf Wert1 >= W1 Then
            Label3.ForeColor = Color.Black
            Label3.BackColor = Color.Transparent
        End If
        Label192.Text = Label3.Text
        Label192.Update()
    End Sub
    ''' <summary>
    ''' Uses fixed limits instead of settings. The text is copied to Label166, Label389 and
    ''' Form15.Label4 before colouring. 13.9 gives red, 14.2 gives orange, and both 14.48 and 0 fall
    ''' to the Else and give dark goldenrod.
    ''' </summary>
    Private Sub Label11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.TextChanged
        Dim Spannung As Single = Val(Label11.Text)

        Label166.Text = Label11.Text
        Label389.Text = Label11.Text
        Form15.Label4.Text = Label11.Text

        If Spannung < 14 And Spannung > 0.1 Then
            Label11.BackColor = Color.Red
            Label11.ForeColor = Color.Yellow
        ElseIf Spannung >= 14 And Spannung < 14.48 Then
            Label11.BackColor = Color.Orange
            Label11.ForeColor = Color.Black
        Else
            Label11.BackColor = Color.DarkGoldenrod
            Label11.ForeColor = Color.Black
        End If
        Label166.Update()
        Label389.Update()
        Label11.Update()
    End Sub
    ''' <summary>
    ''' Copies field 43 from Label9 into Label164 whenever it changes.
    ''' </summary>
    Private Sub Label9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.TextChanged
        Label164.Text = Label9.Text
        Label164.Update()
    End Sub
    Private Sub Label25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.TextChanged
        Label154.Text = Label25.Text
        Label154.Update()
    End Sub

    ''' <summary>
    ''' Copies field 41 from Label13 into Label168 whenever it changes.
    ''' </summary>
    Private Sub Label13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.TextChanged
        Label168.Text = Label13.Text
        Label168.Update()
    End Sub

    Private Sub Label5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.TextChanged
        ' Assigning Val to an Integer rounds to the nearest whole number, so "41.6" is compared as
        ' 42.
        Dim Temp As Integer = Val(Label5.Text)

        Select Case Temp

            ' Select Case uses the first matching case, so red (above Wk_AkkuTemp or below
            ' Kk_AkkuTemp) wins over orange. Each "To" range matches only when its first bound is
            ' not larger than its second, and both ends are included.
            Case Is > Val(Wk_AkkuTemp), Is < Val(Kk_AkkuTemp) ' (Temperaturen1,2 in mystring)

                Label5.BackColor = Color.Red
                Label5.ForeColor = Color.Yellow
                Label305.BackColor = Color.Red
                Label305.ForeColor = Color.Yellow
                Label424.BackColor = Color.Red
                Label424.ForeColor = Color.Yellow

            Case Val(W_AkkuTemp2) To Val(K_AkkuTemp2), Val(W_AkkuTemp1) To Val(K_AkkuTemp1)

                Label5.BackColor = Color.Orange
                Label5.ForeColor = Color.Black
                Label305.BackColor = Color.Orange
                Label305.ForeColor = Color.Black
                Label424.BackColor = Color.Orange
                Label424.ForeColor = Color.Black
            Case Else
                Label5.BackColor = Color.Transparent
                Label5.ForeColor = Color.Black
                Label305.BackColor = Color.Transparent
                Label305.ForeColor = Color.Black
                Label424.BackColor = Color.Transparent
                Label424.ForeColor = Color.Black
        End Select
        ' Label305 and Label194 receive the text. Label424 only takes the colours.
        Label305.Text = Label5.Text
        Label305.Update()
        Label194.Text = Label5.Text
        Label194.Update()
        Label5.Update()
    End Sub
    ''' <summary>
    ''' Label17 holds field 44. The orange band is checked first: at most W_AkkuLebenszyk1 and above
    ''' W_AkkuLebenszyk2. Red needs at most K_AkkuLebenszyk1 and above 0. Anything else, including
    ''' 0, is transparent.
    ''' </summary>
    Private Sub Label17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.TextChanged
        Label228.Text = Label17.Text
        Label228.Update()
        If Val(Label17.Text) <= Val(W_AkkuLebenszyk1) And Val(Label17.Text) > Val(W_AkkuLebenszyk2) Then
            Label17.BackColor = Color.Orange
            Label17.ForeColor = Color.Black
        ElseIf Val(Label17.Text) <= Val(K_AkkuLebenszyk1) And Val(Label17.Text) > 0 Then
            Label17.BackColor = Color.Red
            Label17.ForeColor = Color.Yellow
        Else
            Label17.BackColor = Color.Transparent
            Label17.ForeColor = Color.Black
        End If
        Label17.Update()
    End Sub
End Class
