Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button30.Location = New System.Drawing.Point(1126, 640)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(37, 40)
        Me.Button30.TabIndex = 255
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button30, " Öffnet Fluglagenansicht Querruder")
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button29.Location = New System.Drawing.Point(1164, 640)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(37, 40)
        Me.Button29.TabIndex = 254
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button29, "  Öffnet Fluglagenansicht Hoehenruder ")
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(1202, 682)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 40)
        Me.Button1.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.Button1, " P3 Erweiterung schließen ")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.Location = New System.Drawing.Point(1164, 682)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(37, 40)
        Me.Button13.TabIndex = 223
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button13, "  Reset View to default size  ")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(9, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 44)
        Me.Button2.TabIndex = 205
        Me.Button2.Text = "Start"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button2, "  Start/Stop der Fluganimation ")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(1126, 682)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(37, 40)
        Me.Button6.TabIndex = 60
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button6, " Show Settings ")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button10.Location = New System.Drawing.Point(1202, 640)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(37, 40)
        Me.Button10.TabIndex = 61
        Me.Button10.Text = "MAP"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button10, "  Zoom the MAP-View to Fullscreen ")
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(1088, 682)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(37, 40)
        Me.Button3.TabIndex = 59
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button3, "  Make KML-File ")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.Location = New System.Drawing.Point(304, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 40)
        Me.Button11.TabIndex = 59
        Me.Button11.Tag = ""
        Me.Button11.Text = "Sonstig"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button11, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Vibration)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "accelX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "acce" & _
                "lY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "accelZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Magnetfeld)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "m" & _
                "agX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "magY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "magZ")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.Location = New System.Drawing.Point(244, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 40)
        Me.Button9.TabIndex = 58
        Me.Button9.Text = "Geschw"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button9, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Velocity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Velocity East" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Veloc" & _
                "ity North" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Velocity Down")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(114, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(66, 40)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Strecken"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button5, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entfernung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Höhe relativ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Höhe GPS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Höhe Barometer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SA" & _
                "Ts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IMU Temperatur")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.Location = New System.Drawing.Point(182, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 40)
        Me.Button18.TabIndex = 41
        Me.Button18.Text = "Steuern"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button18, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aileron" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elevator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rudder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Throttle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Veloci" & _
                "ty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Roll/Pitch/Yaw" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(61, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(51, 40)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Antrieb"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button4, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motor Left Front" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motor Right Front" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motor Left Back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motor Right Back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WATTs" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AMPs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button23.Location = New System.Drawing.Point(5, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(54, 40)
        Me.Button23.TabIndex = 49
        Me.Button23.Text = "Energie"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button23, "Diagramme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gesamtspannung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Akku Temperatur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Akku Kapazität" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Spread (Zellspannungsunterschiede)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leistung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zellspannung der Zelle 1,2,3,4")
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Fadenkreuz
        '
        Me.Fadenkreuz.BackColor = System.Drawing.Color.SandyBrown
        Me.Fadenkreuz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Fadenkreuz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Fadenkreuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fadenkreuz.ForeColor = System.Drawing.Color.DarkRed
        Me.Fadenkreuz.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Fadenkreuz.Location = New System.Drawing.Point(1088, 682)
        Me.Fadenkreuz.Name = "Fadenkreuz"
        Me.Fadenkreuz.Size = New System.Drawing.Size(37, 40)
        Me.Fadenkreuz.TabIndex = 257
        Me.Fadenkreuz.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Fadenkreuz, "Fadenkreuz verbergen/anzeigen ")
        Me.Fadenkreuz.UseMnemonic = False
        Me.Fadenkreuz.UseVisualStyleBackColor = False
        '
        'RadioButton13
        '
        Me.RadioButton13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.Location = New System.Drawing.Point(119, 488)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(51, 25)
        Me.RadioButton13.TabIndex = 45
        Me.RadioButton13.Text = "Error"
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'TabControl2
        '
        Me.TabControl2.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl2.Controls.Add(Me.weitereDaten)
        Me.TabControl2.Controls.Add(Me.Analyse)
        Me.TabControl2.Controls.Add(Me.Listen)
        Me.TabControl2.Controls.Add(Me.Sonstiges)
        Me.TabControl2.HotTrack = True
        Me.TabControl2.ItemSize = New System.Drawing.Size(60, 22)
        Me.TabControl2.Location = New System.Drawing.Point(882, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(352, 548)
        Me.TabControl2.TabIndex = 66
        '
        'weitereDaten
        '
        Me.weitereDaten.BackColor = System.Drawing.Color.Goldenrod
        Me.weitereDaten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.weitereDaten.Controls.Add(Me.PictureBox39)
        Me.weitereDaten.Controls.Add(Me.PictureBox38)
        Me.weitereDaten.Controls.Add(Me.PictureBox37)
        Me.weitereDaten.Controls.Add(Me.PictureBox36)
        Me.weitereDaten.Controls.Add(Me.Label293)
        Me.weitereDaten.Controls.Add(Me.Label294)
        Me.weitereDaten.Controls.Add(Me.Label291)
        Me.weitereDaten.Controls.Add(Me.Label292)
        Me.weitereDaten.Controls.Add(Me.Label352)
        Me.weitereDaten.Controls.Add(Me.Label353)
        Me.weitereDaten.Controls.Add(Me.Label344)
        Me.weitereDaten.Controls.Add(Me.Label351)
        Me.weitereDaten.Controls.Add(Me.Label350)
        Me.weitereDaten.Controls.Add(Me.Label348)
        Me.weitereDaten.Controls.Add(Me.Counter_Hinweise)
        Me.weitereDaten.Controls.Add(Me.Label346)
        Me.weitereDaten.Controls.Add(Me.Counter_Warnungen)
        Me.weitereDaten.Controls.Add(Me.Counter_Criticals)
        Me.weitereDaten.Controls.Add(Me.Label136)
        Me.weitereDaten.Controls.Add(Me.Label137)
        Me.weitereDaten.Controls.Add(Me.Label131)
        Me.weitereDaten.Controls.Add(Me.Label142)
        Me.weitereDaten.Controls.Add(Me.Label143)
        Me.weitereDaten.Controls.Add(Me.Label140)
        Me.weitereDaten.Controls.Add(Me.Label127)
        Me.weitereDaten.Controls.Add(Me.Label120)
        Me.weitereDaten.Controls.Add(Me.Label121)
        Me.weitereDaten.Controls.Add(Me.Label141)
        Me.weitereDaten.Controls.Add(Me.Label126)
        Me.weitereDaten.Controls.Add(Me.Label123)
        Me.weitereDaten.Controls.Add(Me.Label122)
        Me.weitereDaten.Controls.Add(Me.Label128)
        Me.weitereDaten.Controls.Add(Me.Label129)
        Me.weitereDaten.Controls.Add(Me.Label135)
        Me.weitereDaten.Controls.Add(Me.Label134)
        Me.weitereDaten.Controls.Add(Me.Label132)
        Me.weitereDaten.Controls.Add(Me.Label57)
        Me.weitereDaten.Controls.Add(Me.Label130)
        Me.weitereDaten.Controls.Add(Me.Label58)
        Me.weitereDaten.Controls.Add(Me.Label133)
        Me.weitereDaten.Controls.Add(Me.Label19)
        Me.weitereDaten.Controls.Add(Me.Label20)
        Me.weitereDaten.Controls.Add(Me.Label28)
        Me.weitereDaten.Controls.Add(Me.Label124)
        Me.weitereDaten.Controls.Add(Me.Label27)
        Me.weitereDaten.Controls.Add(Me.Label125)
        Me.weitereDaten.Controls.Add(Me.Label36)
        Me.weitereDaten.Controls.Add(Me.Label35)
        Me.weitereDaten.Controls.Add(Me.Label56)
        Me.weitereDaten.Controls.Add(Me.Label116)
        Me.weitereDaten.Controls.Add(Me.Label113)
        Me.weitereDaten.Controls.Add(Me.Label117)
        Me.weitereDaten.Controls.Add(Me.Label55)
        Me.weitereDaten.Controls.Add(Me.Label115)
        Me.weitereDaten.Controls.Add(Me.Label44)
        Me.weitereDaten.Controls.Add(Me.Label43)
        Me.weitereDaten.Controls.Add(Me.Label41)
        Me.weitereDaten.Controls.Add(Me.Label118)
        Me.weitereDaten.Controls.Add(Me.Label42)
        Me.weitereDaten.Controls.Add(Me.Label52)
        Me.weitereDaten.Controls.Add(Me.Label119)
        Me.weitereDaten.Controls.Add(Me.Label51)
        Me.weitereDaten.Controls.Add(Me.Label34)
        Me.weitereDaten.Controls.Add(Me.Label33)
        Me.weitereDaten.Controls.Add(Me.Label85)
        Me.weitereDaten.Controls.Add(Me.Label339)
        Me.weitereDaten.Controls.Add(Me.Label86)
        Me.weitereDaten.Controls.Add(Me.Label340)
        Me.weitereDaten.Controls.Add(Me.Label337)
        Me.weitereDaten.Controls.Add(Me.Label338)
        Me.weitereDaten.Controls.Add(Me.Label335)
        Me.weitereDaten.Controls.Add(Me.Label336)
        Me.weitereDaten.Controls.Add(Me.Label334)
        Me.weitereDaten.Controls.Add(Me.Label333)
        Me.weitereDaten.Controls.Add(Me.Label332)
        Me.weitereDaten.Controls.Add(Me.Label342)
        Me.weitereDaten.Controls.Add(Me.Label343)
        Me.weitereDaten.Location = New System.Drawing.Point(4, 4)
        Me.weitereDaten.Name = "weitereDaten"
        Me.weitereDaten.Size = New System.Drawing.Size(344, 518)
        Me.weitereDaten.TabIndex = 3
        Me.weitereDaten.Text = "weitere Daten"
        '
        'PictureBox39
        '
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(200, 327)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(20, 18)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 245
        Me.PictureBox39.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(200, 310)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(20, 18)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 244
        Me.PictureBox38.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(200, 293)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(20, 18)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 243
        Me.PictureBox37.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(200, 276)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(20, 18)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 242
        Me.PictureBox36.TabStop = False
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Location = New System.Drawing.Point(225, 374)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(112, 18)
        Me.Label353.TabIndex = 236
        Me.Label353.Text = "0"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter_Hinweise
        '
        Me.Counter_Hinweise.BackColor = System.Drawing.Color.Goldenrod
        Me.Counter_Hinweise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter_Hinweise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counter_Hinweise.ForeColor = System.Drawing.Color.Black
        Me.Counter_Hinweise.Location = New System.Drawing.Point(225, 492)
        Me.Counter_Hinweise.Name = "Counter_Hinweise"
        Me.Counter_Hinweise.Size = New System.Drawing.Size(113, 18)
        Me.Counter_Hinweise.TabIndex = 231
        Me.Counter_Hinweise.Text = "0"
        Me.Counter_Hinweise.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter_Warnungen
        '
        Me.Counter_Warnungen.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Counter_Warnungen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter_Warnungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counter_Warnungen.ForeColor = System.Drawing.Color.Black
        Me.Counter_Warnungen.Location = New System.Drawing.Point(225, 453)
        Me.Counter_Warnungen.Name = "Counter_Warnungen"
        Me.Counter_Warnungen.Size = New System.Drawing.Size(113, 18)
        Me.Counter_Warnungen.TabIndex = 229
        Me.Counter_Warnungen.Text = "0"
        Me.Counter_Warnungen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Counter_Criticals
        '
        Me.Counter_Criticals.BackColor = System.Drawing.Color.Goldenrod
        Me.Counter_Criticals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Counter_Criticals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counter_Criticals.ForeColor = System.Drawing.Color.Black
        Me.Counter_Criticals.Location = New System.Drawing.Point(225, 415)
        Me.Counter_Criticals.Name = "Counter_Criticals"
        Me.Counter_Criticals.Size = New System.Drawing.Size(113, 18)
        Me.Counter_Criticals.TabIndex = 227
        Me.Counter_Criticals.Text = "0"
        Me.Counter_Criticals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.Gold
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label332.Location = New System.Drawing.Point(4, 7)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(334, 19)
        Me.Label332.TabIndex = 110
        Me.Label332.Text = "weitere Daten"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label342.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Location = New System.Drawing.Point(225, 240)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(113, 18)
        Me.Label342.TabIndex = 226
        Me.Label342.Text = "offsetTime"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Location = New System.Drawing.Point(225, 201)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(113, 17)
        Me.Label343.TabIndex = 225
        Me.Label343.Text = "Tick#"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Analyse
        '
        Me.Analyse.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Analyse.Controls.Add(Me.Label435)
        Me.Analyse.Controls.Add(Me.Label434)
        Me.Analyse.Controls.Add(Me.Panel17)
        Me.Analyse.Controls.Add(Me.Button8)
        Me.Analyse.Controls.Add(Me.Button7)
        Me.Analyse.Controls.Add(Me.Text_Schnellanalyse)
        Me.Analyse.Controls.Add(Me.FlugberichtGo)
        Me.Analyse.Location = New System.Drawing.Point(4, 4)
        Me.Analyse.Name = "Analyse"
        Me.Analyse.Padding = New System.Windows.Forms.Padding(3)
        Me.Analyse.Size = New System.Drawing.Size(344, 518)
        Me.Analyse.TabIndex = 1
        Me.Analyse.Text = "Analyse"
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Black
        Me.Label435.Location = New System.Drawing.Point(24, 36)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(300, 22)
        Me.Label435.TabIndex = 7
        Me.Label435.Text = "ermittelte Auffälligkeiten"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Yellow
        Me.Label434.Location = New System.Drawing.Point(24, 16)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(300, 36)
        Me.Label434.TabIndex = 6
        Me.Label434.Text = "Schnellanalyse"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gold
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Label433)
        Me.Panel17.Controls.Add(Me.Label432)
        Me.Panel17.Location = New System.Drawing.Point(26, 134)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(290, 130)
        Me.Panel17.TabIndex = 4
        Me.Panel17.Visible = False
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(6, 14)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(278, 40)
        Me.Label433.TabIndex = 1
        Me.Label433.Text = "Tiefenanalyse"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(6, 62)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(278, 40)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "Bitte warten!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Flugdaten werden analysiert."
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text_Schnellanalyse
        '
        Me.Text_Schnellanalyse.BackColor = System.Drawing.Color.Goldenrod
        Me.Text_Schnellanalyse.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Schnellanalyse.Font = New System.Drawing.Font("Courier New", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Schnellanalyse.Location = New System.Drawing.Point(6, 58)
        Me.Text_Schnellanalyse.Multiline = True
        Me.Text_Schnellanalyse.Name = "Text_Schnellanalyse"
        Me.Text_Schnellanalyse.ReadOnly = True
        Me.Text_Schnellanalyse.Size = New System.Drawing.Size(332, 420)
        Me.Text_Schnellanalyse.TabIndex = 5
        Me.Text_Schnellanalyse.WordWrap = False
        '
        'FlugberichtGo
        '
        Me.FlugberichtGo.BackColor = System.Drawing.Color.Goldenrod
        Me.FlugberichtGo.Location = New System.Drawing.Point(6, 6)
        Me.FlugberichtGo.Multiline = True
        Me.FlugberichtGo.Name = "FlugberichtGo"
        Me.FlugberichtGo.Size = New System.Drawing.Size(332, 472)
        Me.FlugberichtGo.TabIndex = 2
        Me.FlugberichtGo.Visible = False
        '
        'Listen
        '
        Me.Listen.BackColor = System.Drawing.Color.Goldenrod
        Me.Listen.Controls.Add(Me.Panel15)
        Me.Listen.Controls.Add(Me.RadioButton13)
        Me.Listen.Controls.Add(Me.Button12)
        Me.Listen.Controls.Add(Me.Label377)
        Me.Listen.Controls.Add(Me.Label376)
        Me.Listen.Controls.Add(Me.RadioButton12)
        Me.Listen.Controls.Add(Me.RadioButton8)
        Me.Listen.Controls.Add(Me.RadioButton9)
        Me.Listen.Controls.Add(Me.RadioButton10)
        Me.Listen.Controls.Add(Me.RadioButton11)
        Me.Listen.Controls.Add(Me.RadioButton7)
        Me.Listen.Controls.Add(Me.RadioButton6)
        Me.Listen.Controls.Add(Me.RadioButton5)
        Me.Listen.Controls.Add(Me.RadioButton4)
        Me.Listen.Controls.Add(Me.Label463)
        Me.Listen.Controls.Add(Me.PictureBox27)
        Me.Listen.Controls.Add(Me.ListView1)
        Me.Listen.Controls.Add(Me.PictureBox24)
        Me.Listen.Controls.Add(Me.PictureBox23)
        Me.Listen.Controls.Add(Me.PictureBox22)
        Me.Listen.Controls.Add(Me.PictureBox21)
        Me.Listen.Controls.Add(Me.PictureBox20)
        Me.Listen.Controls.Add(Me.PictureBox7)
        Me.Listen.Controls.Add(Me.PictureBox3)
        Me.Listen.Controls.Add(Me.PictureBox25)
        Me.Listen.Controls.Add(Me.PictureBox26)
        Me.Listen.Location = New System.Drawing.Point(4, 4)
        Me.Listen.Name = "Listen"
        Me.Listen.Size = New System.Drawing.Size(344, 518)
        Me.Listen.TabIndex = 2
        Me.Listen.Text = "Listen"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label256)
        Me.Panel15.Location = New System.Drawing.Point(50, 174)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(238, 88)
        Me.Panel15.TabIndex = 47
        Me.Panel15.Visible = False
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(18, 24)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(204, 46)
        Me.Label256.TabIndex = 0
        Me.Label256.Text = "Daten werden ermittelt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bitte kurz warten!"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gold
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(288, 490)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 26)
        Me.Button12.TabIndex = 36
        Me.Button12.Text = "Play"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label377
        '
        Me.Label377.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label377.Location = New System.Drawing.Point(198, 24)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(90, 15)
        Me.Label377.TabIndex = 35
        Me.Label377.Text = "0"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.Transparent
        Me.Label376.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label376.Location = New System.Drawing.Point(60, 24)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(134, 13)
        Me.Label376.TabIndex = 34
        Me.Label376.Text = "Listeneinträge :"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(86, 4)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(174, 18)
        Me.Label463.TabIndex = 23
        Me.Label463.Text = "Besondere Koordinaten"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox27.TabIndex = 46
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.HideSelection = False
        Me.ListView1.LabelWrap = False
        Me.ListView1.Location = New System.Drawing.Point(6, 42)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(334, 418)
        Me.ListView1.TabIndex = 22
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox24.TabIndex = 42
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox23.TabIndex = 41
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox22.TabIndex = 40
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox21.TabIndex = 39
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox20.TabIndex = 38
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox7.TabIndex = 37
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox25.TabIndex = 43
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox26.TabIndex = 44
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Visible = False
        '
        'Sonstiges
        '
        Me.Sonstiges.BackColor = System.Drawing.Color.Goldenrod
        Me.Sonstiges.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Sonstiges.Controls.Add(Me.PictureBox19)
        Me.Sonstiges.Controls.Add(Me.PictureBox18)
        Me.Sonstiges.Controls.Add(Me.Label461)
        Me.Sonstiges.Controls.Add(Me.Label430)
        Me.Sonstiges.Controls.Add(Me.Label458)
        Me.Sonstiges.Controls.Add(Me.Label459)
        Me.Sonstiges.Controls.Add(Me.Label422)
        Me.Sonstiges.Controls.Add(Me.Label428)
        Me.Sonstiges.Controls.Add(Me.Label429)
        Me.Sonstiges.Controls.Add(Me.Label317)
        Me.Sonstiges.Controls.Add(Me.Label318)
        Me.Sonstiges.Controls.Add(Me.Label436)
        Me.Sonstiges.Controls.Add(Me.Label437)
        Me.Sonstiges.Controls.Add(Me.Label438)
        Me.Sonstiges.Controls.Add(Me.Label439)
        Me.Sonstiges.Controls.Add(Me.Label425)
        Me.Sonstiges.Controls.Add(Me.Label426)
        Me.Sonstiges.Controls.Add(Me.Label427)
        Me.Sonstiges.Controls.Add(Me.Label424)
        Me.Sonstiges.Controls.Add(Me.Label423)
        Me.Sonstiges.Controls.Add(Me.Label421)
        Me.Sonstiges.Controls.Add(Me.Label420)
        Me.Sonstiges.Controls.Add(Me.Label419)
        Me.Sonstiges.Controls.Add(Me.Label331)
        Me.Sonstiges.Controls.Add(Me.Label330)
        Me.Sonstiges.Controls.Add(Me.Label326)
        Me.Sonstiges.Controls.Add(Me.Label325)
        Me.Sonstiges.Controls.Add(Me.Label468)
        Me.Sonstiges.Controls.Add(Me.Label319)
        Me.Sonstiges.Controls.Add(Me.Label320)
        Me.Sonstiges.Controls.Add(Me.Label321)
        Me.Sonstiges.Controls.Add(Me.Label322)
        Me.Sonstiges.Controls.Add(Me.Label323)
        Me.Sonstiges.Controls.Add(Me.Label327)
        Me.Sonstiges.Controls.Add(Me.Label328)
        Me.Sonstiges.Controls.Add(Me.Label329)
        Me.Sonstiges.Location = New System.Drawing.Point(4, 4)
        Me.Sonstiges.Name = "Sonstiges"
        Me.Sonstiges.Padding = New System.Windows.Forms.Padding(3)
        Me.Sonstiges.Size = New System.Drawing.Size(344, 518)
        Me.Sonstiges.TabIndex = 0
        Me.Sonstiges.Text = "Sonstiges"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox19.Location = New System.Drawing.Point(126, 98)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(100, 95)
        Me.PictureBox19.TabIndex = 214
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(46, 5)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(260, 268)
        Me.PictureBox18.TabIndex = 213
        Me.PictureBox18.TabStop = False
        '
        'Label430
        '
        Me.Label430.Location = New System.Drawing.Point(119, 461)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(103, 13)
        Me.Label430.TabIndex = 210
        Me.Label430.Text = "min magMod"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label422
        '
        Me.Label422.Location = New System.Drawing.Point(8, 461)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(103, 13)
        Me.Label422.TabIndex = 207
        Me.Label422.Text = "max magMod"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.Location = New System.Drawing.Point(236, 410)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(103, 13)
        Me.Label317.TabIndex = 191
        Me.Label317.Text = "max IMU Temp"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.Location = New System.Drawing.Point(221, 360)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(118, 13)
        Me.Label318.TabIndex = 190
        Me.Label318.Text = "Akku Temp. Problem"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(236, 312)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(103, 13)
        Me.Label436.TabIndex = 189
        Me.Label436.Text = "min Cell voltage"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.Gold
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label325.Location = New System.Drawing.Point(14, 284)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(316, 19)
        Me.Label325.TabIndex = 170
        Me.Label325.Text = "eingestellte  L I M I T S"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label468
        '
        Me.Label468.Location = New System.Drawing.Point(119, 410)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(103, 13)
        Me.Label468.TabIndex = 167
        Me.Label468.Text = "min motor speed"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.Location = New System.Drawing.Point(119, 360)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(103, 13)
        Me.Label319.TabIndex = 163
        Me.Label319.Text = "min Capacity"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(119, 312)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(103, 13)
        Me.Label320.TabIndex = 161
        Me.Label320.Text = "max Voltage spread"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label321
        '
        Me.Label321.Location = New System.Drawing.Point(5, 410)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(103, 13)
        Me.Label321.TabIndex = 159
        Me.Label321.Text = "GoHome Height (m)"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(5, 360)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(103, 13)
        Me.Label322.TabIndex = 155
        Me.Label322.Text = "max. Radius (m)"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label323
        '
        Me.Label323.Location = New System.Drawing.Point(5, 312)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(103, 13)
        Me.Label323.TabIndex = 156
        Me.Label323.Text = "max. Height (m)"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Button11)
        Me.Panel46.Controls.Add(Me.Button9)
        Me.Panel46.Controls.Add(Me.Button5)
        Me.Panel46.Controls.Add(Me.Button18)
        Me.Panel46.Controls.Add(Me.Button4)
        Me.Panel46.Controls.Add(Me.Button23)
        Me.Panel46.Location = New System.Drawing.Point(881, 554)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(362, 44)
        Me.Panel46.TabIndex = 204
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(101, 41)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 206
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Langsam"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(101, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton2.TabIndex = 207
        Me.RadioButton2.Text = "Normal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(101, 71)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton3.TabIndex = 208
        Me.RadioButton3.Text = "Turbo"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Fadenkreuz_v
        '
        Me.Fadenkreuz_v.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_v.Location = New System.Drawing.Point(447, 336)
        Me.Fadenkreuz_v.Name = "Fadenkreuz_v"
        Me.Fadenkreuz_v.Size = New System.Drawing.Size(1, 370)
        Me.Fadenkreuz_v.TabIndex = 211
        '
        'Fadenkreuz_h
        '
        Me.Fadenkreuz_h.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_h.Location = New System.Drawing.Point(22, 521)
        Me.Fadenkreuz_h.Name = "Fadenkreuz_h"
        Me.Fadenkreuz_h.Size = New System.Drawing.Size(844, 1)
        Me.Fadenkreuz_h.TabIndex = 212
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.Red
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Yellow
        Me.Label357.Location = New System.Drawing.Point(22, 4)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(258, 34)
        Me.Label357.TabIndex = 215
        Me.Label357.Text = "MOTORPROBLEM"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hinweis_Motorausfall
        '
        Me.Hinweis_Motorausfall.BackColor = System.Drawing.Color.Red
        Me.Hinweis_Motorausfall.Controls.Add(Me.M_text)
        Me.Hinweis_Motorausfall.Controls.Add(Me.Label358)
        Me.Hinweis_Motorausfall.Controls.Add(Me.Label357)
        Me.Hinweis_Motorausfall.Location = New System.Drawing.Point(300, 367)
        Me.Hinweis_Motorausfall.Name = "Hinweis_Motorausfall"
        Me.Hinweis_Motorausfall.Size = New System.Drawing.Size(300, 102)
        Me.Hinweis_Motorausfall.TabIndex = 216
        Me.Hinweis_Motorausfall.Visible = False
        '
        'M_text
        '
        Me.M_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_text.ForeColor = System.Drawing.Color.White
        Me.M_text.Location = New System.Drawing.Point(6, 59)
        Me.M_text.Name = "M_text"
        Me.M_text.Size = New System.Drawing.Size(286, 28)
        Me.M_text.TabIndex = 218
        Me.M_text.Text = "Kein Motor ausgefallen"
        Me.M_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Yellow
        Me.Label358.Location = New System.Drawing.Point(20, 32)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(252, 20)
        Me.Label358.TabIndex = 216
        Me.Label358.Text = "registriert"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SA05
        '
        Me.SA05.BackColor = System.Drawing.Color.Transparent
        Me.SA05.Controls.Add(Me.Label383)
        Me.SA05.Controls.Add(Me.Label304)
        Me.SA05.Controls.Add(Me.Label312)
        Me.SA05.Controls.Add(Me.Label303)
        Me.SA05.Location = New System.Drawing.Point(605, 641)
        Me.SA05.Name = "SA05"
        Me.SA05.Size = New System.Drawing.Size(130, 48)
        Me.SA05.TabIndex = 217
        Me.SA05.Visible = False
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(6, 18)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(52, 24)
        Me.Label383.TabIndex = 2
        Me.Label383.Text = "0"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(6, 5)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(52, 10)
        Me.Label304.TabIndex = 1
        Me.Label304.Text = "Height(m)"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(66, 18)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(58, 24)
        Me.Label312.TabIndex = 1
        Me.Label312.Text = "0"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(66, 5)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(58, 10)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "Distance(m)"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SA04
        '
        Me.SA04.BackColor = System.Drawing.Color.Transparent
        Me.SA04.Controls.Add(Me.Label386)
        Me.SA04.Controls.Add(Me.Label387)
        Me.SA04.Controls.Add(Me.Label384)
        Me.SA04.Controls.Add(Me.Label385)
        Me.SA04.Location = New System.Drawing.Point(471, 641)
        Me.SA04.Name = "SA04"
        Me.SA04.Size = New System.Drawing.Size(130, 48)
        Me.SA04.TabIndex = 218
        Me.SA04.Visible = False
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.Transparent
        Me.Label386.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(16, 18)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(48, 24)
        Me.Label386.TabIndex = 5
        Me.Label386.Text = "0"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.Transparent
        Me.Label387.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(11, 5)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(58, 10)
        Me.Label387.TabIndex = 4
        Me.Label387.Text = "Capacity(mAh)"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
