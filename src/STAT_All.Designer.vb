<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STAT_All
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
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STAT_All))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Allareal = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Temperaturareal = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Speedareal = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Satareal = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Allareal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temperaturareal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Speedareal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Satareal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Evvedex Viewer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 J.Muster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Allareal
        '
        Me.Allareal.BackColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Interval = 0R
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.Title = "Meter/feet"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Arial", 10.0!)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea1.BackColor = System.Drawing.Color.Linen
        ChartArea1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea1.BackSecondaryColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.BorderColor = System.Drawing.Color.Sienna
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.BorderWidth = 2
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.Allareal.ChartAreas.Add(ChartArea1)
        Me.Allareal.Location = New System.Drawing.Point(0, 1)
        Me.Allareal.Name = "Allareal"
        Me.Allareal.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Blue
        Series1.Font = New System.Drawing.Font("Minerva", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.Name = "Flughöhe"
        Me.Allareal.Series.Add(Series1)
        Me.Allareal.Size = New System.Drawing.Size(666, 240)
        Me.Allareal.TabIndex = 19
        Title1.Font = New System.Drawing.Font("Square721 BT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Flughöhe"
        Title1.ShadowColor = System.Drawing.Color.Gray
        Title1.ShadowOffset = 1
        Title1.Text = "Flughöhe/ascent"
        Me.Allareal.Titles.Add(Title1)
        '
        'Temperaturareal
        '
        Me.Temperaturareal.BackColor = System.Drawing.Color.LightGray
        ChartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisX.MajorGrid.Interval = 0R
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.MinorGrid.Enabled = True
        ChartArea2.AxisY.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY.MinorTickMark.Enabled = True
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY.Title = " (°C) / (F)"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Arial", 10.0!)
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea2.BackColor = System.Drawing.Color.Linen
        ChartArea2.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea2.BackSecondaryColor = System.Drawing.Color.WhiteSmoke
        ChartArea2.BorderColor = System.Drawing.Color.Sienna
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.BorderWidth = 2
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowOffset = 2
        Me.Temperaturareal.ChartAreas.Add(ChartArea2)
        Me.Temperaturareal.Location = New System.Drawing.Point(0, 635)
        Me.Temperaturareal.Name = "Temperaturareal"
        Me.Temperaturareal.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Blue
        Series2.Name = "Temperatur"
        Me.Temperaturareal.Series.Add(Series2)
        Me.Temperaturareal.Size = New System.Drawing.Size(666, 159)
        Me.Temperaturareal.TabIndex = 21
        Title2.Font = New System.Drawing.Font("Square721 BT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Temperatur"
        Title2.ShadowColor = System.Drawing.Color.Gray
        Title2.ShadowOffset = 1
        Title2.Text = "Evvedex Core-Temperatur"
        Me.Temperaturareal.Titles.Add(Title2)
        '
        'Speedareal
        '
        Me.Speedareal.BackColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Interval = 0R
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisY.MinorGrid.Enabled = True
        ChartArea3.AxisY.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY.MinorTickMark.Enabled = True
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY.Title = "km/h / mph"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Arial", 10.0!)
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea3.BackColor = System.Drawing.Color.Linen
        ChartArea3.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea3.BackSecondaryColor = System.Drawing.Color.WhiteSmoke
        ChartArea3.BorderColor = System.Drawing.Color.Sienna
        ChartArea3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.BorderWidth = 2
        ChartArea3.Name = "ChartArea1"
        ChartArea3.ShadowOffset = 2
        Me.Speedareal.ChartAreas.Add(ChartArea3)
        Me.Speedareal.Location = New System.Drawing.Point(0, 243)
        Me.Speedareal.Name = "Speedareal"
        Me.Speedareal.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Name = "Flughöhe"
        Me.Speedareal.Series.Add(Series3)
        Me.Speedareal.Size = New System.Drawing.Size(666, 225)
        Me.Speedareal.TabIndex = 22
        Title3.Font = New System.Drawing.Font("Square721 BT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Geschwindigkeit"
        Title3.ShadowColor = System.Drawing.Color.Gray
        Title3.ShadowOffset = 1
        Title3.Text = "Fluggeschwindigkeit/Speed"
        Me.Speedareal.Titles.Add(Title3)
        '
        'Satareal
        '
        Me.Satareal.BackColor = System.Drawing.Color.LightGray
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.MajorGrid.Interval = 0R
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MinorGrid.Enabled = True
        ChartArea4.AxisY.MinorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.MinorTickMark.Enabled = True
        ChartArea4.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.Title = "Anzahl / number"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea4.BackColor = System.Drawing.Color.Linen
        ChartArea4.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea4.BackSecondaryColor = System.Drawing.Color.WhiteSmoke
        ChartArea4.BorderColor = System.Drawing.Color.Sienna
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.BorderWidth = 2
        ChartArea4.Name = "ChartArea1"
        ChartArea4.ShadowOffset = 2
        Me.Satareal.ChartAreas.Add(ChartArea4)
        Me.Satareal.Location = New System.Drawing.Point(0, 470)
        Me.Satareal.Name = "Satareal"
        Me.Satareal.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Blue
        Series4.Name = "Flughöhe"
        Me.Satareal.Series.Add(Series4)
        Me.Satareal.Size = New System.Drawing.Size(666, 163)
        Me.Satareal.TabIndex = 24
        Title4.Font = New System.Drawing.Font("Square721 BT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Satelliten"
        Title4.ShadowColor = System.Drawing.Color.Gray
        Title4.ShadowOffset = 1
        Title4.Text = "Satelliten"
        Me.Satareal.Titles.Add(Title4)
        '
        'STAT_All
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 795)
        Me.Controls.Add(Me.Satareal)
        Me.Controls.Add(Me.Speedareal)
        Me.Controls.Add(Me.Temperaturareal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Allareal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(683, 834)
        Me.MinimumSize = New System.Drawing.Size(683, 834)
        Me.Name = "STAT_All"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "All"
        CType(Me.Allareal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temperaturareal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Speedareal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Satareal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Allareal As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Temperaturareal As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Speedareal As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Satareal As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
