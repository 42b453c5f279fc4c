<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
	Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
	Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
	Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
	Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
	Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
	Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
	Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
	Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
	Me.Panel1 = New System.Windows.Forms.Panel()
	Me.Panel2 = New System.Windows.Forms.Panel()
	Me.CheckBox6 = New System.Windows.Forms.CheckBox()
	Me.CheckBox5 = New System.Windows.Forms.CheckBox()
	Me.CheckBox4 = New System.Windows.Forms.CheckBox()
	Me.Button1 = New System.Windows.Forms.Button()
	Me.CheckBox1 = New System.Windows.Forms.CheckBox()
	Me.CheckBox3 = New System.Windows.Forms.CheckBox()
	Me.CheckBox2 = New System.Windows.Forms.CheckBox()
	Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
	Me.Panel1.SuspendLayout()
	Me.Panel2.SuspendLayout()
	CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
	Me.SuspendLayout()
	' 
	' Panel1
	' 
	Me.Panel1.Controls.Add(Me.Panel2)
	Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
	Me.Panel1.Location = New System.Drawing.Point(0, 367)
	Me.Panel1.Name = "Panel1"
	Me.Panel1.Size = New System.Drawing.Size(950, 79)
	Me.Panel1.TabIndex = 1
	' 
	' Panel2
	' 
	Me.Panel2.Controls.Add(Me.CheckBox6)
	Me.Panel2.Controls.Add(Me.CheckBox5)
	Me.Panel2.Controls.Add(Me.CheckBox4)
	Me.Panel2.Controls.Add(Me.Button1)
	Me.Panel2.Controls.Add(Me.CheckBox1)
	Me.Panel2.Controls.Add(Me.CheckBox3)
	Me.Panel2.Controls.Add(Me.CheckBox2)
	Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
	Me.Panel2.Location = New System.Drawing.Point(0, 31)
	Me.Panel2.Name = "Panel2"
	Me.Panel2.Size = New System.Drawing.Size(950, 48)
	Me.Panel2.TabIndex = 5
	' 
	' CheckBox6
	' 
	Me.CheckBox6.AutoSize = True
	Me.CheckBox6.Location = New System.Drawing.Point(474, 5)
	Me.CheckBox6.Name = "CheckBox6"
	Me.CheckBox6.Size = New System.Drawing.Size(153, 17)
	Me.CheckBox6.TabIndex = 6
	Me.CheckBox6.Text = "Akku Rest-Kapazität (mAh)"
	Me.CheckBox6.UseVisualStyleBackColor = True
	Me.CheckBox6.Visible = False
	' 
	' CheckBox5
	' 
	Me.CheckBox5.AutoSize = True
	Me.CheckBox5.Checked = True
	Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
	Me.CheckBox5.Location = New System.Drawing.Point(190, 25)
	Me.CheckBox5.Name = "CheckBox5"
	Me.CheckBox5.Size = New System.Drawing.Size(114, 17)
	Me.CheckBox5.TabIndex = 5
	Me.CheckBox5.Text = "Entfernung (Meter)"
	Me.CheckBox5.UseVisualStyleBackColor = True
	' 
	' CheckBox4
	' 
	Me.CheckBox4.AutoSize = True
	Me.CheckBox4.Location = New System.Drawing.Point(327, 5)
	Me.CheckBox4.Name = "CheckBox4"
	Me.CheckBox4.Size = New System.Drawing.Size(128, 17)
	Me.CheckBox4.TabIndex = 4
	Me.CheckBox4.Text = "Akku Kapazität (mAh)"
	Me.CheckBox4.UseVisualStyleBackColor = True
	' 
	' Button1
	' 
	Me.Button1.Location = New System.Drawing.Point(857, 11)
	Me.Button1.Name = "Button1"
	Me.Button1.Size = New System.Drawing.Size(82, 30)
	Me.Button1.TabIndex = 0
	Me.Button1.Text = "Schließen"
	Me.Button1.UseVisualStyleBackColor = True
	' 
	' CheckBox1
	' 
	Me.CheckBox1.AutoSize = True
	Me.CheckBox1.Checked = True
	Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
	Me.CheckBox1.Location = New System.Drawing.Point(190, 5)
	Me.CheckBox1.Name = "CheckBox1"
	Me.CheckBox1.Size = New System.Drawing.Size(106, 17)
	Me.CheckBox1.TabIndex = 1
	Me.CheckBox1.Text = "Flughöhe (Meter)"
	Me.CheckBox1.UseVisualStyleBackColor = True
	' 
	' CheckBox3
	' 
	Me.CheckBox3.AutoSize = True
	Me.CheckBox3.Checked = True
	Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
	Me.CheckBox3.Location = New System.Drawing.Point(13, 25)
	Me.CheckBox3.Name = "CheckBox3"
	Me.CheckBox3.Size = New System.Drawing.Size(138, 17)
	Me.CheckBox3.TabIndex = 3
	Me.CheckBox3.Text = "Geschwindigkeit (km/h)"
	Me.CheckBox3.UseVisualStyleBackColor = True
	' 
	' CheckBox2
	' 
	Me.CheckBox2.AutoSize = True
	Me.CheckBox2.Location = New System.Drawing.Point(327, 23)
	Me.CheckBox2.Name = "CheckBox2"
	Me.CheckBox2.Size = New System.Drawing.Size(130, 17)
	Me.CheckBox2.TabIndex = 2
	Me.CheckBox2.Text = "Akku-Spannung (Volt)"
	Me.CheckBox2.UseVisualStyleBackColor = True
	' 
	' Chart1
	' 
	Me.Chart1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
	Me.Chart1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
	ChartArea2.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
	ChartArea2.Name = "ChartArea1"
	Me.Chart1.ChartAreas.Add(ChartArea2)
	Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
	Legend2.Name = "Legend1"
	Me.Chart1.Legends.Add(Legend2)
	Me.Chart1.Location = New System.Drawing.Point(0, 0)
	Me.Chart1.Name = "Chart1"
	Series6.ChartArea = "ChartArea1"
	Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
	Series6.Legend = "Legend1"
	Series6.Name = "Flug-Hoehe"
	Series7.ChartArea = "ChartArea1"
	Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
	Series7.Legend = "Legend1"
	Series7.Name = "Akku-Spannung"
	Series7.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
	Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
	Series8.ChartArea = "ChartArea1"
	Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
	Series8.Legend = "Legend1"
	Series8.Name = "Geschwindigkeit"
	Series9.ChartArea = "ChartArea1"
	Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
	Series9.Legend = "Legend1"
	Series9.Name = "Akku-Kapazität"
	Series9.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
	Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
	Series10.ChartArea = "ChartArea1"
	Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
	Series10.Legend = "Legend1"
	Series10.Name = "Entfernung"
	Me.Chart1.Series.Add(Series6)
	Me.Chart1.Series.Add(Series7)
	Me.Chart1.Series.Add(Series8)
	Me.Chart1.Series.Add(Series9)
	Me.Chart1.Series.Add(Series10)
	Me.Chart1.Size = New System.Drawing.Size(950, 367)
	Me.Chart1.TabIndex = 2
	Me.Chart1.Text = "Chart1"
	' 
	' Form4
	' 
	Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
	Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
	Me.ClientSize = New System.Drawing.Size(950, 446)
	Me.Controls.Add(Me.Chart1)
	Me.Controls.Add(Me.Panel1)
	Me.Icon = DirectCast(resources.GetObject("$this.Icon"), System.Drawing.Icon)
	Me.KeyPreview = True
	Me.Name = "Form4"
	Me.ShowInTaskbar = False
	Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
	Me.Text = "Graph"
	Me.TopMost = True
	Me.Panel1.ResumeLayout(False)
	Me.Panel2.ResumeLayout(False)
	Me.Panel2.PerformLayout()
	CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
	Me.ResumeLayout(False)
End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
End Class
