' Stand-in for the Chart control of System.Windows.Forms.DataVisualization.Charting. Mono's
' assembly of that name is a placeholder whose Chart throws, and no package served here has a
' chart control. This one keeps the chart data that the program sets (areas, axes, series and
' points) and paints a plain picture of it: the plot area with the axis ranges, ticks and grid,
' each enabled series as a line of its colour through its points in order, each point's label
' and a legend. Only the members that the program uses are here; the others it sets are kept.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartDashStyle
        NotSet
        Dot
        Solid
    End Enum

    Public Enum Docking
        Top
        Left
    End Enum

    Public Enum LegendStyle
        Row
        Column
    End Enum

    Public Enum SeriesChartType
        Line
        Spline
    End Enum

    ''' <summary>
    ''' Raised whenever data that is painted changes, so that every chart repaints.
    ''' </summary>
    Friend Module ChartChanges
        Public Event Changed()

        Public Sub Touch()
            RaiseEvent Changed()
        End Sub
    End Module

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single

        ''' <summary>
        ''' The rectangle inside outer that the percentages give, or outer less the margins when
        ''' the position is automatic.
        ''' </summary>
        Friend Function Place(ByVal outer As RectangleF, ByVal margins As Padding) As RectangleF
            If Auto Then
                Return RectangleF.FromLTRB(outer.Left + margins.Left, outer.Top + margins.Top, outer.Right - margins.Right, outer.Bottom - margins.Bottom)
            End If
            Return New RectangleF(outer.X + outer.Width * X / 100, outer.Y + outer.Height * Y / 100, outer.Width * Width / 100, outer.Height * Height / 100)
        End Function
    End Class

    Public Class LabelStyle
        Public Property Angle As Integer
        Public Property Font As Font
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.LightGray
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
    End Class

    Public Class AxisScrollBar
        Public Property BackColor As Color
        Public Property ButtonColor As Color
        Public Property LineColor As Color
        Public Property Size As Double
    End Class

    Public Class Axis
        Private m_Minimum As Double = Double.NaN
        Private m_Maximum As Double = Double.NaN
        Private m_Interval As Double

        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property IsLabelAutoFit As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        Public ReadOnly Property MinorTickMark As New TickMark With {.Enabled = False}
        Public ReadOnly Property ScrollBar As New AxisScrollBar

        ''' <summary>NaN means that the data sets the lower end.</summary>
        Public Property Minimum As Double
            Get
                Return m_Minimum
            End Get
            Set(ByVal value As Double)
                m_Minimum = value
                Touch()
            End Set
        End Property

        ''' <summary>NaN means that the data sets the upper end.</summary>
        Public Property Maximum As Double
            Get
                Return m_Maximum
            End Get
            Set(ByVal value As Double)
                m_Maximum = value
                Touch()
            End Set
        End Property

        ''' <summary>0 means an automatic interval of about eight ticks.</summary>
        Public Property Interval As Double
            Get
                Return m_Interval
            End Get
            Set(ByVal value As Double)
                m_Interval = value
                Touch()
            End Set
        End Property

        ''' <summary>
        ''' The range that is painted: the set ends, else 0 (or the lowest value below 0) up to the
        ''' highest value.
        ''' </summary>
        Friend Sub Range(ByVal values As IEnumerable(Of Double), ByRef low As Double, ByRef high As Double)
            low = m_Minimum
            high = m_Maximum
            If Double.IsNaN(low) Then low = Math.Min(0, If(values.Any(), values.Min(), 0))
            If Double.IsNaN(high) Then high = If(values.Any(), values.Max(), 1)
            If high <= low Then high = low + 1
        End Sub

        Friend Function TickStep(ByVal low As Double, ByVal high As Double) As Double
            If m_Interval > 0 AndAlso (high - low) / m_Interval <= 200 Then Return m_Interval
            Dim raw As Double = (high - low) / 8
            Dim power As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each factor As Double In {1, 2, 5}
                If raw <= factor * power Then Return factor * power
            Next
            Return 10 * power
        End Function
    End Class

    ''' <summary>
    ''' The cursor settings are only kept. This stub draws no cursor and allows no selection, unlike
    ''' the real chart.
    ''' </summary>
    Public Class Cursor
        Public Property Interval As Double
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
        Public Property LineColor As Color
        Public Property SelectionColor As Color
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public ReadOnly Property Position As New ElementPosition
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property ShadowColor As Color
        Public Property DockedToChartArea As String = ""
        Public Property Docking As Docking
        Public Property Font As Font
        Public Property IsDockedInsideChartArea As Boolean = True
        Public Property IsTextAutoFit As Boolean = True
        Public Property LegendStyle As LegendStyle
        Public Property MaximumAutoSize As Single
        Public Property TextWrapThreshold As Integer
        Public Property TitleAlignment As StringAlignment
        Public ReadOnly Property Position As New ElementPosition
    End Class

    Public Class DataPoint
        Private m_Label As String = ""
        Friend ReadOnly X As Double
        Friend ReadOnly Y As Double

        Friend Sub New(ByVal xValue As Double, ByVal yValue As Double)
            X = xValue
            Y = yValue
        End Sub

        Public Property Label As String
            Get
                Return m_Label
            End Get
            Set(ByVal value As String)
                m_Label = value
                Touch()
            End Set
        End Property
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Sub AddXY(ByVal xValue As Double, ByVal yValue As Double)
            Add(New DataPoint(xValue, yValue))
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            Touch()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Touch()
        End Sub
    End Class

    Public Class Series
        Private m_Enabled As Boolean = True

        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property Font As Font
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public ReadOnly Property Points As New DataPointCollection

        Public Property Enabled As Boolean
            Get
                Return m_Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Enabled = value
                Touch()
            End Set
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Series without a colour take these colours, which differ from the real chart's default
        ''' palette.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.OrangeRed, Color.SeaGreen, Color.DarkViolet, Color.Goldenrod, Color.Teal, Color.Brown}

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle

        Public Sub New()
            DoubleBuffered = True
            AddHandler ChartChanges.Changed, AddressOf Repaint
        End Sub

        ''' <summary>The series' colour, or one of the palette when it has none.</summary>
        Private Function ColourOf(ByVal s As Series) As Color
            Return If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color)
        End Function

        Private Sub Repaint()
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            RemoveHandler ChartChanges.Changed, AddressOf Repaint
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            ' Any style other than NotSet draws a solid border here, while the real chart draws
            ' Dot as dotted.
            If BorderlineDashStyle <> ChartDashStyle.NotSet Then
                Using pen As New Pen(BorderlineColor)
                    g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If ChartAreas.Count = 0 Then Return

            ' Only the first area is painted, and every series goes into it whatever its ChartArea
            ' names. The real chart paints each area with its own series.
            Dim area As ChartArea = ChartAreas(0)
            Dim outer As RectangleF = area.Position.Place(ClientRectangle, New Padding(2))
            Dim plot As RectangleF = area.InnerPlotPosition.Place(outer, New Padding(48, 8, 12, 36))
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            Dim shown As List(Of Series) = Series.Where(Function(s) s.Enabled).ToList()
            Dim xLow, xHigh, yLow, yHigh As Double
            area.AxisX.Range(shown.SelectMany(Function(s) s.Points).Select(Function(p) p.X), xLow, xHigh)
            area.AxisY.Range(shown.SelectMany(Function(s) s.Points).Select(Function(p) p.Y), yLow, yHigh)
            Dim toScreen = Function(x As Double, y As Double) New PointF(CSng(plot.Left + (x - xLow) / (xHigh - xLow) * plot.Width), CSng(plot.Bottom - (y - yLow) / (yHigh - yLow) * plot.Height))

            If Not area.BackColor.IsEmpty Then
                Using brush As New SolidBrush(area.BackColor)
                    g.FillRectangle(brush, plot)
                End Using
            End If

            ' Ticks, grid lines and tick labels of both axes.
            Dim font As Font = If(area.AxisX.LabelStyle.Font, Me.Font)
            Dim xStep As Double = area.AxisX.TickStep(xLow, xHigh)
            Dim yStep As Double = area.AxisY.TickStep(yLow, yHigh)
            ' The grid's Enabled and LineDashStyle are ignored, so major grid lines are always
            ' drawn and always solid. Minor grid lines and minor tick marks are never drawn.
            Using xGrid As New Pen(area.AxisX.MajorGrid.LineColor), yGrid As New Pen(area.AxisY.MajorGrid.LineColor)
                For i As Integer = 0 To CInt(Math.Floor((xHigh - xLow) / xStep + 0.000001))
                    Dim p As PointF = toScreen(xLow + i * xStep, yLow)
                    g.DrawLine(xGrid, p.X, plot.Top, p.X, plot.Bottom + 4)
                    ' LabelStyle.Angle is ignored and tick labels are always horizontal, while the
                    ' real chart rotates them.
                    Dim text As String = (xLow + i * xStep).ToString("0.##")
                    g.DrawString(text, font, Brushes.Black, p.X - g.MeasureString(text, font).Width / 2, plot.Bottom + 5)
                Next
                For i As Integer = 0 To CInt(Math.Floor((yHigh - yLow) / yStep + 0.000001))
                    Dim p As PointF = toScreen(xLow, yLow + i * yStep)
                    g.DrawLine(yGrid, plot.Left - 4, p.Y, plot.Right, p.Y)
                    Dim text As String = (yLow + i * yStep).ToString("0.##")
                    Dim size As SizeF = g.MeasureString(text, font)
                    g.DrawString(text, font, Brushes.Black, plot.Left - 5 - size.Width, p.Y - size.Height / 2)
                Next
            End Using
            g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height)
            Dim titleFont As Font = If(area.AxisX.TitleFont, Me.Font)
            g.DrawString(area.AxisX.Title, titleFont, Brushes.Black, plot.Left + plot.Width / 2 - g.MeasureString(area.AxisX.Title, titleFont).Width / 2, plot.Bottom + 5 + font.Height)
            ' The Y title is drawn horizontally at the area's top left, while the real chart
            ' writes it rotated along the axis.
            g.DrawString(area.AxisY.Title, If(area.AxisY.TitleFont, Me.Font), Brushes.Black, outer.Left, outer.Top)

            ' Each enabled series as a line through its points, in the order they were added.
            Dim labels As New List(Of KeyValuePair(Of PointF, String))
            For Each s As Series In shown
                Dim colour As Color = ColourOf(s)
                Dim points As PointF() = s.Points.Select(Function(p) toScreen(p.X, p.Y)).ToArray()
                g.SetClip(plot)
                Using pen As New Pen(colour, 2)
                    ' Spline series are drawn with straight segments just like Line, while the
                    ' real chart draws a curve.
                    If points.Length > 1 Then g.DrawLines(pen, points)
                    If points.Length = 1 Then g.FillEllipse(New SolidBrush(colour), points(0).X - 2, points(0).Y - 2, 4, 4)
                End Using
                g.ResetClip()
                For i As Integer = 0 To points.Length - 1
                    If s.Points(i).Label <> "" Then labels.Add(New KeyValuePair(Of PointF, String)(points(i), s.Points(i).Label))
                Next
            Next
            For Each label In labels
                ' Point labels use the control's font here, not Series.Font as in the real chart.
                g.DrawString(label.Value, Me.Font, Brushes.Black, label.Key.X + 4, label.Key.Y - Me.Font.Height - 2)
            Next

            ' The legend: each enabled series that has a legend text, one under the other.
            If Legends.Count > 0 Then
                Dim legendFont As Font = If(Legends(0).Font, Me.Font)
                Dim y As Single = plot.Top + 4
                ' Only the first legend is drawn, always at the plot's top left, and its docking,
                ' position and style are ignored. Series with an empty LegendText are left out,
                ' while the real chart shows the series name for them.
                For Each s As Series In shown.Where(Function(item) item.LegendText <> "")
                    Using pen As New Pen(ColourOf(s), 3)
                        g.DrawLine(pen, plot.Left + 6, y + legendFont.Height / 2.0F, plot.Left + 24, y + legendFont.Height / 2.0F)
                    End Using
                    g.DrawString(s.LegendText, legendFont, Brushes.Black, plot.Left + 28, y)
                    y += legendFont.Height + 2
                Next
            End If
        End Sub
    End Class

End Namespace
