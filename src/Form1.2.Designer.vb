Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Flugzeit.BackColor = System.Drawing.Color.Transparent
        Me.Flugzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flugzeit.Location = New System.Drawing.Point(259, 17)
        Me.Flugzeit.Name = "Flugzeit"
        Me.Flugzeit.Size = New System.Drawing.Size(63, 18)
        Me.Flugzeit.TabIndex = 140
        Me.Flugzeit.Text = "00.00"
        Me.Flugzeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Flugzeit, " aktuelle Flugzeit in min ")
        '
        'H_Graf
        '
        Me.H_Graf.BackColor = System.Drawing.Color.RoyalBlue
        Me.H_Graf.Controls.Add(Me.Label136)
        Me.H_Graf.Location = New System.Drawing.Point(288, 603)
        Me.H_Graf.Name = "H_Graf"
        Me.H_Graf.Size = New System.Drawing.Size(43, 19)
        Me.H_Graf.TabIndex = 145
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(3, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(38, 13)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Kopter"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PKopter
        '
        Me.PKopter.BackColor = System.Drawing.Color.RoyalBlue
        Me.PKopter.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PKopter.Location = New System.Drawing.Point(24, 613)
        Me.PKopter.Name = "PKopter"
        Me.PKopter.Size = New System.Drawing.Size(273, 2)
        Me.PKopter.TabIndex = 163
        '
        'H10
        '
        Me.H10.BackColor = System.Drawing.Color.Gray
        Me.H10.Location = New System.Drawing.Point(51, 589)
        Me.H10.Name = "H10"
        Me.H10.Size = New System.Drawing.Size(230, 1)
        Me.H10.TabIndex = 162
        '
        'H500
        '
        Me.H500.BackColor = System.Drawing.Color.Gray
        Me.H500.Location = New System.Drawing.Point(51, 77)
        Me.H500.Name = "H500"
        Me.H500.Size = New System.Drawing.Size(230, 1)
        Me.H500.TabIndex = 161
        '
        'L500
        '
        Me.L500.AutoSize = True
        Me.L500.Enabled = False
        Me.L500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.L500.Location = New System.Drawing.Point(16, 69)
        Me.L500.Name = "L500"
        Me.L500.Size = New System.Drawing.Size(33, 13)
        Me.L500.TabIndex = 160
        Me.L500.Text = "500m"
        '
        'H450
        '
        Me.H450.BackColor = System.Drawing.Color.Gray
        Me.H450.Location = New System.Drawing.Point(51, 95)
        Me.H450.Name = "H450"
        Me.H450.Size = New System.Drawing.Size(230, 1)
        Me.H450.TabIndex = 159
        '
        'L450
        '
        Me.L450.AutoSize = True
        Me.L450.Enabled = False
        Me.L450.Location = New System.Drawing.Point(16, 87)
        Me.L450.Name = "L450"
        Me.L450.Size = New System.Drawing.Size(33, 13)
        Me.L450.TabIndex = 158
        Me.L450.Text = "450m"
        '
        'H400
        '
        Me.H400.BackColor = System.Drawing.Color.Gray
        Me.H400.Location = New System.Drawing.Point(51, 111)
        Me.H400.Name = "H400"
        Me.H400.Size = New System.Drawing.Size(230, 1)
        Me.H400.TabIndex = 157
        '
        'L400
        '
        Me.L400.AutoSize = True
        Me.L400.Enabled = False
        Me.L400.Location = New System.Drawing.Point(16, 103)
        Me.L400.Name = "L400"
        Me.L400.Size = New System.Drawing.Size(33, 13)
        Me.L400.TabIndex = 156
        Me.L400.Text = "400m"
        '
        'H350
        '
        Me.H350.BackColor = System.Drawing.Color.Gray
        Me.H350.Location = New System.Drawing.Point(51, 126)
        Me.H350.Name = "H350"
        Me.H350.Size = New System.Drawing.Size(230, 1)
        Me.H350.TabIndex = 155
        '
        'L350
        '
        Me.L350.AutoSize = True
        Me.L350.Enabled = False
        Me.L350.Location = New System.Drawing.Point(16, 118)
        Me.L350.Name = "L350"
        Me.L350.Size = New System.Drawing.Size(33, 13)
        Me.L350.TabIndex = 154
        Me.L350.Text = "350m"
        '
        'GoH_Höhe
        '
        Me.GoH_Höhe.BackColor = System.Drawing.Color.DarkGreen
        Me.GoH_Höhe.Location = New System.Drawing.Point(51, 254)
        Me.GoH_Höhe.Name = "GoH_Höhe"
        Me.GoH_Höhe.Size = New System.Drawing.Size(230, 2)
        Me.GoH_Höhe.TabIndex = 144
        '
        'Limit_Höhe
        '
        Me.Limit_Höhe.BackColor = System.Drawing.Color.Red
        Me.Limit_Höhe.Location = New System.Drawing.Point(51, 238)
        Me.Limit_Höhe.Name = "Limit_Höhe"
        Me.Limit_Höhe.Size = New System.Drawing.Size(230, 2)
        Me.Limit_Höhe.TabIndex = 143
        '
        'H50
        '
        Me.H50.BackColor = System.Drawing.Color.Gray
        Me.H50.Location = New System.Drawing.Point(51, 210)
        Me.H50.Name = "H50"
        Me.H50.Size = New System.Drawing.Size(230, 1)
        Me.H50.TabIndex = 151
        '
        'H100
        '
        Me.H100.BackColor = System.Drawing.Color.Gray
        Me.H100.Location = New System.Drawing.Point(51, 195)
        Me.H100.Name = "H100"
        Me.H100.Size = New System.Drawing.Size(230, 1)
        Me.H100.TabIndex = 150
        '
        'H150
        '
        Me.H150.BackColor = System.Drawing.Color.Gray
        Me.H150.Location = New System.Drawing.Point(51, 181)
        Me.H150.Name = "H150"
        Me.H150.Size = New System.Drawing.Size(230, 1)
        Me.H150.TabIndex = 149
        '
        'H200
        '
        Me.H200.BackColor = System.Drawing.Color.Gray
        Me.H200.Location = New System.Drawing.Point(51, 167)
        Me.H200.Name = "H200"
        Me.H200.Size = New System.Drawing.Size(230, 1)
        Me.H200.TabIndex = 148
        '
        'H250
        '
        Me.H250.BackColor = System.Drawing.Color.Gray
        Me.H250.Location = New System.Drawing.Point(51, 154)
        Me.H250.Name = "H250"
        Me.H250.Size = New System.Drawing.Size(230, 1)
        Me.H250.TabIndex = 147
        '
        'H300
        '
        Me.H300.BackColor = System.Drawing.Color.Gray
        Me.H300.Location = New System.Drawing.Point(51, 141)
        Me.H300.Name = "H300"
        Me.H300.Size = New System.Drawing.Size(230, 1)
        Me.H300.TabIndex = 146
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Green
        Me.Panel7.Location = New System.Drawing.Point(4, 613)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(327, 13)
        Me.Panel7.TabIndex = 142
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.DarkGreen
        Me.Label167.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.Label167.Location = New System.Drawing.Point(280, 249)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(28, 13)
        Me.Label167.TabIndex = 141
        Me.Label167.Text = "GoH"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Red
        Me.Label135.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.Label135.Location = New System.Drawing.Point(280, 232)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(31, 13)
        Me.Label135.TabIndex = 131
        Me.Label135.Text = "Limit"
        '
        'L250
        '
        Me.L250.AutoSize = True
        Me.L250.Enabled = False
        Me.L250.Location = New System.Drawing.Point(16, 146)
        Me.L250.Name = "L250"
        Me.L250.Size = New System.Drawing.Size(33, 13)
        Me.L250.TabIndex = 135
        Me.L250.Text = "250m"
        '
        'L200
        '
        Me.L200.AutoSize = True
        Me.L200.Enabled = False
        Me.L200.Location = New System.Drawing.Point(16, 161)
        Me.L200.Name = "L200"
        Me.L200.Size = New System.Drawing.Size(33, 13)
        Me.L200.TabIndex = 134
        Me.L200.Text = "200m"
        '
        'L150
        '
        Me.L150.AutoSize = True
        Me.L150.Enabled = False
        Me.L150.Location = New System.Drawing.Point(16, 177)
        Me.L150.Name = "L150"
        Me.L150.Size = New System.Drawing.Size(33, 13)
        Me.L150.TabIndex = 133
        Me.L150.Text = "150m"
        '
        'L10
        '
        Me.L10.AutoSize = True
        Me.L10.Enabled = False
        Me.L10.Location = New System.Drawing.Point(22, 583)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(27, 13)
        Me.L10.TabIndex = 126
        Me.L10.Text = "10m"
        '
        'L304
        '
        Me.L304.AutoSize = True
        Me.L304.Enabled = False
        Me.L304.Location = New System.Drawing.Point(16, 133)
        Me.L304.Name = "L304"
        Me.L304.Size = New System.Drawing.Size(33, 13)
        Me.L304.TabIndex = 125
        Me.L304.Text = "304m"
        '
        'L100
        '
        Me.L100.AutoSize = True
        Me.L100.Enabled = False
        Me.L100.Location = New System.Drawing.Point(16, 191)
        Me.L100.Name = "L100"
        Me.L100.Size = New System.Drawing.Size(33, 13)
        Me.L100.TabIndex = 124
        Me.L100.Text = "100m"
        '
        'L50
        '
        Me.L50.AutoSize = True
        Me.L50.Enabled = False
        Me.L50.Location = New System.Drawing.Point(22, 205)
        Me.L50.Name = "L50"
        Me.L50.Size = New System.Drawing.Size(27, 13)
        Me.L50.TabIndex = 123
        Me.L50.Text = "50m"
        '
        'CommerzbankTower
        '
        Me.CommerzbankTower.Image = CType(resources.GetObject("CommerzbankTower.Image"), System.Drawing.Image)
        Me.CommerzbankTower.Location = New System.Drawing.Point(55, 303)
        Me.CommerzbankTower.Name = "CommerzbankTower"
        Me.CommerzbankTower.Size = New System.Drawing.Size(72, 310)
        Me.CommerzbankTower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CommerzbankTower.TabIndex = 122
        Me.CommerzbankTower.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CommerzbankTower, " 259m Commerzbank Tower Frankfurt ")
        '
        'Freiheitsstatue
        '
        Me.Freiheitsstatue.Image = CType(resources.GetObject("Freiheitsstatue.Image"), System.Drawing.Image)
        Me.Freiheitsstatue.Location = New System.Drawing.Point(131, 507)
        Me.Freiheitsstatue.Name = "Freiheitsstatue"
        Me.Freiheitsstatue.Size = New System.Drawing.Size(56, 106)
        Me.Freiheitsstatue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Freiheitsstatue.TabIndex = 120
        Me.Freiheitsstatue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Freiheitsstatue, "90m Freiheitsstatue Amerika ")
        '
        'Christo
        '
        Me.Christo.AccessibleDescription = ""
        Me.Christo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Christo.Image = CType(resources.GetObject("Christo.Image"), System.Drawing.Image)
        Me.Christo.InitialImage = CType(resources.GetObject("Christo.InitialImage"), System.Drawing.Image)
        Me.Christo.Location = New System.Drawing.Point(184, 563)
        Me.Christo.Name = "Christo"
        Me.Christo.Size = New System.Drawing.Size(45, 50)
        Me.Christo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Christo.TabIndex = 121
        Me.Christo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Christo, "40m Christo Brasilien ")
        '
        'Ballon1
        '
        Me.Ballon1.BackColor = System.Drawing.Color.Transparent
        Me.Ballon1.BackgroundImage = CType(resources.GetObject("Ballon1.BackgroundImage"), System.Drawing.Image)
        Me.Ballon1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ballon1.Location = New System.Drawing.Point(219, 504)
        Me.Ballon1.Name = "Ballon1"
        Me.Ballon1.Size = New System.Drawing.Size(24, 32)
        Me.Ballon1.TabIndex = 167
        Me.Ballon1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon1, " Heissluftballon" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0-4000m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Standartflughöhe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  1000m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Ballon2
        '
        Me.Ballon2.BackColor = System.Drawing.Color.Transparent
        Me.Ballon2.BackgroundImage = CType(resources.GetObject("Ballon2.BackgroundImage"), System.Drawing.Image)
        Me.Ballon2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ballon2.Location = New System.Drawing.Point(79, 43)
        Me.Ballon2.Name = "Ballon2"
        Me.Ballon2.Size = New System.Drawing.Size(25, 36)
        Me.Ballon2.TabIndex = 164
        Me.Ballon2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon2, " Heissluftballon" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 0-4000m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Standartflughöhe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  1000m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.ErrorImage = CType(resources.GetObject("PictureBox5.ErrorImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(-1, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(333, 300)
        Me.PictureBox5.TabIndex = 172
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, " ACHTUNG !!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Flugzone bedarf einer Aufstiegsgenehmigung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Je nach Gegebenheit von 304-0 m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ")
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage5.Controls.Add(Me.Label149)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.Label138)
        Me.TabPage5.Location = New System.Drawing.Point(4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(333, 627)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Modell"
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(20, 34)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(278, 59)
        Me.Label149.TabIndex = 7
        Me.Label149.Text = "Bitte legen sie hier die Fixwerte ihres Modells fest." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Anhand der hier eingegebe" & _
            "nen Daten werden die definierten Akkukapazitäten des Modells bei der Analyse ber" & _
            "ücksichtigt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PanelModellDE)
        Me.GroupBox3.Controls.Add(Me.Label435)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.Label113)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Opt_I1)
        Me.GroupBox3.Controls.Add(Me.Opt_P3P)
        Me.GroupBox3.Controls.Add(Me.Opt_P3A)
        Me.GroupBox3.Controls.Add(Me.Opt_P2VP)
        Me.GroupBox3.Controls.Add(Me.Opt_P2V)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.PanelModellUK)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(30, 99)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 501)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Modell  "
        '
        'PanelModellDE
        '
        Me.PanelModellDE.Controls.Add(Me.Label303)
        Me.PanelModellDE.Controls.Add(Me.Label304)
        Me.PanelModellDE.Controls.Add(Me.Label305)
        Me.PanelModellDE.Controls.Add(Me.Label306)
        Me.PanelModellDE.Controls.Add(Me.Label307)
        Me.PanelModellDE.Controls.Add(Me.Label308)
        Me.PanelModellDE.Controls.Add(Me.Label309)
        Me.PanelModellDE.Controls.Add(Me.Label310)
        Me.PanelModellDE.Controls.Add(Me.Label311)
        Me.PanelModellDE.Controls.Add(Me.Label312)
        Me.PanelModellDE.Controls.Add(Me.Label313)
        Me.PanelModellDE.Controls.Add(Me.Label314)
        Me.PanelModellDE.Controls.Add(Me.Label315)
        Me.PanelModellDE.Controls.Add(Me.Label316)
        Me.PanelModellDE.Controls.Add(Me.Label317)
        Me.PanelModellDE.Controls.Add(Me.Label318)
        Me.PanelModellDE.Location = New System.Drawing.Point(4, 195)
        Me.PanelModellDE.Name = "PanelModellDE"
        Me.PanelModellDE.Size = New System.Drawing.Size(272, 217)
        Me.PanelModellDE.TabIndex = 23
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Location = New System.Drawing.Point(12, 59)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(134, 16)
        Me.Label303.TabIndex = 53
        Me.Label303.Text = "Kopter Type"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Black
        Me.Label304.Location = New System.Drawing.Point(12, 42)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(134, 16)
        Me.Label304.TabIndex = 52
        Me.Label304.Text = "Fernsteuerung SerNr."
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.Black
        Me.Label305.Location = New System.Drawing.Point(12, 25)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(134, 16)
        Me.Label305.TabIndex = 51
        Me.Label305.Text = "Flugcontroller SerNr."
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Black
        Me.Label306.Location = New System.Drawing.Point(12, 175)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(134, 16)
        Me.Label306.TabIndex = 50
        Me.Label306.Text = "RC Kreisel"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.Black
        Me.Label307.Location = New System.Drawing.Point(12, 158)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(134, 16)
        Me.Label307.TabIndex = 49
        Me.Label307.Text = "RC Ruder"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.Black
        Me.Label308.Location = New System.Drawing.Point(12, 141)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(134, 16)
        Me.Label308.TabIndex = 48
        Me.Label308.Text = "RC Drossel"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Location = New System.Drawing.Point(12, 124)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(134, 16)
        Me.Label309.TabIndex = 47
        Me.Label309.Text = "RC Querruder"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Black
        Me.Label310.Location = New System.Drawing.Point(12, 107)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(134, 16)
        Me.Label310.TabIndex = 46
        Me.Label310.Text = "RC Höhenruder"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(151, 175)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(89, 16)
        Me.Label311.TabIndex = 45
        Me.Label311.Text = "0"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(151, 158)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(89, 16)
        Me.Label312.TabIndex = 44
        Me.Label312.Text = "0"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(151, 141)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(89, 16)
        Me.Label313.TabIndex = 43
        Me.Label313.Text = "0"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(151, 124)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(89, 16)
        Me.Label314.TabIndex = 42
        Me.Label314.Text = "0"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(151, 107)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(89, 16)
        Me.Label315.TabIndex = 41
        Me.Label315.Text = "0"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(150, 59)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(114, 16)
        Me.Label316.TabIndex = 40
        Me.Label316.Text = "0"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(150, 42)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(114, 16)
        Me.Label317.TabIndex = 39
        Me.Label317.Text = "0"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(150, 25)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(114, 16)
        Me.Label318.TabIndex = 38
        Me.Label318.Text = "0"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.ForeColor = System.Drawing.Color.Red
        Me.Label435.Location = New System.Drawing.Point(175, 28)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(100, 13)
        Me.Label435.TabIndex = 24
        Me.Label435.Text = " oder unbekannt"
        Me.Label435.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(154, 234)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(74, 13)
        Me.Label118.TabIndex = 21
        Me.Label118.Text = "SerNr. Akku 2"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(154, 250)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(115, 22)
        Me.TextBox6.TabIndex = 20
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(154, 183)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(74, 13)
        Me.Label119.TabIndex = 19
        Me.Label119.Text = "SerNr. Akku 1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(154, 199)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(114, 22)
        Me.TextBox7.TabIndex = 18
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(154, 134)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(76, 13)
        Me.Label218.TabIndex = 17
        Me.Label218.Text = "SerNr. Kamera"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(154, 150)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(115, 22)
        Me.TextBox8.TabIndex = 16
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(4, 234)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(108, 13)
        Me.Label117.TabIndex = 15
        Me.Label117.Text = "SerNr. Fernsteuerung"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(7, 250)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(127, 22)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(5, 183)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(117, 13)
        Me.Label113.TabIndex = 13
        Me.Label113.Text = "SerNr. Range Extender"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 199)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(127, 22)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(5, 134)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(92, 13)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "SerNr. Multicopter"
        '
        'Opt_I1
        '
        Me.Opt_I1.AutoSize = True
        Me.Opt_I1.Location = New System.Drawing.Point(32, 82)
        Me.Opt_I1.Name = "Opt_I1"
        Me.Opt_I1.Size = New System.Drawing.Size(97, 17)
        Me.Opt_I1.TabIndex = 9
        Me.Opt_I1.Text = "DJI Inspire 1"
        Me.Opt_I1.UseMnemonic = False
        Me.Opt_I1.UseVisualStyleBackColor = True
        '
        'Opt_P3P
        '
        Me.Opt_P3P.AutoSize = True
        Me.Opt_P3P.Location = New System.Drawing.Point(32, 63)
        Me.Opt_P3P.Name = "Opt_P3P"
        Me.Opt_P3P.Size = New System.Drawing.Size(181, 17)
        Me.Opt_P3P.TabIndex = 8
        Me.Opt_P3P.Text = "DJI Phantom 3 Professional"
        Me.Opt_P3P.UseVisualStyleBackColor = True
        '
        'Opt_P3A
        '
        Me.Opt_P3A.AutoSize = True
        Me.Opt_P3A.Location = New System.Drawing.Point(31, 8)
        Me.Opt_P3A.Name = "Opt_P3A"
        Me.Opt_P3A.Size = New System.Drawing.Size(169, 17)
        Me.Opt_P3A.TabIndex = 7
        Me.Opt_P3A.Text = "DJI Phantom 3 Advanced"
        Me.Opt_P3A.UseVisualStyleBackColor = True
        Me.Opt_P3A.Visible = False
        '
        'Opt_P2VP
        '
        Me.Opt_P2VP.AutoSize = True
        Me.Opt_P2VP.Location = New System.Drawing.Point(32, 45)
        Me.Opt_P2VP.Name = "Opt_P2VP"
        Me.Opt_P2VP.Size = New System.Drawing.Size(182, 17)
        Me.Opt_P2VP.TabIndex = 6
        Me.Opt_P2VP.Text = "DJI Phantom 2 Vision (Plus)"
        Me.Opt_P2VP.UseVisualStyleBackColor = True
        '
        'Opt_P2V
        '
        Me.Opt_P2V.AutoSize = True
        Me.Opt_P2V.Location = New System.Drawing.Point(32, 26)
        Me.Opt_P2V.Name = "Opt_P2V"
        Me.Opt_P2V.Size = New System.Drawing.Size(146, 17)
        Me.Opt_P2V.TabIndex = 5
        Me.Opt_P2V.Text = "DJI Phantom 2 Vision"
        Me.ToolTip1.SetToolTip(Me.Opt_P2V, " Unbekannt: entweder Angabe  aufgrund alter Aufzeichnungs-App noch nicht integri" & _
                "ert oder Typ anhand der Log nicht von LogAnalyzer zu identifizieren")
        Me.Opt_P2V.UseVisualStyleBackColor = True
        Me.Opt_P2V.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(7, 150)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(127, 22)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelModellUK
        '
        Me.PanelModellUK.Controls.Add(Me.Label300)
        Me.PanelModellUK.Controls.Add(Me.Label301)
        Me.PanelModellUK.Controls.Add(Me.Label302)
        Me.PanelModellUK.Controls.Add(Me.Label295)
        Me.PanelModellUK.Controls.Add(Me.Label296)
        Me.PanelModellUK.Controls.Add(Me.Label297)
        Me.PanelModellUK.Controls.Add(Me.Label298)
        Me.PanelModellUK.Controls.Add(Me.Label299)
        Me.PanelModellUK.Controls.Add(Me.Label268)
        Me.PanelModellUK.Controls.Add(Me.Label267)
        Me.PanelModellUK.Controls.Add(Me.Label266)
        Me.PanelModellUK.Controls.Add(Me.Label219)
        Me.PanelModellUK.Controls.Add(Me.Label159)
        Me.PanelModellUK.Controls.Add(Me.Label275)
        Me.PanelModellUK.Controls.Add(Me.Label279)
        Me.PanelModellUK.Controls.Add(Me.Label278)
        Me.PanelModellUK.Location = New System.Drawing.Point(3, 278)
        Me.PanelModellUK.Name = "PanelModellUK"
        Me.PanelModellUK.Size = New System.Drawing.Size(273, 217)
        Me.PanelModellUK.TabIndex = 22
        Me.PanelModellUK.Visible = False
        '
        'Label300
        '
        Me.Label300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Black
        Me.Label300.Location = New System.Drawing.Point(12, 59)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(134, 16)
        Me.Label300.TabIndex = 53
        Me.Label300.Text = "Dronetype"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Black
        Me.Label301.Location = New System.Drawing.Point(12, 42)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(134, 16)
        Me.Label301.TabIndex = 52
        Me.Label301.Text = "Remote-SerNr"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.Black
        Me.Label302.Location = New System.Drawing.Point(12, 25)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(134, 16)
        Me.Label302.TabIndex = 51
        Me.Label302.Text = "FlyController-SerNr"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Black
        Me.Label295.Location = New System.Drawing.Point(12, 175)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(134, 16)
        Me.Label295.TabIndex = 50
        Me.Label295.Text = "RC Gyro"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label296
        '
        Me.Label296.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.Black
        Me.Label296.Location = New System.Drawing.Point(12, 158)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(134, 16)
        Me.Label296.TabIndex = 49
        Me.Label296.Text = "RC Rudder"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.Black
        Me.Label297.Location = New System.Drawing.Point(12, 141)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(134, 16)
        Me.Label297.TabIndex = 48
        Me.Label297.Text = "RC_throttle"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.Black
        Me.Label298.Location = New System.Drawing.Point(12, 124)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(134, 16)
        Me.Label298.TabIndex = 47
        Me.Label298.Text = "RC_aileron"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label299
        '
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.Black
        Me.Label299.Location = New System.Drawing.Point(12, 107)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(134, 16)
        Me.Label299.TabIndex = 46
        Me.Label299.Text = "RC_elevator"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(150, 175)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(101, 16)
        Me.Label268.TabIndex = 45
        Me.Label268.Text = "0"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(150, 158)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(101, 16)
        Me.Label267.TabIndex = 44
        Me.Label267.Text = "0"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(150, 141)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(101, 16)
        Me.Label266.TabIndex = 43
        Me.Label266.Text = "0"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(150, 124)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(101, 16)
        Me.Label219.TabIndex = 42
        Me.Label219.Text = "0"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(150, 107)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(101, 16)
        Me.Label159.TabIndex = 41
        Me.Label159.Text = "0"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(150, 59)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(114, 16)
        Me.Label275.TabIndex = 40
        Me.Label275.Text = "0"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label279
        '
        Me.Label279.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(150, 42)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(114, 16)
        Me.Label279.TabIndex = 39
        Me.Label279.Text = "0"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(150, 25)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(114, 16)
        Me.Label278.TabIndex = 38
        Me.Label278.Text = "0"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(34, 600)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 86)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "zusätzl. Stromverbrauch            "
        Me.GroupBox2.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(14, 44)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(159, 17)
        Me.CheckBox7.TabIndex = 13
        Me.CheckBox7.Text = "Telemetriedatenübermittlung"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(14, 62)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "Gimbelansteuerung "
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(14, 26)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(245, 17)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "Alle Kameraaktivitäten (z.B. Videoübertragung)"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(151, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.CheckBox3, " Bei Analyse berücksichtigen ")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.SteelBlue
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label138.Location = New System.Drawing.Point(4, 6)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(325, 22)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Flug-Modell"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage6.Controls.Add(Me.Panel8)
        Me.TabPage6.Controls.Add(Me.Label292)
        Me.TabPage6.Controls.Add(Me.Label293)
        Me.TabPage6.Controls.Add(Me.Label294)
        Me.TabPage6.Controls.Add(Me.Label289)
        Me.TabPage6.Controls.Add(Me.Label290)
        Me.TabPage6.Controls.Add(Me.Label291)
        Me.TabPage6.Controls.Add(Me.Label285)
        Me.TabPage6.Controls.Add(Me.Label286)
        Me.TabPage6.Controls.Add(Me.Label287)
        Me.TabPage6.Controls.Add(Me.Label288)
        Me.TabPage6.Controls.Add(Me.Label277)
        Me.TabPage6.Controls.Add(Me.Label274)
        Me.TabPage6.Controls.Add(Me.Label273)
        Me.TabPage6.Controls.Add(Me.Label272)
        Me.TabPage6.Controls.Add(Me.Label271)
        Me.TabPage6.Controls.Add(Me.Label270)
        Me.TabPage6.Controls.Add(Me.Label283)
        Me.TabPage6.Controls.Add(Me.Label282)
        Me.TabPage6.Controls.Add(Me.Label281)
        Me.TabPage6.Controls.Add(Me.Label280)
        Me.TabPage6.Controls.Add(Me.Label256)
        Me.TabPage6.Controls.Add(Me.Label255)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(333, 627)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Power"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel8.Controls.Add(Me.Panel18)
        Me.Panel8.Controls.Add(Me.Panel17)
        Me.Panel8.Controls.Add(Me.Panel16)
        Me.Panel8.Location = New System.Drawing.Point(17, 124)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(295, 307)
        Me.Panel8.TabIndex = 172
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Label228)
        Me.Panel18.Controls.Add(Me.TextBox24)
        Me.Panel18.Controls.Add(Me.Label229)
        Me.Panel18.Controls.Add(Me.TextBox26)
        Me.Panel18.Controls.Add(Me.TextBox22)
        Me.Panel18.Controls.Add(Me.Label233)
        Me.Panel18.Controls.Add(Me.Label230)
        Me.Panel18.Controls.Add(Me.TextBox25)
        Me.Panel18.Controls.Add(Me.TextBox23)
        Me.Panel18.Controls.Add(Me.Label232)
        Me.Panel18.Controls.Add(Me.CheckBox9)
        Me.Panel18.Controls.Add(Me.Label231)
        Me.Panel18.Enabled = False
        Me.Panel18.Location = New System.Drawing.Point(7, 205)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(281, 95)
        Me.Panel18.TabIndex = 174
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label228.Location = New System.Drawing.Point(10, 23)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(56, 13)
        Me.Label228.TabIndex = 15
        Me.Label228.Text = "Inspire 1"
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(117, 61)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(47, 20)
        Me.TextBox24.TabIndex = 8
        Me.TextBox24.Text = "22,20"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox24, resources.GetString("TextBox24.ToolTip"))
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(221, 41)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(48, 20)
        Me.Label229.TabIndex = 14
        Me.Label229.Text = "max V"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label229, " Voll geladen ")
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(12, 61)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(38, 20)
        Me.TextBox26.TabIndex = 4
        Me.TextBox26.Text = "6"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox26, resources.GetString("TextBox26.ToolTip"))
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(222, 61)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(47, 20)
        Me.TextBox22.TabIndex = 13
        Me.TextBox22.Text = "25,20"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox22, " Eine vollgeladene Lithium Polymer Zelle hat eine Spannung von 4,2 V. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Mit 3 mult" & _
                "ipliziert ergibt das eine Gesamtspannung im vollgeladenen Akku von 12,6 V " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(12, 41)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(38, 20)
        Me.Label233.TabIndex = 5
        Me.Label233.Text = "Zellen"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(169, 41)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(48, 20)
        Me.Label230.TabIndex = 12
        Me.Label230.Text = "NSP"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(55, 61)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(56, 20)
        Me.TextBox25.TabIndex = 6
        Me.TextBox25.Text = "5700"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox25, resources.GetString("TextBox25.ToolTip"))
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(170, 61)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(47, 20)
        Me.TextBox23.TabIndex = 11
        Me.TextBox23.Text = "3,7"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox23, " Nennspannung (Auslieferungszustand bei 20% Ladung )")
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(55, 41)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(56, 20)
        Me.Label232.TabIndex = 7
        Me.Label232.Text = "mAh"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Location = New System.Drawing.Point(254, 6)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.CheckBox9, " Bei der Analyse berücksichtigen ")
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(116, 41)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(48, 20)
        Me.Label231.TabIndex = 9
        Me.Label231.Text = "Volt"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Label222)
        Me.Panel17.Controls.Add(Me.CheckBox8)
        Me.Panel17.Controls.Add(Me.Label223)
        Me.Panel17.Controls.Add(Me.TextBox21)
        Me.Panel17.Controls.Add(Me.TextBox17)
        Me.Panel17.Controls.Add(Me.Label227)
        Me.Panel17.Controls.Add(Me.Label224)
        Me.Panel17.Controls.Add(Me.TextBox20)
        Me.Panel17.Controls.Add(Me.TextBox18)
        Me.Panel17.Controls.Add(Me.Label226)
        Me.Panel17.Controls.Add(Me.TextBox19)
        Me.Panel17.Controls.Add(Me.Label225)
        Me.Panel17.Location = New System.Drawing.Point(7, 103)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(281, 95)
        Me.Panel17.TabIndex = 173
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label222.Location = New System.Drawing.Point(8, 23)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(103, 13)
        Me.Label222.TabIndex = 15
        Me.Label222.Text = "Phantom 3 A & P"
        Me.Label222.UseMnemonic = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Location = New System.Drawing.Point(255, 6)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.CheckBox8, " Bei der Analyse berücksichtigen ")
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(219, 41)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(48, 20)
        Me.Label223.TabIndex = 14
        Me.Label223.Text = "max V"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label223, " Voll geladen ")
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(10, 61)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(38, 20)
        Me.TextBox21.TabIndex = 4
        Me.TextBox21.Text = "4"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox21, resources.GetString("TextBox21.ToolTip"))
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(220, 61)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(47, 20)
        Me.TextBox17.TabIndex = 13
        Me.TextBox17.Text = "16,80"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox17, " Eine vollgeladene Lithium Polymer Zelle hat eine Spannung von 4,2 V. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Mit 3 mult" & _
                "ipliziert ergibt das eine Gesamtspannung im vollgeladenen Akku von 12,6 V " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(10, 41)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(38, 20)
        Me.Label227.TabIndex = 5
        Me.Label227.Text = "Zellen"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(167, 41)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(48, 20)
        Me.Label224.TabIndex = 12
        Me.Label224.Text = "NSP"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(53, 61)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(56, 20)
        Me.TextBox20.TabIndex = 6
        Me.TextBox20.Text = "4480"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox20, resources.GetString("TextBox20.ToolTip"))
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(168, 61)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(47, 20)
        Me.TextBox18.TabIndex = 11
        Me.TextBox18.Text = "3,7"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox18, " Nennspannung (Auslieferungszustand bei 20% Ladung )")
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(53, 41)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(56, 20)
        Me.Label226.TabIndex = 7
        Me.Label226.Text = "mAh"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(115, 61)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(47, 20)
        Me.TextBox19.TabIndex = 8
        Me.TextBox19.Text = "14,80"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox19, resources.GetString("TextBox19.ToolTip"))
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(114, 41)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(48, 20)
        Me.Label225.TabIndex = 9
        Me.Label225.Text = "Volt"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.CheckBox2)
        Me.Panel16.Controls.Add(Me.Label322)
        Me.Panel16.Controls.Add(Me.TextBox29)
        Me.Panel16.Controls.Add(Me.Label323)
        Me.Panel16.Controls.Add(Me.TextBox31)
        Me.Panel16.Controls.Add(Me.TextBox27)
        Me.Panel16.Controls.Add(Me.Label421)
        Me.Panel16.Controls.Add(Me.Label324)
        Me.Panel16.Controls.Add(Me.TextBox30)
        Me.Panel16.Controls.Add(Me.TextBox28)
        Me.Panel16.Controls.Add(Me.Label326)
        Me.Panel16.Controls.Add(Me.Label325)
        Me.Panel16.Location = New System.Drawing.Point(7, 8)
        Me.Panel16.Name = "Panel16"
    End Sub
End Class
