Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(458, 27)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(114, 18)
        Me.Label100.TabIndex = 59
        Me.Label100.Text = "magMod"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label100, " Magnetfeld ")
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(458, 100)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(114, 18)
        Me.Label97.TabIndex = 62
        Me.Label97.Text = "vel(M/S)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label97, " Geschwidigkeit ")
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(458, 117)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(114, 18)
        Me.Label99.TabIndex = 60
        Me.Label99.Text = "velE(M/S)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label99, " Geschwindigkeit Richtung Osten")
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(458, 134)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(114, 18)
        Me.Label98.TabIndex = 61
        Me.Label98.Text = "velD(M/S)"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label98, " Sinkgeschwindigkeit ")
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(732, 238)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(128, 18)
        Me.Label63.TabIndex = 103
        Me.Label63.Text = "0"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(677, 238)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(53, 18)
        Me.Label89.TabIndex = 70
        Me.Label89.Text = "failure"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(677, 181)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(53, 18)
        Me.Label176.TabIndex = 113
        Me.Label176.Text = "errorX"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(732, 181)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(128, 18)
        Me.Label175.TabIndex = 114
        Me.Label175.Text = "0"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(677, 198)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(53, 18)
        Me.Label178.TabIndex = 115
        Me.Label178.Text = "errorY"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(732, 198)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(128, 18)
        Me.Label177.TabIndex = 116
        Me.Label177.Text = "0"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(677, 215)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(53, 18)
        Me.Label180.TabIndex = 117
        Me.Label180.Text = "errorZ"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(732, 215)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(128, 18)
        Me.Label179.TabIndex = 118
        Me.Label179.Text = "0"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Gold
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label114.Location = New System.Drawing.Point(0, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(860, 19)
        Me.Label114.TabIndex = 109
        Me.Label114.Text = "                                  DJI Pilot FLYxxx [ Flug-Logs ]"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Akku
        '
        Me.Akku.BackColor = System.Drawing.Color.Goldenrod
        Me.Akku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Akku.Controls.Add(Me.GroupBox4)
        Me.Akku.Controls.Add(Me.Label144)
        Me.Akku.Controls.Add(Me.Label145)
        Me.Akku.Controls.Add(Me.Label146)
        Me.Akku.Controls.Add(Me.Label147)
        Me.Akku.Controls.Add(Me.Label148)
        Me.Akku.Controls.Add(Me.Label228)
        Me.Akku.Controls.Add(Me.Label149)
        Me.Akku.Controls.Add(Me.Label150)
        Me.Akku.Controls.Add(Me.Label229)
        Me.Akku.Controls.Add(Me.Label151)
        Me.Akku.Controls.Add(Me.Label152)
        Me.Akku.Controls.Add(Me.Label153)
        Me.Akku.Controls.Add(Me.Label154)
        Me.Akku.Controls.Add(Me.Label155)
        Me.Akku.Controls.Add(Me.Label156)
        Me.Akku.Controls.Add(Me.Label157)
        Me.Akku.Controls.Add(Me.Label158)
        Me.Akku.Controls.Add(Me.Label159)
        Me.Akku.Controls.Add(Me.Label160)
        Me.Akku.Controls.Add(Me.Label161)
        Me.Akku.Controls.Add(Me.Label162)
        Me.Akku.Controls.Add(Me.Label163)
        Me.Akku.Controls.Add(Me.Label164)
        Me.Akku.Controls.Add(Me.Label165)
        Me.Akku.Controls.Add(Me.Label168)
        Me.Akku.Controls.Add(Me.Label169)
        Me.Akku.Controls.Add(Me.Label170)
        Me.Akku.Controls.Add(Me.Label171)
        Me.Akku.Controls.Add(Me.Label202)
        Me.Akku.Controls.Add(Me.Label203)
        Me.Akku.Location = New System.Drawing.Point(4, 4)
        Me.Akku.Name = "Akku"
        Me.Akku.Padding = New System.Windows.Forms.Padding(3)
        Me.Akku.Size = New System.Drawing.Size(866, 293)
        Me.Akku.TabIndex = 1
        Me.Akku.Text = "Energie"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TempZeiger)
        Me.GroupBox4.Controls.Add(Me.Label368)
        Me.GroupBox4.Controls.Add(Me.Label378)
        Me.GroupBox4.Controls.Add(Me.ProgressBar4)
        Me.GroupBox4.Controls.Add(Me.ProgressBar5)
        Me.GroupBox4.Controls.Add(Me.Label379)
        Me.GroupBox4.Controls.Add(Me.Label380)
        Me.GroupBox4.Controls.Add(Me.Label381)
        Me.GroupBox4.Controls.Add(Me.Label382)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Controls.Add(Me.Panel6)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.Controls.Add(Me.Panel8)
        Me.GroupBox4.Controls.Add(Me.Panel9)
        Me.GroupBox4.Controls.Add(Me.Panel10)
        Me.GroupBox4.Controls.Add(Me.Panel11)
        Me.GroupBox4.Controls.Add(Me.Label288)
        Me.GroupBox4.Controls.Add(Me.Label287)
        Me.GroupBox4.Controls.Add(Me.Label270)
        Me.GroupBox4.Controls.Add(Me.Label269)
        Me.GroupBox4.Controls.Add(Me.Label166)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.PictureBox8)
        Me.GroupBox4.Controls.Add(Me.Volt2)
        Me.GroupBox4.Controls.Add(Me.Label230)
        Me.GroupBox4.Controls.Add(Me.Volt3)
        Me.GroupBox4.Controls.Add(Me.Label231)
        Me.GroupBox4.Controls.Add(Me.Volt4)
        Me.GroupBox4.Controls.Add(Me.Volt1)
        Me.GroupBox4.Controls.Add(Me.ProgressBar8)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.Panel34)
        Me.GroupBox4.Controls.Add(Me.Label200)
        Me.GroupBox4.Controls.Add(Me.Panel35)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Panel36)
        Me.GroupBox4.Controls.Add(Me.Label198)
        Me.GroupBox4.Controls.Add(Me.PictureBox6)
        Me.GroupBox4.Controls.Add(Me.Panel37)
        Me.GroupBox4.Controls.Add(Me.Label197)
        Me.GroupBox4.Controls.Add(Me.Panel29)
        Me.GroupBox4.Controls.Add(Me.Label196)
        Me.GroupBox4.Controls.Add(Me.Panel30)
        Me.GroupBox4.Controls.Add(Me.Label193)
        Me.GroupBox4.Controls.Add(Me.Panel31)
        Me.GroupBox4.Controls.Add(Me.Label192)
        Me.GroupBox4.Controls.Add(Me.Panel32)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Panel24)
        Me.GroupBox4.Controls.Add(Me.Panel23)
        Me.GroupBox4.Controls.Add(Me.Panel25)
        Me.GroupBox4.Controls.Add(Me.Label172)
        Me.GroupBox4.Controls.Add(Me.Label191)
        Me.GroupBox4.Controls.Add(Me.Panel26)
        Me.GroupBox4.Controls.Add(Me.Panel28)
        Me.GroupBox4.Controls.Add(Me.Panel27)
        Me.GroupBox4.Controls.Add(Me.Panel19)
        Me.GroupBox4.Controls.Add(Me.Panel33)
        Me.GroupBox4.Controls.Add(Me.Panel20)
        Me.GroupBox4.Controls.Add(Me.Panel21)
        Me.GroupBox4.Controls.Add(Me.Panel22)
        Me.GroupBox4.Controls.Add(Me.Label194)
        Me.GroupBox4.Controls.Add(Me.Label195)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(204, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(656, 278)
        Me.GroupBox4.TabIndex = 287
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Akku"
        '
        'TempZeiger
        '
        Me.TempZeiger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempZeiger.Location = New System.Drawing.Point(442, 35)
        Me.TempZeiger.Name = "TempZeiger"
        Me.TempZeiger.Size = New System.Drawing.Size(2, 46)
        Me.TempZeiger.TabIndex = 320
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.Gray
        Me.Label368.Location = New System.Drawing.Point(9, 221)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(14, 12)
        Me.Label368.TabIndex = 319
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Gray
        Me.Label378.Location = New System.Drawing.Point(9, 187)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(14, 12)
        Me.Label378.TabIndex = 318
        '
        'ProgressBar4
        '
        Me.ProgressBar4.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar4.Location = New System.Drawing.Point(106, 181)
        Me.ProgressBar4.Maximum = 4400
        Me.ProgressBar4.Minimum = 3000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar4.Step = 1
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 306
        Me.ProgressBar4.Value = 3000
        '
        'ProgressBar5
        '
        Me.ProgressBar5.BackColor = System.Drawing.Color.DimGray
        Me.ProgressBar5.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar5.Location = New System.Drawing.Point(106, 215)
        Me.ProgressBar5.Maximum = 4400
        Me.ProgressBar5.Minimum = 3000
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(105, 22)
        Me.ProgressBar5.Step = 1
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.TabIndex = 308
        Me.ProgressBar5.Value = 3000
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(23, 186)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(37, 13)
        Me.Label379.TabIndex = 302
        Me.Label379.Text = "Volt5"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.Transparent
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label380.Location = New System.Drawing.Point(58, 187)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(46, 13)
        Me.Label380.TabIndex = 303
        Me.Label380.Text = "0,00"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Location = New System.Drawing.Point(23, 221)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(37, 13)
        Me.Label381.TabIndex = 304
        Me.Label381.Text = "Volt6"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label382.Location = New System.Drawing.Point(58, 222)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(46, 13)
        Me.Label382.TabIndex = 305
        Me.Label382.Text = "0,00"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Orange
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Location = New System.Drawing.Point(143, 204)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 5)
        Me.Panel1.TabIndex = 317
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Location = New System.Drawing.Point(171, 204)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 5)
        Me.Panel2.TabIndex = 316
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Green
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Location = New System.Drawing.Point(152, 204)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 5)
        Me.Panel3.TabIndex = 315
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel4.Location = New System.Drawing.Point(207, 188)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 11)
        Me.Panel4.TabIndex = 307
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Red
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel6.Location = New System.Drawing.Point(106, 204)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(39, 5)
        Me.Panel6.TabIndex = 314
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Orange
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.Location = New System.Drawing.Point(143, 237)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 5)
        Me.Panel7.TabIndex = 313
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.Location = New System.Drawing.Point(207, 222)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(10, 11)
        Me.Panel8.TabIndex = 309
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Lime
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel9.Location = New System.Drawing.Point(171, 237)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(39, 5)
        Me.Panel9.TabIndex = 312
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Green
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel10.Location = New System.Drawing.Point(152, 237)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(20, 5)
        Me.Panel10.TabIndex = 311
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Red
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel11.Location = New System.Drawing.Point(106, 237)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(39, 5)
        Me.Panel11.TabIndex = 310
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label288.Location = New System.Drawing.Point(9, 141)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(14, 12)
        Me.Label288.TabIndex = 300
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Red
        Me.Label287.Location = New System.Drawing.Point(9, 107)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(14, 12)
        Me.Label287.TabIndex = 299
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Orange
        Me.Label270.Location = New System.Drawing.Point(9, 73)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(14, 12)
        Me.Label270.TabIndex = 298
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label269.Location = New System.Drawing.Point(9, 43)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(14, 12)
        Me.Label269.TabIndex = 297
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label166.Location = New System.Drawing.Point(352, 77)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(49, 13)
        Me.Label166.TabIndex = 291
        Me.Label166.Text = "0"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(281, 76)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(66, 13)
        Me.Label167.TabIndex = 290
        Me.Label167.Text = "totalVolts"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(431, 24)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(184, 74)
        Me.PictureBox8.TabIndex = 287
        Me.PictureBox8.TabStop = False
        '
        'Volt2
        '
        Me.Volt2.BackColor = System.Drawing.Color.DimGray
        Me.Volt2.ForeColor = System.Drawing.Color.Lime
        Me.Volt2.Location = New System.Drawing.Point(106, 69)
        Me.Volt2.Maximum = 4400
        Me.Volt2.Minimum = 3000
        Me.Volt2.Name = "Volt2"
        Me.Volt2.Size = New System.Drawing.Size(105, 22)
        Me.Volt2.Step = 1
        Me.Volt2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt2.TabIndex = 259
        Me.Volt2.Value = 3000
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label230.Location = New System.Drawing.Point(352, 109)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(70, 13)
        Me.Label230.TabIndex = 238
        Me.Label230.Text = "0"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Volt3
        '
        Me.Volt3.BackColor = System.Drawing.Color.DimGray
        Me.Volt3.ForeColor = System.Drawing.Color.Lime
        Me.Volt3.Location = New System.Drawing.Point(106, 101)
        Me.Volt3.Maximum = 4400
        Me.Volt3.Minimum = 3000
        Me.Volt3.Name = "Volt3"
        Me.Volt3.Size = New System.Drawing.Size(105, 22)
        Me.Volt3.Step = 1
        Me.Volt3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt3.TabIndex = 263
        Me.Volt3.Value = 3000
        '
        'Label231
        '
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Location = New System.Drawing.Point(270, 108)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(75, 13)
        Me.Label231.TabIndex = 237
        Me.Label231.Text = "voltSpread"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Volt4
        '
        Me.Volt4.BackColor = System.Drawing.Color.DimGray
        Me.Volt4.ForeColor = System.Drawing.Color.Lime
        Me.Volt4.Location = New System.Drawing.Point(106, 135)
        Me.Volt4.Maximum = 4400
        Me.Volt4.Minimum = 3000
        Me.Volt4.Name = "Volt4"
        Me.Volt4.Size = New System.Drawing.Size(105, 22)
        Me.Volt4.Step = 1
        Me.Volt4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt4.TabIndex = 267
        Me.Volt4.Value = 3000
        '
        'Volt1
        '
        Me.Volt1.BackColor = System.Drawing.Color.DimGray
        Me.Volt1.ForeColor = System.Drawing.Color.Lime
        Me.Volt1.Location = New System.Drawing.Point(106, 37)
        Me.Volt1.Maximum = 4400
        Me.Volt1.Minimum = 3000
        Me.Volt1.Name = "Volt1"
        Me.Volt1.Size = New System.Drawing.Size(105, 22)
        Me.Volt1.Step = 1
        Me.Volt1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt1.TabIndex = 255
        Me.Volt1.Value = 3000
        '
        'ProgressBar8
        '
        Me.ProgressBar8.BackColor = System.Drawing.Color.Silver
        Me.ProgressBar8.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar8.Location = New System.Drawing.Point(298, 32)
        Me.ProgressBar8.Maximum = 4550
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(85, 27)
        Me.ProgressBar8.Step = 1
        Me.ProgressBar8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar8.TabIndex = 286
        Me.ProgressBar8.Value = 4480
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(23, 43)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(37, 13)
        Me.Label201.TabIndex = 183
        Me.Label201.Text = "Volt1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Orange
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel34.Location = New System.Drawing.Point(144, 59)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(10, 5)
        Me.Panel34.TabIndex = 285
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label200.Location = New System.Drawing.Point(58, 43)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(46, 13)
        Me.Label200.TabIndex = 184
        Me.Label200.Text = "0,00"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Lime
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel35.Location = New System.Drawing.Point(172, 59)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 5)
        Me.Panel35.TabIndex = 284
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(23, 74)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(37, 13)
        Me.Label199.TabIndex = 185
        Me.Label199.Text = "Volt2"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Green
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel36.Location = New System.Drawing.Point(153, 59)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 5)
        Me.Panel36.TabIndex = 283
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label198.Location = New System.Drawing.Point(58, 75)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(46, 13)
        Me.Label198.TabIndex = 186
        Me.Label198.Text = "0,00"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(262, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(131, 66)
        Me.PictureBox6.TabIndex = 232
        Me.PictureBox6.TabStop = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Red
        Me.Panel37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel37.Location = New System.Drawing.Point(107, 59)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(39, 5)
        Me.Panel37.TabIndex = 282
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(23, 106)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(37, 13)
        Me.Label197.TabIndex = 187
        Me.Label197.Text = "Volt3"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Orange
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel29.Location = New System.Drawing.Point(144, 91)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(10, 5)
        Me.Panel29.TabIndex = 281
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label196.Location = New System.Drawing.Point(58, 107)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(46, 13)
        Me.Label196.TabIndex = 188
        Me.Label196.Text = "0,00"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Lime
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel30.Location = New System.Drawing.Point(172, 91)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(39, 5)
        Me.Panel30.TabIndex = 280
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(23, 141)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(37, 13)
        Me.Label193.TabIndex = 191
        Me.Label193.Text = "Volt4"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Green
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel31.Location = New System.Drawing.Point(153, 91)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 5)
        Me.Panel31.TabIndex = 279
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label192.Location = New System.Drawing.Point(58, 142)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(46, 13)
        Me.Label192.TabIndex = 192
        Me.Label192.Text = "0,00"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Red
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel32.Location = New System.Drawing.Point(107, 91)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(39, 5)
        Me.Panel32.TabIndex = 278
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel14.Location = New System.Drawing.Point(207, 44)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(10, 11)
        Me.Panel14.TabIndex = 256
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Orange
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel24.Location = New System.Drawing.Point(143, 124)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(10, 5)
        Me.Panel24.TabIndex = 277
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gray
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel23.Location = New System.Drawing.Point(207, 76)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(10, 11)
        Me.Panel23.TabIndex = 260
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Lime
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel25.Location = New System.Drawing.Point(171, 124)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(39, 5)
        Me.Panel25.TabIndex = 276
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label172.Location = New System.Drawing.Point(352, 91)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(61, 13)
        Me.Label172.TabIndex = 194
        Me.Label172.Text = "0"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(244, 90)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(102, 13)
        Me.Label191.TabIndex = 193
        Me.Label191.Text = "remaingCapacity"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Green
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel26.Location = New System.Drawing.Point(152, 124)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 5)
        Me.Panel26.TabIndex = 275
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel28.Location = New System.Drawing.Point(207, 108)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(10, 11)
        Me.Panel28.TabIndex = 264
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Red
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel27.Location = New System.Drawing.Point(106, 124)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(39, 5)
        Me.Panel27.TabIndex = 274
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Orange
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel19.Location = New System.Drawing.Point(143, 157)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(10, 5)
        Me.Panel19.TabIndex = 273
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Gray
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel33.Location = New System.Drawing.Point(207, 142)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(10, 11)
        Me.Panel33.TabIndex = 268
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Lime
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel20.Location = New System.Drawing.Point(171, 157)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(39, 5)
        Me.Panel20.TabIndex = 272
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Green
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel21.Location = New System.Drawing.Point(152, 157)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(20, 5)
        Me.Panel21.TabIndex = 271
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Red
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel22.Location = New System.Drawing.Point(106, 157)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(39, 5)
        Me.Panel22.TabIndex = 270
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label194.Location = New System.Drawing.Point(555, 101)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(70, 13)
        Me.Label194.TabIndex = 190
        Me.Label194.Text = "0"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(441, 101)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(108, 13)
        Me.Label195.TabIndex = 189
        Me.Label195.Text = "batteryTemp(C)"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label144.Location = New System.Drawing.Point(124, 196)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(65, 13)
        Me.Label144.TabIndex = 222
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(17, 195)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(102, 13)
        Me.Label145.TabIndex = 221
        Me.Label145.Text = "avgWatts"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label146.Location = New System.Drawing.Point(124, 183)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(65, 13)
        Me.Label146.TabIndex = 220
        Me.Label146.Text = "0"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(17, 182)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(102, 13)
        Me.Label147.TabIndex = 219
        Me.Label147.Text = "maxWatts"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label148.Location = New System.Drawing.Point(124, 107)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(65, 13)
        Me.Label148.TabIndex = 218
        Me.Label148.Text = "0"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label228.Location = New System.Drawing.Point(124, 35)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(75, 13)
        Me.Label228.TabIndex = 236
        Me.Label228.Text = "0"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(17, 105)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(102, 13)
        Me.Label149.TabIndex = 217
        Me.Label149.Text = "avgVolts"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label150.Location = New System.Drawing.Point(124, 170)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(65, 13)
        Me.Label150.TabIndex = 216
        Me.Label150.Text = "0"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(3, 33)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(114, 13)
        Me.Label229.TabIndex = 235
        Me.Label229.Text = "batteryLifePercentage"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label151
        '
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(17, 169)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(102, 13)
        Me.Label151.TabIndex = 215
        Me.Label151.Text = "minWatts"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label152.Location = New System.Drawing.Point(124, 133)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(65, 13)
        Me.Label152.TabIndex = 214
        Me.Label152.Text = "0"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(17, 131)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(102, 13)
        Me.Label153.TabIndex = 213
        Me.Label153.Text = "maxVolts"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label154.Location = New System.Drawing.Point(124, 50)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(65, 13)
        Me.Label154.TabIndex = 212
        Me.Label154.Text = "0"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(17, 49)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(102, 13)
        Me.Label155.TabIndex = 211
        Me.Label155.Text = "batteryBarCode"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label156.Location = New System.Drawing.Point(124, 249)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(65, 13)
        Me.Label156.TabIndex = 210
        Me.Label156.Text = "0"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(17, 248)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(102, 13)
        Me.Label157.TabIndex = 209
        Me.Label157.Text = "maxCurrent"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label158.Location = New System.Drawing.Point(124, 120)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(65, 13)
        Me.Label158.TabIndex = 208
        Me.Label158.Text = "0"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(17, 118)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(102, 13)
        Me.Label159.TabIndex = 207
        Me.Label159.Text = "minVolts"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label160.Location = New System.Drawing.Point(124, 236)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(65, 13)
        Me.Label160.TabIndex = 206
        Me.Label160.Text = "0"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(17, 235)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(102, 13)
        Me.Label161.TabIndex = 205
        Me.Label161.Text = "minCurrent"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label162.Location = New System.Drawing.Point(124, 262)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(65, 13)
        Me.Label162.TabIndex = 204
        Me.Label162.Text = "0"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(17, 260)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(102, 13)
        Me.Label163.TabIndex = 203
        Me.Label163.Text = "avgCurrent"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label164.Location = New System.Drawing.Point(124, 20)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(61, 13)
        Me.Label164.TabIndex = 202
        Me.Label164.Text = "0"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(17, 19)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(102, 13)
        Me.Label165.TabIndex = 201
        Me.Label165.Text = "batteryCycleCount"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label168.Location = New System.Drawing.Point(124, 66)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(65, 13)
        Me.Label168.TabIndex = 198
        Me.Label168.Text = "0"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(17, 65)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(102, 13)
        Me.Label169.TabIndex = 197
        Me.Label169.Text = "ratedCapacity"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label170.Location = New System.Drawing.Point(124, 157)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(65, 13)
        Me.Label170.TabIndex = 196
        Me.Label170.Text = "0"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(17, 155)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(102, 13)
        Me.Label171.TabIndex = 195
        Me.Label171.Text = "Watts"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label202.Location = New System.Drawing.Point(124, 223)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(49, 13)
        Me.Label202.TabIndex = 182
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(17, 221)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(102, 13)
        Me.Label203.TabIndex = 181
        Me.Label203.Text = "Current"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Motor
        '
        Me.Motor.BackColor = System.Drawing.Color.Goldenrod
        Me.Motor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Motor.Controls.Add(Me.Label277)
        Me.Motor.Controls.Add(Me.RadioButtonCMND)
        Me.Motor.Controls.Add(Me.RadioButtonLoad)
        Me.Motor.Controls.Add(Me.RadioButtonSpeed)
        Me.Motor.Controls.Add(Me.Label284)
        Me.Motor.Controls.Add(Me.GroupBox3)
        Me.Motor.Controls.Add(Me.Label285)
        Me.Motor.Controls.Add(Me.GroupBox2)
        Me.Motor.Controls.Add(Me.Label280)
        Me.Motor.Controls.Add(Me.Label236)
        Me.Motor.Controls.Add(Me.GroupBox1)
        Me.Motor.Controls.Add(Me.Label237)
        Me.Motor.Controls.Add(Me.Label281)
        Me.Motor.Controls.Add(Me.Label232)
        Me.Motor.Controls.Add(Me.Label238)
        Me.Motor.Controls.Add(Me.Label239)
        Me.Motor.Controls.Add(Me.Label233)
        Me.Motor.Controls.Add(Me.Label282)
        Me.Motor.Controls.Add(Me.Label234)
        Me.Motor.Controls.Add(Me.Label235)
        Me.Motor.Controls.Add(Me.Label283)
        Me.Motor.Controls.Add(Me.Label240)
        Me.Motor.Controls.Add(Me.PictureBox2)
        Me.Motor.Controls.Add(Me.PictureBox17)
        Me.Motor.Controls.Add(Me.PictureBox9)
        Me.Motor.Controls.Add(Me.PictureBox10)
        Me.Motor.Controls.Add(Me.PictureBox11)
        Me.Motor.Controls.Add(Me.PictureBox12)
        Me.Motor.Controls.Add(Me.PictureBox16)
        Me.Motor.Controls.Add(Me.PictureBox13)
        Me.Motor.Controls.Add(Me.PictureBox14)
        Me.Motor.Controls.Add(Me.PictureBox15)
        Me.Motor.Controls.Add(Me.PictureBox1)
        Me.Motor.Location = New System.Drawing.Point(4, 4)
        Me.Motor.Name = "Motor"
        Me.Motor.Size = New System.Drawing.Size(866, 293)
        Me.Motor.TabIndex = 2
        Me.Motor.Text = "Antrieb"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.DimGray
        Me.Label277.Location = New System.Drawing.Point(216, 256)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(279, 26)
        Me.Label277.TabIndex = 278
        Me.Label277.Text = "Hinweis:  Nicht alle Daten werden von der DJI Phantom 3 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Standart unter" &
    "stützt! "
        Me.Label277.Visible = False
        '
        'RadioButtonCMND
        '
        Me.RadioButtonCMND.AutoSize = True
        Me.RadioButtonCMND.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonCMND.Location = New System.Drawing.Point(784, 10)
        Me.RadioButtonCMND.Name = "RadioButtonCMND"
        Me.RadioButtonCMND.Size = New System.Drawing.Size(13, 12)
        Me.RadioButtonCMND.TabIndex = 276
        Me.RadioButtonCMND.UseVisualStyleBackColor = True
        '
        'RadioButtonLoad
        '
        Me.RadioButtonLoad.AutoSize = True
        Me.RadioButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonLoad.Location = New System.Drawing.Point(616, 8)
        Me.RadioButtonLoad.Name = "RadioButtonLoad"
        Me.RadioButtonLoad.Size = New System.Drawing.Size(13, 12)
        Me.RadioButtonLoad.TabIndex = 275
        Me.RadioButtonLoad.UseVisualStyleBackColor = True
        '
        'RadioButtonSpeed
        '
        Me.RadioButtonSpeed.AutoSize = True
        Me.RadioButtonSpeed.Checked = True
        Me.RadioButtonSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSpeed.Location = New System.Drawing.Point(384, 10)
        Me.RadioButtonSpeed.Name = "RadioButtonSpeed"
        Me.RadioButtonSpeed.Size = New System.Drawing.Size(13, 12)
        Me.RadioButtonSpeed.TabIndex = 274
        Me.RadioButtonSpeed.TabStop = True
        Me.RadioButtonSpeed.UseVisualStyleBackColor = True
        '
        'Label284
        '
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Black
        Me.Label284.Location = New System.Drawing.Point(714, 6)
        Me.Label284.Name = "Label284"
    End Sub

End Class
