<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea15 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend15 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea16 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend16 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title16 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea17 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend17 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title17 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea18 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend18 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title18 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea19 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend19 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title19 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea20 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend20 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title20 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea21 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend21 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title21 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea22 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend22 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title22 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea23 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend23 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title23 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea24 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend24 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title24 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ChartaccelZ = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartaccelY = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartaccelX = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartmagZ = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartmagY = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartmagX = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.ChartaccelZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartaccelY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartaccelX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartmagZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartmagY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartmagX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.Location = New System.Drawing.Point(1138, 688)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 33)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Schließen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ChartaccelZ
        '
        Me.ChartaccelZ.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartaccelZ.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea13.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea13.AxisX.LogarithmBase = 2.0R
        ChartArea13.AxisX.MinorGrid.Enabled = True
        ChartArea13.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea13.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea13.AxisY.LogarithmBase = 2.0R
        ChartArea13.BackColor = System.Drawing.Color.Transparent
        ChartArea13.Name = "ChartArea1"
        Me.ChartaccelZ.ChartAreas.Add(ChartArea13)
        Legend13.BackColor = System.Drawing.Color.Transparent
        Legend13.Enabled = False
        Legend13.Name = "Legend1"
        Me.ChartaccelZ.Legends.Add(Legend13)
        Me.ChartaccelZ.Location = New System.Drawing.Point(5, 456)
        Me.ChartaccelZ.Name = "ChartaccelZ"
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Black
        Series13.Legend = "Legend1"
        Series13.Name = "Series1"
        Me.ChartaccelZ.Series.Add(Series13)
        Me.ChartaccelZ.Size = New System.Drawing.Size(616, 222)
        Me.ChartaccelZ.TabIndex = 9
        Me.ChartaccelZ.Text = "Chart4"
        Title13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title13.Name = "Title1"
        Title13.Text = "Vibration   accelZ (M/S2)"
        Me.ChartaccelZ.Titles.Add(Title13)
        '
        'ChartaccelY
        '
        Me.ChartaccelY.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartaccelY.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea14.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea14.AxisX.LogarithmBase = 2.0R
        ChartArea14.AxisX.MinorGrid.Enabled = True
        ChartArea14.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea14.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea14.AxisY.LogarithmBase = 2.0R
        ChartArea14.BackColor = System.Drawing.Color.Transparent
        ChartArea14.Name = "ChartArea1"
        Me.ChartaccelY.ChartAreas.Add(ChartArea14)
        Legend14.BackColor = System.Drawing.Color.Transparent
        Legend14.Enabled = False
        Legend14.Name = "Legend1"
        Me.ChartaccelY.Legends.Add(Legend14)
        Me.ChartaccelY.Location = New System.Drawing.Point(5, 230)
        Me.ChartaccelY.Name = "ChartaccelY"
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Red
        Series14.Legend = "Legend1"
        Series14.Name = "Series1"
        Me.ChartaccelY.Series.Add(Series14)
        Me.ChartaccelY.Size = New System.Drawing.Size(616, 222)
        Me.ChartaccelY.TabIndex = 7
        Me.ChartaccelY.Text = "Chart2"
        Title14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title14.Name = "Title1"
        Title14.Text = "Vibration   accelY (M/S2)"
        Me.ChartaccelY.Titles.Add(Title14)
        '
        'ChartaccelX
        '
        Me.ChartaccelX.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartaccelX.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea15.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea15.AxisX.LogarithmBase = 2.0R
        ChartArea15.AxisX.MinorGrid.Enabled = True
        ChartArea15.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea15.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea15.AxisY.LogarithmBase = 2.0R
        ChartArea15.BackColor = System.Drawing.Color.Transparent
        ChartArea15.Name = "ChartArea1"
        Me.ChartaccelX.ChartAreas.Add(ChartArea15)
        Legend15.BackColor = System.Drawing.Color.Transparent
        Legend15.Enabled = False
        Legend15.Name = "Legend1"
        Me.ChartaccelX.Legends.Add(Legend15)
        Me.ChartaccelX.Location = New System.Drawing.Point(5, 5)
        Me.ChartaccelX.Name = "ChartaccelX"
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series15.Legend = "Legend1"
        Series15.Name = "Series1"
        Me.ChartaccelX.Series.Add(Series15)
        Me.ChartaccelX.Size = New System.Drawing.Size(616, 222)
        Me.ChartaccelX.TabIndex = 6
        Me.ChartaccelX.Text = "Chart1"
        Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title15.Name = "Title1"
        Title15.Text = "Vibration   accelX (M/S2)"
        Me.ChartaccelX.Titles.Add(Title15)
        '
        'ChartmagZ
        '
        Me.ChartmagZ.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartmagZ.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea16.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea16.AxisX.LogarithmBase = 2.0R
        ChartArea16.AxisX.MinorGrid.Enabled = True
        ChartArea16.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea16.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea16.AxisY.LogarithmBase = 2.0R
        ChartArea16.BackColor = System.Drawing.Color.Transparent
        ChartArea16.Name = "ChartArea1"
        Me.ChartmagZ.ChartAreas.Add(ChartArea16)
        Legend16.BackColor = System.Drawing.Color.Transparent
        Legend16.Enabled = False
        Legend16.Name = "Legend1"
        Me.ChartmagZ.Legends.Add(Legend16)
        Me.ChartmagZ.Location = New System.Drawing.Point(626, 456)
        Me.ChartmagZ.Name = "ChartmagZ"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Black
        Series16.Legend = "Legend1"
        Series16.Name = "Series1"
        Me.ChartmagZ.Series.Add(Series16)
        Me.ChartmagZ.Size = New System.Drawing.Size(615, 222)
        Me.ChartmagZ.TabIndex = 14
        Me.ChartmagZ.Text = "Chart4"
        Title16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title16.Name = "Title1"
        Title16.Text = "Magnetfeld magZ"
        Me.ChartmagZ.Titles.Add(Title16)
        '
        'ChartmagY
        '
        Me.ChartmagY.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartmagY.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea17.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea17.AxisX.LogarithmBase = 2.0R
        ChartArea17.AxisX.MinorGrid.Enabled = True
        ChartArea17.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea17.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea17.AxisY.LogarithmBase = 2.0R
        ChartArea17.BackColor = System.Drawing.Color.Transparent
        ChartArea17.Name = "ChartArea1"
        Me.ChartmagY.ChartAreas.Add(ChartArea17)
        Legend17.BackColor = System.Drawing.Color.Transparent
        Legend17.Enabled = False
        Legend17.Name = "Legend1"
        Me.ChartmagY.Legends.Add(Legend17)
        Me.ChartmagY.Location = New System.Drawing.Point(626, 230)
        Me.ChartmagY.Name = "ChartmagY"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Red
        Series17.Legend = "Legend1"
        Series17.Name = "Series1"
        Me.ChartmagY.Series.Add(Series17)
        Me.ChartmagY.Size = New System.Drawing.Size(616, 222)
        Me.ChartmagY.TabIndex = 13
        Me.ChartmagY.Text = "Chart2"
        Title17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title17.Name = "Title1"
        Title17.Text = "Magnetfeld magY"
        Me.ChartmagY.Titles.Add(Title17)
        '
        'ChartmagX
        '
        Me.ChartmagX.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartmagX.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea18.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea18.AxisX.LogarithmBase = 2.0R
        ChartArea18.AxisX.MinorGrid.Enabled = True
        ChartArea18.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea18.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea18.AxisY.LogarithmBase = 2.0R
        ChartArea18.BackColor = System.Drawing.Color.Transparent
        ChartArea18.Name = "ChartArea1"
        Me.ChartmagX.ChartAreas.Add(ChartArea18)
        Legend18.BackColor = System.Drawing.Color.Transparent
        Legend18.Enabled = False
        Legend18.Name = "Legend1"
        Me.ChartmagX.Legends.Add(Legend18)
        Me.ChartmagX.Location = New System.Drawing.Point(626, 5)
        Me.ChartmagX.Name = "ChartmagX"
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series18.Legend = "Legend1"
        Series18.Name = "Series1"
        Me.ChartmagX.Series.Add(Series18)
        Me.ChartmagX.Size = New System.Drawing.Size(616, 221)
        Me.ChartmagX.TabIndex = 12
        Me.ChartmagX.Text = "Chart1"
        Title18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title18.Name = "Title1"
        Title18.Text = "Magnetfeld magX"
        Me.ChartmagX.Titles.Add(Title18)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(488, 300)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 74)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Analysiere Daten!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(814, 697)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "000000"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(775, 697)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "magX : "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(640, 697)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "0000.0000"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(595, 697)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "accelZ : "
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(477, 697)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "0000.0000"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(431, 697)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "accelY : "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(320, 697)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "0000.0000"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(274, 697)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "accelX : "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(102, 689)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 29)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "00:00min"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 697)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "aktuelle Flugzeit : "
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(925, 697)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "000000"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(886, 697)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "magY : "
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1035, 697)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 13)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "000000"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(996, 697)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "magZ : "
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(572, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 24)
        Me.Button3.TabIndex = 57
        Me.Button3.Text = "max"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(572, 234)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 24)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "max"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(572, 462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 24)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "max"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(1194, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 24)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "max"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1192, 236)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 24)
        Me.Button6.TabIndex = 61
        Me.Button6.Text = "max"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(1194, 462)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 24)
        Me.Button7.TabIndex = 62
        Me.Button7.Text = "max"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Chart6)
        Me.Panel2.Controls.Add(Me.Chart5)
        Me.Panel2.Controls.Add(Me.Chart4)
        Me.Panel2.Controls.Add(Me.Chart3)
        Me.Panel2.Controls.Add(Me.Chart2)
        Me.Panel2.Controls.Add(Me.Chart1)
        Me.Panel2.Location = New System.Drawing.Point(4, 122)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1240, 501)
        Me.Panel2.TabIndex = 63
        Me.Panel2.Visible = False
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.Khaki
        Me.Chart6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea19.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea19.AxisX.LogarithmBase = 2.0R
        ChartArea19.AxisX.MinorGrid.Enabled = True
        ChartArea19.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea19.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea19.AxisY.LogarithmBase = 2.0R
        ChartArea19.BackColor = System.Drawing.Color.Transparent
        ChartArea19.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea19)
        Legend19.BackColor = System.Drawing.Color.Transparent
        Legend19.Enabled = False
        Legend19.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend19)
        Me.Chart6.Location = New System.Drawing.Point(314, 278)
        Me.Chart6.Name = "Chart6"
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Color = System.Drawing.Color.Black
        Series19.Legend = "Legend1"
        Series19.Name = "Series1"
        Me.Chart6.Series.Add(Series19)
        Me.Chart6.Size = New System.Drawing.Size(286, 130)
        Me.Chart6.TabIndex = 15
        Me.Chart6.Text = "Chart4"
        Title19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title19.Name = "Title1"
        Title19.Text = "Magnetfeld magZ"
        Me.Chart6.Titles.Add(Title19)
        Me.Chart6.Visible = False
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Khaki
        Me.Chart5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea20.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea20.AxisX.LogarithmBase = 2.0R
        ChartArea20.AxisX.MinorGrid.Enabled = True
        ChartArea20.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea20.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea20.AxisY.LogarithmBase = 2.0R
        ChartArea20.BackColor = System.Drawing.Color.Transparent
        ChartArea20.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea20)
        Legend20.BackColor = System.Drawing.Color.Transparent
        Legend20.Enabled = False
        Legend20.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend20)
        Me.Chart5.Location = New System.Drawing.Point(314, 145)
        Me.Chart5.Name = "Chart5"
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series20.Color = System.Drawing.Color.Red
        Series20.Legend = "Legend1"
        Series20.Name = "Series1"
        Me.Chart5.Series.Add(Series20)
        Me.Chart5.Size = New System.Drawing.Size(286, 130)
        Me.Chart5.TabIndex = 14
        Me.Chart5.Text = "Chart2"
        Title20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title20.Name = "Title1"
        Title20.Text = "Magnetfeld magY"
        Me.Chart5.Titles.Add(Title20)
        Me.Chart5.Visible = False
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.Khaki
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea21.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea21.AxisX.LogarithmBase = 2.0R
        ChartArea21.AxisX.MinorGrid.Enabled = True
        ChartArea21.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea21.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea21.AxisY.LogarithmBase = 2.0R
        ChartArea21.BackColor = System.Drawing.Color.Transparent
        ChartArea21.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea21)
        Legend21.BackColor = System.Drawing.Color.Transparent
        Legend21.Enabled = False
        Legend21.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend21)
        Me.Chart4.Location = New System.Drawing.Point(314, 12)
        Me.Chart4.Name = "Chart4"
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series21.Legend = "Legend1"
        Series21.Name = "Series1"
        Me.Chart4.Series.Add(Series21)
        Me.Chart4.Size = New System.Drawing.Size(286, 130)
        Me.Chart4.TabIndex = 13
        Me.Chart4.Text = "Chart1"
        Title21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title21.Name = "Title1"
        Title21.Text = "Magnetfeld magX"
        Me.Chart4.Titles.Add(Title21)
        Me.Chart4.Visible = False
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.Khaki
        Me.Chart3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea22.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea22.AxisX.LogarithmBase = 2.0R
        ChartArea22.AxisX.MinorGrid.Enabled = True
        ChartArea22.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea22.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea22.AxisY.LogarithmBase = 2.0R
        ChartArea22.BackColor = System.Drawing.Color.Transparent
        ChartArea22.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea22)
        Legend22.BackColor = System.Drawing.Color.Transparent
        Legend22.Enabled = False
        Legend22.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend22)
        Me.Chart3.Location = New System.Drawing.Point(22, 278)
        Me.Chart3.Name = "Chart3"
        Series22.BorderWidth = 2
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.Black
        Series22.Legend = "Legend1"
        Series22.Name = "Series1"
        Me.Chart3.Series.Add(Series22)
        Me.Chart3.Size = New System.Drawing.Size(286, 130)
        Me.Chart3.TabIndex = 10
        Me.Chart3.Text = "Chart4"
        Title22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title22.Name = "Title1"
        Title22.Text = "Vibration   accelZ (M/S2)"
        Me.Chart3.Titles.Add(Title22)
        Me.Chart3.Visible = False
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Khaki
        Me.Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea23.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea23.AxisX.LogarithmBase = 2.0R
        ChartArea23.AxisX.MinorGrid.Enabled = True
        ChartArea23.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea23.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea23.AxisY.LogarithmBase = 2.0R
        ChartArea23.BackColor = System.Drawing.Color.Transparent
        ChartArea23.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea23)
        Legend23.BackColor = System.Drawing.Color.Transparent
        Legend23.Enabled = False
        Legend23.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend23)
        Me.Chart2.Location = New System.Drawing.Point(22, 145)
        Me.Chart2.Name = "Chart2"
        Series23.BorderWidth = 2
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.Red
        Series23.Legend = "Legend1"
        Series23.Name = "Series1"
        Me.Chart2.Series.Add(Series23)
        Me.Chart2.Size = New System.Drawing.Size(286, 130)
        Me.Chart2.TabIndex = 8
        Me.Chart2.Text = "Chart2"
        Title23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title23.Name = "Title1"
        Title23.Text = "Vibration   accelY (M/S2)"
        Me.Chart2.Titles.Add(Title23)
        Me.Chart2.Visible = False
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Khaki
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea24.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea24.AxisX.LogarithmBase = 2.0R
        ChartArea24.AxisX.MinorGrid.Enabled = True
        ChartArea24.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea24.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea24.AxisY.LogarithmBase = 2.0R
        ChartArea24.BackColor = System.Drawing.Color.Transparent
        ChartArea24.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea24)
        Legend24.BackColor = System.Drawing.Color.Transparent
        Legend24.Enabled = False
        Legend24.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend24)
        Me.Chart1.Location = New System.Drawing.Point(22, 12)
        Me.Chart1.Name = "Chart1"
        Series24.BorderWidth = 2
        Series24.ChartArea = "ChartArea1"
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series24.Legend = "Legend1"
        Series24.Name = "Series1"
        Me.Chart1.Series.Add(Series24)
        Me.Chart1.Size = New System.Drawing.Size(286, 130)
        Me.Chart1.TabIndex = 7
        Me.Chart1.Text = "Chart1"
        Title24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title24.Name = "Title1"
        Title24.Text = "Vibration   accelX (M/S2)"
        Me.Chart1.Titles.Add(Title24)
        Me.Chart1.Visible = False
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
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
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChartmagZ)
        Me.Controls.Add(Me.ChartmagY)
        Me.Controls.Add(Me.ChartmagX)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ChartaccelZ)
        Me.Controls.Add(Me.ChartaccelY)
        Me.Controls.Add(Me.ChartaccelX)
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramme     accelXYZ /  magXYZ"
        Me.TopMost = True
        CType(Me.ChartaccelZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartaccelY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartaccelX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartmagZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartmagY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartmagX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChartaccelZ As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartaccelY As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartaccelX As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartmagZ As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartmagY As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartmagX As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
