<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Satelliten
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
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Satelliten))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sats = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Sats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Evvedex Viewer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "©2017 J.Beispiel"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sats
        '
        Me.Sats.BackColor = System.Drawing.Color.LightGray
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.MajorGrid.Interval = 0R
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisX.MinorTickMark.Enabled = True
        ChartArea5.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea5.AxisX.Title = "Zeit/time ( mm:ss )"
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea5.AxisY.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY.LogarithmBase = 2R
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.MinorTickMark.Enabled = True
        ChartArea5.AxisY.ScaleBreakStyle.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisY.Title = "Anzahl / number"
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.TitleForeColor = System.Drawing.Color.Sienna
        ChartArea5.BackColor = System.Drawing.Color.Linen
        ChartArea5.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
        ChartArea5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea5.BorderWidth = 2
        ChartArea5.Name = "ChartArea1"
        ChartArea5.ShadowOffset = 2
        Me.Sats.ChartAreas.Add(ChartArea5)
        Me.Sats.Dock = System.Windows.Forms.DockStyle.Fill
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend5.IsDockedInsideChartArea = False
        Legend5.ItemColumnSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.DoubleLine
        Legend5.MaximumAutoSize = 100.0!
        Legend5.Name = "Legend1"
        Legend5.ShadowOffset = 1
        Me.Sats.Legends.Add(Legend5)
        Me.Sats.Location = New System.Drawing.Point(0, 0)
        Me.Sats.Name = "Sats"
        Me.Sats.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series5.BorderWidth = 3
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Blue
        Series5.Legend = "Legend1"
        Series5.Name = "Satelliten"
        Series5.YValuesPerPoint = 2
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.Name = "mindestens/at least"
        Me.Sats.Series.Add(Series5)
        Me.Sats.Series.Add(Series6)
        Me.Sats.Size = New System.Drawing.Size(742, 344)
        Me.Sats.TabIndex = 10
        Title5.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title5.Name = "Title1"
        Title5.ShadowColor = System.Drawing.Color.Gray
        Title5.ShadowOffset = 1
        Title5.Text = "Satelliten"
        Me.Sats.Titles.Add(Title5)
        '
        'Satelliten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 344)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Sats)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(758, 383)
        Me.Name = "Satelliten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satelliten"
        CType(Me.Sats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Sats As DataVisualization.Charting.Chart
End Class
