Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel16.Size = New System.Drawing.Size(281, 88)
        Me.Panel16.TabIndex = 172
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(257, 5)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label322.Location = New System.Drawing.Point(9, 19)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(171, 13)
        Me.Label322.TabIndex = 15
        Me.Label322.Text = "Phantom 2 & Phantom 2 Plus"
        Me.Label322.UseMnemonic = False
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(116, 57)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(47, 20)
        Me.TextBox29.TabIndex = 8
        Me.TextBox29.Text = "11,1"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label323
        '
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(220, 37)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(48, 20)
        Me.Label323.TabIndex = 14
        Me.Label323.Text = "max V"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(11, 57)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(38, 20)
        Me.TextBox31.TabIndex = 4
        Me.TextBox31.Text = "3"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(221, 57)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(47, 20)
        Me.TextBox27.TabIndex = 13
        Me.TextBox27.Text = "12,6"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(11, 37)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(38, 20)
        Me.Label421.TabIndex = 5
        Me.Label421.Text = "Zellen"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label324
        '
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(168, 37)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(48, 20)
        Me.Label324.TabIndex = 12
        Me.Label324.Text = "NSP"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(54, 57)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(56, 20)
        Me.TextBox30.TabIndex = 6
        Me.TextBox30.Text = "5200"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(169, 57)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(47, 20)
        Me.TextBox28.TabIndex = 11
        Me.TextBox28.Text = "3,7"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label326
        '
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(54, 37)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(56, 20)
        Me.Label326.TabIndex = 7
        Me.Label326.Text = "mAh"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(115, 37)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(48, 20)
        Me.Label325.TabIndex = 9
        Me.Label325.Text = "Volt"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.ForeColor = System.Drawing.Color.Black
        Me.Label292.Location = New System.Drawing.Point(169, 560)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(87, 21)
        Me.Label292.TabIndex = 195
        Me.Label292.Text = "Akku_Cell5 (V)"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label293
        '
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Location = New System.Drawing.Point(169, 582)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(87, 21)
        Me.Label293.TabIndex = 194
        Me.Label293.Text = "Akku_Cell6 (V)"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label294
        '
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Location = New System.Drawing.Point(169, 538)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(87, 21)
        Me.Label294.TabIndex = 193
        Me.Label294.Text = "Akku_Cell4 (V)"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Location = New System.Drawing.Point(17, 582)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(83, 21)
        Me.Label289.TabIndex = 192
        Me.Label289.Text = "Akku_Cell3 (V)"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Location = New System.Drawing.Point(17, 560)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(83, 21)
        Me.Label290.TabIndex = 191
        Me.Label290.Text = "Akku_Cell2 (V)"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label291
        '
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.ForeColor = System.Drawing.Color.Black
        Me.Label291.Location = New System.Drawing.Point(17, 538)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(83, 21)
        Me.Label291.TabIndex = 190
        Me.Label291.Text = "Akku_Cell1 (V)"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.Location = New System.Drawing.Point(17, 501)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(138, 21)
        Me.Label285.TabIndex = 189
        Me.Label285.Text = "Akku Full Kapazität (mAh)"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Black
        Me.Label286.Location = New System.Drawing.Point(17, 479)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(138, 21)
        Me.Label286.TabIndex = 188
        Me.Label286.Text = "Akku SerNr."
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label287.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Location = New System.Drawing.Point(17, 457)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(138, 21)
        Me.Label287.TabIndex = 187
        Me.Label287.Text = "Akku Product Datum"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label288
        '
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Location = New System.Drawing.Point(17, 435)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(138, 21)
        Me.Label288.TabIndex = 186
        Me.Label288.Text = "Akku SerNr."
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(260, 560)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(51, 21)
        Me.Label277.TabIndex = 185
        Me.Label277.Text = "0"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(260, 582)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(51, 21)
        Me.Label274.TabIndex = 184
        Me.Label274.Text = "0"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(260, 538)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(51, 21)
        Me.Label273.TabIndex = 183
        Me.Label273.Text = "0"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(104, 582)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(51, 21)
        Me.Label272.TabIndex = 182
        Me.Label272.Text = "0"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(104, 560)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(51, 21)
        Me.Label271.TabIndex = 181
        Me.Label271.Text = "0"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label270
        '
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(104, 538)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(51, 21)
        Me.Label270.TabIndex = 180
        Me.Label270.Text = "0"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(169, 501)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(143, 21)
        Me.Label283.TabIndex = 178
        Me.Label283.Text = "0"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label282
        '
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(169, 479)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(143, 21)
        Me.Label282.TabIndex = 177
        Me.Label282.Text = "0"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281
        '
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(169, 457)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(143, 21)
        Me.Label281.TabIndex = 176
        Me.Label281.Text = "0"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label280
        '
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(169, 435)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(143, 21)
        Me.Label280.TabIndex = 175
        Me.Label280.Text = "0"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(14, 40)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(304, 79)
        Me.Label256.TabIndex = 174
        Me.Label256.Text = resources.GetString("Label256.Text")
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.SteelBlue
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label255.Location = New System.Drawing.Point(11, 13)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(307, 21)
        Me.Label255.TabIndex = 173
        Me.Label255.Text = "Power/Energieversorgung"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Location = New System.Drawing.Point(235, 614)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(95, 65)
        Me.GroupBox4.TabIndex = 162
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "       Status             "
        Me.GroupBox4.Visible = False
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Lime
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Location = New System.Drawing.Point(5, 16)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(85, 44)
        Me.Label162.TabIndex = 138
        Me.Label162.Text = "Sehr gut"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage11.Controls.Add(Me.Label258)
        Me.TabPage11.Controls.Add(Me.Label257)
        Me.TabPage11.Controls.Add(Me.GroupBox5)
        Me.TabPage11.Controls.Add(Me.Label133)
        Me.TabPage11.Controls.Add(Me.Label141)
        Me.TabPage11.Location = New System.Drawing.Point(4, 4)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(333, 627)
        Me.TabPage11.TabIndex = 9
        Me.TabPage11.Text = "Limits"
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(23, 384)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(286, 73)
        Me.Label258.TabIndex = 151
        Me.Label258.Text = "Bitte bestimmen sie den Standart Flug Mode mit welchen sie standartmäßig den Kopter" & _
    " fliegen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Anhand der hier festgelegten Auswahl wird bei der Analyse abweichende Fl" & _
    "ugmodis erkannt und angezeigt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label257.Location = New System.Drawing.Point(9, 35)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(314, 18)
        Me.Label257.TabIndex = 150
        Me.Label257.Text = "DJI Assistant"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Opt_ManualMode)
        Me.GroupBox5.Controls.Add(Me.Opt_GPSMode)
        Me.GroupBox5.Controls.Add(Me.Opt_AttiMode)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(69, 471)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(191, 143)
        Me.GroupBox5.TabIndex = 149
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Standart Flug Mode"
        '
        'Opt_ManualMode
        '
        Me.Opt_ManualMode.AutoSize = True
        Me.Opt_ManualMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opt_ManualMode.Location = New System.Drawing.Point(34, 89)
        Me.Opt_ManualMode.Name = "Opt_ManualMode"
        Me.Opt_ManualMode.Size = New System.Drawing.Size(70, 17)
        Me.Opt_ManualMode.TabIndex = 134
        Me.Opt_ManualMode.Text = "MANUAL"
        Me.Opt_ManualMode.UseVisualStyleBackColor = True
        '
        'Opt_GPSMode
        '
        Me.Opt_GPSMode.AutoSize = True
        Me.Opt_GPSMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opt_GPSMode.Location = New System.Drawing.Point(33, 47)
        Me.Opt_GPSMode.Name = "Opt_GPSMode"
        Me.Opt_GPSMode.Size = New System.Drawing.Size(47, 17)
        Me.Opt_GPSMode.TabIndex = 132
        Me.Opt_GPSMode.Text = "GPS"
        Me.Opt_GPSMode.UseVisualStyleBackColor = True
        '
        'Opt_AttiMode
        '
        Me.Opt_AttiMode.AutoSize = True
        Me.Opt_AttiMode.Checked = True
        Me.Opt_AttiMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opt_AttiMode.Location = New System.Drawing.Point(33, 68)
        Me.Opt_AttiMode.Name = "Opt_AttiMode"
        Me.Opt_AttiMode.Size = New System.Drawing.Size(49, 17)
        Me.Opt_AttiMode.TabIndex = 133
        Me.Opt_AttiMode.TabStop = True
        Me.Opt_AttiMode.Text = "ATTI"
        Me.Opt_AttiMode.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(23, 71)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(286, 130)
        Me.Label133.TabIndex = 142
        Me.Label133.Text = resources.GetString("Label133.Text")
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.SteelBlue
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label141.Location = New System.Drawing.Point(7, 10)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(317, 23)
        Me.Label141.TabIndex = 135
        Me.Label141.Text = "Limits"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.Label436)
        Me.TabPage1.Controls.Add(Me.Panel34)
        Me.TabPage1.Controls.Add(Me.Panel35)
        Me.TabPage1.Controls.Add(Me.Panel15)
        Me.TabPage1.Controls.Add(Me.Panel36)
        Me.TabPage1.Controls.Add(Me.Panel37)
        Me.TabPage1.Controls.Add(Me.Panel29)
        Me.TabPage1.Controls.Add(Me.Panel30)
        Me.TabPage1.Controls.Add(Me.Panel31)
        Me.TabPage1.Controls.Add(Me.Panel32)
        Me.TabPage1.Controls.Add(Me.Panel24)
        Me.TabPage1.Controls.Add(Me.Panel25)
        Me.TabPage1.Controls.Add(Me.Panel26)
        Me.TabPage1.Controls.Add(Me.Panel27)
        Me.TabPage1.Controls.Add(Me.Panel19)
        Me.TabPage1.Controls.Add(Me.Panel20)
        Me.TabPage1.Controls.Add(Me.Panel21)
        Me.TabPage1.Controls.Add(Me.Panel22)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel12)
        Me.TabPage1.Controls.Add(Me.Panel13)
        Me.TabPage1.Controls.Add(Me.Label201)
        Me.TabPage1.Controls.Add(Me.ProgressBar8)
        Me.TabPage1.Controls.Add(Me.Panel39)
        Me.TabPage1.Controls.Add(Me.Panel40)
        Me.TabPage1.Controls.Add(Me.Panel41)
        Me.TabPage1.Controls.Add(Me.Panel42)
        Me.TabPage1.Controls.Add(Me.Label424)
        Me.TabPage1.Controls.Add(Me.Label425)
        Me.TabPage1.Controls.Add(Me.ProgressBar7)
        Me.TabPage1.Controls.Add(Me.Panel43)
        Me.TabPage1.Controls.Add(Me.Label422)
        Me.TabPage1.Controls.Add(Me.Label423)
        Me.TabPage1.Controls.Add(Me.ProgressBar6)
        Me.TabPage1.Controls.Add(Me.Panel38)
        Me.TabPage1.Controls.Add(Me.Label220)
        Me.TabPage1.Controls.Add(Me.Label221)
        Me.TabPage1.Controls.Add(Me.ProgressBar5)
        Me.TabPage1.Controls.Add(Me.Panel33)
        Me.TabPage1.Controls.Add(Me.Label154)
        Me.TabPage1.Controls.Add(Me.Label160)
        Me.TabPage1.Controls.Add(Me.ProgressBar4)
        Me.TabPage1.Controls.Add(Me.Panel28)
        Me.TabPage1.Controls.Add(Me.Label147)
        Me.TabPage1.Controls.Add(Me.Label153)
        Me.TabPage1.Controls.Add(Me.ProgressBar3)
        Me.TabPage1.Controls.Add(Me.Panel23)
        Me.TabPage1.Controls.Add(Me.Label321)
        Me.TabPage1.Controls.Add(Me.Label320)
        Me.TabPage1.Controls.Add(Me.Label150)
        Me.TabPage1.Controls.Add(Me.Label254)
        Me.TabPage1.Controls.Add(Me.Kapazitätsanzeigetext)
        Me.TabPage1.Controls.Add(Me.Label148)
        Me.TabPage1.Controls.Add(Me.Label212)
        Me.TabPage1.Controls.Add(Me.Label210)
        Me.TabPage1.Controls.Add(Me.Label207)
        Me.TabPage1.Controls.Add(Me.Label208)
        Me.TabPage1.Controls.Add(Me.Label200)
        Me.TabPage1.Controls.Add(Me.Label199)
        Me.TabPage1.Controls.Add(Me.Label197)
        Me.TabPage1.Controls.Add(Me.Label196)
        Me.TabPage1.Controls.Add(Me.Kapazitätsanzeige)
        Me.TabPage1.Controls.Add(Me.Panel14)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.modus)
        Me.TabPage1.Controls.Add(Me.GaugeSat)
        Me.TabPage1.Controls.Add(Me.GaugeDistance)
        Me.TabPage1.Controls.Add(Me.Gauge_Speed)
        Me.TabPage1.Controls.Add(Me.Gauge_Flughoehe)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(333, 627)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Instrumente"
        Me.ToolTip1.SetToolTip(Me.TabPage1, "Instrumente zur Anzeige der Telemetriedaten ")
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.Transparent
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label436.Location = New System.Drawing.Point(14, 27)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(179, 18)
        Me.Label436.TabIndex = 253
        Me.Label436.Text = "Kein Datum"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel34.Location = New System.Drawing.Point(244, 41)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(10, 5)
        Me.Panel34.TabIndex = 252
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Lime
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel35.Location = New System.Drawing.Point(272, 41)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 5)
        Me.Panel35.TabIndex = 251
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Label156)
        Me.Panel15.Controls.Add(Me.ProgressBar2)
        Me.Panel15.Controls.Add(Me.Hinweistafel)
        Me.Panel15.Location = New System.Drawing.Point(28, 208)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(268, 129)
        Me.Panel15.TabIndex = 40
        Me.Panel15.Visible = False
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Gold
        Me.Label156.Location = New System.Drawing.Point(36, 68)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(197, 17)
        Me.Label156.TabIndex = 10
        Me.Label156.Text = "Analysiere LOG-Datei"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(16, 99)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(230, 21)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 11
        '
        'Hinweistafel
        '
        Me.Hinweistafel.BackColor = System.Drawing.Color.Gold
        Me.Hinweistafel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hinweistafel.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistafel.Location = New System.Drawing.Point(16, 10)
        Me.Hinweistafel.Name = "Hinweistafel"
        Me.Hinweistafel.Size = New System.Drawing.Size(231, 87)
        Me.Hinweistafel.TabIndex = 4
        Me.Hinweistafel.Text = "In Arbeit"
        Me.Hinweistafel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Green
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel36.Location = New System.Drawing.Point(253, 41)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 5)
        Me.Panel36.TabIndex = 250
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Red
        Me.Panel37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel37.Location = New System.Drawing.Point(207, 41)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(39, 5)
        Me.Panel37.TabIndex = 249
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel29.Location = New System.Drawing.Point(244, 88)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(10, 5)
        Me.Panel29.TabIndex = 248
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Lime
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel30.Location = New System.Drawing.Point(272, 88)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(39, 5)
        Me.Panel30.TabIndex = 247
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Green
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel31.Location = New System.Drawing.Point(253, 88)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 5)
        Me.Panel31.TabIndex = 246
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Red
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel32.Location = New System.Drawing.Point(207, 88)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(39, 5)
        Me.Panel32.TabIndex = 245
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel24.Location = New System.Drawing.Point(243, 136)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(10, 5)
        Me.Panel24.TabIndex = 244
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Lime
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel25.Location = New System.Drawing.Point(271, 136)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(39, 5)
        Me.Panel25.TabIndex = 243
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Green
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel26.Location = New System.Drawing.Point(252, 136)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 5)
        Me.Panel26.TabIndex = 242
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Red
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel27.Location = New System.Drawing.Point(206, 136)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(39, 5)
        Me.Panel27.TabIndex = 241
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel19.Location = New System.Drawing.Point(242, 182)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(10, 5)
        Me.Panel19.TabIndex = 240
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Lime
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel20.Location = New System.Drawing.Point(270, 182)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(39, 5)
        Me.Panel20.TabIndex = 239
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Green
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel21.Location = New System.Drawing.Point(251, 182)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(20, 5)
        Me.Panel21.TabIndex = 238
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Red
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel22.Location = New System.Drawing.Point(205, 182)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(39, 5)
        Me.Panel22.TabIndex = 237
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel10.Location = New System.Drawing.Point(242, 228)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(10, 5)
        Me.Panel10.TabIndex = 236
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Lime
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel11.Location = New System.Drawing.Point(270, 228)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(39, 5)
        Me.Panel11.TabIndex = 235
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Green
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel12.Location = New System.Drawing.Point(251, 228)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(20, 5)
        Me.Panel12.TabIndex = 234
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Red
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel13.Location = New System.Drawing.Point(205, 228)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(39, 5)
        Me.Panel13.TabIndex = 233
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Navy
        Me.Label201.Location = New System.Drawing.Point(241, 284)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(76, 16)
        Me.Label201.TabIndex = 171
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar8
        '
        Me.ProgressBar8.BackColor = System.Drawing.Color.Silver
        Me.ProgressBar8.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar8.Location = New System.Drawing.Point(234, 306)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(85, 27)
        Me.ProgressBar8.Step = 1
        Me.ProgressBar8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar8.TabIndex = 232
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel39.Location = New System.Drawing.Point(242, 272)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(10, 5)
        Me.Panel39.TabIndex = 229
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Lime
        Me.Panel40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel40.Location = New System.Drawing.Point(270, 272)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(39, 5)
        Me.Panel40.TabIndex = 228
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Green
        Me.Panel41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel41.Location = New System.Drawing.Point(251, 272)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(20, 5)
        Me.Panel41.TabIndex = 227
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Red
        Me.Panel42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel42.Location = New System.Drawing.Point(205, 272)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(39, 5)
        Me.Panel42.TabIndex = 226
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Transparent
        Me.Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.ForeColor = System.Drawing.Color.Navy
        Me.Label424.Location = New System.Drawing.Point(247, 236)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(64, 15)
        Me.Label424.TabIndex = 224
        Me.Label424.Text = "0"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(206, 238)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(40, 13)
        Me.Label425.TabIndex = 223
        Me.Label425.Text = "Zelle 6"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar7
        '
        Me.ProgressBar7.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar7.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar7.Location = New System.Drawing.Point(205, 252)
        Me.ProgressBar7.Maximum = 4200
        Me.ProgressBar7.Minimum = 3000
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar7.Step = 1
        Me.ProgressBar7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar7.TabIndex = 225
        Me.ProgressBar7.Value = 3000
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Gray
        Me.Panel43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel43.Location = New System.Drawing.Point(306, 259)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(10, 11)
        Me.Panel43.TabIndex = 230
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.Transparent
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Navy
        Me.Label422.Location = New System.Drawing.Point(247, 190)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(64, 15)
        Me.Label422.TabIndex = 216
        Me.Label422.Text = "0"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.Color.Transparent
        Me.Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(206, 192)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(40, 13)
        Me.Label423.TabIndex = 215
        Me.Label423.Text = "Zelle 5"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar6
        '
        Me.ProgressBar6.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar6.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar6.Location = New System.Drawing.Point(205, 206)
        Me.ProgressBar6.Maximum = 4200
        Me.ProgressBar6.Minimum = 3000
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.TabIndex = 217
        Me.ProgressBar6.Value = 3000
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Gray
        Me.Panel38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel38.Location = New System.Drawing.Point(306, 213)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(10, 11)
        Me.Panel38.TabIndex = 222
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Navy
        Me.Label220.Location = New System.Drawing.Point(247, 144)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(64, 15)
        Me.Label220.TabIndex = 208
        Me.Label220.Text = "0"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(206, 146)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(40, 13)
        Me.Label221.TabIndex = 207
        Me.Label221.Text = "Zelle 4"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar5
        '
        Me.ProgressBar5.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar5.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar5.Location = New System.Drawing.Point(205, 160)
        Me.ProgressBar5.Maximum = 4200
        Me.ProgressBar5.Minimum = 3000
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar5.Step = 1
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.TabIndex = 209
        Me.ProgressBar5.Value = 3000
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Gray
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel33.Location = New System.Drawing.Point(306, 167)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(10, 11)
        Me.Panel33.TabIndex = 214
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Navy
        Me.Label154.Location = New System.Drawing.Point(248, 97)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 15)
        Me.Label154.TabIndex = 200
        Me.Label154.Text = "0"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(207, 99)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(40, 13)
        Me.Label160.TabIndex = 199
        Me.Label160.Text = "Zelle 3"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar4
        '
        Me.ProgressBar4.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar4.Location = New System.Drawing.Point(206, 113)
        Me.ProgressBar4.Maximum = 4200
        Me.ProgressBar4.Minimum = 3000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar4.Step = 1
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 201
        Me.ProgressBar4.Value = 3000
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel28.Location = New System.Drawing.Point(307, 120)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(10, 11)
        Me.Panel28.TabIndex = 206
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Navy
        Me.Label147.Location = New System.Drawing.Point(248, 50)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(64, 15)
        Me.Label147.TabIndex = 192
        Me.Label147.Text = "0"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(207, 52)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(40, 13)
        Me.Label153.TabIndex = 191
        Me.Label153.Text = "Zelle 2"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar3
        '
        Me.ProgressBar3.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar3.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar3.Location = New System.Drawing.Point(206, 66)
        Me.ProgressBar3.Maximum = 4200
        Me.ProgressBar3.Minimum = 3000
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar3.Step = 1
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 193
        Me.ProgressBar3.Value = 3000
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gray
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel23.Location = New System.Drawing.Point(307, 73)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(10, 11)
        Me.Panel23.TabIndex = 198
        '
        'Label321
        '
        Me.Label321.Location = New System.Drawing.Point(268, 583)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(43, 13)
        Me.Label321.TabIndex = 190
        Me.Label321.Text = "12,7 V"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label321.Visible = False
        '
        'Label320
        '
        Me.Label320.Location = New System.Drawing.Point(269, 597)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(49, 18)
        Me.Label320.TabIndex = 189
        Me.Label320.Text = "9,8 V"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label320.Visible = False
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(14, 11)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(179, 16)
        Me.Label150.TabIndex = 187
        Me.Label150.Text = "Flug von ..."
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(53, 604)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(228, 14)
        Me.Label254.TabIndex = 186
        Me.Label254.Text = "Mode unbekannt !"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kapazitätsanzeigetext
        '
        Me.Kapazitätsanzeigetext.BackColor = System.Drawing.Color.Transparent
        Me.Kapazitätsanzeigetext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kapazitätsanzeigetext.ForeColor = System.Drawing.Color.Navy
        Me.Kapazitätsanzeigetext.Location = New System.Drawing.Point(248, 3)
        Me.Kapazitätsanzeigetext.Name = "Kapazitätsanzeigetext"
        Me.Kapazitätsanzeigetext.Size = New System.Drawing.Size(64, 15)
        Me.Kapazitätsanzeigetext.TabIndex = 179
        Me.Kapazitätsanzeigetext.Text = "0"
        Me.Kapazitätsanzeigetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(207, 5)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(39, 13)
        Me.Label148.TabIndex = 178
        Me.Label148.Text = "Zelle 1"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(13, 67)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(85, 18)
        Me.Label212.TabIndex = 163
        Me.Label212.Text = "0:00"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(13, 50)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(85, 18)
        Me.Label210.TabIndex = 161
        Me.Label210.Text = "Flugzeit"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(99, 67)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(94, 18)
        Me.Label207.TabIndex = 160
        Me.Label207.Text = "00:00:00"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(99, 50)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(94, 18)
        Me.Label208.TabIndex = 159
        Me.Label208.Text = "Uhrzeit"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Location = New System.Drawing.Point(52, 430)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(43, 16)
        Me.Label200.TabIndex = 143
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(55, 295)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(39, 16)
        Me.Label199.TabIndex = 142
        Me.Label199.Text = "0"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(242, 427)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(44, 16)
        Me.Label197.TabIndex = 141
        Me.Label197.Text = "0"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(52, 172)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(41, 15)
        Me.Label196.TabIndex = 140
        Me.Label196.Text = "0"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Kapazitätsanzeige
        '
        Me.Kapazitätsanzeige.BackColor = System.Drawing.Color.DimGray
        Me.Kapazitätsanzeige.ForeColor = System.Drawing.Color.Lime
        Me.Kapazitätsanzeige.Location = New System.Drawing.Point(206, 19)
        Me.Kapazitätsanzeige.Maximum = 4200
        Me.Kapazitätsanzeige.Minimum = 3000
        Me.Kapazitätsanzeige.Name = "Kapazitätsanzeige"
        Me.Kapazitätsanzeige.Size = New System.Drawing.Size(105, 22)
        Me.Kapazitätsanzeige.Step = 1
        Me.Kapazitätsanzeige.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Kapazitätsanzeige.TabIndex = 180
        Me.Kapazitätsanzeige.Value = 3000
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel14.Location = New System.Drawing.Point(307, 26)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(10, 11)
        Me.Panel14.TabIndex = 185
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(199, 282)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(131, 66)
        Me.PictureBox6.TabIndex = 231
        Me.PictureBox6.TabStop = False
        '
        'modus
        '
        Me.modus.BackColor = System.Drawing.Color.Transparent
        Me.modus.BackgroundImage = CType(resources.GetObject("modus.BackgroundImage"), System.Drawing.Image)
        Me.modus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.modus.Location = New System.Drawing.Point(44, 485)
        Me.modus.Name = "modus"
        Me.modus.Size = New System.Drawing.Size(248, 136)
        Me.modus.TabIndex = 176
        Me.modus.TabStop = False
        '
        'GaugeSat
        '
        Me.GaugeSat.BackColor = System.Drawing.Color.Transparent
        Me.GaugeSat.BackgroundImage = CType(resources.GetObject("GaugeSat.BackgroundImage"), System.Drawing.Image)
        Me.GaugeSat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GaugeSat.Location = New System.Drawing.Point(13, 356)
        Me.GaugeSat.Name = "GaugeSat"
        Me.GaugeSat.Size = New System.Drawing.Size(122, 122)
        Me.GaugeSat.TabIndex = 139
        Me.GaugeSat.TabStop = False
        '
        'GaugeDistance
        '
        Me.GaugeDistance.BackColor = System.Drawing.Color.Transparent
        Me.GaugeDistance.BackgroundImage = CType(resources.GetObject("GaugeDistance.BackgroundImage"), System.Drawing.Image)
        Me.GaugeDistance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GaugeDistance.Location = New System.Drawing.Point(13, 229)
        Me.GaugeDistance.Name = "GaugeDistance"
        Me.GaugeDistance.Size = New System.Drawing.Size(122, 122)
        Me.GaugeDistance.TabIndex = 138
        Me.GaugeDistance.TabStop = False
        '
        'Gauge_Speed
        '
        Me.Gauge_Speed.BackColor = System.Drawing.Color.Transparent
        Me.Gauge_Speed.BackgroundImage = CType(resources.GetObject("Gauge_Speed.BackgroundImage"), System.Drawing.Image)
        Me.Gauge_Speed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Gauge_Speed.Location = New System.Drawing.Point(200, 356)
        Me.Gauge_Speed.Name = "Gauge_Speed"
        Me.Gauge_Speed.Size = New System.Drawing.Size(124, 122)
        Me.Gauge_Speed.TabIndex = 134
        Me.Gauge_Speed.TabStop = False
        '
        'Gauge_Flughoehe
        '
        Me.Gauge_Flughoehe.BackColor = System.Drawing.Color.Transparent
        Me.Gauge_Flughoehe.BackgroundImage = CType(resources.GetObject("Gauge_Flughoehe.BackgroundImage"), System.Drawing.Image)
        Me.Gauge_Flughoehe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Gauge_Flughoehe.Location = New System.Drawing.Point(1, 94)
        Me.Gauge_Flughoehe.Name = "Gauge_Flughoehe"
        Me.Gauge_Flughoehe.Size = New System.Drawing.Size(147, 134)
        Me.Gauge_Flughoehe.TabIndex = 131
        Me.Gauge_Flughoehe.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage3.Controls.Add(Me.Label253)
        Me.TabPage3.Controls.Add(Me.Label249)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.Button17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(333, 627)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Animation"
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label253.Location = New System.Drawing.Point(20, 530)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(277, 41)
        Me.Label253.TabIndex = 30
        Me.Label253.Text = "ungefähre Dauer für das erstellen der Serienbilder in Min. 0"
    End Sub

End Class
