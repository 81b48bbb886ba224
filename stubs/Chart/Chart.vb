' A stand-in for System.Windows.Forms.DataVisualization's Chart, used where Mono's own throws
' NotImplementedException (from ChartAreas.Add). It keeps only the members DalveLin uses and paints
' plain line charts: the first chart area with every series, and a legend of series names.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dot
    End Enum

    Public Class DataPoint
        Public ReadOnly XValue As Double
        Public ReadOnly YValues As Double()

        Public Sub New(x As Double, y As Double)
            XValue = x
            YValues = {y}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly owner As Series

        Friend Sub New(owner As Series)
            Me.owner = owner
        End Sub

        ''' <summary>
        ''' Replaces the points with pairs (xs(i), ys(i)) of any numeric types, stopping at the end
        ''' of the shorter list.
        ''' </summary>
        Public Sub DataBindXY(xs As IEnumerable, ys As IEnumerable)
            Items.Clear()
            Dim yEnum = ys.GetEnumerator()
            For Each x In xs
                If Not yEnum.MoveNext() Then Exit For
                Items.Add(New DataPoint(Convert.ToDouble(x), Convert.ToDouble(yEnum.Current)))
            Next
            owner.Repaint()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            owner.Repaint()
        End Sub
    End Class

    Public Class Series
        Friend Owner As Chart

        Public Property Name As String = ""
        ' ChartArea and Legend name the area and legend the series belongs to; they are only
        ' stored, since the first area and the legend show every series.
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ' Line and FastLine both paint as a line through the points in order.
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.Black
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Friend Sub Repaint()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Dim found = Find(name)
                If found Is Nothing Then Throw New ArgumentException("No series is named '" & name & "'.")
                Return found
            End Get
        End Property

        ''' <summary>Makes a series with this name, adds it and returns it.</summary>
        Public Overloads Function Add(name As String) As Series
            Dim made As New Series With {.Name = name}
            Add(made)
            Return made
        End Function

        ' Names must be unique, as Series(name) finds the first match.
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            If item.Name <> "" AndAlso Find(item.Name) IsNot Nothing Then
                Throw New ArgumentException("A series named '" & item.Name & "' already exists.")
            End If
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Private Function Find(name As String) As Series
            For Each s In Me
                If s.Name = name Then Return s
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>Position and size in percent of the chart's client area.</summary>
    Public Class ElementPosition
        Public Property X As Single
        Public Property Y As Single
        ' The right fifth is left for the legend.
        Public Property Width As Single = 80
        Public Property Height As Single = 100
    End Class

    Public Class LabelStyle
        ''' <summary>Distance between labels; NaN uses the axis's Interval.</summary>
        Public Property Interval As Double = Double.NaN
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    ''' <summary>NaN leaves Interval, Minimum or Maximum to be worked out from the points.</summary>
    Public Class Axis
        Public Property Interval As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property LineWidth As Integer = 1
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()
    End Class

    ''' <summary>Only stored: nothing is drawn in 3D.</summary>
    Public Class ChartArea3DStyle
        Public Property IsRightAngleAxes As Boolean = True
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property Position As New ElementPosition()
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle()
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)()
        Public ReadOnly Property Legends As New Collection(Of Legend)()
        Public ReadOnly Property Series As SeriesCollection

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim g = e.Graphics
            Dim area = ChartAreas(0)
            Dim pos = area.Position
            Dim box As New RectangleF(ClientSize.Width * pos.X / 100, ClientSize.Height * pos.Y / 100,
                                      ClientSize.Width * pos.Width / 100, ClientSize.Height * pos.Height / 100)
            ' Room for the Y labels on the left and the X labels below.
            Dim plot = RectangleF.FromLTRB(box.Left + 50, box.Top + 10, box.Right - 10, box.Bottom - 25)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            Dim xLo = Double.MaxValue, xHi = Double.MinValue, yLo = Double.MaxValue, yHi = Double.MinValue
            For Each s In Series
                For Each p In s.Points
                    xLo = Math.Min(xLo, p.XValue) : xHi = Math.Max(xHi, p.XValue)
                    yLo = Math.Min(yLo, p.YValues(0)) : yHi = Math.Max(yHi, p.YValues(0))
                Next
            Next
            Dim xStep, yStep As Double
            FitAxis(area.AxisX, xLo, xHi, xStep)
            FitAxis(area.AxisY, yLo, yHi, yStep)

            Using textBrush As New SolidBrush(ForeColor)
                DrawAxis(g, textBrush, area.AxisX, plot, xLo, xHi, xStep, True)
                DrawAxis(g, textBrush, area.AxisY, plot, yLo, yHi, yStep, False)

                g.SmoothingMode = SmoothingMode.AntiAlias
                g.SetClip(RectangleF.Inflate(plot, 3, 3))
                For Each s In Series
                    If s.Points.Count < 2 Then Continue For
                    Dim pts(s.Points.Count - 1) As PointF
                    For i = 0 To pts.Length - 1
                        pts(i) = New PointF(Place(s.Points(i).XValue, xLo, xHi, plot, True),
                                            Place(s.Points(i).YValues(0), yLo, yHi, plot, False))
                    Next
                    Using pen As New Pen(s.Color, s.BorderWidth)
                        g.DrawLines(pen, pts)
                    End Using
                Next
                g.ResetClip()

                If Legends.Count = 0 Then Return
                Dim top = box.Top + 10
                For Each s In Series
                    Using swatch As New SolidBrush(s.Color)
                        g.FillRectangle(swatch, box.Right + 8, top + 2, 16, Font.Height - 4)
                    End Using
                    g.DrawString(s.Name, Font, textBrush, box.Right + 28, top)
                    top += Font.Height + 4
                Next
            End Using
        End Sub

        ' Sets lo..hi from the axis's Minimum and Maximum or, where those are NaN, from the points'
        ' range, started from zero and widened to whole grid steps with one step above the highest
        ' point; gridStep is the axis's Interval or a 1, 2 or 5 step.
        Private Shared Sub FitAxis(axis As Axis, ByRef lo As Double, ByRef hi As Double, ByRef gridStep As Double)
            If lo > hi Then lo = 0 : hi = 1
            lo = Math.Min(lo, 0)
            If Not Double.IsNaN(axis.Minimum) Then lo = axis.Minimum
            If Not Double.IsNaN(axis.Maximum) Then hi = axis.Maximum
            If hi <= lo Then hi = lo + 1
            gridStep = axis.Interval
            If Double.IsNaN(gridStep) OrElse gridStep <= 0 Then
                gridStep = Math.Pow(10, Math.Floor(Math.Log10(hi - lo)))
                Dim ratio = (hi - lo) / gridStep
                If ratio < 2 Then gridStep /= 5 Else If ratio < 5 Then gridStep /= 2
            End If
            If Double.IsNaN(axis.Minimum) Then lo = Math.Floor(lo / gridStep) * gridStep
            If Double.IsNaN(axis.Maximum) Then hi = (Math.Floor(hi / gridStep) + 1) * gridStep
        End Sub

        ' Draws one axis's grid lines, labels and axis line: vertical lines with labels below for X,
        ' horizontal lines with labels on the left for Y.
        Private Sub DrawAxis(g As Graphics, textBrush As Brush, axis As Axis, plot As RectangleF,
                             lo As Double, hi As Double, gridStep As Double, isX As Boolean)
            Using pen As New Pen(axis.MajorGrid.LineColor)
                If axis.MajorGrid.LineDashStyle = ChartDashStyle.Dot Then pen.DashStyle = DashStyle.Dot
                For Each v In Ticks(lo, hi, gridStep)
                    Dim t = Place(v, lo, hi, plot, isX)
                    If isX Then g.DrawLine(pen, t, plot.Top, t, plot.Bottom) Else g.DrawLine(pen, plot.Left, t, plot.Right, t)
                Next
            End Using

            Dim labelStep = If(Double.IsNaN(axis.LabelStyle.Interval), gridStep, axis.LabelStyle.Interval)
            Using fmt As New StringFormat()
                If isX Then fmt.Alignment = StringAlignment.Center Else fmt.Alignment = StringAlignment.Far
                fmt.LineAlignment = If(isX, StringAlignment.Near, StringAlignment.Center)
                For Each v In Ticks(lo, hi, labelStep)
                    Dim t = Place(v, lo, hi, plot, isX)
                    Dim text = Math.Round(v, 6).ToString()
                    If isX Then g.DrawString(text, Font, textBrush, t, plot.Bottom + 4, fmt) Else g.DrawString(text, Font, textBrush, plot.Left - 4, t, fmt)
                Next
            End Using

            Using pen As New Pen(Color.Black, axis.LineWidth)
                If isX Then g.DrawLine(pen, plot.Left, plot.Bottom, plot.Right, plot.Bottom) Else g.DrawLine(pen, plot.Left, plot.Top, plot.Left, plot.Bottom)
            End Using
        End Sub

        ' Multiples of stepSize from lo to hi; none if that would be more than 1000.
        Private Shared Iterator Function Ticks(lo As Double, hi As Double, stepSize As Double) As IEnumerable(Of Double)
            If Not stepSize > 0 OrElse (hi - lo) / stepSize > 1000 Then Return
            For k = Math.Ceiling(lo / stepSize - 0.000001) To Math.Floor(hi / stepSize + 0.000001)
                Yield k * stepSize
            Next
        End Function

        Private Shared Function Place(v As Double, lo As Double, hi As Double, plot As RectangleF, isX As Boolean) As Single
            If isX Then Return CSng(plot.Left + (v - lo) / (hi - lo) * plot.Width)
            Return CSng(plot.Bottom - (v - lo) / (hi - lo) * plot.Height)
        End Function
    End Class

End Namespace
