' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono assembly throws
' NotImplementedException. A plain renderer: it keeps the chart areas, axes and series, binds the
' points from a data view for real, and draws lines and columns simply.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column = 10
        Line = 3
    End Enum

    Public Enum ChartColorPalette
        None = 0
        Bright = 2
        SemiTransparent = 7
    End Enum

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property Title As String = ""
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ' The chart whose series holds these points, redrawn after each bind.
        Friend Owner As Control

        ' Adds a point for each item of the source, X and Y read from the named fields (in any case).
        Public Sub DataBind(ByVal dataSource As Collections.IEnumerable, ByVal xField As String, ByVal yFields As String, ByVal otherFields As String)
            Clear()
            For Each record In dataSource
                Dim properties = TypeDescriptor.GetProperties(record)
                ' Only one Y value is read per point: yFields is looked up as a single field name,
                ' unlike the library, where yFields may list several fields separated by commas.
                Add(New DataPoint With {
                    .XValue = Convert.ToDouble(properties.Find(xField, True).GetValue(record)),
                    .YValues = {Convert.ToDouble(properties.Find(yFields, True).GetValue(record))}})
            Next
            Owner?.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Palette As ChartColorPalette
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property Palette As ChartColorPalette
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New ObservableCollection(Of Series)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            AddHandler Series.CollectionChanged, Sub(sender, e) e.NewItems?.Cast(Of Series)().ToList().ForEach(Sub(s) s.Points.Owner = Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Draws the first area's axes, then each series over them: columns as bars, lines as a
        ' polyline, scaled between the axis limits (or the points' own range where none is set)
        ' and clipped to the plot, so points outside the limits are not drawn.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim area = ChartAreas(0)
            Dim all = Series.SelectMany(Function(s) s.Points).ToList()
            Dim xMin = Limit(area.AxisX.Minimum, all.Select(Function(p) p.XValue), True)
            Dim xMax = Limit(area.AxisX.Maximum, all.Select(Function(p) p.XValue), False)
            Dim yMin = Limit(area.AxisY.Minimum, all.Select(Function(p) p.YValues(0)), True)
            Dim yMax = Limit(area.AxisY.Maximum, all.Select(Function(p) p.YValues(0)), False)
            If xMax <= xMin Then xMax = xMin + 1
            If yMax <= yMin Then yMax = yMin + 1
            Dim plot As New Rectangle(40, 10, Width - 60, Height - 50)
            Dim g = e.Graphics
            g.DrawRectangle(Pens.Black, plot)
            g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.Left + plot.Width \ 2, plot.Bottom + 20)
            g.DrawString(area.AxisY.Title, Font, Brushes.Black, 2, plot.Top)
            g.DrawString(xMin.ToString(), Font, Brushes.Black, plot.Left, plot.Bottom + 2)
            g.DrawString(xMax.ToString(), Font, Brushes.Black, plot.Right - 20, plot.Bottom + 2)
            g.DrawString(yMax.ToString(), Font, Brushes.Black, 2, plot.Top + 14)
            Dim toX = Function(x As Double) CSng(plot.Left + (x - xMin) / (xMax - xMin) * plot.Width)
            Dim toY = Function(y As Double) CSng(plot.Bottom - (Math.Min(y, yMax) - yMin) / (yMax - yMin) * plot.Height)
            ' Series colours come from this fixed list by series index, so the Palette of the
            ' chart and of each series is ignored, unlike the library, which colours series by
            ' palette.
            Dim colours = {Color.SteelBlue, Color.OrangeRed, Color.SeaGreen, Color.Purple}
            g.SetClip(plot)
            For index = 0 To Series.Count - 1
                Dim s = Series(index)
                Dim colour = colours(index Mod colours.Length)
                If s.ChartType = SeriesChartType.Line Then
                    Dim points = s.Points.Select(Function(p) New PointF(toX(p.XValue), toY(p.YValues(0)))).ToArray()
                    If points.Length > 1 Then
                        Using pen As New Pen(colour, s.BorderWidth)
                            g.DrawLines(pen, points)
                        End Using
                    End If
                Else
                    Dim barWidth = Math.Max(2.0F, CSng(plot.Width / (xMax - xMin) / 2))
                    Using brush As New SolidBrush(Color.FromArgb(160, colour))
                        For Each p In s.Points
                            Dim top = toY(p.YValues(0))
                            g.FillRectangle(brush, toX(p.XValue) - barWidth / 2, top, barWidth, plot.Bottom - top)
                        Next
                    End Using
                End If
                ' Series names are written in the plot's corner whether or not a legend exists,
                ' and Legends and Series.Legend are never used, unlike the library, which lists
                ' names only in a Legend.
                g.DrawString(s.Name, Font, New SolidBrush(colour), plot.Right - 120, plot.Top + 4 + index * 14)
            Next
        End Sub

        Private Shared Function Limit(ByVal value As Double, ByVal values As IEnumerable(Of Double), ByVal lowest As Boolean) As Double
            If Not Double.IsNaN(value) Then Return value
            If Not values.Any() Then Return 0
            Return If(lowest, Math.Min(0, values.Min()), values.Max())
        End Function
    End Class
End Namespace
