<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea17 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend17 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea18 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend18 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea19 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend19 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea20 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend20 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea21 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend21 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea22 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend22 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea23 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend23 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea24 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend24 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title8 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea25 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend25 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title9 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea26 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend26 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title10 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea27 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend27 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series27 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title11 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea28 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend28 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title12 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartSats = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Chart11 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart10 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart9 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart8 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart7 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartSats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 682)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1246, 47)
        Me.Panel1.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1007, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "000.00"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(973, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "IMU : "
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(920, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "00"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(864, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Satelliten : "
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(793, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "0000.00"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(738, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Distance : "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(640, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "0000.00"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(576, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Baro.Höhe : "
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(481, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "0000.00"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(418, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "GPS Höhe : "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(332, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "0000-00"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(259, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "relative Höhe :"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(106, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 29)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "00:00min"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "aktuelle Flugzeit : "
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.Location = New System.Drawing.Point(1134, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Schließen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(488, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(290, 82)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Analysiere Daten!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea17.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea17.AxisX.LogarithmBase = 2.0R
        ChartArea17.AxisX.MinorGrid.Enabled = True
        ChartArea17.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea17.BackColor = System.Drawing.Color.Transparent
        ChartArea17.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea17)
        Legend17.BackColor = System.Drawing.Color.Transparent
        Legend17.Enabled = False
        Legend17.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend17)
        Me.Chart1.Location = New System.Drawing.Point(4, 6)
        Me.Chart1.Name = "Chart1"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Black
        Series17.Legend = "Legend1"
        Series17.Name = "Series1"
        Me.Chart1.Series.Add(Series17)
        Me.Chart1.Size = New System.Drawing.Size(615, 220)
        Me.Chart1.TabIndex = 19
        Me.Chart1.Text = "relativeHoehe"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "relativeHoehe"
        Title1.Text = "Relative Hoehe (m)"
        Me.Chart1.Titles.Add(Title1)
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea18.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea18.AxisX.LogarithmBase = 2.0R
        ChartArea18.AxisX.MinorGrid.Enabled = True
        ChartArea18.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea18.BackColor = System.Drawing.Color.Transparent
        ChartArea18.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea18)
        Legend18.BackColor = System.Drawing.Color.Transparent
        Legend18.Enabled = False
        Legend18.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend18)
        Me.Chart2.Location = New System.Drawing.Point(4, 455)
        Me.Chart2.Name = "Chart2"
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.Red
        Series18.Legend = "Legend1"
        Series18.Name = "Series1"
        Me.Chart2.Series.Add(Series18)
        Me.Chart2.Size = New System.Drawing.Size(615, 220)
        Me.Chart2.TabIndex = 18
        Me.Chart2.Text = "Chart2"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "BaroHoehe"
        Title2.Text = "BARO Hoehe (m)"
        Me.Chart2.Titles.Add(Title2)
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea19.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea19.AxisX.LogarithmBase = 2.0R
        ChartArea19.AxisX.MinorGrid.Enabled = True
        ChartArea19.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea19.BackColor = System.Drawing.Color.Transparent
        ChartArea19.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea19)
        Legend19.BackColor = System.Drawing.Color.Transparent
        Legend19.Enabled = False
        Legend19.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend19)
        Me.Chart4.Location = New System.Drawing.Point(4, 230)
        Me.Chart4.Name = "Chart4"
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Color = System.Drawing.Color.Black
        Series19.Legend = "Legend1"
        Series19.Name = "Series1"
        Me.Chart4.Series.Add(Series19)
        Me.Chart4.Size = New System.Drawing.Size(615, 220)
        Me.Chart4.TabIndex = 21
        Me.Chart4.Text = "Chart4"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "GPSHoehe"
        Title3.Text = "GPS Hoehe (m)"
        Me.Chart4.Titles.Add(Title3)
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea20.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea20.AxisX.LogarithmBase = 2.0R
        ChartArea20.AxisX.MinorGrid.Enabled = True
        ChartArea20.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea20.BackColor = System.Drawing.Color.Transparent
        ChartArea20.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea20)
        Legend20.BackColor = System.Drawing.Color.Transparent
        Legend20.Enabled = False
        Legend20.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend20)
        Me.Chart5.Location = New System.Drawing.Point(626, 6)
        Me.Chart5.Name = "Chart5"
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series20.Color = System.Drawing.Color.Red
        Series20.Legend = "Legend1"
        Series20.Name = "Series1"
        Me.Chart5.Series.Add(Series20)
        Me.Chart5.Size = New System.Drawing.Size(616, 220)
        Me.Chart5.TabIndex = 20
        Me.Chart5.Text = "Chart5"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "Entfernung"
        Title4.Text = "Entfernung (m)"
        Me.Chart5.Titles.Add(Title4)
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea21.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea21.AxisX.LogarithmBase = 2.0R
        ChartArea21.AxisX.MinorGrid.Enabled = True
        ChartArea21.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea21.BackColor = System.Drawing.Color.Transparent
        ChartArea21.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea21)
        Legend21.BackColor = System.Drawing.Color.Transparent
        Legend21.Enabled = False
        Legend21.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend21)
        Me.Chart3.Location = New System.Drawing.Point(626, 455)
        Me.Chart3.Name = "Chart3"
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series21.Legend = "Legend1"
        Series21.Name = "Series1"
        Me.Chart3.Series.Add(Series21)
        Me.Chart3.Size = New System.Drawing.Size(616, 220)
        Me.Chart3.TabIndex = 17
        Me.Chart3.Text = "Chart1"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "IMUTemp"
        Title5.Text = "IMU Temperatur (C)"
        Me.Chart3.Titles.Add(Title5)
        '
        'ChartSats
        '
        Me.ChartSats.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartSats.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea22.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea22.AxisX.LogarithmBase = 2.0R
        ChartArea22.AxisX.MinorGrid.Enabled = True
        ChartArea22.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea22.BackColor = System.Drawing.Color.Transparent
        ChartArea22.Name = "ChartArea1"
        Me.ChartSats.ChartAreas.Add(ChartArea22)
        Legend22.BackColor = System.Drawing.Color.Transparent
        Legend22.Enabled = False
        Legend22.Name = "Legend1"
        Me.ChartSats.Legends.Add(Legend22)
        Me.ChartSats.Location = New System.Drawing.Point(626, 230)
        Me.ChartSats.Name = "ChartSats"
        Series22.BorderWidth = 2
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.Red
        Series22.Legend = "Legend1"
        Series22.Name = "Series1"
        Me.ChartSats.Series.Add(Series22)
        Me.ChartSats.Size = New System.Drawing.Size(616, 220)
        Me.ChartSats.TabIndex = 16
        Me.ChartSats.Text = "Chart2"
        Title6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title6.Name = "SATs"
        Title6.Text = "Satelliten"
        Me.ChartSats.Titles.Add(Title6)
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(568, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 24)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "max"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(572, 236)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 24)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "max"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(572, 462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 24)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "max"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(1192, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 24)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "max"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1194, 236)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 24)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "max"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(1194, 460)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 24)
        Me.Button7.TabIndex = 27
        Me.Button7.Text = "max"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Chart11)
        Me.Panel2.Controls.Add(Me.Chart10)
        Me.Panel2.Controls.Add(Me.Chart9)
        Me.Panel2.Controls.Add(Me.Chart8)
        Me.Panel2.Controls.Add(Me.Chart7)
        Me.Panel2.Controls.Add(Me.Chart6)
        Me.Panel2.Location = New System.Drawing.Point(2, 106)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1240, 501)
        Me.Panel2.TabIndex = 36
        Me.Panel2.Visible = False
        '
        'Chart11
        '
        Me.Chart11.BackColor = System.Drawing.Color.Khaki
        Me.Chart11.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea23.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea23.AxisX.LogarithmBase = 2.0R
        ChartArea23.AxisX.MinorGrid.Enabled = True
        ChartArea23.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea23.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea23.AxisY.LogarithmBase = 2.0R
        ChartArea23.BackColor = System.Drawing.Color.Transparent
        ChartArea23.Name = "ChartArea1"
        Me.Chart11.ChartAreas.Add(ChartArea23)
        Legend23.BackColor = System.Drawing.Color.Transparent
        Legend23.Enabled = False
        Legend23.Name = "Legend1"
        Me.Chart11.Legends.Add(Legend23)
        Me.Chart11.Location = New System.Drawing.Point(226, 252)
        Me.Chart11.Name = "Chart11"
        Series23.BorderWidth = 2
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series23.Legend = "Legend1"
        Series23.Name = "Series1"
        Me.Chart11.Series.Add(Series23)
        Me.Chart11.Size = New System.Drawing.Size(194, 110)
        Me.Chart11.TabIndex = 26
        Me.Chart11.Text = "Chart1"
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title7.Name = "IMUTemp"
        Title7.Text = "IMU Temperatur (C)"
        Me.Chart11.Titles.Add(Title7)
        '
        'Chart10
        '
        Me.Chart10.BackColor = System.Drawing.Color.Khaki
        Me.Chart10.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea24.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea24.AxisX.LogarithmBase = 2.0R
        ChartArea24.AxisX.MinorGrid.Enabled = True
        ChartArea24.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea24.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea24.AxisY.LogarithmBase = 2.0R
        ChartArea24.BackColor = System.Drawing.Color.Transparent
        ChartArea24.Name = "ChartArea1"
        Me.Chart10.ChartAreas.Add(ChartArea24)
        Legend24.BackColor = System.Drawing.Color.Transparent
        Legend24.Enabled = False
        Legend24.Name = "Legend1"
        Me.Chart10.Legends.Add(Legend24)
        Me.Chart10.Location = New System.Drawing.Point(226, 135)
        Me.Chart10.Name = "Chart10"
        Series24.BorderWidth = 2
        Series24.ChartArea = "ChartArea1"
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.Red
        Series24.Legend = "Legend1"
        Series24.Name = "Series1"
        Me.Chart10.Series.Add(Series24)
        Me.Chart10.Size = New System.Drawing.Size(194, 110)
        Me.Chart10.TabIndex = 25
        Me.Chart10.Text = "Chart2"
        Title8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title8.Name = "SATs"
        Title8.Text = "Satelliten"
        Me.Chart10.Titles.Add(Title8)
        '
        'Chart9
        '
        Me.Chart9.BackColor = System.Drawing.Color.Khaki
        Me.Chart9.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea25.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea25.AxisX.LogarithmBase = 2.0R
        ChartArea25.AxisX.MinorGrid.Enabled = True
        ChartArea25.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea25.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea25.AxisY.LogarithmBase = 2.0R
        ChartArea25.BackColor = System.Drawing.Color.Transparent
        ChartArea25.Name = "ChartArea1"
        Me.Chart9.ChartAreas.Add(ChartArea25)
        Legend25.BackColor = System.Drawing.Color.Transparent
        Legend25.Enabled = False
        Legend25.Name = "Legend1"
        Me.Chart9.Legends.Add(Legend25)
        Me.Chart9.Location = New System.Drawing.Point(226, 18)
        Me.Chart9.Name = "Chart9"
        Series25.BorderWidth = 2
        Series25.ChartArea = "ChartArea1"
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.Red
        Series25.Legend = "Legend1"
        Series25.Name = "Series1"
        Me.Chart9.Series.Add(Series25)
        Me.Chart9.Size = New System.Drawing.Size(194, 110)
        Me.Chart9.TabIndex = 24
        Me.Chart9.Text = "Chart9"
        Title9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title9.Name = "Entfernung"
        Title9.Text = "Entfernung (m)"
        Me.Chart9.Titles.Add(Title9)
        '
        'Chart8
        '
        Me.Chart8.BackColor = System.Drawing.Color.Khaki
        Me.Chart8.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea26.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea26.AxisX.LogarithmBase = 2.0R
        ChartArea26.AxisX.MinorGrid.Enabled = True
        ChartArea26.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea26.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea26.AxisY.LogarithmBase = 2.0R
        ChartArea26.BackColor = System.Drawing.Color.Transparent
        ChartArea26.Name = "ChartArea1"
        Me.Chart8.ChartAreas.Add(ChartArea26)
        Legend26.BackColor = System.Drawing.Color.Transparent
        Legend26.Enabled = False
        Legend26.Name = "Legend1"
        Me.Chart8.Legends.Add(Legend26)
        Me.Chart8.Location = New System.Drawing.Point(28, 248)
        Me.Chart8.Name = "Chart8"
        Series26.BorderWidth = 2
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.Red
        Series26.Legend = "Legend1"
        Series26.Name = "Series1"
        Me.Chart8.Series.Add(Series26)
        Me.Chart8.Size = New System.Drawing.Size(194, 110)
        Me.Chart8.TabIndex = 23
        Me.Chart8.Text = "Chart8"
        Title10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title10.Name = "BaroHoehe"
        Title10.Text = "BARO Hoehe (m)"
        Me.Chart8.Titles.Add(Title10)
        '
        'Chart7
        '
        Me.Chart7.BackColor = System.Drawing.Color.Khaki
        Me.Chart7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea27.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea27.AxisX.LogarithmBase = 2.0R
        ChartArea27.AxisX.MinorGrid.Enabled = True
        ChartArea27.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea27.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea27.AxisY.LogarithmBase = 2.0R
        ChartArea27.BackColor = System.Drawing.Color.Transparent
        ChartArea27.Name = "ChartArea1"
        Me.Chart7.ChartAreas.Add(ChartArea27)
        Legend27.BackColor = System.Drawing.Color.Transparent
        Legend27.Enabled = False
        Legend27.Name = "Legend1"
        Me.Chart7.Legends.Add(Legend27)
        Me.Chart7.Location = New System.Drawing.Point(26, 133)
        Me.Chart7.Name = "Chart7"
        Series27.BorderWidth = 2
        Series27.ChartArea = "ChartArea1"
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series27.Color = System.Drawing.Color.Black
        Series27.Legend = "Legend1"
        Series27.Name = "Series1"
        Me.Chart7.Series.Add(Series27)
        Me.Chart7.Size = New System.Drawing.Size(194, 110)
        Me.Chart7.TabIndex = 22
        Me.Chart7.Text = "Chart7"
        Title11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title11.Name = "GPSHoehe"
        Title11.Text = "GPS Hoehe (m)"
        Me.Chart7.Titles.Add(Title11)
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.Khaki
        Me.Chart6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea28.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea28.AxisX.LogarithmBase = 2.0R
        ChartArea28.AxisX.MinorGrid.Enabled = True
        ChartArea28.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea28.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea28.AxisY.LogarithmBase = 2.0R
        ChartArea28.BackColor = System.Drawing.Color.Transparent
        ChartArea28.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea28)
        Legend28.BackColor = System.Drawing.Color.Transparent
        Legend28.Enabled = False
        Legend28.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend28)
        Me.Chart6.Location = New System.Drawing.Point(26, 18)
        Me.Chart6.Name = "Chart6"
        Series28.BorderWidth = 2
        Series28.ChartArea = "ChartArea1"
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series28.Color = System.Drawing.Color.Black
        Series28.Legend = "Legend1"
        Series28.Name = "Series1"
        Me.Chart6.Series.Add(Series28)
        Me.Chart6.Size = New System.Drawing.Size(194, 110)
        Me.Chart6.TabIndex = 20
        Me.Chart6.Text = "relativeHoehe"
        Title12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title12.Name = "relativeHoehe"
        Title12.Text = "Relative Hoehe (m)"
        Me.Chart6.Titles.Add(Title12)
        '
        'Form14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gold
        Me.ClientSize = New System.Drawing.Size(1246, 729)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart5)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.ChartSats)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form14"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramme   Hoehe/Entfernung/SATs/IMU"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartSats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartSats As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Chart11 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart10 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart9 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart8 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart7 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
