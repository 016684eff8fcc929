' Stand-in for the chart control of System.Windows.Forms.DataVisualization.Charting (Chart with its
' chart areas, series, legends and titles), whose Mono build throws NotImplementedException on
' ChartAreas.Add and Series.Add. It holds what the seven diagram forms set and paints each series'
' points as a line in its colour over its chart area (x by point order, y from the smallest to the
' largest value), with the titles, the axis titles and a legend of the series' names.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            Series = New SeriesCollection(Me)
        End Sub

        ''' <summary>
        ''' Every legend is drawn in a row at the top, under the titles, whatever its Docking,
        ''' Alignment or IsDockedInsideChartArea say, unlike the library, which places a legend by
        ''' Docking, on the right by default.
        ''' </summary>
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Titles As New Collection(Of Title)
        Public Property Palette As ChartColorPalette

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Titles and legends stack from the top; the chart areas share the rest from top to bottom.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim Rest As Rectangle = ClientRectangle
            Dim Mitte As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}

            For Each t As Title In Titles
                Dim f As Font = If(t.Font, Font)
                g.DrawString(t.Text, f, Brushes.Black, New Rectangle(Rest.X, Rest.Y + 4, Rest.Width, f.Height), Mitte)
                Rest = New Rectangle(Rest.X, Rest.Y + f.Height + 8, Rest.Width, Rest.Height - f.Height - 8)
            Next

            For Each lg As Legend In Legends
                Dim Breite As Integer = 0
                For Each s As Series In Series
                    If s.Legend = lg.Name Then Breite += 30 + CInt(g.MeasureString(s.Name, Font).Width)
                Next
                Dim x As Integer = Rest.X + (Rest.Width - Breite) \ 2
                Using b As New SolidBrush(lg.BackColor)
                    g.FillRectangle(b, x - 4, Rest.Y, Breite + 8, Font.Height + 6)
                End Using
                For Each s As Series In Series
                    If s.Legend = lg.Name Then
                        Dim y As Integer = Rest.Y + 3 + Font.Height \ 2
                        Using p As New Pen(s.Color, 3)
                            g.DrawLine(p, x, y, x + 16, y)
                        End Using
                        g.DrawString(s.Name, Font, Brushes.Black, x + 20, Rest.Y + 3)
                        x += 30 + CInt(g.MeasureString(s.Name, Font).Width)
                    End If
                Next
                Rest = New Rectangle(Rest.X, Rest.Y + Font.Height + 10, Rest.Width, Rest.Height - Font.Height - 10)
            Next

            For n As Integer = 0 To ChartAreas.Count - 1
                Dim h As Integer = Rest.Height \ ChartAreas.Count
                ZeichneBereich(g, ChartAreas(n), New Rectangle(Rest.X, Rest.Y + n * h, Rest.Width, h), Mitte)
            Next
        End Sub

        ' The axis titles sit at the left and bottom edge, the smallest and largest value and the
        ' first and last point's label beside the plot.
        Private Sub ZeichneBereich(g As Graphics, a As ChartArea, Feld As Rectangle, Mitte As StringFormat)
            Dim Reihen As New List(Of Series)
            Dim Anzahl As Integer = 0
            Dim Min As Double = Double.MaxValue
            Dim Max As Double = Double.MinValue
            For Each s As Series In Series
                If s.ChartArea = a.Name Then
                    Reihen.Add(s)
                    If s.Points.Count > Anzahl Then Anzahl = s.Points.Count
                    For Each pt As DataPoint In s.Points
                        Min = Math.Min(Min, pt.YValues(0))
                        Max = Math.Max(Max, pt.YValues(0))
                    Next
                End If
            Next
            ' The y scale runs exactly from the smallest to the largest value, widened by one each
            ' way when they are equal (all points at 5 give 4 to 6), unlike the library, which
            ' rounds its axis to intervals and by default starts it from zero.
            If Anzahl = 0 Then Min = 0 : Max = 1
            If Max = Min Then Min -= 1 : Max += 1

            Dim fx As Font = If(a.AxisX.TitleFont, Font)
            Dim fy As Font = If(a.AxisY.TitleFont, Font)
            Dim Rand As Integer = CInt(Math.Max(g.MeasureString(Min.ToString("0.##"), Font).Width, g.MeasureString(Max.ToString("0.##"), Font).Width))
            Dim Plot As New Rectangle(Feld.X + fy.Height + Rand + 8, Feld.Y + 6, 0, 0)
            Plot.Width = Feld.Right - 14 - Plot.X
            Plot.Height = Feld.Bottom - fx.Height - Font.Height - 8 - Plot.Y
            If Plot.Width < 2 OrElse Plot.Height < 2 Then Return

            Using b As New SolidBrush(a.BackColor)
                g.FillRectangle(b, Plot)
            End Using
            Using p As New Pen(a.BorderColor, a.BorderWidth)
                g.DrawRectangle(p, Plot)
            End Using
            Using b As New SolidBrush(a.AxisX.TitleForeColor)
                g.DrawString(a.AxisX.Title, fx, b, New Rectangle(Plot.X, Feld.Bottom - fx.Height - 2, Plot.Width, fx.Height), Mitte)
            End Using
            Using b As New SolidBrush(a.AxisY.TitleForeColor)
                g.TranslateTransform(Feld.X + 2 + fy.Height \ 2, Plot.Y + Plot.Height \ 2)
                g.RotateTransform(-90)
                g.DrawString(a.AxisY.Title, fy, b, New Rectangle(-Plot.Height \ 2, -fy.Height \ 2, Plot.Height, fy.Height), Mitte)
                g.ResetTransform()
            End Using
            g.DrawString(Max.ToString("0.##"), Font, Brushes.Black, Plot.X - Rand - 4, Plot.Y)
            g.DrawString(Min.ToString("0.##"), Font, Brushes.Black, Plot.X - Rand - 4, Plot.Bottom - Font.Height)

            For Each s As Series In Reihen
                ' Only the first and last labels of the first series with the most points are
                ' written, unlike the library, which labels the x axis at intervals along its
                ' length.
                If s.Points.Count = Anzahl AndAlso Anzahl > 0 Then
                    g.DrawString(s.Points(0).AxisLabel, Font, Brushes.Black, Plot.X, Plot.Bottom + 2)
                    Dim Letzter As String = s.Points(Anzahl - 1).AxisLabel
                    g.DrawString(Letzter, Font, Brushes.Black, Plot.Right - g.MeasureString(Letzter, Font).Width, Plot.Bottom + 2)
                    Exit For
                End If
            Next

            For Each s As Series In Reihen
                If s.Points.Count > 1 Then
                    Dim Punkte(s.Points.Count - 1) As PointF
                    For i As Integer = 0 To s.Points.Count - 1
                        Punkte(i) = New PointF(CSng(Plot.X + i * Plot.Width / (Anzahl - 1)),
                                               CSng(Plot.Bottom - (s.Points(i).YValues(0) - Min) * Plot.Height / (Max - Min)))
                    Next
                    Using p As New Pen(s.Color, s.BorderWidth)
                        g.DrawLines(p, Punkte)
                    End Using
                End If
            Next
        End Sub

    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Property BackColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color = Color.Black
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer = 1
        Public Property ShadowOffset As Integer
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property LineColor As Color
        Public Property LogarithmBase As Double
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property ScaleBreakStyle As New AxisScaleBreakStyle
        Public Property Title As String
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
    End Class

    Public Class Grid
        ''' <summary>
        ''' Enabled starts False here and no grid or tick mark is ever drawn, whatever these
        ''' properties say, unlike the library, where the major grid is on by default.
        ''' </summary>
        Public Property Enabled As Boolean
        Public Property Interval As Double
        Public Property LineColor As Color
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class AxisScaleBreakStyle
        Public Property LineColor As Color
    End Class

    Public Class Legend
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color
        Public Property Docking As Docking
        Public Property IsDockedInsideChartArea As Boolean
        Public Property ItemColumnSeparator As LegendSeparatorStyle
        Public Property MaximumAutoSize As Single
        Public Property Name As String
        Public Property ShadowOffset As Integer
        Public Property TitleForeColor As Color
        Public Property TitleSeparator As LegendSeparatorStyle
        Public Property TitleSeparatorColor As Color
    End Class

    Public Class Title
        Public Property Font As Font
        Public Property Name As String
        Public Property ShadowColor As Color
        Public Property ShadowOffset As Integer
        Public Property Text As String
    End Class

    Public Class Series
        Public Property BorderWidth As Integer = 1
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property Font As Font
        Public Property Legend As String
        Public Property Name As String
        Public Property YValuesPerPoint As Integer
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ' Series added to a chart let their points repaint it.
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly Diagramm As Chart

        Friend Sub New(Diagramm As Chart)
            Me.Diagramm = Diagramm
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Points.Diagramm = Diagramm
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Diagramm As Chart

        ' The x value becomes the point's label; points are placed by their order.
        Public Sub AddXY(xValue As Object, yValue As Object)
            ' A numeric x value is only a label here too, unlike the library, which places such a
            ' point at that x value.
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValues = {CDbl(yValue)}})
        End Sub

        Public Sub Invalidate()
            If Diagramm IsNot Nothing Then Diagramm.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Enum AxisEnabled
        [True]
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum ChartDashStyle
        Solid
    End Enum

    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Enum GradientStyle
        HorizontalCenter
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum LegendSeparatorStyle
        Line
        DoubleLine
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

End Namespace
