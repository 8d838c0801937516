' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's assembly throws NotImplementedException).
' A Chart holds series (found by name) with their points, and draws its series plainly: each series'
' points joined by lines scaled into the client area.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Global.System.Windows.Forms.Control

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.OrangeRed, Color.ForestGreen, Color.DarkViolet, Color.Goldenrod, Color.Teal}

        Public ReadOnly Property Series As New SeriesCollection(Me)

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Private Shared Function IsDrawn(p As DataPoint) As Boolean
            Return p.YValues.Length > 0 AndAlso Not Double.IsNaN(p.XValue) AndAlso Not Double.IsNaN(p.YValues(0)) AndAlso
                Not Double.IsInfinity(p.XValue) AndAlso Not Double.IsInfinity(p.YValues(0))
        End Function

        ''' <summary>
        ''' Every series is drawn as a plain line on one shared scale, with no chart areas, legend
        ''' or grid, unlike the library, which draws each series by its chart type inside its chart
        ''' area.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim plot As New Rectangle(50, 8, Width - 60, Height - 32)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            g.DrawRectangle(Pens.Gray, plot)
            Dim all = Series.SelectMany(Function(s) s.Points).Where(AddressOf IsDrawn).ToList()
            If all.Count = 0 Then Return
            Dim x0 = all.Min(Function(p) p.XValue), x1 = all.Max(Function(p) p.XValue)
            Dim y0 = all.Min(Function(p) p.YValues(0)), y1 = all.Max(Function(p) p.YValues(0))
            If x1 = x0 Then x1 = x0 + 1
            If y1 = y0 Then y1 = y0 + 1
            g.DrawString(y1.ToString("G4"), Font, Brushes.Black, 2, plot.Top)
            g.DrawString(y0.ToString("G4"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            g.DrawString(x0.ToString("G4"), Font, Brushes.Black, plot.Left, plot.Bottom + 2)
            g.DrawString(x1.ToString("G4"), Font, Brushes.Black, plot.Right - 40, plot.Bottom + 2)
            For i = 0 To Series.Count - 1
                Dim s = Series(i)
                Dim c = Palette(i Mod Palette.Length)
                Dim pts = s.Points.Where(AddressOf IsDrawn).Select(Function(p) New PointF(
                    plot.Left + CSng((p.XValue - x0) / (x1 - x0) * plot.Width),
                    plot.Bottom - CSng((p.YValues(0) - y0) / (y1 - y0) * plot.Height))).ToArray()
                ' The pen is always solid, so BorderDashStyle is ignored here, unlike the library,
                ' which dashes the line by that style.
                Using pen As New Pen(c), brush As New SolidBrush(c)
                    If pts.Length = 1 Then
                        g.FillEllipse(brush, pts(0).X - 3, pts(0).Y - 3, 6, 6)
                    ElseIf pts.Length > 1 Then
                        g.DrawLines(pen, pts)
                    End If
                End Using
            Next
        End Sub
    End Class

    ''' <summary>The series of a chart, also found by name; adding one redraws the chart.</summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                ' A missing name throws InvalidOperationException from First here, where the
                ' library's collection throws ArgumentException.
                Return Me.First(Function(e) e.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Chart = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Friend Chart As Chart
        Public ReadOnly Property Points As New DataPointCollection(Me)
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    ''' <summary>The points of a series; a change redraws the chart that holds the series.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Chart?.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {}
    End Class

    Public Class StripLine
    End Class

    Public Class LegendItem
    End Class

    Public Class VerticalLineAnnotation
    End Class

    Public Enum ChartDashStyle
        Solid
    End Enum

    Public Enum MarkerStyle
        None
    End Enum
End Namespace
