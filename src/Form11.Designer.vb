<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title11 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title8 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title9 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title10 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title12 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title16 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title17 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title18 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title19 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title20 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend12 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title23 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title24 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Chart0 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.HinweisMotoren = New System.Windows.Forms.Label()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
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
        CType(Me.Chart0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 690)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1246, 39)
        Me.Panel1.TabIndex = 21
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
        'Chart0
        '
        Me.Chart0.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart0.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.LogarithmBase = 2.0R
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.LogarithmBase = 2.0R
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.Chart0.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.Name = "Legend1"
        Me.Chart0.Legends.Add(Legend2)
        Me.Chart0.Location = New System.Drawing.Point(2, 2)
        Me.Chart0.Name = "Chart0"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Red
        Series4.Legend = "Legend1"
        Series4.Name = "Stickauschlag"
        Me.Chart0.Series.Add(Series4)
        Me.Chart0.Size = New System.Drawing.Size(630, 225)
        Me.Chart0.TabIndex = 20
        Me.Chart0.Text = "Chart1"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "Aileron/Querachse"
        Title4.Name = "Title2"
        Title4.Text = "Flugrichtung rechts/links (Rollen um Längsachse)"
        Me.Chart0.Titles.Add(Title3)
        Me.Chart0.Titles.Add(Title4)
        '
        'HinweisMotoren
        '
        Me.HinweisMotoren.BackColor = System.Drawing.Color.Yellow
        Me.HinweisMotoren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HinweisMotoren.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinweisMotoren.Location = New System.Drawing.Point(504, 290)
        Me.HinweisMotoren.Name = "HinweisMotoren"
        Me.HinweisMotoren.Size = New System.Drawing.Size(278, 78)
        Me.HinweisMotoren.TabIndex = 28
        Me.HinweisMotoren.Text = "Analysiere Daten !"
        Me.HinweisMotoren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HinweisMotoren.Visible = False
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.LogarithmBase = 2.0R
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.LogarithmBase = 2.0R
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend1)
        Me.Chart4.Location = New System.Drawing.Point(2, 459)
        Me.Chart4.Name = "Chart4"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Red
        Series1.Legend = "Legend1"
        Series1.Name = "Stickausschlag"
        Me.Chart4.Series.Add(Series1)
        Me.Chart4.Size = New System.Drawing.Size(630, 225)
        Me.Chart4.TabIndex = 26
        Me.Chart4.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "Rudder/Seitenruder"
        Title2.Name = "Title2"
        Title2.Text = "Flugrichtung (Drehung um Hochachse)"
        Me.Chart4.Titles.Add(Title1)
        Me.Chart4.Titles.Add(Title2)
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea7.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisX.LogarithmBase = 2.0R
        ChartArea7.AxisX.MinorGrid.Enabled = True
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea7.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisY.LogarithmBase = 2.0R
        ChartArea7.BackColor = System.Drawing.Color.Transparent
        ChartArea7.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea7)
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.BackColor = System.Drawing.Color.Transparent
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend7.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend7)
        Me.Chart3.Location = New System.Drawing.Point(636, 231)
        Me.Chart3.Name = "Chart3"
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Red
        Series13.Legend = "Legend1"
        Series13.Name = "Roll"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Green
        Series14.Legend = "Legend1"
        Series14.Name = "Pitch"
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series15.Legend = "Legend1"
        Series15.Name = "Yaw"
        Me.Chart3.Series.Add(Series13)
        Me.Chart3.Series.Add(Series14)
        Me.Chart3.Series.Add(Series15)
        Me.Chart3.Size = New System.Drawing.Size(606, 225)
        Me.Chart3.TabIndex = 25
        Me.Chart3.Text = "Chart1"
        Title11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title11.Name = "Title1"
        Title11.Text = "Roll/Pitch/Yaw"
        Me.Chart3.Titles.Add(Title11)
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.LogarithmBase = 2.0R
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.LogarithmBase = 2.0R
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend3)
        Me.Chart2.Location = New System.Drawing.Point(2, 231)
        Me.Chart2.Name = "Chart2"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Red
        Series5.Legend = "Legend1"
        Series5.Name = "Stickausschlag"
        Me.Chart2.Series.Add(Series5)
        Me.Chart2.Size = New System.Drawing.Size(630, 225)
        Me.Chart2.TabIndex = 24
        Me.Chart2.Text = "Chart1"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "Elevator/Höhenruder"
        Title6.Name = "Title2"
        Title6.Text = "Flugrichtung vorwärts/rückwärts (Nickbewegung über Querachse)"
        Me.Chart2.Titles.Add(Title5)
        Me.Chart2.Titles.Add(Title6)
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.LogarithmBase = 2.0R
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.LogarithmBase = 2.0R
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea4)
        Me.Chart5.Location = New System.Drawing.Point(636, 459)
        Me.Chart5.Name = "Chart5"
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Teal
        Series6.Name = "Speed"
        Me.Chart5.Series.Add(Series6)
        Me.Chart5.Size = New System.Drawing.Size(606, 225)
        Me.Chart5.TabIndex = 27
        Me.Chart5.Text = "Chart1"
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title7.Name = "Title1"
        Title7.Text = " Velocity/Geschwindigkeit  in m/s"
        Title8.Name = "Title2"
        Title8.Text = "min Velocity : 000         maxVelocity  : 0000 "
        Me.Chart5.Titles.Add(Title7)
        Me.Chart5.Titles.Add(Title8)
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.LogarithmBase = 2.0R
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisY.LogarithmBase = 2.0R
        ChartArea5.BackColor = System.Drawing.Color.Transparent
        ChartArea5.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea5)
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.BackColor = System.Drawing.Color.Transparent
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend5)
        Me.Chart1.Location = New System.Drawing.Point(636, 2)
        Me.Chart1.Name = "Chart1"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Red
        Series7.Legend = "Legend1"
        Series7.Name = "Stickauschlag"
        Me.Chart1.Series.Add(Series7)
        Me.Chart1.Size = New System.Drawing.Size(606, 225)
        Me.Chart1.TabIndex = 23
        Me.Chart1.Text = "Chart1"
        Title9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title9.Name = "Title1"
        Title9.Text = "Throttle/Gaspedal"
        Title14.Name = "Title2"
        Title14.Text = "Flugrichtung auf/ab (Steigen/Sinken)"
        Me.Chart1.Titles.Add(Title9)
        Me.Chart1.Titles.Add(Title14)
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(576, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 24)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "max"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(578, 244)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 24)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "max"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(580, 470)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 24)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "max"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(1190, 468)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 24)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "max"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1190, 242)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 24)
        Me.Button6.TabIndex = 33
        Me.Button6.Text = "max"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(1186, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 24)
        Me.Button7.TabIndex = 34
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
        Me.Panel2.Location = New System.Drawing.Point(2, 128)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1240, 501)
        Me.Panel2.TabIndex = 35
        Me.Panel2.Visible = False
        '
        'Chart11
        '
        Me.Chart11.BackColor = System.Drawing.Color.Khaki
        Me.Chart11.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea6.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisX.LogarithmBase = 2.0R
        ChartArea6.AxisX.MinorGrid.Enabled = True
        ChartArea6.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea6.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisY.LogarithmBase = 2.0R
        ChartArea6.BackColor = System.Drawing.Color.Transparent
        ChartArea6.Name = "ChartArea1"
        Me.Chart11.ChartAreas.Add(ChartArea6)
        Me.Chart11.Location = New System.Drawing.Point(536, 138)
        Me.Chart11.Name = "Chart11"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.Teal
        Series10.Name = "Speed"
        Me.Chart11.Series.Add(Series10)
        Me.Chart11.Size = New System.Drawing.Size(256, 119)
        Me.Chart11.TabIndex = 30
        Me.Chart11.Text = "Chart1"
        Title10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title10.Name = "Title1"
        Title10.Text = " Velocity/Geschwindigkeit  in m/s"
        Title12.Name = "Title2"
        Title12.Text = "min Velocity : 000         maxVelocity  : 0000 "
        Me.Chart11.Titles.Add(Title10)
        Me.Chart11.Titles.Add(Title12)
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
        Legend8.Alignment = System.Drawing.StringAlignment.Center
        Legend8.BackColor = System.Drawing.Color.Transparent
        Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend8.Name = "Legend1"
        Me.Chart10.Legends.Add(Legend8)
        Me.Chart10.Location = New System.Drawing.Point(272, 138)
        Me.Chart10.Name = "Chart10"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Red
        Series16.Legend = "Legend1"
        Series16.Name = "Roll"
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Green
        Series17.Legend = "Legend1"
        Series17.Name = "Pitch"
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series18.Legend = "Legend1"
        Series18.Name = "Yaw"
        Me.Chart10.Series.Add(Series16)
        Me.Chart10.Series.Add(Series17)
        Me.Chart10.Series.Add(Series18)
        Me.Chart10.Size = New System.Drawing.Size(256, 119)
        Me.Chart10.TabIndex = 29
        Me.Chart10.Text = "Chart1"
        Title13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title13.Name = "Title1"
        Title13.Text = "Roll/Pitch/Yaw"
        Me.Chart10.Titles.Add(Title13)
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
        Legend9.Alignment = System.Drawing.StringAlignment.Center
        Legend9.BackColor = System.Drawing.Color.Transparent
        Legend9.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend9.Name = "Legend1"
        Me.Chart9.Legends.Add(Legend9)
        Me.Chart9.Location = New System.Drawing.Point(8, 138)
        Me.Chart9.Name = "Chart9"
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Color = System.Drawing.Color.Red
        Series19.Legend = "Legend1"
        Series19.Name = "Stickauschlag"
        Me.Chart9.Series.Add(Series19)
        Me.Chart9.Size = New System.Drawing.Size(256, 119)
        Me.Chart9.TabIndex = 28
        Me.Chart9.Text = "Chart9"
        Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title15.Name = "Title1"
        Title15.Text = "Throttle/Gaspedal"
        Title16.Name = "Title2"
        Title16.Text = "Flugrichtung auf/ab (Steigen/Sinken)"
        Me.Chart9.Titles.Add(Title15)
        Me.Chart9.Titles.Add(Title16)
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
        Legend10.Alignment = System.Drawing.StringAlignment.Center
        Legend10.BackColor = System.Drawing.Color.Transparent
        Legend10.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend10.Name = "Legend1"
        Me.Chart8.Legends.Add(Legend10)
        Me.Chart8.Location = New System.Drawing.Point(536, 14)
        Me.Chart8.Name = "Chart8"
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series20.Color = System.Drawing.Color.Red
        Series20.Legend = "Legend1"
        Series20.Name = "Stickausschlag"
        Me.Chart8.Series.Add(Series20)
        Me.Chart8.Size = New System.Drawing.Size(256, 119)
        Me.Chart8.TabIndex = 27
        Me.Chart8.Text = "Chart1"
        Title17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title17.Name = "Title1"
        Title17.Text = "Rudder/Seitenruder"
        Title18.Name = "Title2"
        Title18.Text = "Flugrichtung (Drehung um Hochachse)"
        Me.Chart8.Titles.Add(Title17)
        Me.Chart8.Titles.Add(Title18)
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
        Legend11.Alignment = System.Drawing.StringAlignment.Center
        Legend11.BackColor = System.Drawing.Color.Transparent
        Legend11.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend11.Name = "Legend1"
        Me.Chart7.Legends.Add(Legend11)
        Me.Chart7.Location = New System.Drawing.Point(272, 12)
        Me.Chart7.Name = "Chart7"
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.Color = System.Drawing.Color.Red
        Series21.Legend = "Legend1"
        Series21.Name = "Stickausschlag"
        Me.Chart7.Series.Add(Series21)
        Me.Chart7.Size = New System.Drawing.Size(256, 119)
        Me.Chart7.TabIndex = 25
        Me.Chart7.Text = "Chart1"
        Title19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title19.Name = "Title1"
        Title19.Text = "Elevator/Höhenruder"
        Title20.Name = "Title2"
        Title20.Text = "Flugrichtung vorwärts/rückwärts (Nickbewegung über Querachse)"
        Me.Chart7.Titles.Add(Title19)
        Me.Chart7.Titles.Add(Title20)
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
        Legend12.Alignment = System.Drawing.StringAlignment.Center
        Legend12.BackColor = System.Drawing.Color.Transparent
        Legend12.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend12.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend12)
        Me.Chart6.Location = New System.Drawing.Point(8, 12)
        Me.Chart6.Name = "Chart6"
        Series22.BorderWidth = 2
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.Red
        Series22.Legend = "Legend1"
        Series22.Name = "Stickauschlag"
        Me.Chart6.Series.Add(Series22)
        Me.Chart6.Size = New System.Drawing.Size(256, 119)
        Me.Chart6.TabIndex = 21
        Me.Chart6.Text = "Chart1"
        Title23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title23.Name = "Title1"
        Title23.Text = "Aileron/Querachse"
        Title24.Name = "Title2"
        Title24.Text = "Flugrichtung rechts/links (Rollen um Längsachse)"
        Me.Chart6.Titles.Add(Title23)
        Me.Chart6.Titles.Add(Title24)
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gold
        Me.ClientSize = New System.Drawing.Size(1246, 729)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.HinweisMotoren)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart5)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Chart0)
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramm Steuerung"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.Chart0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Chart0 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents HinweisMotoren As System.Windows.Forms.Label
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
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
