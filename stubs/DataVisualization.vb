' Stand-in for the chart control of System.Windows.Forms.DataVisualization. Mono's assembly is an
' unfinished skeleton: Chart.BeginInit and EndInit and adding a chart area, legend or series throw
' NotImplementedException, so a form holding a chart can't even be made, and nothing is drawn.
' This chart keeps its areas, legends, series and points, and draws each series as a line through
' its points, scaled to the points, with the axis titles.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line = 3
        Spline = 4
    End Enum

    Public Enum Docking
        Bottom = 2
    End Enum

    Public Enum ChartColorPalette
        None = 0
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
        Dash = 1
        DashDot = 2
        DashDotDot = 3
        Dot = 4
        Solid = 5
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property Palette As ChartColorPalette

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The plot frame with the axis ranges and titles, and each series as a line through its points.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim plot As New Rectangle(60, 10, Math.Max(Width - 75, 10), Math.Max(Height - 80, 10))
            Dim todos = Series.SelectMany(Function(s) s.Points).ToList()
            Dim xMin As Double = 0, xMax As Double = 1, yMin As Double = 0, yMax As Double = 1
            If todos.Count > 0 Then
                xMin = todos.Min(Function(p) p.XValue) : xMax = todos.Max(Function(p) p.XValue)
                yMin = Math.Min(0, todos.Min(Function(p) p.YValues(0))) : yMax = todos.Max(Function(p) p.YValues(0))
                If xMax = xMin Then xMax = xMin + 1
                If yMax = yMin Then yMax = yMin + 1
            End If
            g.DrawRectangle(Pens.Black, plot)
            g.DrawString(xMin.ToString("0.###"), Font, Brushes.Black, plot.Left, plot.Bottom + 2)
            g.DrawString(xMax.ToString("0.###"), Font, Brushes.Black, plot.Right - g.MeasureString(xMax.ToString("0.###"), Font).Width, plot.Bottom + 2)
            g.DrawString(yMax.ToString("0.###"), Font, Brushes.Black, 20, plot.Top)
            g.DrawString(yMin.ToString("0.###"), Font, Brushes.Black, 20, plot.Bottom - Font.Height)
            If ChartAreas.Count > 0 Then
                Dim tituloX As String = ChartAreas(0).AxisX.Title, tituloY As String = ChartAreas(0).AxisY.Title
                g.DrawString(tituloX, Font, Brushes.Black, plot.Left + (plot.Width - g.MeasureString(tituloX, Font).Width) / 2, plot.Bottom + 2)
                Dim estado = g.Save()
                g.TranslateTransform(2, plot.Top + (plot.Height + g.MeasureString(tituloY, Font).Width) / 2)
                g.RotateTransform(-90)
                g.DrawString(tituloY, Font, Brushes.Black, 0, 0)
                g.Restore(estado)
            End If
            For Each s As Series In Series
                Dim pontos = s.Points.Select(Function(p) New PointF(CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                                                                    CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height))).ToArray()
                If pontos.Length < 2 Then Continue For
                Using caneta As New Pen(If(s.Color.IsEmpty, Color.Black, s.Color), Math.Max(s.BorderWidth, 1))
                    caneta.DashStyle = If(s.BorderDashStyle = ChartDashStyle.Dash, DashStyle.Dash,
                                       If(s.BorderDashStyle = ChartDashStyle.DashDot, DashStyle.DashDot,
                                       If(s.BorderDashStyle = ChartDashStyle.DashDotDot, DashStyle.DashDotDot,
                                       If(s.BorderDashStyle = ChartDashStyle.Dot, DashStyle.Dot, DashStyle.Solid))))
                    If s.ChartType = SeriesChartType.Spline Then g.DrawCurve(caneta, pontos) Else g.DrawLines(caneta, pontos)
                End Using
            Next
        End Sub
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>Adding or clearing elements redraws the chart that holds them.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly chart As Chart

        Friend Sub New(ByVal owner As Chart)
            chart = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            chart.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Property BorderColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Title As String = ""
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Docking As Docking
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(ByVal xValue As Double, ByVal yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
            Return Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

End Namespace
