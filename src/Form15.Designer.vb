<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title8 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title9 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title10 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title11 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title12 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series27 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title16 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Chart0 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.D_Cursor_WATT = New System.Windows.Forms.Label()
        Me.D_Cursor_MLB = New System.Windows.Forms.Label()
        Me.D_Cursor_MLF = New System.Windows.Forms.Label()
        Me.D_Cursor_MRF = New System.Windows.Forms.Label()
        Me.D_Cursor_MRB = New System.Windows.Forms.Label()
        Me.D_Cursor_AMP = New System.Windows.Forms.Label()
        Me.HinweisMotoren = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Chart11 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart10 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart9 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart8 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart7 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Chart0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart0
        '
        Me.Chart0.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart0.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.LogarithmBase = 2.0R
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart0.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.Chart0.Legends.Add(Legend1)
        Me.Chart0.Location = New System.Drawing.Point(2, 4)
        Me.Chart0.Name = "Chart0"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Red
        Series1.Legend = "Legend1"
        Series1.Name = "Speed"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "CMND"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series3.Legend = "Legend1"
        Series3.Name = "LOAD"
        Me.Chart0.Series.Add(Series1)
        Me.Chart0.Series.Add(Series2)
        Me.Chart0.Series.Add(Series3)
        Me.Chart0.Size = New System.Drawing.Size(630, 225)
        Me.Chart0.TabIndex = 1
        Me.Chart0.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "MOTOR Left Front"
        Me.Chart0.Titles.Add(Title1)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 690)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1246, 39)
        Me.Panel1.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(98, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 29)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "00:00min"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "aktuelle Flugzeit : "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(547, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "remaingCapacity : "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(644, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "0000"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(409, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "totalVolts : "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(475, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "0000"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(243, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "relativeHeight : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(326, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "0000"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2
        '
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(730, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(130, 20)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "CMND ausblenden"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(862, 10)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(118, 20)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "LOAD ausblenden"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Goldenrod
        Me.Button2.Location = New System.Drawing.Point(1013, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 32)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Aktualisieren"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Goldenrod
        Me.Button1.Location = New System.Drawing.Point(1149, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Schließen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.LogarithmBase = 2.0R
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(636, 4)
        Me.Chart1.Name = "Chart1"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Red
        Series4.Legend = "Legend1"
        Series4.Name = "Speed"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Green
        Series5.Legend = "Legend1"
        Series5.Name = "CMND"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series6.Legend = "Legend1"
        Series6.Name = "LOAD"
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Size = New System.Drawing.Size(606, 225)
        Me.Chart1.TabIndex = 8
        Me.Chart1.Text = "Chart1"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Title1"
        Title2.Text = "MOTOR Right Front"
        Me.Chart1.Titles.Add(Title2)
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.LogarithmBase = 2.0R
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend3)
        Me.Chart2.Location = New System.Drawing.Point(2, 233)
        Me.Chart2.Name = "Chart2"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Red
        Series7.Legend = "Legend1"
        Series7.Name = "Speed"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.Green
        Series8.Legend = "Legend1"
        Series8.Name = "CMND"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series9.Legend = "Legend1"
        Series9.Name = "LOAD"
        Me.Chart2.Series.Add(Series7)
        Me.Chart2.Series.Add(Series8)
        Me.Chart2.Series.Add(Series9)
        Me.Chart2.Size = New System.Drawing.Size(630, 225)
        Me.Chart2.TabIndex = 9
        Me.Chart2.Text = "Chart1"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "MOTOR Left Back"
        Me.Chart2.Titles.Add(Title3)
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.LogarithmBase = 2.0R
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.BackColor = System.Drawing.Color.Transparent
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend4)
        Me.Chart3.Location = New System.Drawing.Point(636, 233)
        Me.Chart3.Name = "Chart3"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.Red
        Series10.Legend = "Legend1"
        Series10.Name = "Speed"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Color = System.Drawing.Color.Green
        Series11.Legend = "Legend1"
        Series11.Name = "CMND"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series12.Legend = "Legend1"
        Series12.Name = "LOAD"
        Me.Chart3.Series.Add(Series10)
        Me.Chart3.Series.Add(Series11)
        Me.Chart3.Series.Add(Series12)
        Me.Chart3.Size = New System.Drawing.Size(606, 225)
        Me.Chart3.TabIndex = 10
        Me.Chart3.Text = "Chart1"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "Title1"
        Title4.Text = "MOTOR Right Back"
        Me.Chart3.Titles.Add(Title4)
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.LogarithmBase = 2.0R
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea5.BackColor = System.Drawing.Color.Transparent
        ChartArea5.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea5)
        Me.Chart4.Location = New System.Drawing.Point(2, 461)
        Me.Chart4.Name = "Chart4"
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Black
        Series13.Name = "Watts"
        Me.Chart4.Series.Add(Series13)
        Me.Chart4.Size = New System.Drawing.Size(630, 225)
        Me.Chart4.TabIndex = 11
        Me.Chart4.Text = "Chart1"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "WATTs"
        Title6.Name = "Title2"
        Title6.Text = "minWatts : 0000     maxWatts : 0000     avgWatts"
        Me.Chart4.Titles.Add(Title5)
        Me.Chart4.Titles.Add(Title6)
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea6.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisX.LogarithmBase = 2.0R
        ChartArea6.AxisX.MinorGrid.Enabled = True
        ChartArea6.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea6.BackColor = System.Drawing.Color.Transparent
        ChartArea6.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea6)
        Me.Chart5.Location = New System.Drawing.Point(636, 461)
        Me.Chart5.Name = "Chart5"
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Teal
        Series14.Name = "Amps"
        Me.Chart5.Series.Add(Series14)
        Me.Chart5.Size = New System.Drawing.Size(606, 225)
        Me.Chart5.TabIndex = 12
        Me.Chart5.Text = "Chart1"
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title7.Name = "Title1"
        Title7.Text = "AMPs"
        Title8.Name = "Title2"
        Title8.Text = "minCurrent : 0000      maxCurrent : 0000     avgCurrent : 0000"
        Me.Chart5.Titles.Add(Title7)
        Me.Chart5.Titles.Add(Title8)
        '
        'D_Cursor_WATT
        '
        Me.D_Cursor_WATT.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_WATT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_WATT.Location = New System.Drawing.Point(67, 525)
        Me.D_Cursor_WATT.Name = "D_Cursor_WATT"
        Me.D_Cursor_WATT.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_WATT.TabIndex = 13
        Me.D_Cursor_WATT.Visible = False
        '
        'D_Cursor_MLB
        '
        Me.D_Cursor_MLB.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_MLB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_MLB.Location = New System.Drawing.Point(67, 305)
        Me.D_Cursor_MLB.Name = "D_Cursor_MLB"
        Me.D_Cursor_MLB.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_MLB.TabIndex = 14
        Me.D_Cursor_MLB.Visible = False
        '
        'D_Cursor_MLF
        '
        Me.D_Cursor_MLF.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_MLF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_MLF.Location = New System.Drawing.Point(67, 75)
        Me.D_Cursor_MLF.Name = "D_Cursor_MLF"
        Me.D_Cursor_MLF.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_MLF.TabIndex = 15
        Me.D_Cursor_MLF.Visible = False
        '
        'D_Cursor_MRF
        '
        Me.D_Cursor_MRF.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_MRF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_MRF.Location = New System.Drawing.Point(699, 76)
        Me.D_Cursor_MRF.Name = "D_Cursor_MRF"
        Me.D_Cursor_MRF.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_MRF.TabIndex = 16
        Me.D_Cursor_MRF.Visible = False
        '
        'D_Cursor_MRB
        '
        Me.D_Cursor_MRB.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_MRB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_MRB.Location = New System.Drawing.Point(698, 298)
        Me.D_Cursor_MRB.Name = "D_Cursor_MRB"
        Me.D_Cursor_MRB.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_MRB.TabIndex = 17
        Me.D_Cursor_MRB.Visible = False
        '
        'D_Cursor_AMP
        '
        Me.D_Cursor_AMP.BackColor = System.Drawing.Color.Black
        Me.D_Cursor_AMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Cursor_AMP.Location = New System.Drawing.Point(698, 526)
        Me.D_Cursor_AMP.Name = "D_Cursor_AMP"
        Me.D_Cursor_AMP.Size = New System.Drawing.Size(2, 130)
        Me.D_Cursor_AMP.TabIndex = 18
        Me.D_Cursor_AMP.Visible = False
        '
        'HinweisMotoren
        '
        Me.HinweisMotoren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HinweisMotoren.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinweisMotoren.Location = New System.Drawing.Point(504, 292)
        Me.HinweisMotoren.Name = "HinweisMotoren"
        Me.HinweisMotoren.Size = New System.Drawing.Size(278, 78)
        Me.HinweisMotoren.TabIndex = 19
        Me.HinweisMotoren.Text = "Analysiere Daten !"
        Me.HinweisMotoren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HinweisMotoren.Visible = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(578, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 24)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "max"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(578, 244)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 24)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "max"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(578, 473)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 24)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "max"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1189, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 24)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "max"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(1189, 244)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 24)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "max"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(1189, 473)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 24)
        Me.Button8.TabIndex = 25
        Me.Button8.Text = "max"
        Me.Button8.UseVisualStyleBackColor = True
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
        Me.Panel2.Location = New System.Drawing.Point(4, 104)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1240, 501)
        Me.Panel2.TabIndex = 26
        Me.Panel2.Visible = False
        '
        'Chart11
        '
        Me.Chart11.BackColor = System.Drawing.Color.Khaki
        Me.Chart11.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea7.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisX.LogarithmBase = 2.0R
        ChartArea7.AxisX.MinorGrid.Enabled = True
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea7.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisY.LogarithmBase = 2.0R
        ChartArea7.BackColor = System.Drawing.Color.Transparent
        ChartArea7.Name = "ChartArea1"
        Me.Chart11.ChartAreas.Add(ChartArea7)
        Me.Chart11.Location = New System.Drawing.Point(307, 142)
        Me.Chart11.Name = "Chart11"
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.Teal
        Series15.Name = "Amps"
        Me.Chart11.Series.Add(Series15)
        Me.Chart11.Size = New System.Drawing.Size(236, 128)
        Me.Chart11.TabIndex = 14
        Me.Chart11.Text = "Chart1"
        Title9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title9.Name = "Title1"
        Title9.Text = "AMPs"
        Title10.Name = "Title2"
        Title10.Text = "minCurrent : 0000      maxCurrent : 0000     avgCurrent : 0000"
        Me.Chart11.Titles.Add(Title9)
        Me.Chart11.Titles.Add(Title10)
        '
        'Chart10
        '
        Me.Chart10.BackColor = System.Drawing.Color.Khaki
        Me.Chart10.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea8.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea8.AxisX.LogarithmBase = 2.0R
        ChartArea8.AxisX.MinorGrid.Enabled = True
        ChartArea8.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea8.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea8.AxisY.LogarithmBase = 2.0R
        ChartArea8.BackColor = System.Drawing.Color.Transparent
        ChartArea8.Name = "ChartArea1"
        Me.Chart10.ChartAreas.Add(ChartArea8)
        Me.Chart10.Location = New System.Drawing.Point(10, 142)
        Me.Chart10.Name = "Chart10"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Black
        Series16.Name = "Watts"
        Me.Chart10.Series.Add(Series16)
        Me.Chart10.Size = New System.Drawing.Size(286, 128)
        Me.Chart10.TabIndex = 13
        Me.Chart10.Text = "Chart1"
        Title11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title11.Name = "Title1"
        Title11.Text = "WATTs"
        Title12.Name = "Title2"
        Title12.Text = "minWatts : 0000     maxWatts : 0000     avgWatts"
        Me.Chart10.Titles.Add(Title11)
        Me.Chart10.Titles.Add(Title12)
        '
        'Chart9
        '
        Me.Chart9.BackColor = System.Drawing.Color.Khaki
        Me.Chart9.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea9.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisX.LogarithmBase = 2.0R
        ChartArea9.AxisX.MinorGrid.Enabled = True
        ChartArea9.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea9.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisY.LogarithmBase = 2.0R
        ChartArea9.BackColor = System.Drawing.Color.Transparent
        ChartArea9.Name = "ChartArea1"
        Me.Chart9.ChartAreas.Add(ChartArea9)
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.BackColor = System.Drawing.Color.Transparent
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.Name = "Legend1"
        Me.Chart9.Legends.Add(Legend5)
        Me.Chart9.Location = New System.Drawing.Point(808, 3)
        Me.Chart9.Name = "Chart9"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Red
        Series17.Legend = "Legend1"
        Series17.Name = "Speed"
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.Green
        Series18.Legend = "Legend1"
        Series18.Name = "CMND"
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series19.Legend = "Legend1"
        Series19.Name = "LOAD"
        Me.Chart9.Series.Add(Series17)
        Me.Chart9.Series.Add(Series18)
        Me.Chart9.Series.Add(Series19)
        Me.Chart9.Size = New System.Drawing.Size(253, 131)
        Me.Chart9.TabIndex = 12
        Me.Chart9.Text = "Chart1"
        Title13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title13.Name = "Title1"
        Title13.Text = "MOTOR Right Back"
        Me.Chart9.Titles.Add(Title13)
        '
        'Chart8
        '
        Me.Chart8.BackColor = System.Drawing.Color.Khaki
        Me.Chart8.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea10.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisX.LogarithmBase = 2.0R
        ChartArea10.AxisX.MinorGrid.Enabled = True
        ChartArea10.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea10.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisY.LogarithmBase = 2.0R
        ChartArea10.BackColor = System.Drawing.Color.Transparent
        ChartArea10.Name = "ChartArea1"
        Me.Chart8.ChartAreas.Add(ChartArea10)
        Legend6.Alignment = System.Drawing.StringAlignment.Center
        Legend6.BackColor = System.Drawing.Color.Transparent
        Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend6.Name = "Legend1"
        Me.Chart8.Legends.Add(Legend6)
        Me.Chart8.Location = New System.Drawing.Point(549, 5)
        Me.Chart8.Name = "Chart8"
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series20.Color = System.Drawing.Color.Red
        Series20.Legend = "Legend1"
        Series20.Name = "Speed"
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.Color = System.Drawing.Color.Green
        Series21.Legend = "Legend1"
        Series21.Name = "CMND"
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series22.Legend = "Legend1"
        Series22.Name = "LOAD"
        Me.Chart8.Series.Add(Series20)
        Me.Chart8.Series.Add(Series21)
        Me.Chart8.Series.Add(Series22)
        Me.Chart8.Size = New System.Drawing.Size(253, 130)
        Me.Chart8.TabIndex = 11
        Me.Chart8.Text = "Chart8"
        Title14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title14.Name = "Title1"
        Title14.Text = "MOTOR Right Front"
        Me.Chart8.Titles.Add(Title14)
        '
        'Chart7
        '
        Me.Chart7.BackColor = System.Drawing.Color.Khaki
        Me.Chart7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea11.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea11.AxisX.LogarithmBase = 2.0R
        ChartArea11.AxisX.MinorGrid.Enabled = True
        ChartArea11.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea11.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea11.AxisY.LogarithmBase = 2.0R
        ChartArea11.BackColor = System.Drawing.Color.Transparent
        ChartArea11.Name = "ChartArea1"
        Me.Chart7.ChartAreas.Add(ChartArea11)
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.BackColor = System.Drawing.Color.Transparent
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend7.Name = "Legend1"
        Me.Chart7.Legends.Add(Legend7)
        Me.Chart7.Location = New System.Drawing.Point(257, 7)
        Me.Chart7.Name = "Chart7"
        Series23.BorderWidth = 2
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.Red
        Series23.Legend = "Legend1"
        Series23.Name = "Speed"
        Series24.ChartArea = "ChartArea1"
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.Green
        Series24.Legend = "Legend1"
        Series24.Name = "CMND"
        Series25.ChartArea = "ChartArea1"
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series25.Legend = "Legend1"
        Series25.Name = "LOAD"
        Me.Chart7.Series.Add(Series23)
        Me.Chart7.Series.Add(Series24)
        Me.Chart7.Series.Add(Series25)
        Me.Chart7.Size = New System.Drawing.Size(286, 128)
        Me.Chart7.TabIndex = 10
        Me.Chart7.Text = "Chart1"
        Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title15.Name = "Title1"
        Title15.Text = "MOTOR Left Back"
        Me.Chart7.Titles.Add(Title15)
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.Khaki
        Me.Chart6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea12.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea12.AxisX.LogarithmBase = 2.0R
        ChartArea12.AxisX.MinorGrid.Enabled = True
        ChartArea12.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea12.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea12.AxisY.LogarithmBase = 2.0R
        ChartArea12.BackColor = System.Drawing.Color.Transparent
        ChartArea12.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea12)
        Legend8.Alignment = System.Drawing.StringAlignment.Center
        Legend8.BackColor = System.Drawing.Color.Transparent
        Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend8.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend8)
        Me.Chart6.Location = New System.Drawing.Point(10, 5)
        Me.Chart6.Name = "Chart6"
        Series26.BorderWidth = 2
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.Red
        Series26.Legend = "Legend1"
        Series26.Name = "Speed"
        Series27.ChartArea = "ChartArea1"
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series27.Color = System.Drawing.Color.Green
        Series27.Legend = "Legend1"
        Series27.Name = "CMND"
        Series28.ChartArea = "ChartArea1"
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series28.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series28.Legend = "Legend1"
        Series28.Name = "LOAD"
        Me.Chart6.Series.Add(Series26)
        Me.Chart6.Series.Add(Series27)
        Me.Chart6.Series.Add(Series28)
        Me.Chart6.Size = New System.Drawing.Size(241, 133)
        Me.Chart6.TabIndex = 2
        Me.Chart6.Text = "Chart1"
        Title16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title16.Name = "Title1"
        Title16.Text = "MOTOR Left Front"
        Me.Chart6.Titles.Add(Title16)
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gold
        Me.ClientSize = New System.Drawing.Size(1246, 729)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.HinweisMotoren)
        Me.Controls.Add(Me.D_Cursor_AMP)
        Me.Controls.Add(Me.D_Cursor_MRB)
        Me.Controls.Add(Me.D_Cursor_MRF)
        Me.Controls.Add(Me.D_Cursor_MLF)
        Me.Controls.Add(Me.D_Cursor_MLB)
        Me.Controls.Add(Me.D_Cursor_WATT)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Chart0)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart5)
        Me.Controls.Add(Me.Chart1)
        Me.Name = "Form15"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramm Motoren"
        Me.TopMost = True
        CType(Me.Chart0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Chart0 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_WATT As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_MLB As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_MLF As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_MRF As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_MRB As System.Windows.Forms.Label
    Friend WithEvents D_Cursor_AMP As System.Windows.Forms.Label
    Friend WithEvents HinweisMotoren As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart11 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart10 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart9 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart8 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart7 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
