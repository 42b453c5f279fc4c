<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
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
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title8 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title9 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title10 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title11 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title12 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend12 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title16 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea15 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend15 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title17 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea16 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend16 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title18 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title19 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea17 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend17 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title20 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea18 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend18 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title21 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title22 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.ChartGesamtSpannung = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartKapazitaet = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartTemperatur = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartLeistung = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartSpread = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Chart13 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart12 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart11 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart10 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart9 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart8 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart7 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.ChartGesamtSpannung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartKapazitaet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartTemperatur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartLeistung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Chart13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartGesamtSpannung
        '
        Me.ChartGesamtSpannung.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartGesamtSpannung.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.LogarithmBase = 2.0R
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.LogarithmBase = 2.0R
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.ChartGesamtSpannung.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.ChartGesamtSpannung.Legends.Add(Legend1)
        Me.ChartGesamtSpannung.Location = New System.Drawing.Point(6, 6)
        Me.ChartGesamtSpannung.Name = "ChartGesamtSpannung"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.ChartGesamtSpannung.Series.Add(Series1)
        Me.ChartGesamtSpannung.Size = New System.Drawing.Size(620, 219)
        Me.ChartGesamtSpannung.TabIndex = 0
        Me.ChartGesamtSpannung.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "GESAMT-SPANNUNG (V)"
        Title2.Name = "Title2"
        Title2.Text = "maxVolt : 00.00                   minVolt : 00.00        "
        Me.ChartGesamtSpannung.Titles.Add(Title1)
        Me.ChartGesamtSpannung.Titles.Add(Title2)
        '
        'ChartKapazitaet
        '
        Me.ChartKapazitaet.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartKapazitaet.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.LogarithmBase = 2.0R
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.LogarithmBase = 2.0R
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.ChartKapazitaet.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.ChartKapazitaet.Legends.Add(Legend2)
        Me.ChartKapazitaet.Location = New System.Drawing.Point(6, 229)
        Me.ChartKapazitaet.Name = "ChartKapazitaet"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Red
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.ChartKapazitaet.Series.Add(Series2)
        Me.ChartKapazitaet.Size = New System.Drawing.Size(620, 219)
        Me.ChartKapazitaet.TabIndex = 1
        Me.ChartKapazitaet.Text = "Chart2"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "KAPAZITÄT (mAh)"
        Me.ChartKapazitaet.Titles.Add(Title3)
        '
        'ChartTemperatur
        '
        Me.ChartTemperatur.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartTemperatur.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.LogarithmBase = 2.0R
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.LogarithmBase = 2.0R
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "ChartArea1"
        Me.ChartTemperatur.ChartAreas.Add(ChartArea3)
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.Enabled = False
        Legend3.Name = "Legend1"
        Me.ChartTemperatur.Legends.Add(Legend3)
        Me.ChartTemperatur.Location = New System.Drawing.Point(628, 6)
        Me.ChartTemperatur.Name = "ChartTemperatur"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Maroon
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        Me.ChartTemperatur.Series.Add(Series3)
        Me.ChartTemperatur.Size = New System.Drawing.Size(611, 219)
        Me.ChartTemperatur.TabIndex = 2
        Me.ChartTemperatur.Text = "Chart3"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "Title1"
        Title4.Text = "AKKU TEMPERATUR (°C)"
        Me.ChartTemperatur.Titles.Add(Title4)
        '
        'ChartLeistung
        '
        Me.ChartLeistung.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartLeistung.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.LogarithmBase = 2.0R
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.LogarithmBase = 2.0R
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "ChartArea1"
        Me.ChartLeistung.ChartAreas.Add(ChartArea4)
        Legend4.BackColor = System.Drawing.Color.Transparent
        Legend4.Enabled = False
        Legend4.Name = "Legend1"
        Me.ChartLeistung.Legends.Add(Legend4)
        Me.ChartLeistung.Location = New System.Drawing.Point(5, 452)
        Me.ChartLeistung.Name = "ChartLeistung"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Black
        Series4.Legend = "Legend1"
        Series4.Name = "Series1"
        Me.ChartLeistung.Series.Add(Series4)
        Me.ChartLeistung.Size = New System.Drawing.Size(620, 219)
        Me.ChartLeistung.TabIndex = 3
        Me.ChartLeistung.Text = "Chart4"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "LEISTUNG (Watt)"
        Title6.Name = "Title2"
        Title6.Text = "minWatts : 0000               maxWatts : 0000"
        Me.ChartLeistung.Titles.Add(Title5)
        Me.ChartLeistung.Titles.Add(Title6)
        '
        'ChartSpread
        '
        Me.ChartSpread.BackColor = System.Drawing.Color.Goldenrod
        Me.ChartSpread.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.LogarithmBase = 2.0R
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisY.LogarithmBase = 2.0R
        ChartArea5.BackColor = System.Drawing.Color.Transparent
        ChartArea5.Name = "ChartArea1"
        Me.ChartSpread.ChartAreas.Add(ChartArea5)
        Legend5.BackColor = System.Drawing.Color.Transparent
        Legend5.Enabled = False
        Legend5.Name = "Legend1"
        Me.ChartSpread.Legends.Add(Legend5)
        Me.ChartSpread.Location = New System.Drawing.Point(629, 229)
        Me.ChartSpread.Name = "ChartSpread"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Blue
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Me.ChartSpread.Series.Add(Series5)
        Me.ChartSpread.Size = New System.Drawing.Size(610, 219)
        Me.ChartSpread.TabIndex = 4
        Me.ChartSpread.Text = "Chart5"
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title7.Name = "Title1"
        Title7.Text = "SPREAD (V) (Zellspannungsunterschied)"
        Me.ChartSpread.Titles.Add(Title7)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.Location = New System.Drawing.Point(1126, 678)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 33)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Schließen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(466, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 109)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Analysiere Daten!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea6.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisX.LogarithmBase = 2.0R
        ChartArea6.AxisX.MinorGrid.Enabled = True
        ChartArea6.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea6.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisY.LogarithmBase = 2.0R
        ChartArea6.BackColor = System.Drawing.Color.Transparent
        ChartArea6.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea6)
        Legend6.BackColor = System.Drawing.Color.Transparent
        Legend6.Enabled = False
        Legend6.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend6)
        Me.Chart1.Location = New System.Drawing.Point(629, 452)
        Me.Chart1.Name = "Chart1"
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Green
        Series6.Legend = "Legend1"
        Series6.Name = "Series1"
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Size = New System.Drawing.Size(304, 107)
        Me.Chart1.TabIndex = 7
        Me.Chart1.Text = "Chart5"
        Title8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title8.Name = "Title1"
        Title8.Text = "Zelle 1 (V)"
        Me.Chart1.Titles.Add(Title8)
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea7.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea7.AxisX.LogarithmBase = 2.0R
        ChartArea7.AxisX.MinorGrid.Enabled = True
        ChartArea7.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea7.AxisY.LogarithmBase = 2.0R
        ChartArea7.BackColor = System.Drawing.Color.Transparent
        ChartArea7.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea7)
        Legend7.BackColor = System.Drawing.Color.Transparent
        Legend7.Enabled = False
        Legend7.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend7)
        Me.Chart2.Location = New System.Drawing.Point(937, 452)
        Me.Chart2.Name = "Chart2"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Green
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Me.Chart2.Series.Add(Series7)
        Me.Chart2.Size = New System.Drawing.Size(301, 107)
        Me.Chart2.TabIndex = 8
        Me.Chart2.Text = "Chart5"
        Title9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title9.Name = "Title1"
        Title9.Text = "Zelle 2 (V)"
        Me.Chart2.Titles.Add(Title9)
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea8.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea8.AxisX.LogarithmBase = 2.0R
        ChartArea8.AxisX.MinorGrid.Enabled = True
        ChartArea8.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea8.AxisY.LogarithmBase = 2.0R
        ChartArea8.BackColor = System.Drawing.Color.Transparent
        ChartArea8.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea8)
        Legend8.BackColor = System.Drawing.Color.Transparent
        Legend8.Enabled = False
        Legend8.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend8)
        Me.Chart3.Location = New System.Drawing.Point(629, 564)
        Me.Chart3.Name = "Chart3"
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.Green
        Series8.Legend = "Legend1"
        Series8.Name = "Series1"
        Me.Chart3.Series.Add(Series8)
        Me.Chart3.Size = New System.Drawing.Size(304, 107)
        Me.Chart3.TabIndex = 9
        Me.Chart3.Text = "Chart5"
        Title10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title10.Name = "Title1"
        Title10.Text = "Zelle 3 (V)"
        Me.Chart3.Titles.Add(Title10)
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea9.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisX.LogarithmBase = 2.0R
        ChartArea9.AxisX.MinorGrid.Enabled = True
        ChartArea9.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea9.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisY.LogarithmBase = 2.0R
        ChartArea9.BackColor = System.Drawing.Color.Transparent
        ChartArea9.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea9)
        Legend9.BackColor = System.Drawing.Color.Transparent
        Legend9.Enabled = False
        Legend9.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend9)
        Me.Chart4.Location = New System.Drawing.Point(937, 564)
        Me.Chart4.Name = "Chart4"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Color = System.Drawing.Color.Green
        Series9.Legend = "Legend1"
        Series9.Name = "Series1"
        Me.Chart4.Series.Add(Series9)
        Me.Chart4.Size = New System.Drawing.Size(301, 107)
        Me.Chart4.TabIndex = 10
        Me.Chart4.Text = "Chart5"
        Title11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title11.Name = "Title1"
        Title11.Text = "Zelle 4 (V)"
        Me.Chart4.Titles.Add(Title11)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 690)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "aktuelle Flugzeitzeit :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(126, 682)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 29)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "00:00 min"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(572, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 24)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "max"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(574, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 24)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "max"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(572, 464)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 24)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "max"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(1186, 14)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 24)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "max"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1186, 236)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 24)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "max"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(876, 456)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 22)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "max"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(1179, 456)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 22)
        Me.Button8.TabIndex = 27
        Me.Button8.Text = "max"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(876, 568)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 22)
        Me.Button9.TabIndex = 28
        Me.Button9.Text = "max"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(1179, 568)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 22)
        Me.Button10.TabIndex = 29
        Me.Button10.Text = "max"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Chart13)
        Me.Panel2.Controls.Add(Me.Chart12)
        Me.Panel2.Controls.Add(Me.Chart11)
        Me.Panel2.Controls.Add(Me.Chart10)
        Me.Panel2.Controls.Add(Me.Chart9)
        Me.Panel2.Controls.Add(Me.Chart8)
        Me.Panel2.Controls.Add(Me.Chart7)
        Me.Panel2.Controls.Add(Me.Chart6)
        Me.Panel2.Controls.Add(Me.Chart5)
        Me.Panel2.Location = New System.Drawing.Point(4, 114)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1238, 501)
        Me.Panel2.TabIndex = 37
        Me.Panel2.Visible = False
        '
        'Chart13
        '
        Me.Chart13.BackColor = System.Drawing.Color.Khaki
        Me.Chart13.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea10.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisX.LogarithmBase = 2.0R
        ChartArea10.AxisX.MinorGrid.Enabled = True
        ChartArea10.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea10.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea10.AxisY.LogarithmBase = 2.0R
        ChartArea10.BackColor = System.Drawing.Color.Transparent
        ChartArea10.Name = "ChartArea1"
        Me.Chart13.ChartAreas.Add(ChartArea10)
        Legend10.BackColor = System.Drawing.Color.Transparent
        Legend10.Enabled = False
        Legend10.Name = "Legend1"
        Me.Chart13.Legends.Add(Legend10)
        Me.Chart13.Location = New System.Drawing.Point(390, 272)
        Me.Chart13.Name = "Chart13"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.Green
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Me.Chart13.Series.Add(Series10)
        Me.Chart13.Size = New System.Drawing.Size(172, 90)
        Me.Chart13.TabIndex = 12
        Me.Chart13.Text = "Chart5"
        Title12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title12.Name = "Title1"
        Title12.Text = "Zelle 2 (V)"
        Me.Chart13.Titles.Add(Title12)
        '
        'Chart12
        '
        Me.Chart12.BackColor = System.Drawing.Color.Khaki
        Me.Chart12.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea11.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea11.AxisX.LogarithmBase = 2.0R
        ChartArea11.AxisX.MinorGrid.Enabled = True
        ChartArea11.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea11.AxisY.LogarithmBase = 2.0R
        ChartArea11.BackColor = System.Drawing.Color.Transparent
        ChartArea11.Name = "ChartArea1"
        Me.Chart12.ChartAreas.Add(ChartArea11)
        Legend11.BackColor = System.Drawing.Color.Transparent
        Legend11.Enabled = False
        Legend11.Name = "Legend1"
        Me.Chart12.Legends.Add(Legend11)
        Me.Chart12.Location = New System.Drawing.Point(26, 380)
        Me.Chart12.Name = "Chart12"
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Color = System.Drawing.Color.Green
        Series11.Legend = "Legend1"
        Series11.Name = "Series1"
        Me.Chart12.Series.Add(Series11)
        Me.Chart12.Size = New System.Drawing.Size(172, 90)
        Me.Chart12.TabIndex = 11
        Me.Chart12.Text = "Chart5"
        Title13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title13.Name = "Title1"
        Title13.Text = "Zelle 4 (V)"
        Me.Chart12.Titles.Add(Title13)
        '
        'Chart11
        '
        Me.Chart11.BackColor = System.Drawing.Color.Khaki
        Me.Chart11.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea12.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea12.AxisX.LogarithmBase = 2.0R
        ChartArea12.AxisX.MinorGrid.Enabled = True
        ChartArea12.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea12.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea12.AxisY.LogarithmBase = 2.0R
        ChartArea12.BackColor = System.Drawing.Color.Transparent
        ChartArea12.Name = "ChartArea1"
        Me.Chart11.ChartAreas.Add(ChartArea12)
        Legend12.BackColor = System.Drawing.Color.Transparent
        Legend12.Enabled = False
        Legend12.Name = "Legend1"
        Me.Chart11.Legends.Add(Legend12)
        Me.Chart11.Location = New System.Drawing.Point(208, 372)
        Me.Chart11.Name = "Chart11"
        Series12.BorderWidth = 2
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Color = System.Drawing.Color.Green
        Series12.Legend = "Legend1"
        Series12.Name = "Series1"
        Me.Chart11.Series.Add(Series12)
        Me.Chart11.Size = New System.Drawing.Size(172, 90)
        Me.Chart11.TabIndex = 10
        Me.Chart11.Text = "Chart5"
        Title14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title14.Name = "Title1"
        Title14.Text = "Zelle 3 (V)"
        Me.Chart11.Titles.Add(Title14)
        '
        'Chart10
        '
        Me.Chart10.BackColor = System.Drawing.Color.Khaki
        Me.Chart10.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea13.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea13.AxisX.LogarithmBase = 2.0R
        ChartArea13.AxisX.MinorGrid.Enabled = True
        ChartArea13.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea13.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea13.AxisY.LogarithmBase = 2.0R
        ChartArea13.BackColor = System.Drawing.Color.Transparent
        ChartArea13.Name = "ChartArea1"
        Me.Chart10.ChartAreas.Add(ChartArea13)
        Legend13.BackColor = System.Drawing.Color.Transparent
        Legend13.Enabled = False
        Legend13.Name = "Legend1"
        Me.Chart10.Legends.Add(Legend13)
        Me.Chart10.Location = New System.Drawing.Point(208, 272)
        Me.Chart10.Name = "Chart10"
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Green
        Series13.Legend = "Legend1"
        Series13.Name = "Series1"
        Me.Chart10.Series.Add(Series13)
        Me.Chart10.Size = New System.Drawing.Size(172, 90)
        Me.Chart10.TabIndex = 8
        Me.Chart10.Text = "Chart5"
        Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title15.Name = "Title1"
        Title15.Text = "Zelle 1 (V)"
        Me.Chart10.Titles.Add(Title15)
        '
        'Chart9
        '
        Me.Chart9.BackColor = System.Drawing.Color.Khaki
        Me.Chart9.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea14.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea14.AxisX.LogarithmBase = 2.0R
        ChartArea14.AxisX.MinorGrid.Enabled = True
        ChartArea14.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea14.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea14.AxisY.LogarithmBase = 2.0R
        ChartArea14.BackColor = System.Drawing.Color.Transparent
        ChartArea14.Name = "ChartArea1"
        Me.Chart9.ChartAreas.Add(ChartArea14)
        Legend14.BackColor = System.Drawing.Color.Transparent
        Legend14.Enabled = False
        Legend14.Name = "Legend1"
        Me.Chart9.Legends.Add(Legend14)
        Me.Chart9.Location = New System.Drawing.Point(208, 156)
        Me.Chart9.Name = "Chart9"
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Blue
        Series14.Legend = "Legend1"
        Series14.Name = "Series1"
        Me.Chart9.Series.Add(Series14)
        Me.Chart9.Size = New System.Drawing.Size(172, 90)
        Me.Chart9.TabIndex = 6
        Me.Chart9.Text = "Chart5"
        Title16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title16.Name = "Title1"
        Title16.Text = "SPREAD (V) (Zellspannungsunterschied)"
        Me.Chart9.Titles.Add(Title16)
        '
        'Chart8
        '
        Me.Chart8.BackColor = System.Drawing.Color.Khaki
        Me.Chart8.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea15.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea15.AxisX.LogarithmBase = 2.0R
        ChartArea15.AxisX.MinorGrid.Enabled = True
        ChartArea15.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea15.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea15.AxisY.LogarithmBase = 2.0R
        ChartArea15.BackColor = System.Drawing.Color.Transparent
        ChartArea15.Name = "ChartArea1"
        Me.Chart8.ChartAreas.Add(ChartArea15)
        Legend15.BackColor = System.Drawing.Color.Transparent
        Legend15.Enabled = False
        Legend15.Name = "Legend1"
        Me.Chart8.Legends.Add(Legend15)
        Me.Chart8.Location = New System.Drawing.Point(208, 22)
        Me.Chart8.Name = "Chart8"
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.Maroon
        Series15.Legend = "Legend1"
        Series15.Name = "Series1"
        Me.Chart8.Series.Add(Series15)
        Me.Chart8.Size = New System.Drawing.Size(172, 90)
        Me.Chart8.TabIndex = 5
        Me.Chart8.Text = "Chart3"
        Title17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title17.Name = "Title1"
        Title17.Text = "AKKU TEMPERATUR (°C)"
        Me.Chart8.Titles.Add(Title17)
        '
        'Chart7
        '
        Me.Chart7.BackColor = System.Drawing.Color.Khaki
        Me.Chart7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea16.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea16.AxisX.LogarithmBase = 2.0R
        ChartArea16.AxisX.MinorGrid.Enabled = True
        ChartArea16.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea16.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea16.AxisY.LogarithmBase = 2.0R
        ChartArea16.BackColor = System.Drawing.Color.Transparent
        ChartArea16.Name = "ChartArea1"
        Me.Chart7.ChartAreas.Add(ChartArea16)
        Legend16.BackColor = System.Drawing.Color.Transparent
        Legend16.Enabled = False
        Legend16.Name = "Legend1"
        Me.Chart7.Legends.Add(Legend16)
        Me.Chart7.Location = New System.Drawing.Point(26, 260)
        Me.Chart7.Name = "Chart7"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Black
        Series16.Legend = "Legend1"
        Series16.Name = "Series1"
        Me.Chart7.Series.Add(Series16)
        Me.Chart7.Size = New System.Drawing.Size(172, 90)
        Me.Chart7.TabIndex = 4
        Me.Chart7.Text = "Chart4"
        Title18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title18.Name = "Title1"
        Title18.Text = "LEISTUNG (Watt)"
        Title19.Name = "Title2"
        Title19.Text = "minWatts : 0000               maxWatts : 0000"
        Me.Chart7.Titles.Add(Title18)
        Me.Chart7.Titles.Add(Title19)
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.Khaki
        Me.Chart6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea17.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea17.AxisX.LogarithmBase = 2.0R
        ChartArea17.AxisX.MinorGrid.Enabled = True
        ChartArea17.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea17.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea17.AxisY.LogarithmBase = 2.0R
        ChartArea17.BackColor = System.Drawing.Color.Transparent
        ChartArea17.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea17)
        Legend17.BackColor = System.Drawing.Color.Transparent
        Legend17.Enabled = False
        Legend17.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend17)
        Me.Chart6.Location = New System.Drawing.Point(26, 140)
        Me.Chart6.Name = "Chart6"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Red
        Series17.Legend = "Legend1"
        Series17.Name = "Series1"
        Me.Chart6.Series.Add(Series17)
        Me.Chart6.Size = New System.Drawing.Size(172, 90)
        Me.Chart6.TabIndex = 2
        Me.Chart6.Text = "Chart2"
        Title20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title20.Name = "Title1"
        Title20.Text = "KAPAZITÄT (mAh)"
        Me.Chart6.Titles.Add(Title20)
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Khaki
        Me.Chart5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea18.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea18.AxisX.LogarithmBase = 2.0R
        ChartArea18.AxisX.MinorGrid.Enabled = True
        ChartArea18.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea18.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea18.AxisY.LogarithmBase = 2.0R
        ChartArea18.BackColor = System.Drawing.Color.Transparent
        ChartArea18.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea18)
        Legend18.BackColor = System.Drawing.Color.Transparent
        Legend18.Enabled = False
        Legend18.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend18)
        Me.Chart5.Location = New System.Drawing.Point(26, 20)
        Me.Chart5.Name = "Chart5"
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series18.Legend = "Legend1"
        Series18.Name = "Series1"
        Me.Chart5.Series.Add(Series18)
        Me.Chart5.Size = New System.Drawing.Size(172, 90)
        Me.Chart5.TabIndex = 1
        Me.Chart5.Text = "Chart1"
        Title21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title21.Name = "Title1"
        Title21.Text = "GESAMT-SPANNUNG (V)"
        Title22.Name = "Title2"
        Title22.Text = "maxVolt : 00.00                   minVolt : 00.00        "
        Me.Chart5.Titles.Add(Title21)
        Me.Chart5.Titles.Add(Title22)
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gold
        Me.ClientSize = New System.Drawing.Size(1242, 717)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ChartSpread)
        Me.Controls.Add(Me.ChartLeistung)
        Me.Controls.Add(Me.ChartTemperatur)
        Me.Controls.Add(Me.ChartKapazitaet)
        Me.Controls.Add(Me.ChartGesamtSpannung)
        Me.MinimizeBox = False
        Me.Name = "Form12"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramme    Spannung / Kapazitaet / Leistung / Akku Temperatur / Spread"
        Me.TopMost = True
        CType(Me.ChartGesamtSpannung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartKapazitaet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartTemperatur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartLeistung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Chart13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChartGesamtSpannung As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartKapazitaet As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartTemperatur As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartLeistung As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartSpread As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Chart13 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart12 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart11 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart10 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart9 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart8 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart7 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
