Partial Class Form10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Label384.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label384.Location = New System.Drawing.Point(68, 18)
        Label384.Name = "Label384"
        Label384.Size = New System.Drawing.Size(58, 24)
        Label384.TabIndex = 3
        Label384.Text = "0"
        Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label385.BackColor = System.Drawing.Color.Transparent
        Label385.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label385.Location = New System.Drawing.Point(68, 5)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(58, 10)
        Label385.TabIndex = 2
        Label385.Text = "SATs"
        Label385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SA03.BackColor = System.Drawing.Color.Transparent
        SA03.Controls.Add(Label305)
        SA03.Controls.Add(Label388)
        SA03.Controls.Add(Label389)
        SA03.Controls.Add(Label390)
        SA03.Location = New System.Drawing.Point(337, 641)
        SA03.Name = "SA03"
        SA03.Size = New System.Drawing.Size(130, 48)
        SA03.TabIndex = 219
        SA03.Visible = False
        Label305.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label305.Location = New System.Drawing.Point(7, 18)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(58, 24)
        Label305.TabIndex = 9
        Label305.Text = "0"
        Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label388.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label388.Location = New System.Drawing.Point(7, 5)
        Label388.Name = "Label388"
        Label388.Size = New System.Drawing.Size(58, 10)
        Label388.TabIndex = 8
        Label388.Text = "Akku Temp(°C)"
        Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label389.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label389.Location = New System.Drawing.Point(74, 18)
        Label389.Name = "Label389"
        Label389.Size = New System.Drawing.Size(48, 24)
        Label389.TabIndex = 7
        Label389.Text = "0"
        Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label390.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label390.Location = New System.Drawing.Point(69, 5)
        Label390.Name = "Label390"
        Label390.Size = New System.Drawing.Size(58, 10)
        Label390.TabIndex = 6
        Label390.Text = "Spannung(v)"
        Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SA01.BackColor = System.Drawing.Color.Transparent
        SA01.Controls.Add(Label391)
        SA01.Controls.Add(Label311)
        SA01.Location = New System.Drawing.Point(14, 641)
        SA01.Name = "SA01"
        SA01.Size = New System.Drawing.Size(130, 48)
        SA01.TabIndex = 221
        SA01.Visible = False
        Label391.BackColor = System.Drawing.Color.Transparent
        Label391.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label391.Location = New System.Drawing.Point(4, 18)
        Label391.Name = "Label391"
        Label391.Size = New System.Drawing.Size(122, 24)
        Label391.TabIndex = 10
        Label391.Text = "unbekannt"
        Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label311.BackColor = System.Drawing.Color.Transparent
        Label311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label311.Location = New System.Drawing.Point(8, 5)
        Label311.Name = "Label311"
        Label311.Size = New System.Drawing.Size(114, 10)
        Label311.TabIndex = 1
        Label311.Text = "NAV Mode"
        Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SA02.BackColor = System.Drawing.Color.Transparent
        SA02.Controls.Add(Label392)
        SA02.Controls.Add(Label306)
        SA02.Location = New System.Drawing.Point(148, 641)
        SA02.Name = "SA02"
        SA02.Size = New System.Drawing.Size(130, 48)
        SA02.TabIndex = 220
        SA02.Visible = False
        Label392.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label392.Location = New System.Drawing.Point(6, 22)
        Label392.Name = "Label392"
        Label392.Size = New System.Drawing.Size(118, 19)
        Label392.TabIndex = 10
        Label392.Text = "unbekannt"
        Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label306.Location = New System.Drawing.Point(8, 6)
        Label306.Name = "Label306"
        Label306.Size = New System.Drawing.Size(114, 12)
        Label306.TabIndex = 1
        Label306.Text = "Flug Mode"
        Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel12.Controls.Add(Label450)
        Panel12.Controls.Add(HScrollBar3)
        Panel12.Controls.Add(HScrollBar2)
        Panel12.Controls.Add(RadioButton14)
        Panel12.Controls.Add(Button2)
        Panel12.Controls.Add(RadioButton3)
        Panel12.Controls.Add(RadioButton2)
        Panel12.Controls.Add(RadioButton1)
        Panel12.Location = New System.Drawing.Point(881, 638)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(199, 90)
        Panel12.TabIndex = 222
        Label450.BackColor = System.Drawing.Color.Transparent
        Label450.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label450.Location = New System.Drawing.Point(14, 79)
        Label450.Name = "Label450"
        Label450.Size = New System.Drawing.Size(76, 11)
        Label450.TabIndex = 213
        Label450.Text = "0000"
        Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RadioButton14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton14.Location = New System.Drawing.Point(100, 3)
        RadioButton14.Name = "RadioButton14"
        RadioButton14.Size = New System.Drawing.Size(90, 17)
        RadioButton14.TabIndex = 209
        RadioButton14.Text = "Free Speed"
        RadioButton14.UseVisualStyleBackColor = True
        RadioButton15.AutoSize = True
        RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RadioButton15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton15.Location = New System.Drawing.Point(1291, 708)
        RadioButton15.Name = "RadioButton15"
        RadioButton15.Size = New System.Drawing.Size(56, 17)
        RadioButton15.TabIndex = 210
        RadioButton15.Text = "Slower"
        RadioButton15.UseVisualStyleBackColor = True
        RadioButton15.Visible = False
        P3Hilfe.BackColor = System.Drawing.Color.Orange
        P3Hilfe.Controls.Add(Label408)
        P3Hilfe.Controls.Add(Button14)
        P3Hilfe.Controls.Add(Label407)
        P3Hilfe.Controls.Add(Label406)
        P3Hilfe.Controls.Add(Label405)
        P3Hilfe.Controls.Add(Label404)
        P3Hilfe.Controls.Add(Label403)
        P3Hilfe.Controls.Add(Label402)
        P3Hilfe.Controls.Add(Label401)
        P3Hilfe.Controls.Add(Label400)
        P3Hilfe.Controls.Add(Label399)
        P3Hilfe.Controls.Add(Label398)
        P3Hilfe.Controls.Add(Label397)
        P3Hilfe.Controls.Add(Label394)
        P3Hilfe.Controls.Add(Label395)
        P3Hilfe.Controls.Add(Label396)
        P3Hilfe.Location = New System.Drawing.Point(1235, 164)
        P3Hilfe.Name = "P3Hilfe"
        P3Hilfe.Size = New System.Drawing.Size(751, 380)
        P3Hilfe.TabIndex = 225
        P3Hilfe.Tag = " vordefinierte Bildverzeichnis"
        P3Hilfe.Visible = False
        Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label408.ForeColor = System.Drawing.Color.White
        Label408.Location = New System.Drawing.Point(118, 310)
        Label408.Name = "Label408"
        Label408.Size = New System.Drawing.Size(544, 24)
        Label408.TabIndex = 230
        Label408.Text = "F1   Diese Hilfe"
        Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button14.BackColor = System.Drawing.Color.DarkGoldenrod
        Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Button14.Location = New System.Drawing.Point(306, 334)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(136, 37)
        Button14.TabIndex = 226
        Button14.Text = "Schließen"
        Button14.UseVisualStyleBackColor = False
        Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label407.ForeColor = System.Drawing.Color.White
        Label407.Location = New System.Drawing.Point(388, 138)
        Label407.Name = "Label407"
        Label407.Size = New System.Drawing.Size(272, 24)
        Label407.TabIndex = 229
        Label407.Text = "7   Bing Satellite Map"
        Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label406.ForeColor = System.Drawing.Color.White
        Label406.Location = New System.Drawing.Point(388, 116)
        Label406.Name = "Label406"
        Label406.Size = New System.Drawing.Size(272, 24)
        Label406.TabIndex = 228
        Label406.Text = "6    Bing Basis Map"
        Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label405.ForeColor = System.Drawing.Color.White
        Label405.Location = New System.Drawing.Point(388, 92)
        Label405.Name = "Label405"
        Label405.Size = New System.Drawing.Size(272, 24)
        Label405.TabIndex = 227
        Label405.Text = "5   Bing Hybrid Map"
        Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label404.ForeColor = System.Drawing.Color.White
        Label404.Location = New System.Drawing.Point(162, 180)
        Label404.Name = "Label404"
        Label404.Size = New System.Drawing.Size(192, 24)
        Label404.TabIndex = 226
        Label404.Text = "4   WikiMapia Map"
        Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label403.ForeColor = System.Drawing.Color.White
        Label403.Location = New System.Drawing.Point(162, 158)
        Label403.Name = "Label403"
        Label403.Size = New System.Drawing.Size(192, 24)
        Label403.TabIndex = 225
        Label403.Text = "3   OpenStreet Map"
        Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label402.ForeColor = System.Drawing.Color.White
        Label402.Location = New System.Drawing.Point(162, 136)
        Label402.Name = "Label402"
        Label402.Size = New System.Drawing.Size(192, 24)
        Label402.TabIndex = 224
        Label402.Text = "2   Google Street Map"
        Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label401.ForeColor = System.Drawing.Color.White
        Label401.Location = New System.Drawing.Point(162, 114)
        Label401.Name = "Label401"
        Label401.Size = New System.Drawing.Size(192, 24)
        Label401.TabIndex = 223
        Label401.Text = "1   Google Terrain Map"
        Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label400.ForeColor = System.Drawing.Color.White
        Label400.Location = New System.Drawing.Point(162, 90)
        Label400.Name = "Label400"
        Label400.Size = New System.Drawing.Size(192, 24)
        Label400.TabIndex = 222
        Label400.Text = "0   Google Satellite Map "
        Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label399.ForeColor = System.Drawing.Color.White
        Label399.Location = New System.Drawing.Point(118, 283)
        Label399.Name = "Label399"
        Label399.Size = New System.Drawing.Size(544, 24)
        Label399.TabIndex = 221
        Label399.Text = "F10  Verbergen sensibler Datenfelder für Bildschirmhardkopie"
        Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label398.ForeColor = System.Drawing.Color.White
        Label398.Location = New System.Drawing.Point(164, 251)
        Label398.Name = "Label398"
        Label398.Size = New System.Drawing.Size(480, 24)
        Label398.TabIndex = 220
        Label398.Text = "vordefinierte Bildverzeichnis"
        Label398.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label397.ForeColor = System.Drawing.Color.White
        Label397.Location = New System.Drawing.Point(118, 229)
        Label397.Name = "Label397"
        Label397.Size = New System.Drawing.Size(544, 24)
        Label397.TabIndex = 219
        Label397.Text = "F11   Kopieren des Haubtfensters und autom. speichern in das"
        Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label394.ForeColor = System.Drawing.Color.White
        Label394.Location = New System.Drawing.Point(116, 66)
        Label394.Name = "Label394"
        Label394.Size = New System.Drawing.Size(248, 28)
        Label394.TabIndex = 218
        Label394.Text = "0-7    Auswahl MAP Provider"
        Label394.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label395.ForeColor = System.Drawing.Color.SaddleBrown
        Label395.Location = New System.Drawing.Point(20, 40)
        Label395.Name = "Label395"
        Label395.Size = New System.Drawing.Size(708, 20)
        Label395.TabIndex = 216
        Label395.Text = "GPS LogAnalyzer P3 Erweiterung"
        Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label396.BackColor = System.Drawing.Color.SaddleBrown
        Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label396.ForeColor = System.Drawing.Color.Yellow
        Label396.Location = New System.Drawing.Point(22, 4)
        Label396.Name = "Label396"
        Label396.Size = New System.Drawing.Size(708, 34)
        Label396.TabIndex = 215
        Label396.Text = "Schnellhilfe"
        Label396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel13.BackColor = System.Drawing.Color.Transparent
        Panel13.Controls.Add(Label415)
        Panel13.Controls.Add(Label414)
        Panel13.Controls.Add(Label413)
        Panel13.Controls.Add(Label410)
        Panel13.Controls.Add(Label411)
        Panel13.Location = New System.Drawing.Point(282, 601)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(51, 88)
        Panel13.TabIndex = 221
        Panel13.Visible = False
        Label415.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label415.Location = New System.Drawing.Point(5, 29)
        Label415.Name = "Label415"
        Label415.Size = New System.Drawing.Size(42, 12)
        Label415.TabIndex = 13
        Label415.Text = "m/s"
        Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label414.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label414.Location = New System.Drawing.Point(6, 38)
        Label414.Name = "Label414"
        Label414.Size = New System.Drawing.Size(40, 19)
        Label414.TabIndex = 12
        Label414.Text = "00"
        Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label413.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label413.Location = New System.Drawing.Point(1, 57)
        Label413.Name = "Label413"
        Label413.Size = New System.Drawing.Size(48, 12)
        Label413.TabIndex = 11
        Label413.Text = "km/h"
        Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label410.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label410.Location = New System.Drawing.Point(6, 66)
        Label410.Name = "Label410"
        Label410.Size = New System.Drawing.Size(40, 19)
        Label410.TabIndex = 10
        Label410.Text = "00.0"
        Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label411.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label411.Location = New System.Drawing.Point(1, 20)
        Label411.Name = "Label411"
        Label411.Size = New System.Drawing.Size(48, 12)
        Label411.TabIndex = 1
        Label411.Text = "Speed"
        Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Hinweis_KML.BackColor = System.Drawing.Color.Gold
        Hinweis_KML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Hinweis_KML.Controls.Add(Label417)
        Hinweis_KML.Controls.Add(ProgressBar1)
        Hinweis_KML.Controls.Add(Label290)
        Hinweis_KML.Location = New System.Drawing.Point(1232, 289)
        Hinweis_KML.Name = "Hinweis_KML"
        Hinweis_KML.Size = New System.Drawing.Size(362, 101)
        Hinweis_KML.TabIndex = 228
        Hinweis_KML.Visible = False
        Label417.ForeColor = System.Drawing.Color.DarkGoldenrod
        Label417.Location = New System.Drawing.Point(12, 62)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(336, 30)
        Label417.TabIndex = 2
        Label417.Text = "Je nach Logdateigrösse kann das konvertieren in das KLM-Format mehrere Minuten da" & _
            "uern!"
        Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ProgressBar1.Location = New System.Drawing.Point(12, 34)
        ProgressBar1.Maximum = 7
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New System.Drawing.Size(338, 24)
        ProgressBar1.Step = 1
        ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBar1.TabIndex = 1
        Label290.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label290.Location = New System.Drawing.Point(14, 8)
        Label290.Name = "Label290"
        Label290.Size = New System.Drawing.Size(336, 24)
        Label290.TabIndex = 0
        Label290.Text = "Bitte warten, generiere KML-Datei !"
        Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Konvertiere.BackColor = System.Drawing.Color.Gold
        Konvertiere.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Konvertiere.Controls.Add(Label418)
        Konvertiere.Controls.Add(Button17)
        Konvertiere.Controls.Add(CheckBox6)
        Konvertiere.Controls.Add(CheckBox5)
        Konvertiere.Controls.Add(Button20)
        Konvertiere.Controls.Add(Konvertieren)
        Konvertiere.Location = New System.Drawing.Point(1239, 99)
        Konvertiere.Name = "Konvertiere"
        Konvertiere.Size = New System.Drawing.Size(362, 149)
        Konvertiere.TabIndex = 229
        Konvertiere.Visible = False
        Label418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label418.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label418.Location = New System.Drawing.Point(12, 84)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(334, 54)
        Label418.TabIndex = 7
        Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Button17.BackColor = System.Drawing.Color.Goldenrod
        Button17.Location = New System.Drawing.Point(142, 40)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(112, 36)
        Button17.TabIndex = 6
        Button17.Text = "und los gehts"
        Button17.UseVisualStyleBackColor = False
        CheckBox6.AutoSize = True
        CheckBox6.Enabled = False
        CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox6.Location = New System.Drawing.Point(58, 58)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(45, 17)
        CheckBox6.TabIndex = 5
        CheckBox6.Text = "GPX"
        CheckBox6.UseVisualStyleBackColor = True
        CheckBox5.AutoSize = True
        CheckBox5.Checked = True
        CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckBox5.Location = New System.Drawing.Point(58, 40)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(45, 17)
        CheckBox5.TabIndex = 4
        CheckBox5.Text = "KML"
        CheckBox5.UseVisualStyleBackColor = True
        Button20.BackColor = System.Drawing.Color.DarkGoldenrod
        Button20.Location = New System.Drawing.Point(260, 40)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(88, 36)
        Button20.TabIndex = 3
        Button20.Text = "Abbruch"
        Button20.UseVisualStyleBackColor = False
        Konvertieren.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Konvertieren.Location = New System.Drawing.Point(14, 8)
        Konvertieren.Name = "Konvertieren"
        Konvertieren.Size = New System.Drawing.Size(336, 24)
        Konvertieren.TabIndex = 0
        Konvertieren.Text = "Konvertiere nach ....."
        Konvertieren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox1.Location = New System.Drawing.Point(1237, 62)
        TextBox1.Multiline = True
        TextBox1.Name = "TextBox1"
        TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        TextBox1.Size = New System.Drawing.Size(910, 458)
        TextBox1.TabIndex = 230
        TextBox1.Visible = False
        Button19.Location = New System.Drawing.Point(1285, 680)
        Button19.Name = "Button19"
        Button19.Size = New System.Drawing.Size(40, 22)
        Button19.TabIndex = 231
        Button19.Text = "test"
        Button19.UseVisualStyleBackColor = True
        Button19.Visible = False
        Panel16.BackColor = System.Drawing.Color.Gold
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(ListView2)
        Panel16.Controls.Add(Label449)
        Panel16.Controls.Add(Label448)
        Panel16.Controls.Add(RadioButton17)
        Panel16.Controls.Add(RadioButton16)
        Panel16.Controls.Add(Label349)
        Panel16.Controls.Add(Label347)
        Panel16.Controls.Add(Label345)
        Panel16.Controls.Add(Button22)
        Panel16.Controls.Add(Label431)
        Panel16.Controls.Add(ListView3)
        Panel16.ForeColor = System.Drawing.Color.Gold
        Panel16.Location = New System.Drawing.Point(1220, 328)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(780, 300)
        Panel16.TabIndex = 230
        Panel16.Visible = False
        ListView2.BackColor = System.Drawing.Color.DarkGoldenrod
        ListView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ListView2.ForeColor = System.Drawing.Color.Black
        ListView2.FullRowSelect = True
        ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        ListView2.HideSelection = False
        ListView2.LabelWrap = False
        ListView2.Location = New System.Drawing.Point(6, 33)
        ListView2.MultiSelect = False
        ListView2.Name = "ListView2"
        ListView2.Size = New System.Drawing.Size(766, 223)
        ListView2.TabIndex = 23
        ListView2.UseCompatibleStateImageBehavior = False
        ListView2.Visible = False
        Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label449.ForeColor = System.Drawing.Color.Black
        Label449.Location = New System.Drawing.Point(148, 108)
        Label449.Name = "Label449"
        Label449.Size = New System.Drawing.Size(526, 82)
        Label449.TabIndex = 31
        Label449.Text = "Bitte warten!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erkannte Problemkoordinaten werden geladen!"
        Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label448.BackColor = System.Drawing.Color.Red
        Label448.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label448.Location = New System.Drawing.Point(6, 5)
        Label448.Name = "Label448"
        Label448.Size = New System.Drawing.Size(119, 24)
        Label448.TabIndex = 30
        Label448.Text = "Details"
        Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label349.ForeColor = System.Drawing.Color.DarkGoldenrod
        Label349.Location = New System.Drawing.Point(126, 271)
        Label349.Name = "Label349"
        Label349.Size = New System.Drawing.Size(388, 19)
        Label349.TabIndex = 26
        Label349.Text = "Doppelklick auf Eintrag zeigt die Position des Problems auf der MAP."
        Label345.ForeColor = System.Drawing.Color.Black
        Label345.Location = New System.Drawing.Point(10, 265)
        Label345.Name = "Label345"
        Label345.Size = New System.Drawing.Size(55, 21)
        Label345.TabIndex = 24
        Label345.Text = "Einträge : "
        Label345.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label431.BackColor = System.Drawing.Color.Red
        Label431.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label431.Location = New System.Drawing.Point(124, 5)
        Label431.Name = "Label431"
        Label431.Size = New System.Drawing.Size(648, 24)
        Label431.TabIndex = 0
        Label431.Text = "CRITICAL / WARNING / HINT                      "
        Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AnimationIsRunning.BackColor = System.Drawing.Color.Lime
        AnimationIsRunning.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnimationIsRunning.Location = New System.Drawing.Point(739, 621)
        AnimationIsRunning.Name = "AnimationIsRunning"
        AnimationIsRunning.Size = New System.Drawing.Size(139, 18)
        AnimationIsRunning.TabIndex = 233
        AnimationIsRunning.Text = "Animation is running"
        AnimationIsRunning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AnimationIsRunning.Visible = False
        Timer1.Interval = 1000
        Button21.Location = New System.Drawing.Point(1283, 658)
        Button21.Name = "Button21"
        Button21.Size = New System.Drawing.Size(75, 22)
        Button21.TabIndex = 234
        Button21.Text = "DIA_Test"
        Button21.UseVisualStyleBackColor = True
        Button21.Visible = False
        P_NoKoordinaten.BackColor = System.Drawing.Color.Yellow
        P_NoKoordinaten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_NoKoordinaten.Controls.Add(Label451)
        P_NoKoordinaten.Location = New System.Drawing.Point(1232, 411)
        P_NoKoordinaten.Name = "P_NoKoordinaten"
        P_NoKoordinaten.Size = New System.Drawing.Size(440, 156)
        P_NoKoordinaten.TabIndex = 235
        P_NoKoordinaten.Visible = False
        Label451.BackColor = System.Drawing.Color.Red
        Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label451.ForeColor = System.Drawing.Color.Gold
        Label451.Location = New System.Drawing.Point(20, 22)
        Label451.Name = "Label451"
        Label451.Size = New System.Drawing.Size(400, 110)
        Label451.TabIndex = 0
        Label451.Text = "Zur Zeit liegen keine Koordinaten vor !"
        Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Zeitbereich.BackColor = System.Drawing.Color.Orange
        Zeitbereich.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Zeitbereich.Controls.Add(B_Ende)
        Zeitbereich.Controls.Add(B_Start)
        Zeitbereich.Controls.Add(Label460)
        Zeitbereich.Controls.Add(Label455)
        Zeitbereich.Controls.Add(Label454)
        Zeitbereich.Controls.Add(Button28)
        Zeitbereich.Controls.Add(Button27)
        Zeitbereich.Controls.Add(Label453)
        Zeitbereich.Controls.Add(Label393)
        Zeitbereich.Controls.Add(Label452)
        Zeitbereich.Location = New System.Drawing.Point(1240, 255)
        Zeitbereich.Name = "Zeitbereich"
        Zeitbereich.Size = New System.Drawing.Size(362, 193)
        Zeitbereich.TabIndex = 236
        Zeitbereich.Visible = False
        B_Ende.Location = New System.Drawing.Point(180, 85)
        B_Ende.Mask = "##:##"
        B_Ende.Name = "B_Ende"
        B_Ende.Size = New System.Drawing.Size(48, 20)
        B_Ende.TabIndex = 258
        B_Ende.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        B_Start.Location = New System.Drawing.Point(126, 86)
        B_Start.Mask = "##:##"
        B_Start.Name = "B_Start"
        B_Start.Size = New System.Drawing.Size(48, 20)
        B_Start.TabIndex = 257
        B_Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label460.ForeColor = System.Drawing.Color.SaddleBrown
        Label460.Location = New System.Drawing.Point(122, 54)
        Label460.Name = "Label460"
        Label460.Size = New System.Drawing.Size(106, 16)
        Label460.TabIndex = 255
        Label460.Text = "Zeitbereich"
        Label460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label455.ForeColor = System.Drawing.Color.SaddleBrown
        Label455.Location = New System.Drawing.Point(120, 124)
        Label455.Name = "Label455"
        Label455.Size = New System.Drawing.Size(116, 20)
        Label455.TabIndex = 248
        Label455.Text = "zulässiger Zeitbereich"
        Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label454.BackColor = System.Drawing.Color.Transparent
        Label454.Location = New System.Drawing.Point(20, 33)
        Label454.Name = "Label454"
        Label454.Size = New System.Drawing.Size(318, 13)
        Label454.TabIndex = 247
        Label454.Text = "Es wird nur der gewünschte Datenausschnitt eingeladen."
        Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label453.AutoSize = True
        Label453.ForeColor = System.Drawing.Color.Gray
        Label453.Location = New System.Drawing.Point(108, 106)
        Label453.Name = "Label453"
        Label453.Size = New System.Drawing.Size(116, 13)
        Label453.TabIndex = 10
        Label453.Text = "       mm:ss     -    mm:ss"
        Label393.AutoSize = True
        Label393.Location = New System.Drawing.Point(138, 68)
        Label393.Name = "Label393"
        Label393.Size = New System.Drawing.Size(71, 13)
        Label393.TabIndex = 7
        Label393.Text = "von     -     bis"
        Label452.BackColor = System.Drawing.Color.Chocolate
        Label452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label452.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label452.Location = New System.Drawing.Point(14, 8)
        Label452.Name = "Label452"
        Label452.Size = New System.Drawing.Size(336, 24)
        Label452.TabIndex = 0
        Label452.Text = "Zeitbereich festlegen"
        Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Chart6.BackColor = System.Drawing.Color.Goldenrod
        ChartArea7.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisX.LogarithmBase = 2.0R
        ChartArea7.AxisX.MinorGrid.Enabled = True
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea7.BackColor = System.Drawing.Color.Transparent
        ChartArea7.Name = "ChartArea1"
        Chart6.ChartAreas.Add(ChartArea7)
        Legend7.BackColor = System.Drawing.Color.Transparent
        Legend7.Enabled = False
        Legend7.Name = "Legend1"
        Chart6.Legends.Add(Legend7)
        Chart6.Location = New System.Drawing.Point(14, 690)
        Chart6.Name = "Chart6"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Blue
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Chart6.Series.Add(Series7)
        Chart6.Size = New System.Drawing.Size(864, 48)
        Chart6.TabIndex = 245
        ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ImageList1.TransparentColor = System.Drawing.Color.Transparent
        ImageList1.Images.SetKeyName(0, "Fluegel1.png")
        ImageList1.Images.SetKeyName(1, "Fluegel3.png")
        ImageList1.Images.SetKeyName(2, "Fluegelgross2.png")
        ImageList1.Images.SetKeyName(3, "Flügel.png")
        PictureBox40.BackColor = System.Drawing.Color.Transparent
        PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        PictureBox40.Location = New System.Drawing.Point(430, 504)
        PictureBox40.Name = "PictureBox40"
        PictureBox40.Size = New System.Drawing.Size(36, 36)
        PictureBox40.TabIndex = 253
        PictureBox40.TabStop = False
        PictureBox40.Tag = ""
        P_Null.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Null.Image = CType(resources.GetObject("P_Null.Image"), System.Drawing.Image)
        P_Null.Location = New System.Drawing.Point(1276, 574)
        P_Null.Name = "P_Null"
        P_Null.Size = New System.Drawing.Size(18, 18)
        P_Null.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        P_Null.TabIndex = 250
        P_Null.TabStop = False
        P_rechts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_rechts.Image = CType(resources.GetObject("P_rechts.Image"), System.Drawing.Image)
        P_rechts.Location = New System.Drawing.Point(1324, 554)
        P_rechts.Name = "P_rechts"
        P_rechts.Size = New System.Drawing.Size(18, 18)
        P_rechts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        P_rechts.TabIndex = 249
        P_rechts.TabStop = False
        P_Links.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Links.Image = CType(resources.GetObject("P_Links.Image"), System.Drawing.Image)
        P_Links.Location = New System.Drawing.Point(1319, 554)
        P_Links.Name = "P_Links"
        P_Links.Size = New System.Drawing.Size(18, 18)
        P_Links.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        P_Links.TabIndex = 248
        P_Links.TabStop = False
        P_Ab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Ab.Image = CType(resources.GetObject("P_Ab.Image"), System.Drawing.Image)
        P_Ab.Location = New System.Drawing.Point(1297, 554)
        P_Ab.Name = "P_Ab"
        P_Ab.Size = New System.Drawing.Size(18, 18)
        P_Ab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        P_Ab.TabIndex = 247
        P_Ab.TabStop = False
        P_Auf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_Auf.Image = CType(resources.GetObject("P_Auf.Image"), System.Drawing.Image)
        P_Auf.Location = New System.Drawing.Point(1275, 554)
        P_Auf.Name = "P_Auf"
        P_Auf.Size = New System.Drawing.Size(18, 18)
        P_Auf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        P_Auf.TabIndex = 246
        P_Auf.TabStop = False
        aufwaerts.BackColor = System.Drawing.Color.Transparent
        aufwaerts.BackgroundImage = CType(resources.GetObject("aufwaerts.BackgroundImage"), System.Drawing.Image)
        aufwaerts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        aufwaerts.Location = New System.Drawing.Point(854, 647)
        aufwaerts.Name = "aufwaerts"
        aufwaerts.Size = New System.Drawing.Size(20, 24)
        aufwaerts.TabIndex = 214
        aufwaerts.TabStop = False
        aufwaerts.Visible = False
        abwaerts.BackgroundImage = CType(resources.GetObject("abwaerts.BackgroundImage"), System.Drawing.Image)
        abwaerts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        abwaerts.Location = New System.Drawing.Point(854, 647)
        abwaerts.Name = "abwaerts"
        abwaerts.Size = New System.Drawing.Size(20, 24)
        abwaerts.TabIndex = 213
        abwaerts.TabStop = False
        abwaerts.Visible = False
        Kopter360.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Kopter360.ImageSize = New System.Drawing.Size(16, 16)
        Kopter360.TransparentColor = System.Drawing.Color.Transparent
        PictureBox5.BackColor = System.Drawing.Color.Transparent
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        PictureBox5.Location = New System.Drawing.Point(1373, 666)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(37, 30)
        PictureBox5.TabIndex = 258
        PictureBox5.TabStop = False
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(1611, 729)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Fadenkreuz)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.P_Null)
        Me.Controls.Add(Me.P_rechts)
        Me.Controls.Add(Me.P_Links)
        Me.Controls.Add(Me.P_Ab)
        Me.Controls.Add(Me.P_Auf)
        Me.Controls.Add(Me.Chart6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Zeitbereich)
        Me.Controls.Add(Me.Konvertiere)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.P_NoKoordinaten)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.AnimationIsRunning)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Hinweis_KML)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label412)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Hinweis_Motorausfall)
        Me.Controls.Add(Me.Label409)
        Me.Controls.Add(Me.P3Hilfe)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.SA01)
        Me.Controls.Add(Me.SA02)
        Me.Controls.Add(Me.SA03)
        Me.Controls.Add(Me.SA04)
        Me.Controls.Add(Me.SA05)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.aufwaerts)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.abwaerts)
        Me.Controls.Add(Me.Fadenkreuz_v)
        Me.Controls.Add(Me.Fadenkreuz_h)
        Me.Controls.Add(Me.ZeigeMAPZeit)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.GMap1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GPS LogAnalyzer [ FLYxxx(CSV) ]  V2.5.15"
        Me.TabControl1.ResumeLayout(False)
        Me.AllData.ResumeLayout(False)
        Me.PanelAldeFenDE.ResumeLayout(False)
        Me.Akku.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Motor.ResumeLayout(False)
        Me.Motor.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Telemetrie.ResumeLayout(False)
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Steuerung.ResumeLayout(False)
        CType(Me.PfeilRotLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfeilRotRechts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Funkkontakt_verloren.ResumeLayout(False)
        CType(Me.R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NickZuruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_ab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NickVor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Auf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NeigRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_GierRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NeigLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_GierLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Leer.ResumeLayout(False)
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.velND.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.weitereDaten.ResumeLayout(False)
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Analyse.ResumeLayout(False)
        Me.Analyse.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Listen.ResumeLayout(False)
        Me.Listen.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sonstiges.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel46.ResumeLayout(False)
        Me.Hinweis_Motorausfall.ResumeLayout(False)
        Me.SA05.ResumeLayout(False)
        Me.SA04.ResumeLayout(False)
        Me.SA03.ResumeLayout(False)
        Me.SA01.ResumeLayout(False)
        Me.SA02.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.P3Hilfe.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Hinweis_KML.ResumeLayout(False)
        Me.Konvertiere.ResumeLayout(False)
        Me.Konvertiere.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.P_NoKoordinaten.ResumeLayout(False)
        Me.Zeitbereich.ResumeLayout(False)
        Me.Zeitbereich.PerformLayout()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Null, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_rechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Links, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Ab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Auf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aufwaerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.abwaerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
