Partial Class Form10
    Inherits System.Windows.Forms.Form

    'WICHTIG: Der folgende Prozeduren sind für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist nur mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label284.Size = New System.Drawing.Size(70, 20)
        Me.Label284.TabIndex = 261
        Me.Label284.Text = "C m n d"
        Me.GroupBox3.Controls.Add(Me.Label204)
        Me.GroupBox3.Controls.Add(Me.Label205)
        Me.GroupBox3.Controls.Add(Me.Label206)
        Me.GroupBox3.Controls.Add(Me.Label207)
        Me.GroupBox3.Controls.Add(Me.Label208)
        Me.GroupBox3.Controls.Add(Me.Label209)
        Me.GroupBox3.Controls.Add(Me.Label210)
        Me.GroupBox3.Controls.Add(Me.Label211)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(20, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 93)
        Me.GroupBox3.TabIndex = 243
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " MotorLoad "
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label204.Location = New System.Drawing.Point(75, 68)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(53, 13)
        Me.Label204.TabIndex = 238
        Me.Label204.Text = "0"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(24, 67)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(46, 13)
        Me.Label205.TabIndex = 237
        Me.Label205.Text = "LBack"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label206.Location = New System.Drawing.Point(75, 55)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(53, 13)
        Me.Label206.TabIndex = 236
        Me.Label206.Text = "0"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(24, 54)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(46, 13)
        Me.Label207.TabIndex = 235
        Me.Label207.Text = "RBack"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label208.Location = New System.Drawing.Point(75, 32)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(53, 13)
        Me.Label208.TabIndex = 234
        Me.Label208.Text = "0"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(21, 31)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(49, 13)
        Me.Label209.TabIndex = 233
        Me.Label209.Text = "LFront"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label210.Location = New System.Drawing.Point(75, 19)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(53, 13)
        Me.Label210.TabIndex = 232
        Me.Label210.Text = "0"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(24, 18)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(46, 13)
        Me.Label211.TabIndex = 231
        Me.Label211.Text = "RFront"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label285
        '
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.Location = New System.Drawing.Point(552, 4)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(64, 20)
        Me.Label285.TabIndex = 262
        Me.Label285.Text = "L o a d"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label212)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label214)
        Me.GroupBox2.Controls.Add(Me.Label215)
        Me.GroupBox2.Controls.Add(Me.Label216)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Controls.Add(Me.Label220)
        Me.GroupBox2.Controls.Add(Me.Label221)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(20, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 90)
        Me.GroupBox2.TabIndex = 242
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " MotorSpeed "
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label212.Location = New System.Drawing.Point(75, 66)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(53, 13)
        Me.Label212.TabIndex = 230
        Me.Label212.Text = "0"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(24, 65)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(46, 13)
        Me.Label213.TabIndex = 229
        Me.Label213.Text = "LBack"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label214.Location = New System.Drawing.Point(75, 53)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(53, 13)
        Me.Label214.TabIndex = 228
        Me.Label214.Text = "0"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Location = New System.Drawing.Point(21, 52)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(49, 13)
        Me.Label215.TabIndex = 227
        Me.Label215.Text = "RBack"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label216.Location = New System.Drawing.Point(75, 30)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(53, 13)
        Me.Label216.TabIndex = 226
        Me.Label216.Text = "0"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Location = New System.Drawing.Point(24, 29)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(46, 13)
        Me.Label217.TabIndex = 225
        Me.Label217.Text = "LFront"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label220.Location = New System.Drawing.Point(75, 16)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(53, 13)
        Me.Label220.TabIndex = 224
        Me.Label220.Text = "0"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Location = New System.Drawing.Point(24, 16)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(46, 13)
        Me.Label221.TabIndex = 223
        Me.Label221.Text = "RFront"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label280.Location = New System.Drawing.Point(490, 111)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(53, 13)
        Me.Label280.TabIndex = 260
        Me.Label280.Text = "0"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label236.Location = New System.Drawing.Point(656, 111)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(53, 13)
        Me.Label236.TabIndex = 240
        Me.Label236.Text = "0"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label218)
        Me.GroupBox1.Controls.Add(Me.Label219)
        Me.GroupBox1.Controls.Add(Me.Label222)
        Me.GroupBox1.Controls.Add(Me.Label223)
        Me.GroupBox1.Controls.Add(Me.Label224)
        Me.GroupBox1.Controls.Add(Me.Label225)
        Me.GroupBox1.Controls.Add(Me.Label226)
        Me.GroupBox1.Controls.Add(Me.Label227)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(20, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 88)
        Me.GroupBox1.TabIndex = 241
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " MotorCmnd "
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label218.Location = New System.Drawing.Point(77, 21)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(53, 13)
        Me.Label218.TabIndex = 224
        Me.Label218.Text = "0"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(20, 20)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(52, 13)
        Me.Label219.TabIndex = 223
        Me.Label219.Text = "RFront"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label222.Location = New System.Drawing.Point(77, 52)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(53, 13)
        Me.Label222.TabIndex = 222
        Me.Label222.Text = "0"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Location = New System.Drawing.Point(23, 52)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(49, 13)
        Me.Label223.TabIndex = 221
        Me.Label223.Text = "RBack"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label224.Location = New System.Drawing.Point(77, 66)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(53, 13)
        Me.Label224.TabIndex = 220
        Me.Label224.Text = "0"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(23, 65)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(49, 13)
        Me.Label225.TabIndex = 219
        Me.Label225.Text = "LBack"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label226.Location = New System.Drawing.Point(77, 34)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(53, 13)
        Me.Label226.TabIndex = 218
        Me.Label226.Text = "0"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Location = New System.Drawing.Point(23, 33)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(49, 13)
        Me.Label227.TabIndex = 217
        Me.Label227.Text = "LFront"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label237.Location = New System.Drawing.Point(658, 35)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(53, 13)
        Me.Label237.TabIndex = 239
        Me.Label237.Text = "0"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label281.Location = New System.Drawing.Point(492, 35)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(53, 13)
        Me.Label281.TabIndex = 259
        Me.Label281.Text = "0"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label232.Location = New System.Drawing.Point(419, 211)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(44, 13)
        Me.Label232.TabIndex = 257
        Me.Label232.Text = "0"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label238.Location = New System.Drawing.Point(790, 37)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(53, 13)
        Me.Label238.TabIndex = 238
        Me.Label238.Text = "0"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label239.Location = New System.Drawing.Point(790, 111)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(44, 13)
        Me.Label239.TabIndex = 237
        Me.Label239.Text = "0"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label233.Location = New System.Drawing.Point(419, 55)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(53, 13)
        Me.Label233.TabIndex = 258
        Me.Label233.Text = "0"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label282.Location = New System.Drawing.Point(624, 35)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(53, 13)
        Me.Label282.TabIndex = 258
        Me.Label282.Text = "0"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label234.Location = New System.Drawing.Point(199, 55)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(53, 13)
        Me.Label234.TabIndex = 259
        Me.Label234.Text = "0"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label235.Location = New System.Drawing.Point(199, 211)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(53, 13)
        Me.Label235.TabIndex = 260
        Me.Label235.Text = "0"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label283.Location = New System.Drawing.Point(624, 111)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(44, 13)
        Me.Label283.TabIndex = 257
        Me.Label283.Text = "0"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Location = New System.Drawing.Point(291, 7)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(89, 20)
        Me.Label240.TabIndex = 261
        Me.Label240.Text = "S P E E D"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(712, 39)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(76, 86)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 236
        Me.PictureBox2.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(546, 39)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(76, 86)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox17.TabIndex = 256
        Me.PictureBox17.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(323, 52)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(22, 34)
        Me.PictureBox9.TabIndex = 262
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(321, 192)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(22, 34)
        Me.PictureBox10.TabIndex = 263
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(433, 222)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 26)
        Me.PictureBox11.TabIndex = 264
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(385, 127)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(36, 22)
        Me.PictureBox12.TabIndex = 265
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(215, 222)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox16.TabIndex = 269
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(430, 28)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 28)
        Me.PictureBox13.TabIndex = 266
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(208, 26)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 30)
        Me.PictureBox14.TabIndex = 267
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(248, 130)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(34, 22)
        Me.PictureBox15.TabIndex = 268
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(258, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 170)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 256
        Me.PictureBox1.TabStop = False
        '
        'Telemetrie
        '
        Me.Telemetrie.BackColor = System.Drawing.Color.Goldenrod
        Me.Telemetrie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telemetrie.Controls.Add(Me.Label416)
        Me.Telemetrie.Controls.Add(Me.Label263)
        Me.Telemetrie.Controls.Add(Me.Label259)
        Me.Telemetrie.Controls.Add(Me.Label261)
        Me.Telemetrie.Controls.Add(Me.Label315)
        Me.Telemetrie.Controls.Add(Me.Chart5)
        Me.Telemetrie.Controls.Add(Me.Label286)
        Me.Telemetrie.Controls.Add(Me.ProgressBar3)
        Me.Telemetrie.Controls.Add(Me.Label264)
        Me.Telemetrie.Controls.Add(Me.Label265)
        Me.Telemetrie.Controls.Add(Me.Label266)
        Me.Telemetrie.Controls.Add(Me.Label267)
        Me.Telemetrie.Controls.Add(Me.Label268)
        Me.Telemetrie.Controls.Add(Me.Label260)
        Me.Telemetrie.Controls.Add(Me.Label262)
        Me.Telemetrie.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Telemetrie.Location = New System.Drawing.Point(4, 4)
        Me.Telemetrie.Name = "Telemetrie"
        Me.Telemetrie.Size = New System.Drawing.Size(866, 293)
        Me.Telemetrie.TabIndex = 4
        Me.Telemetrie.Text = "Hoehe/Entfernung"
        '
        'Label416
        '
        Me.Label416.Location = New System.Drawing.Point(800, 50)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(46, 13)
        Me.Label416.TabIndex = 143
        Me.Label416.Text = "0  "
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label263.Location = New System.Drawing.Point(574, 88)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(110, 26)
        Me.Label263.TabIndex = 133
        Me.Label263.Text = "0"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.Transparent
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label259.Location = New System.Drawing.Point(122, 88)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(126, 26)
        Me.Label259.TabIndex = 124
        Me.Label259.Text = "0"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label261.Location = New System.Drawing.Point(369, 88)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(128, 26)
        Me.Label261.TabIndex = 122
        Me.Label261.Text = "0"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Moccasin
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Black
        Me.Label315.Location = New System.Drawing.Point(270, 162)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(328, 86)
        Me.Label315.TabIndex = 140
        Me.Label315.Text = "Analyse Daten !"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label315.Visible = False
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Goldenrod
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.BackColor = System.Drawing.Color.Goldenrod
        ChartArea5.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea5)
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.BackColor = System.Drawing.Color.Goldenrod
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend5)
        Me.Chart5.Location = New System.Drawing.Point(40, 111)
        Me.Chart5.Name = "Chart5"
        Series13.BorderColor = System.Drawing.Color.Silver
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Green
        Series13.Legend = "Legend1"
        Series13.Name = "RelativeHoehe"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Blue
        Series14.Legend = "Legend1"
        Series14.Name = "gpsAltitude(m)"
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.Red
        Series15.Legend = "Legend1"
        Series15.Name = "baroAlt(m)"
        Me.Chart5.Series.Add(Series13)
        Me.Chart5.Series.Add(Series14)
        Me.Chart5.Series.Add(Series15)
        Me.Chart5.Size = New System.Drawing.Size(768, 177)
        Me.Chart5.TabIndex = 139
        Me.Chart5.Text = "Chart5"
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(660, 50)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(22, 13)
        Me.Label286.TabIndex = 138
        Me.Label286.Text = "0  "
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(664, 66)
        Me.ProgressBar3.Maximum = 500
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(144, 22)
        Me.ProgressBar3.Step = 1
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 137
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label264.Location = New System.Drawing.Point(148, 27)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(37, 13)
        Me.Label264.TabIndex = 132
        Me.Label264.Text = "000"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label265.Location = New System.Drawing.Point(148, 12)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(37, 13)
        Me.Label265.TabIndex = 131
        Me.Label265.Text = "000"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.LimeGreen
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.Location = New System.Drawing.Point(566, 66)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(97, 22)
        Me.Label266.TabIndex = 130
        Me.Label266.Text = "relativeHeight (m) "
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label266, " Tatsächliche Flughöhe ")
        '
        'Label267
        '
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(29, 26)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(115, 13)
        Me.Label267.TabIndex = 129
        Me.Label267.Tag = " zurückgelegte Wegstrecke "
        Me.Label267.Text = "distanceTravelled(m)"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label267, " zurückgelegte Wegstrecke ")
        '
        'Label268
        '
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(32, 11)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(112, 13)
        Me.Label268.TabIndex = 128
        Me.Label268.Text = "distancHP(m)"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label268, "Distanze zum Home Point")
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Red
        Me.Label260.ForeColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(122, 66)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(126, 23)
        Me.Label260.TabIndex = 123
        Me.Label260.Text = "baroAlt (m)"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label260, " Flughöhe laut Barometer über Grund ")
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label262.ForeColor = System.Drawing.Color.White
        Me.Label262.Location = New System.Drawing.Point(369, 66)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(128, 23)
        Me.Label262.TabIndex = 121
        Me.Label262.Text = "gpsAltitude (m)"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label262, " Flughöhe laut GPS ")
        '
        'Steuerung
        '
        Me.Steuerung.BackColor = System.Drawing.Color.Goldenrod
        Me.Steuerung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Steuerung.Controls.Add(Me.PfeilRotLinks)
        Me.Steuerung.Controls.Add(Me.PfeilRotRechts)
        Me.Steuerung.Controls.Add(Me.ProgressBar10)
        Me.Steuerung.Controls.Add(Me.ProgressBar11)
        Me.Steuerung.Controls.Add(Me.ProgressBar12)
        Me.Steuerung.Controls.Add(Me.ProgressBar13)
        Me.Steuerung.Controls.Add(Me.ProgressBar9)
        Me.Steuerung.Controls.Add(Me.ProgressBar7)
        Me.Steuerung.Controls.Add(Me.ProgressBar6)
        Me.Steuerung.Controls.Add(Me.ProgressBar2)
        Me.Steuerung.Controls.Add(Me.Funkkontakt_verloren)
        Me.Steuerung.Controls.Add(Me.Label447)
        Me.Steuerung.Controls.Add(Me.Label446)
        Me.Steuerung.Controls.Add(Me.Label445)
        Me.Steuerung.Controls.Add(Me.Label444)
        Me.Steuerung.Controls.Add(Me.Label443)
        Me.Steuerung.Controls.Add(Me.Label442)
        Me.Steuerung.Controls.Add(Me.Label441)
        Me.Steuerung.Controls.Add(Me.Label440)
        Me.Steuerung.Controls.Add(Me.hover)
        Me.Steuerung.Controls.Add(Me.Label367)
        Me.Steuerung.Controls.Add(Me.Label366)
        Me.Steuerung.Controls.Add(Me.Label365)
        Me.Steuerung.Controls.Add(Me.Label364)
        Me.Steuerung.Controls.Add(Me.Label363)
        Me.Steuerung.Controls.Add(Me.Label362)
        Me.Steuerung.Controls.Add(Me.Label361)
        Me.Steuerung.Controls.Add(Me.Label360)
        Me.Steuerung.Controls.Add(Me.Label359)
        Me.Steuerung.Controls.Add(Me.Label354)
        Me.Steuerung.Controls.Add(Me.Label341)
        Me.Steuerung.Controls.Add(Me.Label279)
        Me.Steuerung.Controls.Add(Me.Label278)
        Me.Steuerung.Controls.Add(Me.Label307)
        Me.Steuerung.Controls.Add(Me.Label308)
        Me.Steuerung.Controls.Add(Me.Label309)
        Me.Steuerung.Controls.Add(Me.Label310)
        Me.Steuerung.Controls.Add(Me.Label324)
        Me.Steuerung.Controls.Add(Me.Label271)
        Me.Steuerung.Controls.Add(Me.Label272)
        Me.Steuerung.Controls.Add(Me.Label273)
        Me.Steuerung.Controls.Add(Me.Label274)
        Me.Steuerung.Controls.Add(Me.Label275)
        Me.Steuerung.Controls.Add(Me.Label276)
        Me.Steuerung.Controls.Add(Me.Label241)
        Me.Steuerung.Controls.Add(Me.Label242)
        Me.Steuerung.Controls.Add(Me.Label243)
        Me.Steuerung.Controls.Add(Me.Label244)
        Me.Steuerung.Controls.Add(Me.Label245)
        Me.Steuerung.Controls.Add(Me.Label246)
        Me.Steuerung.Controls.Add(Me.Label247)
        Me.Steuerung.Controls.Add(Me.Label248)
        Me.Steuerung.Controls.Add(Me.Label249)
        Me.Steuerung.Controls.Add(Me.Label250)
        Me.Steuerung.Controls.Add(Me.Label251)
        Me.Steuerung.Controls.Add(Me.Label252)
        Me.Steuerung.Controls.Add(Me.Label253)
        Me.Steuerung.Controls.Add(Me.Label254)
        Me.Steuerung.Controls.Add(Me.Label255)
        Me.Steuerung.Controls.Add(Me.Label257)
        Me.Steuerung.Controls.Add(Me.Label258)
        Me.Steuerung.Controls.Add(Me.R2)
        Me.Steuerung.Controls.Add(Me.R8)
        Me.Steuerung.Controls.Add(Me.R10)
        Me.Steuerung.Controls.Add(Me.R5)
        Me.Steuerung.Controls.Add(Me.L2)
        Me.Steuerung.Controls.Add(Me.L8)
        Me.Steuerung.Controls.Add(Me.L10)
        Me.Steuerung.Controls.Add(Me.L5)
        Me.Steuerung.Controls.Add(Me.C_NickZuruck)
        Me.Steuerung.Controls.Add(Me.C_ab)
        Me.Steuerung.Controls.Add(Me.C_NickVor)
        Me.Steuerung.Controls.Add(Me.C_Auf)
        Me.Steuerung.Controls.Add(Me.C_NeigRechts)
        Me.Steuerung.Controls.Add(Me.C_GierRechts)
        Me.Steuerung.Controls.Add(Me.C_NeigLinks)
        Me.Steuerung.Controls.Add(Me.C_GierLinks)
        Me.Steuerung.Controls.Add(Me.PMode)
        Me.Steuerung.Controls.Add(Me.PictureBox4)
        Me.Steuerung.Controls.Add(Me.FMode)
        Me.Steuerung.Controls.Add(Me.AMode)
        Me.Steuerung.Location = New System.Drawing.Point(4, 4)
        Me.Steuerung.Name = "Steuerung"
        Me.Steuerung.Size = New System.Drawing.Size(866, 293)
        Me.Steuerung.TabIndex = 5
        Me.Steuerung.Text = "Steuerung"
        '
        'PfeilRotLinks
        '
        Me.PfeilRotLinks.BackgroundImage = CType(resources.GetObject("PfeilRotLinks.BackgroundImage"), System.Drawing.Image)
        Me.PfeilRotLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfeilRotLinks.Location = New System.Drawing.Point(508, 176)
        Me.PfeilRotLinks.Name = "PfeilRotLinks"
        Me.PfeilRotLinks.Size = New System.Drawing.Size(30, 25)
        Me.PfeilRotLinks.TabIndex = 326
        Me.PfeilRotLinks.TabStop = False
        Me.PfeilRotLinks.Visible = False
        '
        'PfeilRotRechts
        '
        Me.PfeilRotRechts.BackgroundImage = CType(resources.GetObject("PfeilRotRechts.BackgroundImage"), System.Drawing.Image)
        Me.PfeilRotRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PfeilRotRechts.Location = New System.Drawing.Point(567, 176)
        Me.PfeilRotRechts.Name = "PfeilRotRechts"
        Me.PfeilRotRechts.Size = New System.Drawing.Size(28, 26)
        Me.PfeilRotRechts.TabIndex = 325
        Me.PfeilRotRechts.TabStop = False
        Me.PfeilRotRechts.Visible = False
        '
        'ProgressBar10
        '
        Me.ProgressBar10.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar10.Location = New System.Drawing.Point(289, 228)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar10.Step = 1
        Me.ProgressBar10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar10.TabIndex = 324
        '
        'ProgressBar11
        '
        Me.ProgressBar11.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar11.Location = New System.Drawing.Point(289, 198)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar11.Step = 1
        Me.ProgressBar11.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar11.TabIndex = 323
        '
        'ProgressBar12
        '
        Me.ProgressBar12.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar12.Location = New System.Drawing.Point(289, 168)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar12.Step = 1
        Me.ProgressBar12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar12.TabIndex = 322
        '
        'ProgressBar13
        '
        Me.ProgressBar13.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar13.Location = New System.Drawing.Point(289, 138)
        Me.ProgressBar13.Name = "ProgressBar13"
        Me.ProgressBar13.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar13.Step = 1
        Me.ProgressBar13.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar13.TabIndex = 321
        '
        'ProgressBar9
        '
        Me.ProgressBar9.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar9.Location = New System.Drawing.Point(686, 228)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar9.Step = 1
        Me.ProgressBar9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar9.TabIndex = 320
        '
        'ProgressBar7
        '
        Me.ProgressBar7.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar7.Location = New System.Drawing.Point(686, 198)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar7.Step = 1
        Me.ProgressBar7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar7.TabIndex = 319
        '
        'ProgressBar6
        '
        Me.ProgressBar6.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar6.Location = New System.Drawing.Point(686, 168)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.TabIndex = 318
        '
        'ProgressBar2
        '
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressBar2.Location = New System.Drawing.Point(686, 138)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(128, 10)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 317
        '
        'Funkkontakt_verloren
        '
        Me.Funkkontakt_verloren.BackColor = System.Drawing.Color.Khaki
        Me.Funkkontakt_verloren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Funkkontakt_verloren.Controls.Add(Me.Label457)
        Me.Funkkontakt_verloren.Controls.Add(Me.Label456)
        Me.Funkkontakt_verloren.Location = New System.Drawing.Point(670, 12)
        Me.Funkkontakt_verloren.Name = "Funkkontakt_verloren"
        Me.Funkkontakt_verloren.Size = New System.Drawing.Size(130, 94)
        Me.Funkkontakt_verloren.TabIndex = 242
        Me.Funkkontakt_verloren.Visible = False
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.Color.Transparent
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Black
        Me.Label457.Location = New System.Drawing.Point(12, 42)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(104, 38)
        Me.Label457.TabIndex = 319
        Me.Label457.Text = "Funkkontakt verloren "
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.Red
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Khaki
        Me.Label456.Location = New System.Drawing.Point(4, 12)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(120, 29)
        Me.Label456.TabIndex = 318
        Me.Label456.Text = "WARNUNG"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.ForeColor = System.Drawing.Color.Black
        Me.Label447.Location = New System.Drawing.Point(684, 186)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(40, 13)
        Me.Label447.TabIndex = 308
        Me.Label447.Text = "000.00%"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.Black
        Me.Label446.Location = New System.Drawing.Point(684, 156)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(40, 13)
        Me.Label446.TabIndex = 307
        Me.Label446.Text = "000.00%"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.ForeColor = System.Drawing.Color.Black
        Me.Label445.Location = New System.Drawing.Point(371, 186)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(40, 13)
        Me.Label445.TabIndex = 306
        Me.Label445.Text = "000.00%"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.Location = New System.Drawing.Point(371, 156)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(40, 13)
        Me.Label444.TabIndex = 305
        Me.Label444.Text = "000.00%"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.Black
        Me.Label443.Location = New System.Drawing.Point(684, 126)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(40, 13)
        Me.Label443.TabIndex = 304
        Me.Label443.Text = "000.00%"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.Black
        Me.Label442.Location = New System.Drawing.Point(684, 216)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(40, 13)
        Me.Label442.TabIndex = 303
        Me.Label442.Text = "000.00%"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.Black
        Me.Label441.Location = New System.Drawing.Point(371, 216)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(40, 13)
        Me.Label441.TabIndex = 302
        Me.Label441.Text = "000.00%"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.Black
        Me.Label440.Location = New System.Drawing.Point(371, 126)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(40, 13)
        Me.Label440.TabIndex = 301
        Me.Label440.Text = "000.00%"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hover
        '
        Me.hover.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hover.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hover.ForeColor = System.Drawing.Color.Black
        Me.hover.Location = New System.Drawing.Point(523, 110)
        Me.hover.Name = "hover"
        Me.hover.Size = New System.Drawing.Size(62, 20)
        Me.hover.TabIndex = 300
        Me.hover.Text = "Hover"
        Me.hover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hover.Visible = False
        '
        'Label367
        '
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(533, 79)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(42, 13)
        Me.Label367.TabIndex = 299
        Me.Label367.Text = "Height"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.Black
        Me.Label366.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label366.Location = New System.Drawing.Point(523, 92)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(62, 18)
        Me.Label366.TabIndex = 298
        Me.Label366.Text = "000"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label365
        '
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(737, 214)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(96, 13)
        Me.Label365.TabIndex = 297
        Me.Label365.Text = "Höhenr. rückwärts"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(737, 185)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(90, 13)
        Me.Label364.TabIndex = 296
        Me.Label364.Text = "Querr. links"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(737, 154)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(90, 13)
        Me.Label363.TabIndex = 295
        Me.Label363.Text = "Querr. rechts"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(737, 124)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(90, 13)
        Me.Label362.TabIndex = 294
        Me.Label362.Text = "Höhenr. vorwärts"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(280, 214)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(84, 13)
        Me.Label361.TabIndex = 293
        Me.Label361.Text = "Sinken"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label360
        '
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(280, 184)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(84, 13)
        Me.Label360.TabIndex = 292
        Me.Label360.Text = "Drehe rechts"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label359
        '
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(280, 154)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(84, 13)
        Me.Label359.TabIndex = 291
        Me.Label359.Text = "Drehe links"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub
End Class
