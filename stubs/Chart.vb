' Stand-in for the framework's System.Windows.Forms.DataVisualization.Charting chart, which throws
' NotImplementedException under Mono. It keeps only the members that Aero calls: it holds the points
' it is given, sorts them, and paints them as a line within its axes and their titles.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum PointSortOrder
        Ascending
        Descending
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property DataManipulator As New DataManipulator
        Public Property DataSource As Object

        Public Sub New()
            Series = New SeriesCollection(Me)
            ChartAreas = New ChartAreaCollection(Me)
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Only ChartAreas(0) is drawn, every series is plotted on it as a blue polyline whatever
        ''' its ChartType, and Legends are never drawn; the library chart instead draws each chart
        ''' area, uses each series' own type and palette colour, and shows its legends.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim area = ChartAreas(0)
            Dim g = e.Graphics
            Dim plot As New Rectangle(60, 20, Math.Max(Width - 80, 10), Math.Max(Height - 70, 10))
            Dim points As New List(Of DataPoint)
            For Each s In Series
                points.AddRange(s.Points)
            Next
            ' IsMarginVisible is ignored here, so each axis ends exactly at the data extremes,
            ' unlike the library, which pads the range when that flag is set.
            Dim xs = area.AxisX.Range(points.Select(Function(p) p.XValue))
            Dim ys = area.AxisY.Range(points.Select(Function(p) p.YValues(0)))
            Dim toScreen = Function(x As Double, y As Double) New PointF(
                CSng(plot.Left + (x - xs(0)) / (xs(1) - xs(0)) * plot.Width),
                CSng(plot.Bottom - (y - ys(0)) / (ys(1) - ys(0)) * plot.Height))

            Using gridPen As New Pen(area.AxisX.MajorGrid.LineColor), textBrush As New SolidBrush(ForeColor)
                For Each x In area.AxisX.Ticks(xs)
                    Dim p = toScreen(x, ys(0))
                    g.DrawLine(gridPen, p.X, plot.Top, p.X, plot.Bottom)
                    g.DrawString(x.ToString(area.AxisX.LabelStyle.Format), Font, textBrush, p.X - 10, plot.Bottom + 2)
                Next
                gridPen.Color = area.AxisY.MajorGrid.LineColor
                For Each y In area.AxisY.Ticks(ys)
                    Dim p = toScreen(xs(0), y)
                    g.DrawLine(gridPen, plot.Left, p.Y, plot.Right, p.Y)
                    g.DrawString(y.ToString(area.AxisY.LabelStyle.Format), Font, textBrush, 2, p.Y - 6)
                Next
                g.DrawRectangle(Pens.Black, plot)
                g.DrawString(area.AxisX.Title, Font, textBrush, plot.Left + plot.Width \ 2 - 20, plot.Bottom + 20)
                g.DrawString(area.AxisY.Title, Font, textBrush, 2, 2)
            End Using

            g.SetClip(plot)
            For Each s In Series
                If s.Points.Count > 1 Then
                    g.DrawLines(Pens.Blue, s.Points.Select(Function(p) toScreen(p.XValue, p.YValues(0))).ToArray())
                End If
            Next
        End Sub
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)

        Public Overloads Function Add(name As String) As Legend
            Dim legend As New Legend With {.Name = name}
            Add(legend)
            Return legend
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function
    End Class

    ''' <summary>Chart parts found by name; emptying the collection redraws the chart.</summary>
    Public Class NamedCollection(Of T)
        Inherits Collection(Of T)
        Protected ReadOnly Owner As Chart
        Private ReadOnly PartName As Func(Of T, String)

        Friend Sub New(owner As Chart, partName As Func(Of T, String))
            Me.Owner = owner
            Me.PartName = partName
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.First(Function(part) PartName(part) = name)
            End Get
        End Property

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits NamedCollection(Of Series)

        Friend Sub New(owner As Chart)
            MyBase.New(owner, Function(s) s.Name)
        End Sub

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits NamedCollection(Of ChartArea)

        Friend Sub New(owner As Chart)
            MyBase.New(owner, Function(a) a.Name)
        End Sub

        Public Overloads Function Add(name As String) As ChartArea
            Dim area As New ChartArea(name, Owner)
            Add(area)
            Return area
        End Function
    End Class

    Public Class ChartArea
        Public ReadOnly Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Private ReadOnly Owner As Chart

        Friend Sub New(name As String, owner As Chart)
            Me.Name = name
            Me.Owner = owner
        End Sub

        ''' <summary>Redraws the chart; an axis whose Minimum or Maximum is NaN follows the points.</summary>
        Public Sub RecalculateAxesScale()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property Interval As Double
        Public Property IsMarginVisible As Boolean
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid

        ' The lower and upper ends of the axis: the set values, else those of the points.
        Friend Function Range(values As IEnumerable(Of Double)) As Double()
            Dim low = If(Double.IsNaN(Minimum), If(values.Any(), values.Min(), 0), Minimum)
            Dim high = If(Double.IsNaN(Maximum), If(values.Any(), values.Max(), 1), Maximum)
            If high <= low Then high = low + 1
            Return {low, high}
        End Function

        ' The grid values from the lower end up by the interval (a fifth of the range when unset).
        Friend Iterator Function Ticks(range As Double()) As IEnumerable(Of Double)
            ' With Interval unset this stub cuts the range into five equal steps, while the
            ' library chooses rounded automatic intervals.
            Dim stepSize = If(Interval > 0 AndAlso (range(1) - range(0)) / Interval <= 100, Interval, (range(1) - range(0)) / 5)
            For i = 0 To CInt(Math.Floor((range(1) - range(0)) / stepSize + 0.000001))
                Yield range(0) + i * stepSize
            Next
        End Function
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class DataManipulator
        ''' <summary>Sorts the series' points by their "X" value, or else by their Y value.</summary>
        Public Sub Sort(order As PointSortOrder, sortBy As String, series As Series)
            ' Any sortBy other than "X", "Y2" included, sorts by the first Y value in this stub,
            ' whereas the library sorts by the value it names.
            Dim key As Func(Of DataPoint, Double) = If(sortBy = "X", Function(p As DataPoint) p.XValue, Function(p As DataPoint) p.YValues(0))
            Dim sorted = If(order = PointSortOrder.Ascending, series.Points.OrderBy(key), series.Points.OrderByDescending(key)).ToList()
            series.Points.Clear()
            series.Points.AddRange(sorted)
        End Sub
    End Class
End Namespace
