' Stands in for DevExpress WinForms (DevExpress.XtraCharts), which is not to be had here: a chart that
' takes the points of its series from the rows of its DataSource and draws them as bars, or as spline
' areas where a series has that view, on screen or into an image.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.Utils

Namespace XtraCharts

    Public Enum ScaleBreakStyle
        Straight
    End Enum

    Public Enum LegendMarkerMode
        CheckBox
    End Enum

    ''' <summary>Whether a frame is drawn around a legend or a label.</summary>
    Public Class ChartBorder
        Public Property Visibility As DefaultBoolean
    End Class

    ''' <summary>The box that names each series by its colour; shown unless its Visibility is False.</summary>
    Public Class Legend
        Public ReadOnly Property Border As New ChartBorder
        Public Property MarkerMode As LegendMarkerMode
        Public Property Name As String = ""
        Public Property TextVisible As Boolean = True
        Public Property Visibility As DefaultBoolean
    End Class

    ''' <summary>The text drawn above each point of a series whose LabelsVisibility is True.</summary>
    Public Class PointSeriesLabel
        Implements ISupportInitialize

        Public ReadOnly Property Border As New ChartBorder
        ''' <summary>True draws a line from the point to its label.</summary>
        Public Property LineVisibility As DefaultBoolean
        Public Property TextAlignment As StringAlignment
        ''' <summary>The text: {A} is the argument, {V} the value, {S} the series name, each with an optional format ({V:n}).</summary>
        Public Property TextPattern As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Draws a series as the area under a smooth line through its points.</summary>
    Public Class SplineAreaSeriesView
        Implements ISupportInitialize

        ''' <summary>True marks each point in a colour of its own.</summary>
        Public Property ColorEach As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A series: its points are the argument and the value of each row of the chart's DataSource,
    ''' read from the columns ArgumentDataMember and ValueDataMembersSerializable. With no View it is drawn as bars.</summary>
    Public Class Series
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property View As SplineAreaSeriesView
        Public Property Label As New PointSeriesLabel
        Public Property LabelsVisibility As DefaultBoolean

        ''' <summary>The argument and value of each point, in the order of the rows.</summary>
        Friend ReadOnly Points As New List(Of KeyValuePair(Of Object, Double))

        Friend Sub Bind(ByVal rows As IList)
            Points.Clear()
            If rows Is Nothing OrElse ArgumentDataMember = "" OrElse ValueDataMembersSerializable = "" Then Return
            Dim valueMember = ValueDataMembersSerializable.Split(";"c)(0)
            For Each row In rows
                Dim fields = TypeDescriptor.GetProperties(row)
                Dim argumentField = fields(ArgumentDataMember)
                Dim valueField = fields(valueMember)
                If argumentField Is Nothing OrElse valueField Is Nothing Then Continue For
                Dim value = valueField.GetValue(row)
                If value Is Nothing OrElse IsDBNull(value) Then Continue For
                Points.Add(New KeyValuePair(Of Object, Double)(argumentField.GetValue(row), Convert.ToDouble(value)))
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class WholeAxisRange
        ''' <summary>The room left before the first and after the last argument, in arguments.</summary>
        Public Property SideMarginsValue As Double = 0.5
    End Class

    Public Class AutoScaleBreaks
        Public Property Enabled As Boolean
        Public Property MaxCount As Integer
    End Class

    Public Class AxisLabel
        ''' <summary>The text of each value on the axis, as in PointSeriesLabel.TextPattern.</summary>
        Public Property TextPattern As String = ""
    End Class

    Public Class NumericScaleOptions
        Public Property AutoGrid As Boolean = True
        ''' <summary>The step between grid lines when AutoGrid is False.</summary>
        Public Property GridSpacing As Double = 1
    End Class

    Public Class ScaleBreakOptions
        Public Property Style As ScaleBreakStyle
    End Class

    Public Class Axis
        Public Property VisibleInPanesSerializable As String = ""
        Public ReadOnly Property WholeRange As New WholeAxisRange
        Public ReadOnly Property AutoScaleBreaks As New AutoScaleBreaks
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property NumericScaleOptions As New NumericScaleOptions
        Public ReadOnly Property ScaleBreakOptions As New ScaleBreakOptions
    End Class

    ''' <summary>The arguments along the bottom (AxisX), the values up the left side (AxisY).</summary>
    Public Class XYDiagram
        Implements ISupportInitialize

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Property PaneDistance As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A chart of its series over its DataSource's rows, drawn on the control and by ExportToImage.</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick,
            Color.MediumPurple, Color.Sienna, Color.HotPink, Color.Gray, Color.Olive, Color.DarkCyan}

        Private ReadOnly fSeries As New List(Of Series)
        Private fDataSource As Object

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(300, 200)
            End Get
        End Property

        Public Property Diagram As New XYDiagram
        Public ReadOnly Property Legend As New Legend
        ''' <summary>Kept as set: the series of this chart are the ones in SeriesSerializable.</summary>
        Public ReadOnly Property SeriesTemplate As New Series

        Public Property SeriesSerializable As Series()
            Get
                Return fSeries.ToArray()
            End Get
            Set(value As Series())
                fSeries.Clear()
                If value IsNot Nothing Then fSeries.AddRange(value)
                BindSeries()
            End Set
        End Property

        ''' <summary>The rows (a DataTable, a DataView or a list) that the series take their points from.</summary>
        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                BindSeries()
            End Set
        End Property

        Private Sub BindSeries()
            Dim rows = If(fDataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(fDataSource), IList))
            For Each s In fSeries
                s.Bind(rows)
            Next
            Invalidate()
        End Sub

        ''' <summary>Writes the chart, at the control's size, as an image in the given format; the stream
        ''' is left where the image starts, so that it can be read back at once.</summary>
        Public Sub ExportToImage(ByVal stream As Stream, ByVal format As ImageFormat)
            Dim start = If(stream.CanSeek, stream.Position, 0)
            Using image As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using g = Graphics.FromImage(image)
                    Draw(g, New Rectangle(Point.Empty, image.Size))
                End Using
                image.Save(stream, format)
            End Using
            If stream.CanSeek Then stream.Position = start
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>Fills a pattern such as "{V:n}" with a point's argument (A), value (V) and series name (S).</summary>
        Private Shared Function ApplyPattern(ByVal pattern As String, ByVal argument As Object, ByVal value As Double, ByVal seriesName As String) As String
            Return Regex.Replace(pattern, "\{([AVS])(?::([^}]*))?\}",
                Function(m)
                    Dim item As Object = If(m.Groups(1).Value = "A", argument, If(m.Groups(1).Value = "V", CObj(value), seriesName))
                    If m.Groups(2).Success Then Return String.Format(CultureInfo.CurrentCulture, "{0:" & m.Groups(2).Value & "}", item)
                    If TypeOf item Is Date Then Return CDate(item).ToShortDateString()
                    Return Convert.ToString(item, CultureInfo.CurrentCulture)
                End Function)
        End Function

        Private Shared Function PatternOr(ByVal pattern As String, ByVal fallback As String) As String
            Return If(String.IsNullOrEmpty(pattern), fallback, pattern)
        End Function

        ''' <summary>A step of 1, 2 or 5 times a power of ten near the given one.</summary>
        Private Shared Function NiceStep(ByVal roughStep As Double) As Double
            If roughStep <= 0 Then Return 1
            Dim power = Math.Pow(10, Math.Floor(Math.Log10(roughStep)))
            Dim fraction = roughStep / power
            Return power * If(fraction <= 1, 1, If(fraction <= 2, 2, If(fraction <= 5, 5, 10)))
        End Function

        Private Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(BackColor)
            Dim textBrush As New SolidBrush(ForeColor)

            ' The arguments in the order they first come, and the range of the values with 0 in it.
            Dim arguments As New List(Of Object)
            Dim low As Double = 0, high As Double = 0
            For Each s In fSeries
                For Each p In s.Points
                    If Not arguments.Contains(p.Key) Then arguments.Add(p.Key)
                    low = Math.Min(low, p.Value)
                    high = Math.Max(high, p.Value)
                Next
            Next
            Dim yOptions = Diagram.AxisY.NumericScaleOptions
            Dim stepY = NiceStep((high - low) / 5)
            If Not yOptions.AutoGrid AndAlso yOptions.GridSpacing > 0 AndAlso (high - low) / yOptions.GridSpacing <= 20 Then stepY = yOptions.GridSpacing
            low = Math.Floor(low / stepY) * stepY
            high = Math.Max(Math.Ceiling(high / stepY) * stepY, low + stepY)

            ' The legend takes the right side; the value labels the left, the arguments the bottom.
            Dim lineHeight = CInt(Math.Ceiling(Font.GetHeight(g)))
            Dim legendWidth = 0
            Dim showLegend = Legend.Visibility <> DefaultBoolean.False AndAlso fSeries.Count > 0
            If showLegend Then
                For Each s In fSeries
                    legendWidth = Math.Max(legendWidth, If(Legend.TextVisible, CInt(g.MeasureString(s.Name, Font).Width), 0) + lineHeight + 20)
                Next
            End If
            Dim yPattern = PatternOr(Diagram.AxisY.Label.TextPattern, "{V}")
            Dim labelWidth = 0
            For i = 0 To CInt(Math.Round((high - low) / stepY))
                labelWidth = Math.Max(labelWidth, CInt(g.MeasureString(ApplyPattern(yPattern, Nothing, low + i * stepY, ""), Font).Width))
            Next
            Dim plot = Rectangle.FromLTRB(bounds.Left + labelWidth + 8, bounds.Top + lineHeight + 8,
                                          bounds.Right - legendWidth - 10, bounds.Bottom - lineHeight - 8)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            Dim toY = Function(v As Double) CSng(plot.Bottom - (v - low) / (high - low) * plot.Height)

            ' Grid lines and the values on the left.
            Using gridPen As New Pen(Color.Gainsboro)
                For i = 0 To CInt(Math.Round((high - low) / stepY))
                    Dim v = low + i * stepY
                    Dim y = toY(v)
                    g.DrawLine(gridPen, plot.Left, y, plot.Right, y)
                    Dim caption = ApplyPattern(yPattern, Nothing, v, "")
                    g.DrawString(caption, Font, textBrush, plot.Left - 4 - g.MeasureString(caption, Font).Width, y - lineHeight / 2.0F)
                Next
            End Using

            ' The arguments along the bottom, as many as fit side by side.
            Dim sideMargin = Math.Max(0, Diagram.AxisX.WholeRange.SideMarginsValue)
            Dim span = arguments.Count - 1 + 2 * sideMargin
            Dim slot = CSng(If(span > 0, plot.Width / span, plot.Width))
            Dim toX = Function(i As Integer) If(span > 0, CSng(plot.Left + (i + sideMargin) * slot), CSng(plot.Left + plot.Width / 2))
            Dim widest = 1.0F
            For Each a In arguments
                widest = Math.Max(widest, g.MeasureString(ApplyPattern("{A}", a, 0, ""), Font).Width + 6)
            Next
            Dim every = Math.Max(1, CInt(Math.Ceiling(widest / Math.Max(slot, 1))))
            For i = 0 To arguments.Count - 1 Step every
                Dim caption = ApplyPattern("{A}", arguments(i), 0, "")
                g.DrawString(caption, Font, textBrush, toX(i) - g.MeasureString(caption, Font).Width / 2, plot.Bottom + 4)
            Next

            ' The series: bars side by side in each argument's slot, or a spline area.
            Dim baseY = toY(Math.Max(low, Math.Min(0, high)))
            Dim barSeries = fSeries.Where(Function(s) s.View Is Nothing).ToList()
            Dim barWidth = slot * 0.6F / Math.Max(barSeries.Count, 1)
            For index = 0 To fSeries.Count - 1
                Dim s = fSeries(index)
                Dim colour = Palette(index Mod Palette.Length)
                Dim pointsXY = s.Points.Select(Function(p) New PointF(toX(arguments.IndexOf(p.Key)), toY(p.Value))).ToArray()
                If s.View Is Nothing Then
                    Dim offset = barSeries.IndexOf(s) * barWidth - slot * 0.3F
                    Using brush As New SolidBrush(colour)
                        For Each pt In pointsXY
                            g.FillRectangle(brush, pt.X + offset, Math.Min(pt.Y, baseY), barWidth, Math.Abs(baseY - pt.Y))
                        Next
                    End Using
                ElseIf pointsXY.Length > 0 Then
                    If pointsXY.Length > 1 Then
                        Using area As New GraphicsPath
                            area.AddCurve(pointsXY)
                            area.AddLine(pointsXY.Last(), New PointF(pointsXY.Last().X, baseY))
                            area.AddLine(New PointF(pointsXY.Last().X, baseY), New PointF(pointsXY(0).X, baseY))
                            area.CloseFigure()
                            Using brush As New SolidBrush(Color.FromArgb(110, colour)), pen As New Pen(colour, 2)
                                g.FillPath(brush, area)
                                g.DrawCurve(pen, pointsXY)
                            End Using
                        End Using
                    End If
                    For i = 0 To pointsXY.Length - 1
                        Using brush As New SolidBrush(If(s.View.ColorEach, Palette(i Mod Palette.Length), colour))
                            g.FillEllipse(brush, pointsXY(i).X - 3, pointsXY(i).Y - 3, 6, 6)
                        End Using
                    Next
                End If
                If s.LabelsVisibility = DefaultBoolean.True Then DrawLabels(g, s, pointsXY, lineHeight, textBrush)
            Next

            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

            If showLegend Then
                Dim box = New Rectangle(plot.Right + 6, plot.Top, legendWidth - 4, fSeries.Count * (lineHeight + 4) + 4)
                If Legend.Border.Visibility <> DefaultBoolean.False Then g.DrawRectangle(Pens.Gray, box)
                For index = 0 To fSeries.Count - 1
                    Dim y = box.Top + 4 + index * (lineHeight + 4)
                    Using brush As New SolidBrush(Palette(index Mod Palette.Length))
                        g.FillRectangle(brush, box.Left + 4, y, lineHeight - 2, lineHeight - 2)
                    End Using
                    If Legend.TextVisible Then g.DrawString(fSeries(index).Name, Font, textBrush, box.Left + lineHeight + 6, y)
                Next
            End If
            textBrush.Dispose()
        End Sub

        Private Sub DrawLabels(ByVal g As Graphics, ByVal s As Series, ByVal pointsXY As PointF(), ByVal lineHeight As Integer, ByVal textBrush As Brush)
            Using format As New StringFormat With {.Alignment = s.Label.TextAlignment}
                For i = 0 To pointsXY.Length - 1
                    Dim p = s.Points(i)
                    Dim caption = ApplyPattern(PatternOr(s.Label.TextPattern, "{V}"), p.Key, p.Value, s.Name)
                    Dim extent = g.MeasureString(caption, Font)
                    Dim box = New RectangleF(pointsXY(i).X - extent.Width / 2 - 2, pointsXY(i).Y - 10 - extent.Height, extent.Width + 4, extent.Height)
                    If s.Label.LineVisibility = DefaultBoolean.True Then g.DrawLine(Pens.Gray, pointsXY(i).X, pointsXY(i).Y, pointsXY(i).X, box.Bottom)
                    g.FillRectangle(Brushes.White, box)
                    If s.Label.Border.Visibility = DefaultBoolean.True Then g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
                    g.DrawString(caption, Font, textBrush, box, format)
                Next
            End Using
        End Sub
    End Class

End Namespace
