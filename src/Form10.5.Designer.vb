Partial Class Form10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(67, 18)
        Me.Label116.TabIndex = 188
        Me.Label116.Text = "0"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label116, "Stick left or down = -10000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stick right or up = 10000")
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(4, 276)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(128, 18)
        Me.Label117.TabIndex = 187
        Me.Label117.Text = "Control:Aileron"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label117, " Bewegung um die Längsachse " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Rolle links/rechts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(133, 229)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(87, 18)
        Me.Label118.TabIndex = 186
        Me.Label118.Text = "0"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(4, 229)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(128, 18)
        Me.Label119.TabIndex = 185
        Me.Label119.Text = "MotorSpeed:RBack"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label119, " Motordrehzal rechts hinten ")
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(133, 212)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(87, 18)
        Me.Label51.TabIndex = 182
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(4, 212)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 18)
        Me.Label52.TabIndex = 181
        Me.Label52.Text = "MotorSpeed:LFront"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label52, " Motordrehzahl links vorne ")
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(133, 112)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 18)
        Me.Label55.TabIndex = 178
        Me.Label55.Text = "0"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(4, 112)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(128, 18)
        Me.Label56.TabIndex = 177
        Me.Label56.Text = "MotorCmnd:RFront"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(133, 344)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 18)
        Me.Label41.TabIndex = 176
        Me.Label41.Text = "0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(4, 344)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(128, 18)
        Me.Label42.TabIndex = 175
        Me.Label42.Text = "Control.ModeSwitch"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(133, 195)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 18)
        Me.Label43.TabIndex = 174
        Me.Label43.Text = "0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(4, 195)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(128, 18)
        Me.Label44.TabIndex = 173
        Me.Label44.Text = "MotorSpeed:RFront"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label44, " Motordrehzahl rechts vorne ")
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(133, 327)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 18)
        Me.Label33.TabIndex = 168
        Me.Label33.Text = "0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(4, 327)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 18)
        Me.Label34.TabIndex = 167
        Me.Label34.Text = "Control:Rudder"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label34, " Seitenruder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Drehung um Hochachse rechts/links" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(133, 146)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(87, 18)
        Me.Label35.TabIndex = 166
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(4, 146)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(128, 18)
        Me.Label36.TabIndex = 165
        Me.Label36.Text = "MotorCmnd:RBack"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(133, 163)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 18)
        Me.Label27.TabIndex = 158
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(4, 163)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 18)
        Me.Label28.TabIndex = 157
        Me.Label28.Text = "MotorCmnd:LBack"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(133, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 18)
        Me.Label19.TabIndex = 150
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(4, 129)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 18)
        Me.Label20.TabIndex = 149
        Me.Label20.Text = "MotorCmnd:LFront"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(225, 257)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(113, 18)
        Me.Label85.TabIndex = 91
        Me.Label85.Text = "0"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(225, 217)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(113, 17)
        Me.Label86.TabIndex = 89
        Me.Label86.Text = "0"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(675, 231)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(96, 18)
        Me.Label111.TabIndex = 75
        Me.Label111.Text = "offsetTime"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(675, 215)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(96, 17)
        Me.Label112.TabIndex = 74
        Me.Label112.Text = "Tick#"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label112.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Controls.Add(Me.Label138)
        Me.Panel5.Controls.Add(Me.HScrollBar1)
        Me.Panel5.Controls.Add(Me.Label139)
        Me.Panel5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Panel5.Location = New System.Drawing.Point(886, 600)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(353, 36)
        Me.Panel5.TabIndex = 65
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Goldenrod
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox2.Location = New System.Drawing.Point(4, 8)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(61, 16)
        Me.TextBox2.TabIndex = 14
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(294, 7)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(54, 19)
        Me.Label138.TabIndex = 13
        Me.Label138.Text = "0000"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(72, 7)
        Me.HScrollBar1.Maximum = 1000
        Me.HScrollBar1.Minimum = 450
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(217, 19)
        Me.HScrollBar1.SmallChange = 10
        Me.HScrollBar1.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.HScrollBar1, "  position controller ")
        Me.HScrollBar1.Value = 450
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(80, 2)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 19)
        Me.Label139.TabIndex = 11
        Me.Label139.Text = "0000"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Visible = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Maroon
        Me.Button24.ForeColor = System.Drawing.Color.Gold
        Me.Button24.Location = New System.Drawing.Point(1281, 636)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(79, 22)
        Me.Button24.TabIndex = 244
        Me.Button24.Text = "SET"
        Me.ToolTip1.SetToolTip(Me.Button24, " Begrenzten Zeitbereich festlegen ")
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Location = New System.Drawing.Point(6, 462)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(60, 25)
        Me.RadioButton4.TabIndex = 25
        Me.RadioButton4.Text = "HotPoint"
        Me.ToolTip1.SetToolTip(Me.RadioButton4, " nav mode ")
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Location = New System.Drawing.Point(67, 462)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(64, 25)
        Me.RadioButton5.TabIndex = 26
        Me.RadioButton5.Text = "FollowMe"
        Me.ToolTip1.SetToolTip(Me.RadioButton5, " nav mode ")
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.Location = New System.Drawing.Point(132, 462)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(65, 25)
        Me.RadioButton6.TabIndex = 27
        Me.RadioButton6.Text = "WayPoint"
        Me.ToolTip1.SetToolTip(Me.RadioButton6, " nav mode ")
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Location = New System.Drawing.Point(198, 462)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 25)
        Me.RadioButton7.TabIndex = 28
        Me.RadioButton7.Text = "GoHome"
        Me.ToolTip1.SetToolTip(Me.RadioButton7, " nav mode ")
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(287, 462)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(27, 25)
        Me.RadioButton8.TabIndex = 32
        Me.RadioButton8.Text = "A"
        Me.ToolTip1.SetToolTip(Me.RadioButton8, " Attitude/Fluglage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Fliegen ohne GPS und optische Systeme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Es steht nur Barometer für die Fluglage zur Verfügung")
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(260, 462)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(27, 25)
        Me.RadioButton9.TabIndex = 31
        Me.RadioButton9.Text = "P"
        Me.ToolTip1.SetToolTip(Me.RadioButton9, resources.GetString("RadioButton9.ToolTip"))
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.Location = New System.Drawing.Point(50, 488)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(68, 25)
        Me.RadioButton10.TabIndex = 30
        Me.RadioButton10.Text = "Gps-Atti"
        Me.ToolTip1.SetToolTip(Me.RadioButton10, "  Flight mode ")
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        Me.RadioButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.Location = New System.Drawing.Point(6, 488)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(43, 25)
        Me.RadioButton11.TabIndex = 29
        Me.RadioButton11.Text = "Atti"
        Me.ToolTip1.SetToolTip(Me.RadioButton11, "  Flight mode ")
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(314, 462)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(26, 25)
        Me.RadioButton12.TabIndex = 33
        Me.RadioButton12.Text = "F"
        Me.ToolTip1.SetToolTip(Me.RadioButton12, " Funktionsflug" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Intelligente Flugsteuerung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " IOC Intelligente Flugsteuerun" & _
                "g aktiv")
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Goldenrod
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0 Google Satellite Map", "1 Google Terrain Map", "2 Google Street Map", "3 OpenStreet Map", "4 WikiMapia Map", "5 Bing Hybrid Map", "6 Bing Basis Map", "7 Bing Satellite Map"})
        Me.ComboBox1.Location = New System.Drawing.Point(1276, 630)
        Me.ComboBox1.MaxDropDownItems = 10
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(124, 23)
        Me.ComboBox1.TabIndex = 224
        Me.ToolTip1.SetToolTip(Me.ComboBox1, " Select MAP Provider  ")
        Me.ComboBox1.Visible = False
        '
        'ZeigeMAPZeit
        '
        Me.ZeigeMAPZeit.BackColor = System.Drawing.Color.Transparent
        Me.ZeigeMAPZeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeigeMAPZeit.ForeColor = System.Drawing.Color.Black
        Me.ZeigeMAPZeit.Location = New System.Drawing.Point(739, 641)
        Me.ZeigeMAPZeit.Name = "ZeigeMAPZeit"
        Me.ZeigeMAPZeit.Size = New System.Drawing.Size(139, 35)
        Me.ZeigeMAPZeit.TabIndex = 210
        Me.ZeigeMAPZeit.Text = "00:00"
        Me.ZeigeMAPZeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.ZeigeMAPZeit, " Flugzeit in min : sec ")
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.Black
        Me.Label409.Location = New System.Drawing.Point(809, 672)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(69, 17)
        Me.Label409.TabIndex = 226
        Me.Label409.Text = "00:00"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label409, " OffsetTime")
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.Transparent
        Me.Label412.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Location = New System.Drawing.Point(739, 672)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(69, 17)
        Me.Label412.TabIndex = 227
        Me.Label412.Text = "00:00"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label412, " Ticks# ")
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Goldenrod
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label293.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Location = New System.Drawing.Point(225, 315)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(113, 18)
        Me.Label293.TabIndex = 241
        Me.Label293.Text = "max.Speed(km/h)"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label293, " max. registrierte Geschwindigkeit ")
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.Location = New System.Drawing.Point(225, 127)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(113, 16)
        Me.Label292.TabIndex = 238
        Me.Label292.Text = "compl. Travelled (m) "
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label292, " Insgesamt geflogene Strecke ")
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label352.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Location = New System.Drawing.Point(225, 357)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(112, 18)
        Me.Label352.TabIndex = 237
        Me.Label352.Text = "up/down (m/s)"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label352, " Sink/Steiggeschwindigkeit ")
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Goldenrod
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label344.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Location = New System.Drawing.Point(225, 281)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(113, 18)
        Me.Label344.TabIndex = 235
        Me.Label344.Text = "Speed (km/h)"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label344, " Geschwindigkeit ")
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.Goldenrod
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label350.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(225, 398)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(113, 18)
        Me.Label350.TabIndex = 233
        Me.Label350.Text = "Critical"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label350, " registrierte kritische Probleme ")
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.Goldenrod
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label348.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Black
        Me.Label348.Location = New System.Drawing.Point(225, 475)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(113, 18)
        Me.Label348.TabIndex = 232
        Me.Label348.Text = "Hint"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label348, " Von LogAnalyzer generierte Hinweise ")
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label346.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.Location = New System.Drawing.Point(225, 436)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(113, 18)
        Me.Label346.TabIndex = 230
        Me.Label346.Text = "Warning"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label346, " ermittele Anzahl von Warnungen ")
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label340.Location = New System.Drawing.Point(225, 97)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(113, 16)
        Me.Label340.TabIndex = 223
        Me.Label340.Text = "max. distance (m) "
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label340, " max. entfernter Wegpunkt ")
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label338.Location = New System.Drawing.Point(225, 60)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(113, 16)
        Me.Label338.TabIndex = 221
        Me.Label338.Text = "min. SATs "
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label338, " minimal registrierte Satellitenzahl ")
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label336.Location = New System.Drawing.Point(225, 30)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(113, 16)
        Me.Label336.TabIndex = 219
        Me.Label336.Text = "max. SATs "
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label336, " max. regisitrierte Satelliten ")
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label333.Location = New System.Drawing.Point(225, 164)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(113, 16)
        Me.Label333.TabIndex = 217
        Me.Label333.Text = "max. height (m)"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label333, " max. erreichte Flughöhe ")
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(32, 484)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 28)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Zeige Analyse-Report"
        Me.ToolTip1.SetToolTip(Me.Button8, " show deep analyse ")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.Transparent
        Me.Label419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Black
        Me.Label419.Location = New System.Drawing.Point(14, 333)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(19, 17)
        Me.Label419.TabIndex = 177
        Me.Label419.Text = "H"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label419, " Höhenlimit berschritten ")
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Location = New System.Drawing.Point(14, 379)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(19, 17)
        Me.Label420.TabIndex = 178
        Me.Label420.Text = "R"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label420, " max. Entfernungslimit")
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.Transparent
        Me.Label421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.Black
        Me.Label421.Location = New System.Drawing.Point(14, 429)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(19, 17)
        Me.Label421.TabIndex = 179
        Me.Label421.Text = "G"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label421, " GoHome Höhe überschritten")
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.Color.Transparent
        Me.Label423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label423.ForeColor = System.Drawing.Color.Black
        Me.Label423.Location = New System.Drawing.Point(235, 333)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(19, 17)
        Me.Label423.TabIndex = 181
        Me.Label423.Text = "V"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label423, " Kritische Akkuspannung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Critical Battery Level ")
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Transparent
        Me.Label424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label424.ForeColor = System.Drawing.Color.Black
        Me.Label424.Location = New System.Drawing.Point(235, 379)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(19, 17)
        Me.Label424.TabIndex = 182
        Me.Label424.Text = "T"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label424, " Kritische Akkutemperatur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Critical Battery Temp")
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label425.ForeColor = System.Drawing.Color.Black
        Me.Label425.Location = New System.Drawing.Point(126, 379)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(19, 17)
        Me.Label425.TabIndex = 185
        Me.Label425.Text = "C"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label425, " Bedenkliche Akku Kapazität " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Low Battery Capacity ")
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.Transparent
        Me.Label426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label426.Location = New System.Drawing.Point(126, 333)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(19, 17)
        Me.Label426.TabIndex = 184
        Me.Label426.Text = "U"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label426, " Bedenkliche Akku Zellspannungsunterschiede (über eine festgelegte Zeitspanne)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Low Cell Difference ")
        '
        'Label427
        '
        Me.Label427.BackColor = System.Drawing.Color.Transparent
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(235, 429)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(19, 17)
        Me.Label427.TabIndex = 183
        Me.Label427.Text = "I"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label427, " max. Prozessortemperatur ")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Location = New System.Drawing.Point(190, 484)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(148, 28)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Starte Tiefenanalyse"
        Me.ToolTip1.SetToolTip(Me.Button7, " Start deep analysis ")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'ListView3
        '
        Me.ListView3.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ListView3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView3.ForeColor = System.Drawing.Color.Black
        Me.ListView3.FullRowSelect = True
        Me.ListView3.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView3.HideSelection = False
        Me.ListView3.LabelWrap = False
        Me.ListView3.Location = New System.Drawing.Point(6, 33)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(766, 223)
        Me.ListView3.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.ListView3, "  Summary/Zusammenfassung ")
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.Visible = False
        '
        'RadioButton17
        '
        Me.RadioButton17.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton17.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.RadioButton17.Checked = True
        Me.RadioButton17.ForeColor = System.Drawing.Color.Yellow
        Me.RadioButton17.Location = New System.Drawing.Point(520, 261)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(76, 30)
        Me.RadioButton17.TabIndex = 28
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Details"
        Me.RadioButton17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton17, " Listet alle Koordinate auf an welcher ein Problem festgestellt wurde.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Bedingung: Schnellanalyse ")
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'RadioButton16
        '
        Me.RadioButton16.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton16.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.RadioButton16.ForeColor = System.Drawing.Color.Gold
        Me.RadioButton16.Location = New System.Drawing.Point(598, 261)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(78, 30)
        Me.RadioButton16.TabIndex = 27
        Me.RadioButton16.Text = "Summary"
        Me.RadioButton16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton16, " Zeigt eine Zusammenfassung  aller zeitlich zusammengehörigen Koordinaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " incl. Problembeschreibung auf" & _
                "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Bedingung: Tiefenanalyse")
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'Label347
        '
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Black
        Me.Label347.Location = New System.Drawing.Point(68, 265)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(52, 19)
        Me.Label347.TabIndex = 25
        Me.Label347.Text = "0"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label347, " Anzahl der Meldungen ")
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(684, 259)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(88, 34)
        Me.Button22.TabIndex = 3
        Me.Button22.Text = "Abbruch"
        Me.ToolTip1.SetToolTip(Me.Button22, " Schließt dieses Fenster ")
        Me.Button22.UseVisualStyleBackColor = False
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(10, 66)
        Me.HScrollBar3.Maximum = 1000
        Me.HScrollBar3.Minimum = 450
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(84, 14)
        Me.HScrollBar3.SmallChange = 10
        Me.HScrollBar3.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.HScrollBar3, "  position controller  ")
        Me.HScrollBar3.Value = 450
        Me.HScrollBar3.Visible = False
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Enabled = False
        Me.HScrollBar2.LargeChange = 100
        Me.HScrollBar2.Location = New System.Drawing.Point(102, 20)
        Me.HScrollBar2.Maximum = 1000
        Me.HScrollBar2.Minimum = 200
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(92, 16)
        Me.HScrollBar2.SmallChange = 10
        Me.HScrollBar2.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.HScrollBar2, "  speed control devices ")
        Me.HScrollBar2.Value = 450
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Maroon
        Me.Button27.ForeColor = System.Drawing.Color.Gold
        Me.Button27.Location = New System.Drawing.Point(97, 152)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(102, 28)
        Me.Button27.TabIndex = 245
        Me.Button27.Text = "Laden"
        Me.ToolTip1.SetToolTip(Me.Button27, " Daten des festgelegten Zeitbereichs werden eingelesen ")
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Maroon
        Me.Button28.ForeColor = System.Drawing.Color.Gold
        Me.Button28.Location = New System.Drawing.Point(200, 152)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(66, 28)
        Me.Button28.TabIndex = 246
        Me.Button28.Text = "Abbruch"
        Me.ToolTip1.SetToolTip(Me.Button28, " Vorgang abbrechen ")
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Goldenrod
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Location = New System.Drawing.Point(225, 332)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(113, 18)
        Me.Label294.TabIndex = 240
        Me.Label294.Text = "0"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label294, " maximale Geschwindigkeit ")
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(225, 142)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(113, 16)
        Me.Label291.TabIndex = 239
        Me.Label291.Text = "0"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label291, " Gesamte Flugstrecke ")
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.Goldenrod
        Me.Label351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Location = New System.Drawing.Point(225, 298)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(113, 18)
        Me.Label351.TabIndex = 234
        Me.Label351.Text = "0"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label351, "Geschwindigkeit in km/h ")
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.Transparent
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(225, 112)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(113, 16)
        Me.Label339.TabIndex = 224
        Me.Label339.Text = "0"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label339, " maximale Entfernung vom Piloten ")
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(225, 75)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(113, 16)
        Me.Label337.TabIndex = 222
        Me.Label337.Text = "0"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label337, " niedrigste Anzahl an erfassten Satelliten ")
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(225, 45)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(113, 16)
        Me.Label335.TabIndex = 220
        Me.Label335.Text = "0"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label335, "  maximale Anzahl an erfassten Satelliten ")
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(225, 179)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(113, 16)
        Me.Label334.TabIndex = 218
        Me.Label334.Text = "0"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label334, " maximal erreichte Flughöhe ")
        '
        'Label437
        '
        Me.Label437.BackColor = System.Drawing.Color.Transparent
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(262, 333)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(66, 18)
        Me.Label437.TabIndex = 192
        Me.Label437.Text = "3.5"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label437, " Standart 3,5 ")
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.Transparent
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(262, 379)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(66, 18)
        Me.Label438.TabIndex = 193
        Me.Label438.Text = "69"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label438, "  Standart 69 ")
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.Color.Transparent
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(262, 429)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(66, 18)
        Me.Label439.TabIndex = 194
        Me.Label439.Text = "70"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label439, " Standart 70  ")
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.Transparent
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(38, 429)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(56, 18)
        Me.Label331.TabIndex = 176
        Me.Label331.Text = "25"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label331, " Standart 25 ")
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(38, 379)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(56, 18)
        Me.Label330.TabIndex = 175
        Me.Label330.Text = "250"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label330, " Standart 250 ")
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(38, 333)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(56, 18)
        Me.Label326.TabIndex = 171
        Me.Label326.Text = "500"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label326, " Standart 500 ")
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(150, 333)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(56, 17)
        Me.Label327.TabIndex = 172
        Me.Label327.Text = "0.08"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label327, " Standart 0,08 ")
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.Transparent
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(150, 379)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(56, 17)
        Me.Label328.TabIndex = 173
        Me.Label328.Text = "500"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label328, " Standart 500")
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(150, 429)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(56, 17)
        Me.Label329.TabIndex = 174
        Me.Label329.Text = "1000"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label329, " Standart 800 (im Flugmodus) ")
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.Transparent
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(42, 480)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(52, 18)
        Me.Label428.TabIndex = 208
        Me.Label428.Text = "2000"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label428, " Standart 2000 ")
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.Location = New System.Drawing.Point(14, 480)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(19, 17)
        Me.Label429.TabIndex = 206
        Me.Label429.Text = "M"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label429, "max. Magnetfeld-Wert ")
        '
        'Label458
        '
        Me.Label458.BackColor = System.Drawing.Color.Transparent
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(152, 480)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(52, 18)
        Me.Label458.TabIndex = 211
        Me.Label458.Text = "1000"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label458, " Standart 1000 ")
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.Color.Transparent
        Me.Label459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label459.ForeColor = System.Drawing.Color.Black
        Me.Label459.Location = New System.Drawing.Point(126, 480)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(19, 17)
        Me.Label459.TabIndex = 209
        Me.Label459.Text = "O"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label459, " min. Magnetfeld-Wert  ")
        '
        'Label461
        '
        Me.Label461.BackColor = System.Drawing.Color.Transparent
        Me.Label461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label461.ForeColor = System.Drawing.Color.Black
        Me.Label461.Location = New System.Drawing.Point(126, 429)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(19, 17)
        Me.Label461.TabIndex = 212
        Me.Label461.Text = "S"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label461, " min. Motordrehzah , (kleiner wird als Motorausfall interprtiert) l ")
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button25.Location = New System.Drawing.Point(1088, 640)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(37, 40)
        Me.Button25.TabIndex = 256
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button25, " Öffnet Fluglagenansicht Draufsicht ")
        Me.Button25.UseVisualStyleBackColor = False

    End Sub
End Class
