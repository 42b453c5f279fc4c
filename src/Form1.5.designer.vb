Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Location = New System.Drawing.Point(11, 76)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(125, 16)
        Me.Label380.TabIndex = 30
        Me.Label380.Text = "altitude (feet)"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(144, 204)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(118, 16)
        Me.Label381.TabIndex = 62
        Me.Label381.Text = "0"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Location = New System.Drawing.Point(11, 92)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(125, 16)
        Me.Label382.TabIndex = 31
        Me.Label382.Text = "speed (mph)"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(144, 188)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(118, 16)
        Me.Label383.TabIndex = 61
        Me.Label383.Text = "0"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Location = New System.Drawing.Point(11, 108)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(125, 16)
        Me.Label384.TabIndex = 32
        Me.Label384.Text = "distance (feet)"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label385
        '
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Location = New System.Drawing.Point(11, 124)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(125, 16)
        Me.Label385.TabIndex = 26
        Me.Label385.Text = "gimbal Pitch"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label386
        '
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(144, 124)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(118, 16)
        Me.Label386.TabIndex = 59
        Me.Label386.Text = "0"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label387
        '
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Black
        Me.Label387.Location = New System.Drawing.Point(11, 140)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(125, 16)
        Me.Label387.TabIndex = 27
        Me.Label387.Text = "gimbal Roll"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label388
        '
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(144, 108)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(118, 16)
        Me.Label388.TabIndex = 58
        Me.Label388.Text = "0"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label389
        '
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Black
        Me.Label389.Location = New System.Drawing.Point(11, 156)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(125, 16)
        Me.Label389.TabIndex = 28
        Me.Label389.Text = "gimbal Yaw"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label390
        '
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(144, 92)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(118, 16)
        Me.Label390.TabIndex = 57
        Me.Label390.Text = "0"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label391
        '
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.Black
        Me.Label391.Location = New System.Drawing.Point(11, 172)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(125, 16)
        Me.Label391.TabIndex = 33
        Me.Label391.Text = "velocityX (mph)"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label392
        '
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(144, 76)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(118, 16)
        Me.Label392.TabIndex = 56
        Me.Label392.Text = "0"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label393
        '
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Black
        Me.Label393.Location = New System.Drawing.Point(11, 188)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(125, 16)
        Me.Label393.TabIndex = 34
        Me.Label393.Text = "velocityY (mph)"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label394
        '
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(144, 60)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(118, 16)
        Me.Label394.TabIndex = 55
        Me.Label394.Text = "0"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label395
        '
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.ForeColor = System.Drawing.Color.Black
        Me.Label395.Location = New System.Drawing.Point(11, 204)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(125, 16)
        Me.Label395.TabIndex = 35
        Me.Label395.Text = "velocityZ (mph)"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label396
        '
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(144, 44)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(118, 16)
        Me.Label396.TabIndex = 54
        Me.Label396.Text = "0"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label397
        '
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(144, 28)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(118, 16)
        Me.Label397.TabIndex = 53
        Me.Label397.Text = "0"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label398
        '
        Me.Label398.BackColor = System.Drawing.Color.Transparent
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(168, 114)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(118, 16)
        Me.Label398.TabIndex = 60
        Me.Label398.Text = "0"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.Transparent
        Me.Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(168, 226)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(118, 16)
        Me.Label399.TabIndex = 52
        Me.Label399.Text = "NoData"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.Transparent
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(168, 210)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(118, 16)
        Me.Label400.TabIndex = 51
        Me.Label400.Text = "NoData"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.Color.Transparent
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(168, 194)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(118, 16)
        Me.Label401.TabIndex = 50
        Me.Label401.Text = "0"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.Transparent
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(168, 178)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(118, 16)
        Me.Label402.TabIndex = 49
        Me.Label402.Text = "0"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.Transparent
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(168, 162)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(118, 16)
        Me.Label403.TabIndex = 48
        Me.Label403.Text = "0"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label404
        '
        Me.Label404.BackColor = System.Drawing.Color.Transparent
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(168, 146)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(118, 16)
        Me.Label404.TabIndex = 47
        Me.Label404.Text = "0"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.Transparent
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(168, 130)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(156, 16)
        Me.Label405.TabIndex = 46
        Me.Label405.Text = "unbekannt"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.Transparent
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(168, 98)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(118, 16)
        Me.Label406.TabIndex = 45
        Me.Label406.Text = "0"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.Transparent
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(168, 82)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(118, 16)
        Me.Label407.TabIndex = 44
        Me.Label407.Text = "0"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.Transparent
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(168, 66)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(118, 16)
        Me.Label408.TabIndex = 43
        Me.Label408.Text = "0"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.SteelBlue
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label409.Location = New System.Drawing.Point(1, 2)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(327, 21)
        Me.Label409.TabIndex = 42
        Me.Label409.Text = "APP Version"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.Color.Transparent
        Me.Label410.ForeColor = System.Drawing.Color.Black
        Me.Label410.Location = New System.Drawing.Point(36, 194)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(125, 16)
        Me.Label410.TabIndex = 41
        Me.Label410.Text = "transmission Channel"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Location = New System.Drawing.Point(36, 178)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(125, 16)
        Me.Label411.TabIndex = 40
        Me.Label411.Text = "Uplink Signal Quality"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.Transparent
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Location = New System.Drawing.Point(36, 162)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(125, 16)
        Me.Label412.TabIndex = 39
        Me.Label412.Text = "downlink Signal Quality"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Transparent
        Me.Label413.ForeColor = System.Drawing.Color.Black
        Me.Label413.Location = New System.Drawing.Point(36, 226)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(125, 16)
        Me.Label413.TabIndex = 38
        Me.Label413.Text = "App Warning"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Transparent
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Location = New System.Drawing.Point(36, 210)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(125, 16)
        Me.Label414.TabIndex = 37
        Me.Label414.Text = "App Tip"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.Transparent
        Me.Label415.ForeColor = System.Drawing.Color.Black
        Me.Label415.Location = New System.Drawing.Point(36, 114)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(125, 16)
        Me.Label415.TabIndex = 36
        Me.Label415.Text = "data reuse"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Transparent
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Location = New System.Drawing.Point(36, 146)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(125, 16)
        Me.Label416.TabIndex = 29
        Me.Label416.Text = "flyState"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.Transparent
        Me.Label417.ForeColor = System.Drawing.Color.Black
        Me.Label417.Location = New System.Drawing.Point(36, 130)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(125, 16)
        Me.Label417.TabIndex = 15
        Me.Label417.Text = "Planename"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label418
        '
        Me.Label418.BackColor = System.Drawing.Color.Transparent
        Me.Label418.ForeColor = System.Drawing.Color.Black
        Me.Label418.Location = New System.Drawing.Point(36, 98)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(125, 16)
        Me.Label418.TabIndex = 7
        Me.Label418.Text = "timestamp"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.Transparent
        Me.Label419.ForeColor = System.Drawing.Color.Black
        Me.Label419.Location = New System.Drawing.Point(36, 82)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(125, 16)
        Me.Label419.TabIndex = 1
        Me.Label419.Text = "isTakingVideo"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Location = New System.Drawing.Point(36, 66)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(125, 16)
        Me.Label420.TabIndex = 0
        Me.Label420.Text = "isMotorsOn"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label464)
        Me.TabPage8.Controls.Add(Me.Button13)
        Me.TabPage8.Controls.Add(Me.Label463)
        Me.TabPage8.Controls.Add(Me.Label462)
        Me.TabPage8.Controls.Add(Me.PictureBox7)
        Me.TabPage8.Controls.Add(Me.ListView1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(333, 627)
        Me.TabPage8.TabIndex = 11
        Me.TabPage8.Text = "Listen"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label464
        '
        Me.Label464.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.DarkGray
        Me.Label464.Location = New System.Drawing.Point(52, 24)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(229, 14)
        Me.Label464.TabIndex = 21
        Me.Label464.Text = "Info"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.SteelBlue
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(210, 597)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(117, 26)
        Me.Button13.TabIndex = 20
        Me.Button13.Text = "PLAY Animation"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(76, 5)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(174, 18)
        Me.Label463.TabIndex = 19
        Me.Label463.Text = "Besondere Koordinaten"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(5, 602)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(97, 13)
        Me.Label462.TabIndex = 17
        Me.Label462.Text = "Informationen hier !"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(4, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox7.TabIndex = 18
        Me.PictureBox7.TabStop = False
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(4, 40)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(324, 553)
        Me.ListView1.TabIndex = 16
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'T_OpenFileName
        '
        Me.T_OpenFileName.BackColor = System.Drawing.Color.RoyalBlue
        Me.T_OpenFileName.ForeColor = System.Drawing.Color.White
        Me.T_OpenFileName.Location = New System.Drawing.Point(22, 677)
        Me.T_OpenFileName.Name = "T_OpenFileName"
        Me.T_OpenFileName.Size = New System.Drawing.Size(307, 20)
        Me.T_OpenFileName.TabIndex = 21
        Me.T_OpenFileName.Visible = False
        '
        'BufferDS
        '
        Me.BufferDS.AutoSize = True
        Me.BufferDS.ForeColor = System.Drawing.Color.Black
        Me.BufferDS.Location = New System.Drawing.Point(286, 99)
        Me.BufferDS.Name = "BufferDS"
        Me.BufferDS.Size = New System.Drawing.Size(50, 13)
        Me.BufferDS.TabIndex = 13
        Me.BufferDS.Text = "BufferDS"
        Me.BufferDS.Visible = False
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Location = New System.Drawing.Point(362, 656)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(72, 18)
        Me.Label151.TabIndex = 188
        Me.Label151.Text = "Kein Datum"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label151.Visible = False
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.SteelBlue
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label116.Location = New System.Drawing.Point(365, 681)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(133, 13)
        Me.Label116.TabIndex = 27
        Me.Label116.Text = "FREEWARE"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ForeColor = System.Drawing.Color.DimGray
        Me.Label115.Location = New System.Drawing.Point(365, 695)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(133, 13)
        Me.Label115.TabIndex = 26
        Me.Label115.Text = "©2015/16  bei D.Fenvazo"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label168)
        Me.Panel3.Controls.Add(Me.Kartenzoom)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(363, 185)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(855, 33)
        Me.Panel3.TabIndex = 35
        Me.Panel3.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ComboBox1.DisplayMember = "7"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Google Satellite Map", "Google Terrain Map", "Google Street Map", "OpenStreet Map", "WikiMapia Map", "Bing Hybrid Map", "Bing Basis Map", "Bing Satellite Map"})
        Me.ComboBox1.Location = New System.Drawing.Point(89, 6)
        Me.ComboBox1.MaxDropDownItems = 15
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox1.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.ComboBox1, " MAP Provider ")
        Me.ComboBox1.ValueMember = "7"
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(-1, 6)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(38, 18)
        Me.Label168.TabIndex = 52
        Me.Label168.Text = "Zoom"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Kartenzoom
        '
        Me.Kartenzoom.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Kartenzoom.Location = New System.Drawing.Point(39, 6)
        Me.Kartenzoom.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Kartenzoom.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Kartenzoom.Name = "Kartenzoom"
        Me.Kartenzoom.Size = New System.Drawing.Size(45, 20)
        Me.Kartenzoom.TabIndex = 51
        Me.Kartenzoom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Kartenzoom, " Legt fest in welcher Zoomstufe die Karte angezeigt werden soll ")
        Me.Kartenzoom.Value = New Decimal(New Integer() {17, 0, 0, 0})
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button22)
        Me.Panel6.Controls.Add(Me.Button26)
        Me.Panel6.Controls.Add(Me.cmbSaveAs)
        Me.Panel6.Controls.Add(Me.Button15)
        Me.Panel6.Controls.Add(Me.Button14)
        Me.Panel6.Location = New System.Drawing.Point(516, -1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(344, 34)
        Me.Panel6.TabIndex = 55
        Me.Panel6.Visible = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button22.Location = New System.Drawing.Point(259, 5)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 26)
        Me.Button22.TabIndex = 62
        Me.Button22.Text = "STOP"
        Me.ToolTip1.SetToolTip(Me.Button22, " Abbrechen der Serienbilderstellung ")
        Me.Button22.UseVisualStyleBackColor = False
        Me.Button22.Visible = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(255, 5)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(83, 26)
        Me.Button26.TabIndex = 60
        Me.Button26.Text = "Animation"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'cmbSaveAs
        '
        Me.cmbSaveAs.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.cmbSaveAs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaveAs.FormattingEnabled = True
        Me.cmbSaveAs.Location = New System.Drawing.Point(167, 7)
        Me.cmbSaveAs.Name = "cmbSaveAs"
        Me.cmbSaveAs.Size = New System.Drawing.Size(82, 21)
        Me.cmbSaveAs.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.cmbSaveAs, " Bildformat zum speichern des LogAnalyzer-Fensters festlegen ")
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(104, 5)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(60, 26)
        Me.Button15.TabIndex = 58
        Me.Button15.Text = "Lade Bild"
        Me.ToolTip1.SetToolTip(Me.Button15, "Bilddatei laden  ")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(7, 5)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(95, 26)
        Me.Button14.TabIndex = 57
        Me.Button14.Text = "Speichern Bild"
        Me.ToolTip1.SetToolTip(Me.Button14, "LogAnalyzer-Fenster speichern")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(377, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(126, 26)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "X/Y Achswerte an/aus"
        Me.ToolTip1.SetToolTip(Me.Button12, " GPS Location X/Y Achswerte an aktueller Koordinate ")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(253, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(124, 26)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "X/Z Achswerte an/aus"
        Me.ToolTip1.SetToolTip(Me.Button11, " GPS Location X/Z Achswerte an aktueller Koordinate")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PanelVCTechDE
        '
        Me.PanelVCTechDE.Controls.Add(Me.Label189)
        Me.PanelVCTechDE.Controls.Add(Me.Label190)
        Me.PanelVCTechDE.Controls.Add(Me.Label187)
        Me.PanelVCTechDE.Controls.Add(Me.Label188)
        Me.PanelVCTechDE.Controls.Add(Me.Label185)
        Me.PanelVCTechDE.Controls.Add(Me.Label186)
        Me.PanelVCTechDE.Controls.Add(Me.Label183)
        Me.PanelVCTechDE.Controls.Add(Me.Label184)
        Me.PanelVCTechDE.Controls.Add(Me.Label181)
        Me.PanelVCTechDE.Controls.Add(Me.Label182)
        Me.PanelVCTechDE.Controls.Add(Me.Label179)
        Me.PanelVCTechDE.Controls.Add(Me.Label180)
        Me.PanelVCTechDE.Controls.Add(Me.Label177)
        Me.PanelVCTechDE.Controls.Add(Me.Label178)
        Me.PanelVCTechDE.Controls.Add(Me.Label175)
        Me.PanelVCTechDE.Controls.Add(Me.Label176)
        Me.PanelVCTechDE.Controls.Add(Me.Label173)
        Me.PanelVCTechDE.Controls.Add(Me.Label174)
        Me.PanelVCTechDE.Controls.Add(Me.Button19)
        Me.PanelVCTechDE.Controls.Add(Me.Label114)
        Me.PanelVCTechDE.Controls.Add(Me.Label59)
        Me.PanelVCTechDE.Controls.Add(Me.Label60)
        Me.PanelVCTechDE.Controls.Add(Me.Label79)
        Me.PanelVCTechDE.Controls.Add(Me.Label80)
        Me.PanelVCTechDE.Controls.Add(Me.Label61)
        Me.PanelVCTechDE.Controls.Add(Me.Label87)
        Me.PanelVCTechDE.Controls.Add(Me.Label81)
        Me.PanelVCTechDE.Controls.Add(Me.Label62)
        Me.PanelVCTechDE.Controls.Add(Me.Label82)
        Me.PanelVCTechDE.Controls.Add(Me.Label88)
        Me.PanelVCTechDE.Controls.Add(Me.Label63)
        Me.PanelVCTechDE.Controls.Add(Me.Label83)
        Me.PanelVCTechDE.Controls.Add(Me.Label64)
        Me.PanelVCTechDE.Controls.Add(Me.Label84)
        Me.PanelVCTechDE.Controls.Add(Me.Label65)
        Me.PanelVCTechDE.Controls.Add(Me.Label85)
        Me.PanelVCTechDE.Controls.Add(Me.Label66)
        Me.PanelVCTechDE.Controls.Add(Me.Label86)
        Me.PanelVCTechDE.Controls.Add(Me.Label67)
        Me.PanelVCTechDE.Controls.Add(Me.Label105)
        Me.PanelVCTechDE.Controls.Add(Me.Label68)
        Me.PanelVCTechDE.Controls.Add(Me.Label106)
        Me.PanelVCTechDE.Controls.Add(Me.Label69)
        Me.PanelVCTechDE.Controls.Add(Me.Label89)
        Me.PanelVCTechDE.Controls.Add(Me.Label107)
        Me.PanelVCTechDE.Controls.Add(Me.Label90)
        Me.PanelVCTechDE.Controls.Add(Me.Label70)
        Me.PanelVCTechDE.Controls.Add(Me.Label91)
        Me.PanelVCTechDE.Controls.Add(Me.Label108)
        Me.PanelVCTechDE.Controls.Add(Me.Label92)
        Me.PanelVCTechDE.Controls.Add(Me.Label71)
        Me.PanelVCTechDE.Controls.Add(Me.Label93)
        Me.PanelVCTechDE.Controls.Add(Me.Label109)
        Me.PanelVCTechDE.Controls.Add(Me.Label94)
        Me.PanelVCTechDE.Controls.Add(Me.Label72)
        Me.PanelVCTechDE.Controls.Add(Me.Label110)
        Me.PanelVCTechDE.Controls.Add(Me.Label73)
        Me.PanelVCTechDE.Controls.Add(Me.Label111)
        Me.PanelVCTechDE.Controls.Add(Me.Label74)
        Me.PanelVCTechDE.Controls.Add(Me.Label112)
        Me.PanelVCTechDE.Controls.Add(Me.Label75)
        Me.PanelVCTechDE.Controls.Add(Me.Label78)
        Me.PanelVCTechDE.Controls.Add(Me.Label76)
        Me.PanelVCTechDE.Controls.Add(Me.Label104)
        Me.PanelVCTechDE.Controls.Add(Me.Label77)
        Me.PanelVCTechDE.Controls.Add(Me.Label103)
        Me.PanelVCTechDE.Controls.Add(Me.Label102)
        Me.PanelVCTechDE.Controls.Add(Me.Label95)
        Me.PanelVCTechDE.Controls.Add(Me.Label101)
        Me.PanelVCTechDE.Controls.Add(Me.Label96)
        Me.PanelVCTechDE.Controls.Add(Me.Label100)
        Me.PanelVCTechDE.Controls.Add(Me.Label97)
        Me.PanelVCTechDE.Controls.Add(Me.Label99)
        Me.PanelVCTechDE.Controls.Add(Me.Label98)
        Me.PanelVCTechDE.Location = New System.Drawing.Point(8, 11)
        Me.PanelVCTechDE.Name = "PanelVCTechDE"
        Me.PanelVCTechDE.Size = New System.Drawing.Size(860, 154)
        Me.PanelVCTechDE.TabIndex = 12
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Navy
        Me.Label189.Location = New System.Drawing.Point(131, 131)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(110, 13)
        Me.Label189.TabIndex = 128
        Me.Label189.Text = "unbekannt"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(34, 132)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(90, 13)
        Me.Label190.TabIndex = 127
        Me.Label190.Text = "Flugmodus"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Navy
        Me.Label187.Location = New System.Drawing.Point(786, 132)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(53, 13)
        Me.Label187.TabIndex = 126
        Me.Label187.Text = "0"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(715, 131)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(66, 13)
        Me.Label188.TabIndex = 125
        Me.Label188.Text = "Ladezyklen"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Navy
        Me.Label185.Location = New System.Drawing.Point(359, 131)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(70, 13)
        Me.Label185.TabIndex = 124
        Me.Label185.Text = "0"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(245, 131)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(108, 13)
        Me.Label186.TabIndex = 123
        Me.Label186.Text = "Strom Ladung(mAh)"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Navy
        Me.Label183.Location = New System.Drawing.Point(132, 118)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(70, 13)
        Me.Label183.TabIndex = 122
        Me.Label183.Text = "0"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(4, 119)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(122, 13)
        Me.Label184.TabIndex = 121
        Me.Label184.Text = "akt. Spannung (V)"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Navy
        Me.Label181.Location = New System.Drawing.Point(359, 118)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(70, 13)
        Me.Label181.TabIndex = 120
        Me.Label181.Text = "0"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(263, 118)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(90, 13)
        Me.Label182.TabIndex = 119
        Me.Label182.Text = "Strom"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Navy
        Me.Label179.Location = New System.Drawing.Point(576, 132)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(70, 13)
        Me.Label179.TabIndex = 118
        Me.Label179.Text = "0"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(439, 131)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(131, 13)
        Me.Label180.TabIndex = 117
        Me.Label180.Text = "Akku-Temperatur (°C)"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Navy
        Me.Label177.Location = New System.Drawing.Point(576, 119)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(70, 13)
        Me.Label177.TabIndex = 116
        Me.Label177.Text = "0"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(442, 118)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(128, 13)
        Me.Label178.TabIndex = 115
        Me.Label178.Text = "Akku-Lebensdauer in %"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Navy
        Me.Label175.Location = New System.Drawing.Point(576, 106)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(70, 13)
        Me.Label175.TabIndex = 114
        Me.Label175.Text = "0"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(472, 105)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(98, 13)
        Me.Label176.TabIndex = 113
        Me.Label176.Text = "Rest-Energie in %"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Navy
        Me.Label173.Location = New System.Drawing.Point(786, 119)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(53, 13)
        Me.Label173.TabIndex = 112
        Me.Label173.Text = "0"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(691, 118)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(90, 13)
        Me.Label174.TabIndex = 111
        Me.Label174.Text = "Foto ausgelöst"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.Location = New System.Drawing.Point(837, 0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(23, 22)
        Me.Button19.TabIndex = 110
        Me.Button19.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Button19, "Telemetriedaten UK")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.SteelBlue
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label114.Location = New System.Drawing.Point(3, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(848, 19)
        Me.Label114.TabIndex = 109
        Me.Label114.Text = " VC Tech Vision Plus [ Flug-Logs ] "
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Navy
        Me.Label59.Location = New System.Drawing.Point(786, 106)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 13)
        Me.Label59.TabIndex = 108
        Me.Label59.Text = "0"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(692, 105)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 13)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "Fliegt"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Navy
        Me.Label79.Location = New System.Drawing.Point(359, 40)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(115, 13)
        Me.Label79.TabIndex = 104
        Me.Label79.Text = "0"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Navy
        Me.Label80.Location = New System.Drawing.Point(359, 27)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(115, 13)
        Me.Label80.TabIndex = 102
        Me.Label80.Text = "0"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Navy
        Me.Label61.Location = New System.Drawing.Point(786, 93)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 13)
        Me.Label61.TabIndex = 106
        Me.Label61.Text = "0"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(681, 92)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(100, 13)
        Me.Label87.TabIndex = 72
        Me.Label87.Text = "Energiestatus"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Navy
        Me.Label81.Location = New System.Drawing.Point(132, 92)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(70, 13)
        Me.Label81.TabIndex = 100
        Me.Label81.Text = "0"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Navy
        Me.Label62.Location = New System.Drawing.Point(132, 105)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 13)
        Me.Label62.TabIndex = 105
        Me.Label62.Text = "0"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Navy
        Me.Label82.Location = New System.Drawing.Point(132, 79)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(70, 13)
        Me.Label82.TabIndex = 97
        Me.Label82.Text = "0"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(7, 106)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(119, 13)
        Me.Label88.TabIndex = 71
        Me.Label88.Text = "Kursabweichung (deg)"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(786, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 13)
        Me.Label63.TabIndex = 103
        Me.Label63.Text = "0"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Navy
        Me.Label83.Location = New System.Drawing.Point(132, 66)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(70, 13)
        Me.Label83.TabIndex = 95
        Me.Label83.Text = "0"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(786, 67)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 13)
        Me.Label64.TabIndex = 101
        Me.Label64.Text = "0"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Navy
        Me.Label84.Location = New System.Drawing.Point(132, 53)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(70, 13)
        Me.Label84.TabIndex = 93
        Me.Label84.Text = "0"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.Location = New System.Drawing.Point(786, 54)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 13)
        Me.Label65.TabIndex = 99
        Me.Label65.Text = "0"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Navy
        Me.Label85.Location = New System.Drawing.Point(132, 40)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(70, 13)
        Me.Label85.TabIndex = 91
        Me.Label85.Text = "0"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Navy
        Me.Label66.Location = New System.Drawing.Point(786, 41)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(53, 13)
        Me.Label66.TabIndex = 98
        Me.Label66.Text = "0"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Navy
        Me.Label86.Location = New System.Drawing.Point(132, 27)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(70, 13)
        Me.Label86.TabIndex = 89
        Me.Label86.Text = "0"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Navy
        Me.Label67.Location = New System.Drawing.Point(786, 28)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 13)
        Me.Label67.TabIndex = 96
        Me.Label67.Text = "0"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(230, 40)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(123, 13)
        Me.Label105.TabIndex = 87
        Me.Label105.Text = "max_Aufstiegshöhe (m)"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Navy
        Me.Label68.Location = New System.Drawing.Point(576, 93)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(70, 13)
        Me.Label68.TabIndex = 94
        Me.Label68.Text = "0"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(253, 27)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(100, 13)
        Me.Label106.TabIndex = 86
        Me.Label106.Text = "max_Höhe (m)"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Navy
        Me.Label69.Location = New System.Drawing.Point(576, 80)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(70, 13)
        Me.Label69.TabIndex = 92
        Me.Label69.Text = "0"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(652, 79)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(130, 13)
        Me.Label89.TabIndex = 70
        Me.Label89.Text = "Drehung (deg)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(36, 93)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(90, 13)
        Me.Label107.TabIndex = 83
        Me.Label107.Text = "Entfernung (m)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(652, 66)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(130, 13)
        Me.Label90.TabIndex = 69
        Me.Label90.Text = "Steigung (deg)"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Navy
        Me.Label70.Location = New System.Drawing.Point(576, 67)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 13)
        Me.Label70.TabIndex = 90
        Me.Label70.Text = "0"
    End Sub

End Class
