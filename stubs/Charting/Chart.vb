' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono ships that assembly as an
' empty shell, and NuGet serves none for net48. It holds only the types and members that Waves
' uses. The Chart plots its series itself: both ranges fit all points of all series, Spline series
' are lines through their points, FastPoint series are markers, the axis grids are drawn as set, and
' with Enable3D the plot is tilted by Rotation and Inclination. Legends, annotations and the border
' skin only keep their values.

Public Enum SeriesChartType
    FastPoint
    Spline
End Enum

Public Enum ChartValueType
    [Double]
End Enum

Public Enum MarkerStyle
    Circle
End Enum

Public Enum ChartDashStyle
    Solid
    Dot
End Enum

Public Class Chart
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Public ReadOnly Property Series As New SeriesCollection(Me)
    Public ReadOnly Property ChartAreas As New ChartAreaCollection(Me)
    ''' <summary>
    ''' Titles here can only be indexed by position, while the library's TitleCollection also finds
    ''' a title by its name.
    ''' </summary>
    Public ReadOnly Property Titles As New Collection(Of Title)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Annotations As New Collection(Of LineAnnotation)
    Public ReadOnly Property BorderSkin As New BorderSkin

    Public Sub New()
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
        BackColor = Color.White
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim top As Single = 4
        For Each t As Title In Titles
            If t.Visible Then
                Dim f As Font = If(t.Font, Font)
                g.DrawString(t.Text, f, Brushes.Black, 44, top)
                top += f.Height
            End If
        Next
        If ChartAreas.Count = 0 Then Return
        Dim area As ChartArea = ChartAreas(0)
        Dim plot As New RectangleF(44, top + 6, Width - 56, Height - top - 30)
        If plot.Width < 10 Or plot.Height < 10 Then Return

        ' Both ranges fit every point of every series.
        Dim xmin As Double = Double.MaxValue, xmax As Double = Double.MinValue
        Dim ymin As Double = Double.MaxValue, ymax As Double = Double.MinValue
        For Each s As Series In Series
            For Each p As PointF In s.Points
                xmin = Math.Min(xmin, p.X) : xmax = Math.Max(xmax, p.X)
                ymin = Math.Min(ymin, p.Y) : ymax = Math.Max(ymax, p.Y)
            Next
        Next
        If xmin > xmax Then xmin = 0 : xmax = 1 : ymin = 0 : ymax = 1
        If xmax - xmin < 0.000001 Then xmin -= 1 : xmax += 1
        If ymax - ymin < 0.000001 Then ymin -= 1 : ymax += 1

        Dim style As ChartArea3DStyle = area.Area3DStyle
        Dim rot As Double = style.Rotation * Math.PI / 180, inc As Double = style.Inclination * Math.PI / 180
        ' Maps a value and a depth (-1 to 1) into the plot, turned and tilted when 3D is on.
        Dim map = Function(x As Double, y As Double, depth As Double) As PointF
                      Dim u As Double = (x - xmin) / (xmax - xmin) * 2 - 1
                      Dim v As Double = (y - ymin) / (ymax - ymin) * 2 - 1
                      If style.Enable3D Then
                          Dim w As Double = -u * Math.Sin(rot) + depth * Math.Cos(rot)
                          u = (u * Math.Cos(rot) + depth * Math.Sin(rot)) * 0.6
                          v = (v * Math.Cos(inc) + w * Math.Sin(inc)) * 0.6
                      End If
                      Return New PointF(CSng(plot.X + (u + 1) / 2 * plot.Width), CSng(plot.Bottom - (v + 1) / 2 * plot.Height))
                  End Function

        g.DrawPolygon(Pens.Gray, {map(xmin, ymin, 0), map(xmax, ymin, 0), map(xmax, ymax, 0), map(xmin, ymax, 0)})
        For Each grid As Grid In {area.AxisX.MinorGrid, area.AxisY.MinorGrid, area.AxisX.MajorGrid, area.AxisY.MajorGrid}
            If Not grid.Enabled Then Continue For
            Dim isX As Boolean = grid Is area.AxisX.MinorGrid Or grid Is area.AxisX.MajorGrid
            Dim lo As Double = If(isX, xmin, ymin), hi As Double = If(isX, xmax, ymax)
            Dim stepSize As Double = NiceStep(hi - lo)
            Dim major As Boolean = grid Is area.AxisX.MajorGrid Or grid Is area.AxisY.MajorGrid
            If Not major Then stepSize /= 5
            Using pen As New Pen(grid.LineColor)
                If grid.LineDashStyle = ChartDashStyle.Dot Then pen.DashStyle = DashStyle.Dot
                For k As Double = Math.Ceiling(lo / stepSize) To Math.Floor(hi / stepSize)
                    Dim a As Double = k * stepSize
                    Dim p1 As PointF = If(isX, map(a, ymin, 0), map(xmin, a, 0))
                    Dim p2 As PointF = If(isX, map(a, ymax, 0), map(xmax, a, 0))
                    g.DrawLine(pen, p1, p2)
                    If major Then
                        Dim label As String = Math.Round(a, 6).ToString()
                        Dim size As SizeF = g.MeasureString(label, Font)
                        If isX Then
                            g.DrawString(label, Font, Brushes.Black, p1.X - size.Width / 2, p1.Y + 2)
                        Else
                            g.DrawString(label, Font, Brushes.Black, p1.X - size.Width - 2, p1.Y - size.Height / 2)
                        End If
                    End If
                Next
            End Using
        Next

        Dim palette() As Color = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Crimson, Color.Gray}
        For i As Integer = 0 To Series.Count - 1
            Dim s As Series = Series(i)
            Dim depth As Double = If(Series.Count > 1, i / (Series.Count - 1) - 0.5, 0) * 0.6
            Dim color As Color = If(s.Color.IsEmpty, palette(i Mod palette.Length), s.Color)
            Dim pts As New List(Of PointF)
            For Each p As PointF In s.Points
                pts.Add(map(p.X, p.Y, depth))
            Next
            If s.ChartType = SeriesChartType.Spline Then
                If pts.Count > 1 Then
                    Using pen As New Pen(color, 2)
                        g.DrawLines(pen, pts.ToArray())
                    End Using
                End If
            Else
                Using brush As New SolidBrush(color)
                    For Each p As PointF In pts
                        g.FillEllipse(brush, p.X - s.MarkerSize / 2.0F, p.Y - s.MarkerSize / 2.0F, s.MarkerSize, s.MarkerSize)
                    Next
                End Using
            End If
        Next
    End Sub

    ' A step of 1, 2 or 5 times a power of ten that cuts the range into about five parts.
    Private Shared Function NiceStep(ByVal range As Double) As Double
        Dim raw As Double = range / 5
        Dim power As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
        For Each m As Double In {1, 2, 5}
            If m * power >= raw Then Return m * power
        Next
        Return 10 * power
    End Function
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)
    Private ReadOnly owner As Control

    Friend Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
        item.Points.Owner = owner
        MyBase.InsertItem(index, item)
        owner.Invalidate()
    End Sub
