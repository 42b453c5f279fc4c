Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KopterToolStripMenuItem.Image = My.Resources.Resources.KopterTrans1
        Me.KopterToolStripMenuItem.Name = "KopterToolStripMenuItem"
        Me.KopterToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.KopterToolStripMenuItem.Text = "Kopter"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(228, 6)
        Me.KartentypÄndernToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleSatelliteMapToolStripMenuItem, Me.GoogleTerrainMapToolStripMenuItem, Me.GoogleBasisMapToolStripMenuItem, Me.ToolStripMenuItem18, Me.BingBasisMapToolStripMenuItem, Me.BingHypridMapToolStripMenuItem, Me.BingSatelliteMapToolStripMenuItem, Me.ToolStripMenuItem19, Me.OpenStreetMapToolStripMenuItem, Me.WikimapiaMapToolStripMenuItem})
        Me.KartentypÄndernToolStripMenuItem.Name = "KartentypÄndernToolStripMenuItem"
        Me.KartentypÄndernToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.KartentypÄndernToolStripMenuItem.Text = "Kartentyp ändern"
        Me.GoogleSatelliteMapToolStripMenuItem.Name = "GoogleSatelliteMapToolStripMenuItem"
        Me.GoogleSatelliteMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.GoogleSatelliteMapToolStripMenuItem.Text = "Google Satellite Map"
        Me.GoogleTerrainMapToolStripMenuItem.Name = "GoogleTerrainMapToolStripMenuItem"
        Me.GoogleTerrainMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.GoogleTerrainMapToolStripMenuItem.Text = "Google Terrain Map"
        Me.GoogleBasisMapToolStripMenuItem.Name = "GoogleBasisMapToolStripMenuItem"
        Me.GoogleBasisMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.GoogleBasisMapToolStripMenuItem.Text = "Google Basis Map"
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(180, 6)
        Me.BingBasisMapToolStripMenuItem.Name = "BingBasisMapToolStripMenuItem"
        Me.BingBasisMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BingBasisMapToolStripMenuItem.Text = "Bing Basis Map"
        Me.BingHypridMapToolStripMenuItem.Name = "BingHypridMapToolStripMenuItem"
        Me.BingHypridMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BingHypridMapToolStripMenuItem.Text = "Bing Hyprid Map"
        Me.BingSatelliteMapToolStripMenuItem.Name = "BingSatelliteMapToolStripMenuItem"
        Me.BingSatelliteMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BingSatelliteMapToolStripMenuItem.Text = "Bing Satellite Map"
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(180, 6)
        Me.OpenStreetMapToolStripMenuItem.Name = "OpenStreetMapToolStripMenuItem"
        Me.OpenStreetMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.OpenStreetMapToolStripMenuItem.Text = "OpenStreet Map"
        Me.WikimapiaMapToolStripMenuItem.Name = "WikimapiaMapToolStripMenuItem"
        Me.WikimapiaMapToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.WikimapiaMapToolStripMenuItem.Text = "Wikimapia Map"
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(228, 6)
        Me.StartStopAnimationsflugToolStripMenuItem.Name = "StartStopAnimationsflugToolStripMenuItem"
        Me.StartStopAnimationsflugToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.StartStopAnimationsflugToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.StartStopAnimationsflugToolStripMenuItem.Text = "Start/Stop Animationsflug"
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DanksagungToolStripMenuItem1, Me.SchnellhilfeToolStripMenuItem, Me.ToolStripMenuItem7, Me.KontaktToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        Me.DanksagungToolStripMenuItem1.Name = "DanksagungToolStripMenuItem1"
        Me.DanksagungToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.DanksagungToolStripMenuItem1.Text = "Danksagung"
        Me.SchnellhilfeToolStripMenuItem.Name = "SchnellhilfeToolStripMenuItem"
        Me.SchnellhilfeToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SchnellhilfeToolStripMenuItem.Text = "Lizenzvereinbarung"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(173, 6)
        Me.KontaktToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÜberPeldeniadeToolStripMenuItem})
        Me.KontaktToolStripMenuItem.Name = "KontaktToolStripMenuItem"
        Me.KontaktToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.KontaktToolStripMenuItem.Text = "Kontakt"
        Me.ÜberPeldeniadeToolStripMenuItem.Name = "ÜberPeldeniadeToolStripMenuItem"
        Me.ÜberPeldeniadeToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ÜberPeldeniadeToolStripMenuItem.Text = "über http://www.flugdaten.example"
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(424, 660)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(32, 20)
        Me.TextBox11.TabIndex = 60
        Me.TextBox11.Visible = False
        '
        'Fadenkreuz_h
        '
        Me.Fadenkreuz_h.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_h.Location = New System.Drawing.Point(384, 422)
        Me.Fadenkreuz_h.Name = "Fadenkreuz_h"
        Me.Fadenkreuz_h.Size = New System.Drawing.Size(844, 1)
        Me.Fadenkreuz_h.TabIndex = 190
        Me.Fadenkreuz_h.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Gold
        Me.CheckBox1.Location = New System.Drawing.Point(1219, 626)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Label470)
        Me.Panel46.Controls.Add(Me.Label469)
        Me.Panel46.Controls.Add(Me.Label433)
        Me.Panel46.Controls.Add(Me.Button24)
        Me.Panel46.Controls.Add(Me.Label432)
        Me.Panel46.Controls.Add(Me.Button20)
        Me.Panel46.Controls.Add(Me.Label431)
        Me.Panel46.Controls.Add(Me.Label430)
        Me.Panel46.Controls.Add(Me.Label429)
        Me.Panel46.Controls.Add(Me.Label428)
        Me.Panel46.Controls.Add(Me.Label427)
        Me.Panel46.Controls.Add(Me.Label426)
        Me.Panel46.Controls.Add(Me.Button10)
        Me.Panel46.Controls.Add(Me.Button1)
        Me.Panel46.Controls.Add(Me.Button5)
        Me.Panel46.Controls.Add(Me.Button2)
        Me.Panel46.Controls.Add(Me.Button6)
        Me.Panel46.Controls.Add(Me.Button7)
        Me.Panel46.Controls.Add(Me.Button8)
        Me.Panel46.Controls.Add(Me.Button9)
        Me.Panel46.Controls.Add(Me.Button18)
        Me.Panel46.Controls.Add(Me.Button4)
        Me.Panel46.Controls.Add(Me.Button23)
        Me.Panel46.Location = New System.Drawing.Point(519, 661)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(575, 55)
        Me.Panel46.TabIndex = 203
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(443, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 40)
        Me.Button6.TabIndex = 28
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Enabled = False
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(400, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 40)
        Me.Button7.TabIndex = 29
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Enabled = False
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.Location = New System.Drawing.Point(357, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 40)
        Me.Button8.TabIndex = 30
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 3330
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.Location = New System.Drawing.Point(1159, 665)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(74, 40)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Be&enden"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.Red
        Me.Label434.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Yellow
        Me.Label434.Location = New System.Drawing.Point(549, 599)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(675, 18)
        Me.Label434.TabIndex = 70
        Me.Label434.Text = "Nicht aktiv!"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label434.Visible = False
        '
        'Fadenkreuz_v
        '
        Me.Fadenkreuz_v.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_v.Location = New System.Drawing.Point(799, 287)
        Me.Fadenkreuz_v.Name = "Fadenkreuz_v"
        Me.Fadenkreuz_v.Size = New System.Drawing.Size(1, 254)
        Me.Fadenkreuz_v.TabIndex = 192
        Me.Fadenkreuz_v.Visible = False
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.Silver
        Me.Label465.Location = New System.Drawing.Point(797, 413)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(5, 20)
        Me.Label465.TabIndex = 197
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.Silver
        Me.Label466.Location = New System.Drawing.Point(790, 420)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(20, 5)
        Me.Label466.TabIndex = 198
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel44.Controls.Add(Me.Button29)
        Me.Panel44.Controls.Add(Me.Label171)
        Me.Panel44.Controls.Add(Me.Label170)
        Me.Panel44.Controls.Add(Me.Button28)
        Me.Panel44.Controls.Add(Me.Panel47)
        Me.Panel44.Controls.Add(Me.Label461)
        Me.Panel44.Controls.Add(Me.Label459)
        Me.Panel44.Controls.Add(Me.Hoehenanzeige)
        Me.Panel44.Controls.Add(Me.Panel45)
        Me.Panel44.Controls.Add(Me.Label460)
        Me.Panel44.Controls.Add(Me.bis)
        Me.Panel44.Controls.Add(Me.von)
        Me.Panel44.Controls.Add(Me.RadioButton3)
        Me.Panel44.Controls.Add(Me.RadioButton2)
        Me.Panel44.Controls.Add(Me.RadioButton1)
        Me.Panel44.Controls.Add(Me.ProgressBar9)
        Me.Panel44.Controls.Add(Me.Label437)
        Me.Panel44.Location = New System.Drawing.Point(1000, 250)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(214, 186)
        Me.Panel44.TabIndex = 193
        Me.Panel44.Visible = False
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label171.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(0, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(214, 17)
        Me.Label171.TabIndex = 212
        Me.Label171.Text = " TOOLBOX"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(176, 48)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(33, 15)
        Me.Label170.TabIndex = 211
        Me.Label170.Text = "0"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.Controls.Add(Me.PictureBox20)
        Me.Panel47.Controls.Add(Me.PictureBox19)
        Me.Panel47.Controls.Add(Me.PictureBox18)
        Me.Panel47.Controls.Add(Me.PictureBox17)
        Me.Panel47.Controls.Add(Me.PictureBox16)
        Me.Panel47.Controls.Add(Me.PictureBox15)
        Me.Panel47.Controls.Add(Me.PictureBox14)
        Me.Panel47.Controls.Add(Me.PictureBox11)
        Me.Panel47.Controls.Add(Me.PictureBox13)
        Me.Panel47.Controls.Add(Me.PictureBox9)
        Me.Panel47.Controls.Add(Me.PictureBox12)
        Me.Panel47.Controls.Add(Me.PictureBox10)
        Me.Panel47.Controls.Add(Me.PictureBox13rot)
        Me.Panel47.Controls.Add(Me.PictureBox13gruen)
        Me.Panel47.Controls.Add(Me.PictureBoxAkkuGruen)
        Me.Panel47.Controls.Add(Me.PictureBoxAkkuRot)
        Me.Panel47.Controls.Add(Me.PictureBoxSatGruen)
        Me.Panel47.Controls.Add(Me.PictureBoxSatRot)
        Me.Panel47.Location = New System.Drawing.Point(73, 185)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(71, 24)
        Me.Panel47.TabIndex = 209
        Me.Panel47.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(72, 46)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox20.TabIndex = 223
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(48, 46)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox19.TabIndex = 222
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(124, 22)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox18.TabIndex = 221
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(101, 23)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox17.TabIndex = 220
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(78, 23)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox16.TabIndex = 219
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.ErrorImage = CType(resources.GetObject("PictureBox15.ErrorImage"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(55, 23)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox15.TabIndex = 218
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(31, 24)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox14.TabIndex = 217
        Me.PictureBox14.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(7, 24)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox11.TabIndex = 216
        Me.PictureBox11.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(95, 46)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox13.TabIndex = 208
        Me.PictureBox13.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox9.TabIndex = 204
        Me.PictureBox9.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(46, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox12.TabIndex = 207
        Me.PictureBox12.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(23, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox10.TabIndex = 205
        Me.PictureBox10.TabStop = False
        '
        'PictureBox13rot
        '
        Me.PictureBox13rot.BackgroundImage = CType(resources.GetObject("PictureBox13rot.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13rot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13rot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13rot.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox13rot.Name = "PictureBox13rot"
        Me.PictureBox13rot.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox13rot.TabIndex = 212
        Me.PictureBox13rot.TabStop = False
        '
        'PictureBox13gruen
        '
        Me.PictureBox13gruen.BackgroundImage = CType(resources.GetObject("PictureBox13gruen.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13gruen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13gruen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13gruen.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox13gruen.Name = "PictureBox13gruen"
        Me.PictureBox13gruen.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox13gruen.TabIndex = 211
        Me.PictureBox13gruen.TabStop = False
        '
        'PictureBoxAkkuGruen
        '
        Me.PictureBoxAkkuGruen.BackgroundImage = CType(resources.GetObject("PictureBoxAkkuGruen.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxAkkuGruen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAkkuGruen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxAkkuGruen.Location = New System.Drawing.Point(23, 1)
        Me.PictureBoxAkkuGruen.Name = "PictureBoxAkkuGruen"
        Me.PictureBoxAkkuGruen.Size = New System.Drawing.Size(21, 20)
        Me.PictureBoxAkkuGruen.TabIndex = 215
        Me.PictureBoxAkkuGruen.TabStop = False
        '
        'PictureBoxAkkuRot
        '
        Me.PictureBoxAkkuRot.BackgroundImage = CType(resources.GetObject("PictureBoxAkkuRot.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxAkkuRot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAkkuRot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxAkkuRot.Location = New System.Drawing.Point(23, 1)
        Me.PictureBoxAkkuRot.Name = "PictureBoxAkkuRot"
        Me.PictureBoxAkkuRot.Size = New System.Drawing.Size(21, 20)
        Me.PictureBoxAkkuRot.TabIndex = 214
        Me.PictureBoxAkkuRot.TabStop = False
        '
        'PictureBoxSatGruen
        '
        Me.PictureBoxSatGruen.BackgroundImage = CType(resources.GetObject("PictureBoxSatGruen.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSatGruen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxSatGruen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSatGruen.Location = New System.Drawing.Point(46, 1)
        Me.PictureBoxSatGruen.Name = "PictureBoxSatGruen"
        Me.PictureBoxSatGruen.Size = New System.Drawing.Size(21, 20)
        Me.PictureBoxSatGruen.TabIndex = 210
        Me.PictureBoxSatGruen.TabStop = False
        '
        'PictureBoxSatRot
        '
        Me.PictureBoxSatRot.BackgroundImage = CType(resources.GetObject("PictureBoxSatRot.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSatRot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxSatRot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSatRot.Location = New System.Drawing.Point(46, 1)
        Me.PictureBoxSatRot.Name = "PictureBoxSatRot"
        Me.PictureBoxSatRot.Size = New System.Drawing.Size(21, 20)
        Me.PictureBoxSatRot.TabIndex = 209
        Me.PictureBoxSatRot.TabStop = False
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.DarkRed
        Me.Label461.Location = New System.Drawing.Point(18, 169)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(13, 13)
        Me.Label461.TabIndex = 33
        Me.Label461.Text = "0"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.Brown
        Me.Label459.Location = New System.Drawing.Point(18, 17)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(25, 13)
        Me.Label459.TabIndex = 32
        Me.Label459.Text = "100"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Hoehenanzeige
        '
        Me.Hoehenanzeige.LargeChange = 1
        Me.Hoehenanzeige.Location = New System.Drawing.Point(-2, -3)
        Me.Hoehenanzeige.Name = "Hoehenanzeige"
        Me.Hoehenanzeige.Size = New System.Drawing.Size(17, 206)
        Me.Hoehenanzeige.TabIndex = 31
        Me.Hoehenanzeige.Value = 100
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.CheckBox11)
        Me.Panel45.Controls.Add(Me.CheckBox10)
        Me.Panel45.Controls.Add(Me.RadioButton5)
        Me.Panel45.Controls.Add(Me.RadioButton4)
        Me.Panel45.Location = New System.Drawing.Point(36, 71)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(157, 44)
        Me.Panel45.TabIndex = 30
        '
        'CheckBox11
        '
        Me.CheckBox11.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox11.Location = New System.Drawing.Point(87, 23)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox11.TabIndex = 3
        Me.CheckBox11.Text = "StartStop"
        Me.CheckBox11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox10.Location = New System.Drawing.Point(9, 24)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox10.TabIndex = 2
        Me.CheckBox10.Text = "PingPong"
        Me.CheckBox10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(78, 4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "von-bis"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(21, 4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Alles"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.Location = New System.Drawing.Point(100, 125)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(20, 13)
        Me.Label460.TabIndex = 29
        Me.Label460.Text = "bis"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bis
        '
        Me.bis.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bis.Enabled = False
        Me.bis.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bis.Location = New System.Drawing.Point(124, 122)
        Me.bis.Name = "bis"
        Me.bis.Size = New System.Drawing.Size(46, 18)
        Me.bis.TabIndex = 27
        Me.bis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'von
        '
        Me.von.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.von.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.von.Enabled = False
        Me.von.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.von.Location = New System.Drawing.Point(51, 122)
        Me.von.Name = "von"
        Me.von.Size = New System.Drawing.Size(46, 18)
        Me.von.TabIndex = 26
        Me.von.Text = "1"
        Me.von.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBar9
        '
        Me.ProgressBar9.BackColor = System.Drawing.Color.SteelBlue
        Me.ProgressBar9.ForeColor = System.Drawing.Color.Gold
        Me.ProgressBar9.Location = New System.Drawing.Point(32, 169)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(178, 15)
        Me.ProgressBar9.Step = 1
        Me.ProgressBar9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar9.TabIndex = 22
        '
        'Label437
        '
        Me.Label437.Location = New System.Drawing.Point(46, 47)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(128, 15)
        Me.Label437.TabIndex = 213
        Me.Label437.Text = "Kein Syncronvideo"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Button32)
        Me.Panel48.Controls.Add(Me.Button31)
        Me.Panel48.Controls.Add(Me.Button30)
        Me.Panel48.Controls.Add(Me.Label438)
        Me.Panel48.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Panel48.Controls.Add(Me.TextBox13)
        Me.Panel48.Location = New System.Drawing.Point(371, 229)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(398, 303)
        Me.Panel48.TabIndex = 204
        Me.Panel48.Visible = False
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.Black
        Me.Label438.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label438.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label438.Location = New System.Drawing.Point(0, 0)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(398, 25)
        Me.Label438.TabIndex = 2
        Me.Label438.Text = "Syncron-Video"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(12, 105)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(191, 20)
        Me.TextBox13.TabIndex = 0
        Me.TextBox13.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(510, 466)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 27)
        Me.PictureBox8.TabIndex = 195
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Kopterbild1
        '
        Me.Kopterbild1.BackColor = System.Drawing.Color.Transparent
        Me.Kopterbild1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Kopterbild1.Image = My.Resources.Resources.KopterTrans1
        Me.Kopterbild1.Location = New System.Drawing.Point(1199, 227)
        Me.Kopterbild1.Name = "Kopterbild1"
        Me.Kopterbild1.Size = New System.Drawing.Size(32, 32)
        Me.Kopterbild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Kopterbild1.TabIndex = 194
        Me.Kopterbild1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1246, 729)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel3Hinweis)
        Me.Controls.Add(Me.Label466)
        Me.Controls.Add(Me.Label465)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Kopterbild1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Fadenkreuz_v)
        Me.Controls.Add(Me.Fadenkreuz_h)
        Me.Controls.Add(Me.Label434)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Zusatz_Richtungsanzeige2)
        Me.Controls.Add(Me.Zusatz_Richtungsanzeige1)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GMap1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel5)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1920, 1080)
        Me.MinimumSize = New System.Drawing.Size(640, 360)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GPS LogAnalyzer [ Litchi (CSV) ] V2.2.4"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.HB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.H_Graf.ResumeLayout(False)
        Me.H_Graf.PerformLayout()
        CType(Me.CommerzbankTower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Freiheitsstatue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Christo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ballon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelModellDE.ResumeLayout(False)
        Me.PanelModellUK.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.modus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge_Flughoehe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.WeiterDE.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.weiterENG.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Kartenzoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.PanelVCTechDE.ResumeLayout(False)
        Me.Panel3Hinweis.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVCTechUK.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Zusatz_Richtungsanzeige1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Zusatz_Richtungsanzeige2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13rot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13gruen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAkkuGruen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAkkuRot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSatGruen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSatRot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kopterbild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
