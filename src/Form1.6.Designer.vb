Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(614, 53)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(168, 13)
        Me.Label91.TabIndex = 68
        Me.Label91.Text = "Geschw. Z-Achse (km/h)"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(4, 79)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(122, 14)
        Me.Label108.TabIndex = 81
        Me.Label108.Text = "Geschwindigkeit (km/h)"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(652, 40)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(130, 13)
        Me.Label92.TabIndex = 67
        Me.Label92.Text = "Geschw. Y-Achse (km/h)"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Navy
        Me.Label71.Location = New System.Drawing.Point(576, 54)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 13)
        Me.Label71.TabIndex = 88
        Me.Label71.Text = "0"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(652, 27)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(130, 13)
        Me.Label93.TabIndex = 66
        Me.Label93.Text = "Geschw. X-Achse (km/h)"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(36, 66)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(90, 13)
        Me.Label109.TabIndex = 80
        Me.Label109.Text = "Aufstieg (m)"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(469, 92)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(101, 13)
        Me.Label94.TabIndex = 65
        Me.Label94.Text = "Start Längengrad"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Navy
        Me.Label72.Location = New System.Drawing.Point(576, 41)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 13)
        Me.Label72.TabIndex = 85
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(36, 53)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(90, 13)
        Me.Label110.TabIndex = 77
        Me.Label110.Text = "Höhe (m)"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Navy
        Me.Label73.Location = New System.Drawing.Point(576, 28)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 13)
        Me.Label73.TabIndex = 84
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(36, 40)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(90, 13)
        Me.Label111.TabIndex = 75
        Me.Label111.Text = "Längengrad"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Navy
        Me.Label74.Location = New System.Drawing.Point(359, 105)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(130, 13)
        Me.Label74.TabIndex = 82
        Me.Label74.Text = "unbekannt"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(36, 27)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(90, 13)
        Me.Label112.TabIndex = 74
        Me.Label112.Text = "Breitengrad"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Navy
        Me.Label75.Location = New System.Drawing.Point(359, 92)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(130, 13)
        Me.Label75.TabIndex = 79
        Me.Label75.Text = "unbekannt"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Navy
        Me.Label78.Location = New System.Drawing.Point(359, 53)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(115, 13)
        Me.Label78.TabIndex = 73
        Me.Label78.Text = "0"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Navy
        Me.Label76.Location = New System.Drawing.Point(359, 79)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(115, 13)
        Me.Label76.TabIndex = 78
        Me.Label76.Text = "0"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(207, 53)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(146, 13)
        Me.Label104.TabIndex = 55
        Me.Label104.Text = "max_Geschwindigkeit (km/h)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Navy
        Me.Label77.Location = New System.Drawing.Point(359, 66)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(115, 13)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "0"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(233, 66)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(120, 13)
        Me.Label103.TabIndex = 56
        Me.Label103.Text = "max_Entfernung (m)"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(253, 79)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(100, 13)
        Me.Label102.TabIndex = 57
        Me.Label102.Text = "Zeit (millisekunde)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(480, 79)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(90, 13)
        Me.Label95.TabIndex = 64
        Me.Label95.Text = "Start Breitengrad "
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(253, 92)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(100, 13)
        Me.Label101.TabIndex = 58
        Me.Label101.Text = "GPS-Zeit(UTC)"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(480, 66)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(90, 13)
        Me.Label96.TabIndex = 63
        Me.Label96.Text = " Spannung (V)"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(246, 105)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(107, 13)
        Me.Label100.TabIndex = 59
        Me.Label100.Text = "Uhrzeit (Lokal)"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(480, 53)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(90, 13)
        Me.Label97.TabIndex = 62
        Me.Label97.Text = "Temperatur (°C)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(480, 27)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(90, 13)
        Me.Label99.TabIndex = 60
        Me.Label99.Text = "Satelliten"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(480, 40)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(90, 13)
        Me.Label98.TabIndex = 61
        Me.Label98.Text = "Luftdruck (Pa)"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel3Hinweis.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3Hinweis.Controls.Add(Me.PictureBox2)
        Me.Panel3Hinweis.Controls.Add(Me.Label122)
        Me.Panel3Hinweis.Controls.Add(Me.Label121)
        Me.Panel3Hinweis.Location = New System.Drawing.Point(1217, 16)
        Me.Panel3Hinweis.Name = "Panel3Hinweis"
        Me.Panel3Hinweis.Size = New System.Drawing.Size(887, 405)
        Me.Panel3Hinweis.TabIndex = 34
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(865, 435)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 38
        Me.PictureBox2.TabStop = False
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label122.Location = New System.Drawing.Point(12, 406)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(1223, 24)
        Me.Label122.TabIndex = 40
        Me.Label122.Text = "Ausschliesslich für LITCHI-APP ab Version 1.3  (Phantom 2, Phantom 2 Vision , Pha" &
            "ntom 2 Visiion Plus , Phantom 3 A+P sowie Inspire 1"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Gray
        Me.Label121.Location = New System.Drawing.Point(12, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(1223, 23)
        Me.Label121.TabIndex = 39
        Me.Label121.Text = "Bitte APP auswählen !"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label121.UseCompatibleTextRendering = True
        Me.PanelVCTechUK.BackColor = System.Drawing.Color.Transparent
        Me.PanelVCTechUK.Controls.Add(Me.Label216)
        Me.PanelVCTechUK.Controls.Add(Me.Label217)
        Me.PanelVCTechUK.Controls.Add(Me.Label214)
        Me.PanelVCTechUK.Controls.Add(Me.Label215)
        Me.PanelVCTechUK.Controls.Add(Me.Label211)
        Me.PanelVCTechUK.Controls.Add(Me.Label213)
        Me.PanelVCTechUK.Controls.Add(Me.Label206)
        Me.PanelVCTechUK.Controls.Add(Me.Label209)
        Me.PanelVCTechUK.Controls.Add(Me.Label204)
        Me.PanelVCTechUK.Controls.Add(Me.Label205)
        Me.PanelVCTechUK.Controls.Add(Me.Label202)
        Me.PanelVCTechUK.Controls.Add(Me.Label203)
        Me.PanelVCTechUK.Controls.Add(Me.Label195)
        Me.PanelVCTechUK.Controls.Add(Me.Label198)
        Me.PanelVCTechUK.Controls.Add(Me.Label193)
        Me.PanelVCTechUK.Controls.Add(Me.Label194)
        Me.PanelVCTechUK.Controls.Add(Me.Label191)
        Me.PanelVCTechUK.Controls.Add(Me.Label192)
        Me.PanelVCTechUK.Controls.Add(Me.Label53)
        Me.PanelVCTechUK.Controls.Add(Me.Label54)
        Me.PanelVCTechUK.Controls.Add(Me.Label40)
        Me.PanelVCTechUK.Controls.Add(Me.Label42)
        Me.PanelVCTechUK.Controls.Add(Me.Label41)
        Me.PanelVCTechUK.Controls.Add(Me.Label43)
        Me.PanelVCTechUK.Controls.Add(Me.Label44)
        Me.PanelVCTechUK.Controls.Add(Me.Label45)
        Me.PanelVCTechUK.Controls.Add(Me.Label46)
        Me.PanelVCTechUK.Controls.Add(Me.Label14)
        Me.PanelVCTechUK.Controls.Add(Me.Label47)
        Me.PanelVCTechUK.Controls.Add(Me.Label16)
        Me.PanelVCTechUK.Controls.Add(Me.Label17)
        Me.PanelVCTechUK.Controls.Add(Me.Label48)
        Me.PanelVCTechUK.Controls.Add(Me.Label18)
        Me.PanelVCTechUK.Controls.Add(Me.Button21)
        Me.PanelVCTechUK.Controls.Add(Me.Label19)
        Me.PanelVCTechUK.Controls.Add(Me.Label49)
        Me.PanelVCTechUK.Controls.Add(Me.Label20)
        Me.PanelVCTechUK.Controls.Add(Me.Label1)
        Me.PanelVCTechUK.Controls.Add(Me.Label50)
        Me.PanelVCTechUK.Controls.Add(Me.Label39)
        Me.PanelVCTechUK.Controls.Add(Me.Label51)
        Me.PanelVCTechUK.Controls.Add(Me.Label2)
        Me.PanelVCTechUK.Controls.Add(Me.Label52)
        Me.PanelVCTechUK.Controls.Add(Me.Label38)
        Me.PanelVCTechUK.Controls.Add(Me.Label27)
        Me.PanelVCTechUK.Controls.Add(Me.Label3)
        Me.PanelVCTechUK.Controls.Add(Me.Label28)
        Me.PanelVCTechUK.Controls.Add(Me.Label4)
        Me.PanelVCTechUK.Controls.Add(Me.Label21)
        Me.PanelVCTechUK.Controls.Add(Me.Label29)
        Me.PanelVCTechUK.Controls.Add(Me.Label22)
        Me.PanelVCTechUK.Controls.Add(Me.Label5)
        Me.PanelVCTechUK.Controls.Add(Me.Label23)
        Me.PanelVCTechUK.Controls.Add(Me.Label30)
        Me.PanelVCTechUK.Controls.Add(Me.Label24)
        Me.PanelVCTechUK.Controls.Add(Me.Label6)
        Me.PanelVCTechUK.Controls.Add(Me.Label25)
        Me.PanelVCTechUK.Controls.Add(Me.Label31)
        Me.PanelVCTechUK.Controls.Add(Me.Label37)
        Me.PanelVCTechUK.Controls.Add(Me.Label32)
        Me.PanelVCTechUK.Controls.Add(Me.Label36)
        Me.PanelVCTechUK.Controls.Add(Me.Label33)
        Me.PanelVCTechUK.Controls.Add(Me.Label35)
        Me.PanelVCTechUK.Controls.Add(Me.Label34)
        Me.PanelVCTechUK.Controls.Add(Me.Label15)
        Me.PanelVCTechUK.Controls.Add(Me.Label7)
        Me.PanelVCTechUK.Controls.Add(Me.Label8)
        Me.PanelVCTechUK.Controls.Add(Me.Label9)
        Me.PanelVCTechUK.Controls.Add(Me.Label10)
        Me.PanelVCTechUK.Controls.Add(Me.Label11)
        Me.PanelVCTechUK.Controls.Add(Me.Label12)
        Me.PanelVCTechUK.Controls.Add(Me.Label13)
        Me.PanelVCTechUK.Controls.Add(Me.Label26)
        Me.PanelVCTechUK.Controls.Add(Me.Label120)
        Me.PanelVCTechUK.Location = New System.Drawing.Point(38, 4)
        Me.PanelVCTechUK.Name = "PanelVCTechUK"
        Me.PanelVCTechUK.Size = New System.Drawing.Size(860, 154)
        Me.PanelVCTechUK.TabIndex = 138
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Navy
        Me.Label216.Location = New System.Drawing.Point(98, 130)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(115, 15)
        Me.Label216.TabIndex = 236
        Me.Label216.Text = "unknown"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Location = New System.Drawing.Point(-29, 131)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(120, 13)
        Me.Label217.TabIndex = 235
        Me.Label217.Text = "Flight Mode"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Navy
        Me.Label214.Location = New System.Drawing.Point(783, 120)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(70, 13)
        Me.Label214.TabIndex = 234
        Me.Label214.Text = "0"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Location = New System.Drawing.Point(652, 119)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(120, 13)
        Me.Label215.TabIndex = 233
        Me.Label215.Text = "Is taking Photo"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Navy
        Me.Label211.Location = New System.Drawing.Point(560, 133)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(70, 13)
        Me.Label211.TabIndex = 232
        Me.Label211.Text = "0"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(422, 133)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(131, 13)
        Me.Label213.TabIndex = 231
        Me.Label213.Text = "Battery Temperature(°C)"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Navy
        Me.Label206.Location = New System.Drawing.Point(560, 120)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(70, 13)
        Me.Label206.TabIndex = 230
        Me.Label206.Text = "0"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(421, 119)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(133, 13)
        Me.Label209.TabIndex = 229
        Me.Label209.Text = "Remain Life Percent"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Navy
        Me.Label204.Location = New System.Drawing.Point(560, 107)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(70, 13)
        Me.Label204.TabIndex = 228
        Me.Label204.Text = "0"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(421, 106)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(133, 13)
        Me.Label205.TabIndex = 227
        Me.Label205.Text = "Remain Power Percent"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Navy
        Me.Label202.Location = New System.Drawing.Point(342, 132)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(70, 13)
        Me.Label202.TabIndex = 226
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(212, 131)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(123, 13)
        Me.Label203.TabIndex = 225
        Me.Label203.Text = "Current Electricity(mAh)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Navy
        Me.Label195.Location = New System.Drawing.Point(342, 119)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(70, 13)
        Me.Label195.TabIndex = 224
        Me.Label195.Text = "0"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(239, 118)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(97, 13)
        Me.Label198.TabIndex = 223
        Me.Label198.Text = "Current Current"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Navy
        Me.Label193.Location = New System.Drawing.Point(783, 134)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(70, 13)
        Me.Label193.TabIndex = 222
        Me.Label193.Text = "0"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(652, 134)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(120, 13)
        Me.Label194.TabIndex = 221
        Me.Label194.Text = "Discharge Count"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Navy
        Me.Label191.Location = New System.Drawing.Point(98, 119)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(70, 13)
        Me.Label191.TabIndex = 220
        Me.Label191.Text = "0"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(-28, 118)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(120, 13)
        Me.Label192.TabIndex = 219
        Me.Label192.Text = "Current Voltage(v)"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Navy
        Me.Label53.Location = New System.Drawing.Point(783, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(70, 13)
        Me.Label53.TabIndex = 217
        Me.Label53.Text = "0"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(652, 105)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(120, 13)
        Me.Label54.TabIndex = 216
        Me.Label54.Text = "Is Flying"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Location = New System.Drawing.Point(783, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 13)
        Me.Label40.TabIndex = 215
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(783, 79)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 13)
        Me.Label42.TabIndex = 213
        Me.Label42.Text = "0"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(98, 106)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 13)
        Me.Label41.TabIndex = 214
        Me.Label41.Text = "0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(783, 66)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 13)
        Me.Label43.TabIndex = 212
        Me.Label43.Text = "0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.Location = New System.Drawing.Point(783, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 13)
        Me.Label44.TabIndex = 211
        Me.Label44.Text = "0"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(783, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 13)
        Me.Label45.TabIndex = 210
        Me.Label45.Text = "0"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Navy
        Me.Label46.Location = New System.Drawing.Point(783, 27)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 13)
        Me.Label46.TabIndex = 209
        Me.Label46.Text = "0"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(652, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 13)
        Me.Label14.TabIndex = 189
        Me.Label14.Text = "PowerLevel"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(560, 93)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(70, 13)
        Me.Label47.TabIndex = 208
        Me.Label47.Text = "0"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(652, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 13)
        Me.Label16.TabIndex = 187
        Me.Label16.Text = "Roll(deg)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(652, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 13)
        Me.Label17.TabIndex = 186
        Me.Label17.Text = "Pitch(deg)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Navy
        Me.Label48.Location = New System.Drawing.Point(560, 80)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 13)
        Me.Label48.TabIndex = 207
        Me.Label48.Text = "0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(652, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 13)
        Me.Label18.TabIndex = 185
        Me.Label18.Text = "VelocityZ(mph)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.Location = New System.Drawing.Point(836, 3)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(24, 21)
        Me.Button21.TabIndex = 129
        Me.Button21.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Button21, "Telemetriedaten DE")
        Me.Button21.UseVisualStyleBackColor = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(652, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 13)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "VelocityY(mph)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(560, 67)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(70, 13)
        Me.Label49.TabIndex = 206
        Me.Label49.Text = "0"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(652, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 13)
        Me.Label20.TabIndex = 183
        Me.Label20.Text = "VelocityX(mph)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(-29, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "Latitude"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(560, 54)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 13)
        Me.Label50.TabIndex = 205
        Me.Label50.Text = "0"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(98, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 13)
        Me.Label39.TabIndex = 190
        Me.Label39.Text = "0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(560, 41)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 13)
        Me.Label51.TabIndex = 204
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-29, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "Longitude"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Navy
        Me.Label52.Location = New System.Drawing.Point(560, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 13)
        Me.Label52.TabIndex = 203
        Me.Label52.Text = "0"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.Location = New System.Drawing.Point(98, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 13)
        Me.Label38.TabIndex = 191
        Me.Label38.Text = "0"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(342, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 13)
        Me.Label27.TabIndex = 202
        Me.Label27.Text = "unknown"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-29, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 166
        Me.Label3.Text = "Altitude(feet)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(342, 93)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 13)
        Me.Label28.TabIndex = 201
        Me.Label28.Text = "unknown"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(-29, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "Ascent(feet)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(433, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 13)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "Home Longitude"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(342, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 13)
        Me.Label29.TabIndex = 200
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(433, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 13)
        Me.Label22.TabIndex = 181
        Me.Label22.Text = "Home Latitude"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-29, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "Speed(mph)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(433, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 13)
        Me.Label23.TabIndex = 180
        Me.Label23.Text = "Voltage(v)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(342, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 199
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(433, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 13)
        Me.Label24.TabIndex = 179
        Me.Label24.Text = "Temperature(F)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-29, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 169
        Me.Label6.Text = "Distance(feet)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(433, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 13)
        Me.Label25.TabIndex = 178
        Me.Label25.Text = "Pressure(Pa)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(342, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 198
        Me.Label31.Text = "0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.Location = New System.Drawing.Point(98, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 13)
        Me.Label37.TabIndex = 192
        Me.Label37.Text = "0"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Navy
        Me.Label32.Location = New System.Drawing.Point(342, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 13)
        Me.Label32.TabIndex = 197
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Navy
        Me.Label36.Location = New System.Drawing.Point(98, 67)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 13)
        Me.Label36.TabIndex = 193
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(342, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 13)
        Me.Label33.TabIndex = 196
        Me.Label33.Text = "0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Navy
        Me.Label35.Location = New System.Drawing.Point(98, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 194
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(98, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 13)
        Me.Label34.TabIndex = 195
        Me.Label34.Text = "0"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(-29, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 13)
        Me.Label15.TabIndex = 188
        Me.Label15.Text = "YAW(deg)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(216, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 13)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "Max Altitude(feet)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(216, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 13)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = "Max Ascent(feet)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(216, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 172
        Me.Label9.Text = "Max Speed(mph)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(216, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 13)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "Max Distance(feet)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(216, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 13)
        Me.Label11.TabIndex = 174
        Me.Label11.Text = "Time(millisecond)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(216, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 13)
        Me.Label12.TabIndex = 175
        Me.Label12.Text = "DateTime(utc)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label12, "  koordinierte Weltzeit (utc) ")
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(216, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 13)
        Me.Label13.TabIndex = 176
        Me.Label13.Text = "DateTime(local)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(433, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 13)
        Me.Label26.TabIndex = 177
        Me.Label26.Text = "Satellites"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label120.BackColor = System.Drawing.Color.SteelBlue
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label120.Location = New System.Drawing.Point(9, 5)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(847, 17)
        Me.Label120.TabIndex = 218
        Me.Label120.Text = " VC Tech Vision Plus [ Flight-Logs ] "
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2.Controls.Add(Me.PanelVCTechDE)
        Me.Panel2.Controls.Add(Me.PanelVCTechUK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(367, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(879, 161)
        Me.Panel2.TabIndex = 17
        Me.ToolTip1.BackColor = System.Drawing.Color.Gold
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = " Schnellhilfe "
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.Label127)
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.Label126)
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.Label125)
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.Label124)
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.Label123)
        Me.Zusatz_Richtungsanzeige1.Controls.Add(Me.PictureBox3)
        Me.Zusatz_Richtungsanzeige1.Location = New System.Drawing.Point(1017, 401)
        Me.Zusatz_Richtungsanzeige1.Name = "Zusatz_Richtungsanzeige1"
        Me.Zusatz_Richtungsanzeige1.Size = New System.Drawing.Size(218, 182)
        Me.Zusatz_Richtungsanzeige1.TabIndex = 36
    End Sub


End Class
