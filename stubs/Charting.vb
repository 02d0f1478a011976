' Stand-in for the chart control of System.Windows.Forms.DataVisualization. Mono's copy of that
' library leaves the control unbuilt (Chart.BeginInit throws NotImplementedException), so the forms
' that hold a chart could not open. Only the members the program uses; the chart draws each series
' as a line through its points, scaled to the points of all series.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line = 3
        Spline = 4
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property Palette As ChartColorPalette

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Unlike the real control, which also lays out labelled axis intervals, legends and the
        ''' border skin, this paint draws only a gray frame, the first area's axis titles and each
        ''' series of two or more points, with every series sharing one scale.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim points = Series.SelectMany(Function(s) s.Points).ToList()
            Dim plot As New Rectangle(40, 10, Width - 50, Height - 40)
            e.Graphics.DrawRectangle(Pens.Gray, plot)
            If ChartAreas.Count > 0 Then
                e.Graphics.DrawString(ChartAreas(0).AxisX.Title, Font, Brushes.Black, plot.Left, plot.Bottom + 4)
                e.Graphics.DrawString(ChartAreas(0).AxisY.Title, Font, Brushes.Black, 2, 0)
            End If
            If points.Count = 0 OrElse plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            Dim minX = points.Min(Function(p) p.XValue), maxX = points.Max(Function(p) p.XValue)
            Dim minY = points.Min(Function(p) p.YValues(0)), maxY = points.Max(Function(p) p.YValues(0))
            Dim spanX = If(maxX > minX, maxX - minX, 1), spanY = If(maxY > minY, maxY - minY, 1)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s In Series.Where(Function(x) x.Points.Count > 1)
                Dim line = s.Points.Select(Function(p) New PointF(CSng(plot.Left + (p.XValue - minX) / spanX * plot.Width),
                                                                  CSng(plot.Bottom - (p.YValues(0) - minY) / spanY * plot.Height))).ToArray()
                Using pen As New Pen(If(s.Color.IsEmpty, Color.Black, s.Color), s.BorderWidth)
                    If s.BorderDashStyle <> ChartDashStyle.NotSet AndAlso s.BorderDashStyle <> ChartDashStyle.Solid Then pen.DashStyle = CType(s.BorderDashStyle, DashStyle)
                    If s.ChartType = SeriesChartType.Spline Then e.Graphics.DrawCurve(pen, line) Else e.Graphics.DrawLines(pen, line)
                End Using
            Next
        End Sub
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BorderColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Title As String = ""
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Docking As Docking
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>
        ''' Takes a single Y value and returns nothing, whereas the real AddXY accepts several Y
        ''' values and returns the new point's index.
        ''' </summary>
        Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
            Add(New DataPoint With {.XValue = CDbl(xValue), .YValues = {CDbl(yValue)}})
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

End Namespace
