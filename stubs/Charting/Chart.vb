' Stands in for System.Windows.Forms.DataVisualization, whose copy in Mono is an empty shell that
' throws NotImplementedException. It holds only what Form3 uses: a chart that draws each series
' as a line.

Public Enum ChartDashStyle
    Solid
End Enum

Public Enum ChartColorPalette
    Bright
End Enum

Public Enum SeriesChartType
    Line
End Enum

Public Enum ChartValueType
    Auto
End Enum

Public Class ChartArea
    Public Property Name As String
End Class

Public Class Legend
    Public Property Name As String
End Class

Public Class Title
    Public Property Name As String
End Class

Public Class DataPoint
    Public Property YValues As Double()
End Class

Public Class DataPointCollection
    Inherits Collection(Of DataPoint)

    Friend Chart As Chart

    ''' <summary>Adds a point and returns its index; the chart that shows it is redrawn.</summary>
    Public Function AddY(yValue As Double) As Integer
        Add(New DataPoint With {.YValues = {yValue}})
        Chart?.Invalidate()
        Return Count - 1
    End Function
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public Property Legend As String
    ''' <summary>
    ''' Every series is drawn as a line whatever ChartType holds, while in the real library a new
    ''' series defaults to Column.
    ''' </summary>
    Public Property ChartType As SeriesChartType
    Public Property XValueType As ChartValueType
    Public Property BorderWidth As Integer = 1
    Public Property Color As Color
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)

    Private ReadOnly Chart As Chart

    Friend Sub New(chart As Chart)
        Me.Chart = chart
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As Series)
        item.Points.Chart = Chart
        MyBase.InsertItem(index, item)
        Chart.Invalidate()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        Chart.Invalidate()
    End Sub
End Class

Public Class Chart
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property BorderlineColor As Color
    Public Property BorderlineDashStyle As ChartDashStyle
    Public Property BorderlineWidth As Integer = 1
    ''' <summary>
    ''' Palette is stored but never read, so a series with no Color draws in Color.Empty, while the
    ''' real chart takes a color from the palette.
    ''' </summary>
    Public Property Palette As ChartColorPalette
    Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Titles As New Collection(Of Title)
    Public ReadOnly Property Series As SeriesCollection

    Public Sub New()
        Series = New SeriesCollection(Me)
        DoubleBuffered = True
        ResizeRedraw = True
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    ''' <summary>
    ''' Draws the borderline, then each series as a line in its own color and width, scaled to the
    ''' range of all values, with its name as the legend and the lowest and highest values labelled.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim half = BorderlineWidth \ 2
        ' The border is drawn whatever BorderlineDashStyle holds, while the real chart draws none
        ' until a dash style is set.
        Using border As New Pen(BorderlineColor, BorderlineWidth)
            e.Graphics.DrawRectangle(border, half, half, Width - BorderlineWidth, Height - BorderlineWidth)
        End Using
        Dim values = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).ToList()
        If values.Count = 0 Then Return
        Dim low = values.Min(), high = values.Max()
        Dim plot As New Rectangle(70, 30, Width - 100, Height - 60)
        e.Graphics.DrawString(high.ToString(), Font, Brushes.Black, 8, plot.Top - 7)
        e.Graphics.DrawString(low.ToString(), Font, Brushes.Black, 8, plot.Bottom - 7)
        Dim legendTop = 8
        For Each s In Series
            Using line As New Pen(s.Color, s.BorderWidth), brush As New SolidBrush(s.Color)
                e.Graphics.DrawString(s.Name, Font, brush, Width - 100, legendTop)
                legendTop += Font.Height
                If s.Points.Count < 2 Then Continue For
                Dim last = s.Points.Count - 1
                e.Graphics.DrawLines(line, s.Points.Select(Function(p, i) New PointF(
                    plot.Left + plot.Width * i / last,
                    If(high = low, plot.Top + plot.Height / 2, CSng(plot.Bottom - plot.Height * (p.YValues(0) - low) / (high - low))))).ToArray())
            End Using
        Next
    End Sub
End Class
