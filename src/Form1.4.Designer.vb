Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label249.BackColor = System.Drawing.Color.SteelBlue
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label249.Location = New System.Drawing.Point(19, 14)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(299, 22)
        Me.Label249.TabIndex = 29
        Me.Label249.Text = "Serienbilderstellung"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox11.Controls.Add(Me.Label169)
        Me.GroupBox11.Controls.Add(Me.Label252)
        Me.GroupBox11.Controls.Add(Me.StepWert)
        Me.GroupBox11.Controls.Add(Me.Label157)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(14, 342)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(305, 184)
        Me.GroupBox11.TabIndex = 28
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Bilder"
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label169.Location = New System.Drawing.Point(226, 158)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(35, 14)
        Me.Label169.TabIndex = 19
        Me.Label169.Text = "1-999"
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(8, 21)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(289, 127)
        Me.Label252.TabIndex = 18
        Me.Label252.Text = resources.GetString("Label252.Text")
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StepWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepWert.Location = New System.Drawing.Point(168, 155)
        Me.StepWert.MaxLength = 3
        Me.StepWert.Name = "StepWert"
        Me.StepWert.Size = New System.Drawing.Size(54, 20)
        Me.StepWert.TabIndex = 14
        Me.StepWert.Text = "10"
        Me.StepWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.StepWert, " Es wird jeder x.te Trackpoint als Serienbild gespeichert  (1-99)")
        Me.Label157.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(53, 156)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(98, 16)
        Me.Label157.TabIndex = 15
        Me.Label157.Text = "jedes x.te Bild"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox10.Controls.Add(Me.Label251)
        Me.GroupBox10.Controls.Add(Me.CheckBox4)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(13, 243)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(308, 84)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Signalisieren"
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(22, 20)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(271, 39)
        Me.Label251.TabIndex = 17
        Me.Label251.Text = "Gibt wärend der Serienbilderstellung vor jedem abgreifen der Karte ein Signalton " &
    "aus."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(91, 58)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(127, 20)
        Me.CheckBox4.TabIndex = 16
        Me.CheckBox4.Text = "Signalton hören"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, " Akustisches Signal geben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " wärend d" &
        "er Serienbilderstellung ")
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.GroupBox9.Controls.Add(Me.Label250)
        Me.GroupBox9.Controls.Add(Me.Label248)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(11, 49)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(309, 181)
        Me.GroupBox9.TabIndex = 26
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Bilderstellung"
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(5, 20)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(298, 117)
        Me.Label250.TabIndex = 25
        Me.Label250.Text = resources.GetString("Label250.Text")
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(10, 147)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(179, 18)
        Me.Label248.TabIndex = 22
        Me.Label248.Text = "MAP-Aufbauverzögerung"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label248, " Vezögerung für Webaufnahme ")
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(206, 147)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(82, 23)
        Me.NumericUpDown1.TabIndex = 24
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, resources.GetString("NumericUpDown1.ToolTip"))
        Me.NumericUpDown1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Button17.BackColor = System.Drawing.Color.SteelBlue
        Me.Button17.Enabled = False
        Me.Button17.Location = New System.Drawing.Point(68, 577)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(184, 37)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "Erstelle temp. Serienbilder"
        Me.ToolTip1.SetToolTip(Me.Button17, " Serienbilderstellung für Animation ")
        Me.Button17.UseVisualStyleBackColor = False
        Me.TabPage4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage4.Controls.Add(Me.Button27)
        Me.TabPage4.Controls.Add(Me.BerichtDrucken)
        Me.TabPage4.Controls.Add(Me.Sorry)
        Me.TabPage4.Controls.Add(Me.Label263)
        Me.TabPage4.Controls.Add(Me.Label261)
        Me.TabPage4.Controls.Add(Me.Label262)
        Me.TabPage4.Controls.Add(Me.Label259)
        Me.TabPage4.Controls.Add(Me.Label260)
        Me.TabPage4.Controls.Add(Me.Label246)
        Me.TabPage4.Controls.Add(Me.Label247)
        Me.TabPage4.Controls.Add(Me.Label244)
        Me.TabPage4.Controls.Add(Me.Label245)
        Me.TabPage4.Controls.Add(Me.Label242)
        Me.TabPage4.Controls.Add(Me.Label243)
        Me.TabPage4.Controls.Add(Me.Label240)
        Me.TabPage4.Controls.Add(Me.Label241)
        Me.TabPage4.Controls.Add(Me.Label239)
        Me.TabPage4.Controls.Add(Me.Label238)
        Me.TabPage4.Controls.Add(Me.Label237)
        Me.TabPage4.Controls.Add(Me.Label236)
        Me.TabPage4.Controls.Add(Me.Label235)
        Me.TabPage4.Controls.Add(Me.Label234)
        Me.TabPage4.Controls.Add(Me.Label172)
        Me.TabPage4.Controls.Add(Me.Flugbericht)
        Me.TabPage4.Controls.Add(Me.Label137)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(333, 627)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Analyse"
        Me.TabPage4.ToolTipText = "Analyse der LOG durchführen "
        Me.Button27.BackColor = System.Drawing.Color.SteelBlue
        Me.Button27.Location = New System.Drawing.Point(118, 579)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(95, 42)
        Me.Button27.TabIndex = 43
        Me.Button27.Text = " Flugbericht erstellen"
        Me.ToolTip1.SetToolTip(Me.Button27, " Erstellt ausführlichen Flugbericht ")
        Me.Button27.UseVisualStyleBackColor = False
        Me.BerichtDrucken.BackColor = System.Drawing.Color.SteelBlue
        Me.BerichtDrucken.Enabled = False
        Me.BerichtDrucken.Location = New System.Drawing.Point(10, 580)
        Me.BerichtDrucken.Name = "BerichtDrucken"
        Me.BerichtDrucken.Size = New System.Drawing.Size(99, 42)
        Me.BerichtDrucken.TabIndex = 42
        Me.BerichtDrucken.Text = "  Bericht   ausdrucken"
        Me.ToolTip1.SetToolTip(Me.BerichtDrucken, "  Bericht auf Standartdrucker ausgeben ")
        Me.BerichtDrucken.UseVisualStyleBackColor = False
        Me.Sorry.BackColor = System.Drawing.Color.Goldenrod
        Me.Sorry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sorry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sorry.Location = New System.Drawing.Point(31, 465)
        Me.Sorry.Name = "Sorry"
        Me.Sorry.Size = New System.Drawing.Size(266, 104)
        Me.Sorry.TabIndex = 36
        Me.Sorry.Text = "Sorry." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dieses LOG-File unterstützt noch nicht die Ausgabe der Flugmodi da die" &
    "se Informationen erst ab Litchi V2.07 integriert wurden."
        Me.Sorry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sorry.Visible = False
        Me.Label263.BackColor = System.Drawing.Color.SteelBlue
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label263.Location = New System.Drawing.Point(9, 452)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(311, 20)
        Me.Label263.TabIndex = 35
        Me.Label263.Text = "Koordinaten"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label261.BackColor = System.Drawing.Color.LightBlue
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(267, 561)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(53, 15)
        Me.Label261.TabIndex = 34
        Me.Label261.Text = "0"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(13, 563)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(104, 13)
        Me.Label262.TabIndex = 33
        Me.Label262.Text = "Unbekannter Modus"
        Me.Label259.BackColor = System.Drawing.Color.Blue
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.White
        Me.Label259.Location = New System.Drawing.Point(267, 544)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(53, 15)
        Me.Label259.TabIndex = 32
        Me.Label259.Text = "0"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(13, 546)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(28, 13)
        Me.Label260.TabIndex = 31
        Me.Label260.Text = "Foto"
        Me.Label246.BackColor = System.Drawing.Color.Red
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Khaki
        Me.Label246.Location = New System.Drawing.Point(267, 527)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(53, 15)
        Me.Label246.TabIndex = 30
        Me.Label246.Text = "0"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(13, 529)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(48, 13)
        Me.Label247.TabIndex = 29
        Me.Label247.Text = "FailSave"
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(267, 510)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(53, 15)
        Me.Label244.TabIndex = 28
        Me.Label244.Text = "0"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(13, 512)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(31, 13)
        Me.Label245.TabIndex = 27
        Me.Label245.Text = "ATTI"
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(267, 493)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(53, 15)
        Me.Label242.TabIndex = 26
        Me.Label242.Text = "0"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(13, 495)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(82, 13)
        Me.Label243.TabIndex = 25
        Me.Label243.Text = "P-GPS , P-ATTI"
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(267, 476)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(53, 15)
        Me.Label240.TabIndex = 24
        Me.Label240.Text = "0"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(13, 478)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(49, 13)
        Me.Label241.TabIndex = 23
        Me.Label241.Text = "GoHome"
        Me.Label239.BackColor = System.Drawing.Color.LightBlue
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(20, 427)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(53, 15)
        Me.Label239.TabIndex = 22
        Me.Label239.Text = "0"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label238.BackColor = System.Drawing.Color.LightBlue
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(20, 410)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(53, 15)
        Me.Label238.TabIndex = 21
        Me.Label238.Text = "0"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label237.BackColor = System.Drawing.Color.LightBlue
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(20, 390)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(53, 18)
        Me.Label237.TabIndex = 20
        Me.Label237.Text = "0"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(75, 427)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(121, 14)
        Me.Label236.TabIndex = 19
        Me.Label236.Text = "m  Flugstrecke Z Achse"
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(75, 410)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(132, 14)
        Me.Label235.TabIndex = 18
        Me.Label235.Text = "m  Flugstrecke X/Y Achse"
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(75, 392)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(115, 14)
        Me.Label234.TabIndex = 17
        Me.Label234.Text = "m  Flugstrecke gesamt"
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(13, 30)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(306, 13)
        Me.Label172.TabIndex = 16
        Me.Label172.Text = "Problembericht/Ereignisse  siehe hier ....."
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Flugbericht.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.Flugbericht.Location = New System.Drawing.Point(12, 45)
        Me.Flugbericht.Multiline = True
        Me.Flugbericht.Name = "Flugbericht"
        Me.Flugbericht.ReadOnly = True
        Me.Flugbericht.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Flugbericht.Size = New System.Drawing.Size(308, 332)
        Me.Flugbericht.TabIndex = 5
        Me.Flugbericht.WordWrap = False
        Me.Label137.BackColor = System.Drawing.Color.SteelBlue
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.Label137.Location = New System.Drawing.Point(2, 2)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(318, 20)
        Me.Label137.TabIndex = 3
        Me.Label137.Text = "ermittelte Auffälligkeiten"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(209, 381)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(111, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        Me.TabPage7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage7.Controls.Add(Me.WeiterDE)
        Me.TabPage7.Controls.Add(Me.weiterENG)
        Me.TabPage7.Location = New System.Drawing.Point(4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(333, 627)
        Me.TabPage7.TabIndex = 10
        Me.TabPage7.Text = "weitere Daten"
        Me.WeiterDE.Controls.Add(Me.Label347)
        Me.WeiterDE.Controls.Add(Me.Label158)
        Me.WeiterDE.Controls.Add(Me.Label152)
        Me.WeiterDE.Controls.Add(Me.GroupBox1)
        Me.WeiterDE.Controls.Add(Me.Label332)
        Me.WeiterDE.Controls.Add(Me.Label340)
        Me.WeiterDE.Controls.Add(Me.Label341)
        Me.WeiterDE.Controls.Add(Me.Label342)
        Me.WeiterDE.Controls.Add(Me.Label343)
        Me.WeiterDE.Controls.Add(Me.Label344)
        Me.WeiterDE.Controls.Add(Me.Label345)
        Me.WeiterDE.Controls.Add(Me.Label346)
        Me.WeiterDE.Controls.Add(Me.Label348)
        Me.WeiterDE.Controls.Add(Me.Label349)
        Me.WeiterDE.Controls.Add(Me.Label350)
        Me.WeiterDE.Controls.Add(Me.Label351)
        Me.WeiterDE.Controls.Add(Me.Label352)
        Me.WeiterDE.Controls.Add(Me.Label353)
        Me.WeiterDE.Controls.Add(Me.Label354)
        Me.WeiterDE.Controls.Add(Me.Label355)
        Me.WeiterDE.Controls.Add(Me.Label356)
        Me.WeiterDE.Controls.Add(Me.Label363)
        Me.WeiterDE.Controls.Add(Me.Label370)
        Me.WeiterDE.Controls.Add(Me.Label371)
        Me.WeiterDE.Controls.Add(Me.Label372)
        Me.WeiterDE.Controls.Add(Me.Label373)
        Me.WeiterDE.Location = New System.Drawing.Point(17, 9)
        Me.WeiterDE.Name = "WeiterDE"
        Me.WeiterDE.Size = New System.Drawing.Size(329, 622)
        Me.WeiterDE.TabIndex = 1
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(161, 101)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(153, 15)
        Me.Label347.TabIndex = 45
        Me.Label347.Text = "0"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label158.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(111, 33)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(193, 17)
        Me.Label158.TabIndex = 68
        Me.Label158.Text = "unbekannt"
        Me.Label152.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(27, 33)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(82, 17)
        Me.Label152.TabIndex = 67
        Me.Label152.Text = "LOG vom  :"
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label369)
        Me.GroupBox1.Controls.Add(Me.Label327)
        Me.GroupBox1.Controls.Add(Me.Label368)
        Me.GroupBox1.Controls.Add(Me.Label328)
        Me.GroupBox1.Controls.Add(Me.Label367)
        Me.GroupBox1.Controls.Add(Me.Label329)
        Me.GroupBox1.Controls.Add(Me.Label362)
        Me.GroupBox1.Controls.Add(Me.Label330)
        Me.GroupBox1.Controls.Add(Me.Label361)
        Me.GroupBox1.Controls.Add(Me.Label331)
        Me.GroupBox1.Controls.Add(Me.Label360)
        Me.GroupBox1.Controls.Add(Me.Label366)
        Me.GroupBox1.Controls.Add(Me.Label333)
        Me.GroupBox1.Controls.Add(Me.Label365)
        Me.GroupBox1.Controls.Add(Me.Label334)
        Me.GroupBox1.Controls.Add(Me.Label364)
        Me.GroupBox1.Controls.Add(Me.Label335)
        Me.GroupBox1.Controls.Add(Me.Label359)
        Me.GroupBox1.Controls.Add(Me.Label336)
        Me.GroupBox1.Controls.Add(Me.Label358)
        Me.GroupBox1.Controls.Add(Me.Label337)
        Me.GroupBox1.Controls.Add(Me.Label357)
        Me.GroupBox1.Controls.Add(Me.Label338)
        Me.GroupBox1.Controls.Add(Me.Label339)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 261)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 226)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ROH-Daten"
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Location = New System.Drawing.Point(19, 18)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(125, 16)
        Me.Label369.TabIndex = 23
        Me.Label369.Text = "Steigung"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(150, 163)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(68, 16)
        Me.Label327.TabIndex = 65
        Me.Label327.Text = "0"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(19, 34)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(125, 16)
        Me.Label368.TabIndex = 24
        Me.Label368.Text = "Drehung"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(150, 147)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(68, 16)
        Me.Label328.TabIndex = 64
        Me.Label328.Text = "0"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label367.BackColor = System.Drawing.Color.Transparent
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(19, 50)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(125, 16)
        Me.Label367.TabIndex = 25
        Me.Label367.Text = "Gieren"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(150, 131)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(68, 16)
        Me.Label329.TabIndex = 63
        Me.Label329.Text = "0"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label362.BackColor = System.Drawing.Color.Transparent
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(19, 66)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(125, 16)
        Me.Label362.TabIndex = 30
        Me.Label362.Text = "Höhe(m)"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(150, 195)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(68, 16)
        Me.Label330.TabIndex = 62
        Me.Label330.Text = "0"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label361.BackColor = System.Drawing.Color.Transparent
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(19, 82)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(125, 16)
        Me.Label361.TabIndex = 31
        Me.Label361.Text = "Geschwindigkeit(km/h)"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(150, 179)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(68, 16)
        Me.Label331.TabIndex = 61
        Me.Label331.Text = "0"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label360.BackColor = System.Drawing.Color.Transparent
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(19, 98)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(125, 16)
        Me.Label360.TabIndex = 32
        Me.Label360.Text = "Entfernung(m)"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label366.BackColor = System.Drawing.Color.Transparent
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(19, 114)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(125, 16)
        Me.Label366.TabIndex = 26
        Me.Label366.Text = "Gimbal Neigung"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(150, 115)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(68, 16)
        Me.Label333.TabIndex = 59
        Me.Label333.Text = "0"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label365.BackColor = System.Drawing.Color.Transparent
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(19, 130)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(125, 16)
        Me.Label365.TabIndex = 27
        Me.Label365.Text = "Gimbal Drehung"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(150, 99)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(68, 16)
        Me.Label334.TabIndex = 58
        Me.Label334.Text = "0"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label364.BackColor = System.Drawing.Color.Transparent
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(19, 146)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(125, 16)
        Me.Label364.TabIndex = 28
        Me.Label364.Text = "Gimbal Gierung"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(150, 83)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(68, 16)
        Me.Label335.TabIndex = 57
        Me.Label335.Text = "0"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(1, 162)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(143, 16)
        Me.Label359.TabIndex = 33
        Me.Label359.Text = "Geschw. X-Achse(km/h)"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(150, 67)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(68, 16)
        Me.Label336.TabIndex = 56
        Me.Label336.Text = "0"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Location = New System.Drawing.Point(2, 178)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(142, 16)
        Me.Label358.TabIndex = 34
        Me.Label358.Text = "Geschw. Y-Achse(km/h)"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(150, 51)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(68, 16)
        Me.Label337.TabIndex = 55
        Me.Label337.Text = "0"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Black
        Me.Label357.Location = New System.Drawing.Point(3, 194)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(141, 16)
        Me.Label357.TabIndex = 35
        Me.Label357.Text = "Geschw. Z-Achse(km/h)"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(150, 35)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(68, 16)
        Me.Label338.TabIndex = 54
        Me.Label338.Text = "0"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(150, 19)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(68, 16)
        Me.Label339.TabIndex = 53
        Me.Label339.Text = "0"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(161, 116)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(153, 15)
        Me.Label332.TabIndex = 60
        Me.Label332.Text = "0"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(161, 221)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(153, 15)
        Me.Label340.TabIndex = 52
        Me.Label340.Text = "NoData"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(161, 206)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(153, 15)
        Me.Label341.TabIndex = 51
        Me.Label341.Text = "NoData"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(161, 191)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(153, 15)
        Me.Label342.TabIndex = 50
        Me.Label342.Text = "0"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(161, 176)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(153, 15)
        Me.Label343.TabIndex = 49
        Me.Label343.Text = "0"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(161, 161)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(153, 15)
        Me.Label344.TabIndex = 48
        Me.Label344.Text = "0"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(161, 146)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(153, 15)
        Me.Label345.TabIndex = 47
        Me.Label345.Text = "0"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(161, 130)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(153, 15)
        Me.Label346.TabIndex = 46
        Me.Label346.Text = "unbekannt"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label348.BackColor = System.Drawing.Color.Transparent
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(161, 86)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(153, 15)
        Me.Label348.TabIndex = 44
        Me.Label348.Text = "0"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(161, 71)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(153, 15)
        Me.Label349.TabIndex = 43
        Me.Label349.Text = "0"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label350.BackColor = System.Drawing.Color.SteelBlue
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label350.Location = New System.Drawing.Point(1, 2)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(327, 21)
        Me.Label350.TabIndex = 42
        Me.Label350.Text = "APP Version"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label351.BackColor = System.Drawing.Color.Transparent
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Location = New System.Drawing.Point(10, 190)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(145, 15)
        Me.Label351.TabIndex = 41
        Me.Label351.Text = "Übertragungskanal"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Location = New System.Drawing.Point(10, 175)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(145, 15)
        Me.Label352.TabIndex = 40
        Me.Label352.Text = "Uplink Signalqualität"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label353.BackColor = System.Drawing.Color.Transparent
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Location = New System.Drawing.Point(10, 160)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(145, 15)
        Me.Label353.TabIndex = 39
        Me.Label353.Text = "Downlink Signalqualität"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(10, 220)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(145, 15)
        Me.Label354.TabIndex = 38
        Me.Label354.Text = "App Warnung"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Location = New System.Drawing.Point(10, 205)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(145, 15)
        Me.Label355.TabIndex = 37
        Me.Label355.Text = "App Tip"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Location = New System.Drawing.Point(10, 115)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(145, 15)
        Me.Label356.TabIndex = 36
        Me.Label356.Text = "Wiederverwendung Daten"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label363.BackColor = System.Drawing.Color.Transparent
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(10, 145)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(145, 15)
        Me.Label363.TabIndex = 29
        Me.Label363.Text = "Flugstatus"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(10, 130)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(145, 15)
        Me.Label370.TabIndex = 15
        Me.Label370.Text = "Planename"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Location = New System.Drawing.Point(10, 100)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(145, 15)
        Me.Label371.TabIndex = 7
        Me.Label371.Text = "Zeitstempel"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(10, 85)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(145, 15)
        Me.Label372.TabIndex = 1
        Me.Label372.Text = "Videoaufnahme gestartet"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Location = New System.Drawing.Point(10, 70)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(145, 15)
        Me.Label373.TabIndex = 0
        Me.Label373.Text = "Motoren gestartet"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.weiterENG.Controls.Add(Me.Label269)
        Me.weiterENG.Controls.Add(Me.Label276)
        Me.weiterENG.Controls.Add(Me.GroupBox12)
        Me.weiterENG.Controls.Add(Me.Label398)
        Me.weiterENG.Controls.Add(Me.Label399)
        Me.weiterENG.Controls.Add(Me.Label400)
        Me.weiterENG.Controls.Add(Me.Label401)
        Me.weiterENG.Controls.Add(Me.Label402)
        Me.weiterENG.Controls.Add(Me.Label403)
        Me.weiterENG.Controls.Add(Me.Label404)
        Me.weiterENG.Controls.Add(Me.Label405)
        Me.weiterENG.Controls.Add(Me.Label406)
        Me.weiterENG.Controls.Add(Me.Label407)
        Me.weiterENG.Controls.Add(Me.Label408)
        Me.weiterENG.Controls.Add(Me.Label409)
        Me.weiterENG.Controls.Add(Me.Label410)
        Me.weiterENG.Controls.Add(Me.Label411)
        Me.weiterENG.Controls.Add(Me.Label412)
        Me.weiterENG.Controls.Add(Me.Label413)
        Me.weiterENG.Controls.Add(Me.Label414)
        Me.weiterENG.Controls.Add(Me.Label415)
        Me.weiterENG.Controls.Add(Me.Label416)
        Me.weiterENG.Controls.Add(Me.Label417)
        Me.weiterENG.Controls.Add(Me.Label418)
        Me.weiterENG.Controls.Add(Me.Label419)
        Me.weiterENG.Controls.Add(Me.Label420)
        Me.weiterENG.Location = New System.Drawing.Point(3, 61)
        Me.weiterENG.Name = "weiterENG"
        Me.weiterENG.Size = New System.Drawing.Size(329, 622)
        Me.weiterENG.TabIndex = 2
        Me.weiterENG.Visible = False
        Me.Label269.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(129, 30)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(193, 17)
        Me.Label269.TabIndex = 70
        Me.Label269.Text = "unbekannt"
        Me.Label276.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Black
        Me.Label276.Location = New System.Drawing.Point(45, 30)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(82, 17)
        Me.Label276.TabIndex = 69
        Me.Label276.Text = "LOG vom  :"
        Me.GroupBox12.Controls.Add(Me.Label319)
        Me.GroupBox12.Controls.Add(Me.Label284)
        Me.GroupBox12.Controls.Add(Me.Label374)
        Me.GroupBox12.Controls.Add(Me.Label375)
        Me.GroupBox12.Controls.Add(Me.Label376)
        Me.GroupBox12.Controls.Add(Me.Label377)
        Me.GroupBox12.Controls.Add(Me.Label378)
        Me.GroupBox12.Controls.Add(Me.Label379)
        Me.GroupBox12.Controls.Add(Me.Label380)
        Me.GroupBox12.Controls.Add(Me.Label381)
        Me.GroupBox12.Controls.Add(Me.Label382)
        Me.GroupBox12.Controls.Add(Me.Label383)
        Me.GroupBox12.Controls.Add(Me.Label384)
        Me.GroupBox12.Controls.Add(Me.Label385)
        Me.GroupBox12.Controls.Add(Me.Label386)
        Me.GroupBox12.Controls.Add(Me.Label387)
        Me.GroupBox12.Controls.Add(Me.Label388)
        Me.GroupBox12.Controls.Add(Me.Label389)
        Me.GroupBox12.Controls.Add(Me.Label390)
        Me.GroupBox12.Controls.Add(Me.Label391)
        Me.GroupBox12.Controls.Add(Me.Label392)
        Me.GroupBox12.Controls.Add(Me.Label393)
        Me.GroupBox12.Controls.Add(Me.Label394)
        Me.GroupBox12.Controls.Add(Me.Label395)
        Me.GroupBox12.Controls.Add(Me.Label396)
        Me.GroupBox12.Controls.Add(Me.Label397)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(25, 264)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(276, 262)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "RAW-Data"
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Black
        Me.Label319.Location = New System.Drawing.Point(14, 220)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(122, 18)
        Me.Label319.TabIndex = 181
        Me.Label319.Text = "Akku.productDateRaw"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label284.Location = New System.Drawing.Point(144, 219)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(117, 21)
        Me.Label284.TabIndex = 180
        Me.Label284.Text = "0"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(11, 28)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(125, 16)
        Me.Label374.TabIndex = 23
        Me.Label374.Text = "pitch"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(144, 172)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(118, 16)
        Me.Label375.TabIndex = 65
        Me.Label375.Text = "0"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Location = New System.Drawing.Point(11, 44)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(125, 16)
        Me.Label376.TabIndex = 24
        Me.Label376.Text = "roll"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(144, 156)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(118, 16)
        Me.Label377.TabIndex = 64
        Me.Label377.Text = "0"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Location = New System.Drawing.Point(11, 60)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(125, 16)
        Me.Label378.TabIndex = 25
        Me.Label378.Text = "yaw"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(144, 140)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(118, 16)
        Me.Label379.TabIndex = 63
        Me.Label379.Text = "0"
    End Sub
End Class
