' REPLACEMENT for System.Windows.Forms.DataVisualization.Charting, the framework's chart control, whose
' Mono copy is empty (Chart.BeginInit throws NotImplementedException). It holds only the members that
' the Alarm form uses, and draws them with one routine, on screen and into SaveImage's PNG: both axes
' from 0 to their Maximum with their titles, each series as a line through its points (point n at
' x = n) in its Color and BorderWidth, each strip line at its IntervalOffset, and the series' names
' as the legend.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging

Public Enum SeriesChartType
    Line
End Enum

Public Enum ChartDashStyle
    Solid
End Enum

Public Enum ChartImageFormat
    Png
End Enum

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Series As SeriesCollection

    Public Sub New()
        Series = New SeriesCollection(Me)
        BackColor = Color.White
        DoubleBuffered = True
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Sub SaveImage(path As String, format As ChartImageFormat)
        Using image As New Bitmap(Width, Height)
            Using g = Graphics.FromImage(image)
                Draw(g)
            End Using
            image.Save(path, ImageFormat.Png)
        End Using
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Draw(e.Graphics)
    End Sub

    Private Sub Draw(g As Graphics)
        g.Clear(BackColor)
        Dim plot As New Rectangle(70, 20, Width - 260, Height - 70)
        If ChartAreas.Count = 0 OrElse plot.Width <= 0 OrElse plot.Height <= 0 Then Return
        Dim area = ChartAreas(0)
        Dim xMax = area.AxisX.Top, yMax = area.AxisY.Top
        Dim toX = Function(x As Double) CSng(plot.Left + x / xMax * plot.Width)
        Dim toY = Function(y As Double) CSng(plot.Bottom - y / yMax * plot.Height)

        ' Axes with five divisions each, their labels and titles.
        g.DrawRectangle(Pens.Black, plot)
        For i = 0 To 5
            Dim x = toX(xMax * i / 5), y = toY(yMax * i / 5)
            g.DrawLine(Pens.LightGray, x, plot.Top, x, plot.Bottom)
            g.DrawLine(Pens.LightGray, plot.Left, y, plot.Right, y)
            g.DrawString((xMax * i / 5).ToString("0.###"), Font, Brushes.Black, x - 10, plot.Bottom + 4)
            g.DrawString((yMax * i / 5).ToString("0.###"), Font, Brushes.Black, 25, y - 7)
        Next
        g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.Left + plot.Width \ 2, plot.Bottom + 24)
        g.DrawString(area.AxisY.Title, Font, Brushes.Black, plot.Left, 2)

        g.SetClip(plot)
        For Each strip In area.AxisY.StripLines
            Using pen As New Pen(strip.BorderColor)
                g.DrawLine(pen, plot.Left, toY(strip.IntervalOffset), plot.Right, toY(strip.IntervalOffset))
            End Using
        Next
        For Each strip In area.AxisX.StripLines
            Using pen As New Pen(strip.BorderColor)
                g.DrawLine(pen, toX(strip.IntervalOffset), plot.Top, toX(strip.IntervalOffset), plot.Bottom)
            End Using
        Next
        For Each line In Series
            Dim points = line.Points.Values.Select(Function(value, n) New PointF(toX(n), toY(value))).ToArray()
            If points.Length < 2 Then Continue For
            Using pen As New Pen(line.Color, line.BorderWidth)
                g.DrawLines(pen, points)
            End Using
        Next
        g.ResetClip()

        If Legends.Count > 0 Then
            For n = 0 To Series.Count - 1
                Dim top = plot.Top + n * 20
                Using swatch As New SolidBrush(Series(n).Color)
                    g.FillRectangle(swatch, plot.Right + 15, top + 3, 20, 10)
                End Using
                g.DrawString(Series(n).Name, Font, Brushes.Black, plot.Right + 40, top)
            Next
        End If
    End Sub

End Class

Public Class ChartArea
    Public Property Name As String
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
End Class

Public Class Axis
    Public Property Title As String = ""
    Public Property Maximum As Double = Double.NaN
    Public ReadOnly Property StripLines As New Collection(Of StripLine)

    ' The axis's top value for drawing: its Maximum, or 1 while none is set.
    Friend ReadOnly Property Top As Double
        Get
            Return If(Double.IsNaN(Maximum), 1, Maximum)
        End Get
    End Property
End Class

Public Class StripLine
    Public Property IntervalOffset As Double
    Public Property BorderColor As Color
    Public Property BorderDashStyle As ChartDashStyle
End Class

Public Class Legend
    Public Property Name As String
End Class

Public Class Series
    Public Property ChartArea As String
    Public Property ChartType As SeriesChartType
    Public Property Color As Color
    Public Property Legend As String
    Public Property Name As String
    Public Property BorderWidth As Integer = 1
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)

    Private ReadOnly chart As Chart

    Friend Sub New(chart As Chart)
        Me.chart = chart
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As Series)
        item.Points.Chart = chart
        MyBase.InsertItem(index, item)
    End Sub
End Class

Public Class DataPointCollection
    Friend Chart As Chart
    Friend ReadOnly Values As New List(Of Double)

    ' Takes the y values in order; the chart is redrawn with them.
    Public Sub DataBindY(yValues As IEnumerable)
        Values.Clear()
        For Each value In yValues
            Values.Add(Convert.ToDouble(value))
        Next
        Chart?.Invalidate()
    End Sub
End Class