End Class

Public Class ChartAreaCollection
    Inherits Collection(Of ChartArea)
    Private ReadOnly owner As Control

    Friend Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartArea
        Get
            For Each area As ChartArea In Me
                If area.Name = name Then Return area
            Next
            Throw New ArgumentException("No chart area named " & name)
        End Get
    End Property

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ChartArea)
        item.Area3DStyle.Owner = owner
        MyBase.InsertItem(index, item)
    End Sub
End Class

Public Class DataPointCollection
    Inherits Collection(Of PointF)
    Friend Owner As Control

    ' Points that are not finite numbers cannot be placed on the plot, so they are left out.
    Public Sub AddXY(ByVal x As Double, ByVal y As Double)
        If Double.IsNaN(x + y) Or Double.IsInfinity(x + y) Then Return
        ' The point is kept as a single-precision PointF and no index is returned. The library's
        ' AddXY stores a DataPoint with Double values and returns the new point's index.
        Add(New PointF(CSng(x), CSng(y)))
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As PointF)
        MyBase.InsertItem(index, item)
        Owner?.Invalidate()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        Owner?.Invalidate()
    End Sub
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public Property Legend As String
    Public Property ChartType As SeriesChartType
    Public Property IsVisibleInLegend As Boolean = True
    Public Property YValueType As ChartValueType
    Public Property MarkerStyle As MarkerStyle
    Public Property MarkerSize As Integer = 5
    Public Property YValuesPerPoint As Integer = 1
    Public Property Color As Color
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class ChartArea
    Public Property Name As String
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
    Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
End Class

Public Class ChartArea3DStyle
    Friend Owner As Control
    Private enable As Boolean
    Private rotate As Integer = 30
    Private incline As Integer = 30

    Public Property Enable3D As Boolean
        Get
            Return enable
        End Get
        Set(ByVal value As Boolean)
            enable = value : Owner?.Invalidate()
        End Set
    End Property

    Public Property Rotation As Integer
        Get
            Return rotate
        End Get
        Set(ByVal value As Integer)
            ' Any angle is stored here, while the library rejects a Rotation outside -180 to 180
            ' with an ArgumentOutOfRangeException.
            rotate = value : Owner?.Invalidate()
        End Set
    End Property

    Public Property Inclination As Integer
        Get
            Return incline
        End Get
        Set(ByVal value As Integer)
            ' Any angle is stored here, while the library rejects an Inclination outside -90 to 90
            ' with an ArgumentOutOfRangeException.
            incline = value : Owner?.Invalidate()
        End Set
    End Property
End Class

Public Class Axis
    Public ReadOnly Property MajorGrid As New Grid With {.Enabled = True}
    Public ReadOnly Property MinorGrid As New Grid
End Class

Public Class Grid
    Public Property Enabled As Boolean
    Public Property LineColor As Color = Color.Black
    Public Property LineDashStyle As ChartDashStyle
End Class

Public Class Title
    Public Property Name As String
    Public Property Text As String
    Public Property Font As Font
    Public Property Alignment As ContentAlignment
    Public Property DockedToChartArea As String
    Public Property Visible As Boolean = True
End Class

Public Class Legend
    Public Property Name As String
    Public Property Enabled As Boolean = True
End Class

Public Class LineAnnotation
    Public Property Name As String
    Public Property LineColor As Color
End Class

Public Class BorderSkin
    Public Property BorderColor As Color
End Class
