' Stand-in for the Chart control of System.Windows.Forms.DataVisualization.Charting, which Mono
' does not implement. It holds only the types and members that the chart windows use, keeps what
' is set on them, repaints when a series' points or IsValueShownAsLabel change, raises Customize
' before it paints, and paints plainly: each series' points as columns (a Line series as a line)
' on the Y axis from Minimum to Maximum, and the texts of the enabled legends with their custom
' items. No 3D and no styling beyond the colours it is given.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Line
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum TextOrientation
        Auto
        Horizontal
        Rotated270
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum TextAntiAliasingQuality
        High
        Normal
        SystemDefault
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' ChartAreas, Legends and Series can be indexed only by position here, while the library's
        ''' collections also take an element's name as the index.
        ''' </summary>
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection(Me)
        Public Property TextAntiAliasingQuality As TextAntiAliasingQuality

        Public Event Customize As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            RaiseEvent Customize(Me, EventArgs.Empty)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            ' The legends take the top lines, the chart area the rest.
            Dim y As Single = 4
            ' Each enabled legend is drawn as plain text lines at the top left, ignoring Docking,
            ' Alignment and the item colours, where the library docks the legend and draws a
            ' colour marker beside each entry.
            For Each legend As Legend In Legends.Where(Function(l) l.Enabled)
                Dim teksty = Series.Where(Function(s) s.Legend = legend.Name AndAlso s.IsVisibleInLegend).Select(Function(s) If(s.LegendText, s.Name)).Concat(legend.CustomItems.Select(Function(i) i.Name))
                For Each tekst As String In teksty
                    g.DrawString(tekst, legend.Font, Brushes.Black, 4, y)
                    y += legend.Font.GetHeight(g) + 2
                Next
            Next
            If ChartAreas.Count = 0 Then Return
            Dim axisX As Axis = ChartAreas(0).AxisX, axisY As Axis = ChartAreas(0).AxisY
            Dim plot As New RectangleF(40, y + 4, Width - 50, Height - y - 30)
            If plot.Width <= 0 OrElse plot.Height <= 0 OrElse axisY.Maximum <= axisY.Minimum OrElse axisX.Maximum <= axisX.Minimum Then Return
            g.DrawRectangle(Pens.Gray, plot.X, plot.Y, plot.Width, plot.Height)
            g.DrawString(axisY.Maximum.ToString(), Font, Brushes.Black, 2, plot.Top)
            g.DrawString(axisY.Minimum.ToString(), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            Dim slot As Single = CSng(plot.Width / (axisX.Maximum - axisX.Minimum))
            Dim px = Function(i As Integer) CSng(plot.Left + (i + 1 - axisX.Minimum) * slot)
            Dim py = Function(v As Double) CSng(plot.Bottom - (Math.Min(Math.Max(v, axisY.Minimum), axisY.Maximum) - axisY.Minimum) / (axisY.Maximum - axisY.Minimum) * plot.Height)
            For Each s As Series In Series
                ' A Line series here draws neither point colours nor value labels, unlike the
                ' library, which shows IsValueShownAsLabel for line charts too.
                If s.ChartType = SeriesChartType.Line Then
                    Using pen As New Pen(s.Color, 2)
                        For i As Integer = 1 To s.Points.Count - 1
                            g.DrawLine(pen, px(i - 1), py(s.Points(i - 1).YValues(0)), px(i), py(s.Points(i).YValues(0)))
                        Next
                    End Using
                Else
                    For i As Integer = 0 To s.Points.Count - 1
                        Dim p As DataPoint = s.Points(i)
                        Dim top As Single = py(p.YValues(0))
                        Using brush As New SolidBrush(If(p.Color.IsEmpty, s.Color, p.Color))
                            g.FillRectangle(brush, px(i) - slot * 0.4F, top, slot * 0.8F, plot.Bottom - top)
                        End Using
                        If s.IsValueShownAsLabel Then g.DrawString(p.YValues(0).ToString(), s.Font, Brushes.Black, px(i) - slot * 0.4F, top - s.Font.Height)
                    Next
                End If
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class ChartArea3DStyle
        ''' <summary>
        ''' Enable3D is kept but never read when painting, so the chart stays flat where the library
        ''' would draw it in 3D.
        ''' </summary>
        Public Property Enable3D As Boolean
    End Class

    Public Class Axis
        Public Property Crossing As Double
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property LabelAutoFitMaxFontSize As Integer
        Public Property LabelAutoFitMinFontSize As Integer
        ''' <summary>
        ''' Maximum and Minimum default to 0 here and are never worked out from the data, so unless
        ''' both are set the paint step returns before the plot; the library's defaults are NaN,
        ''' meaning automatic scaling.
        ''' </summary>
        Public Property Maximum As Double
        Public Property Minimum As Double
        Public Property TextOrientation As TextOrientation
        Public Property Title As String
        Public Property TitleFont As Font = New Font(FontFamily.GenericSansSerif, 8)
        Public Property TitleForeColor As Color
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class Grid
        Public Property Interval As Double
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Alignment As StringAlignment
        Public Property DockedToChartArea As String
        Public Property Docking As Docking
        Public Property Enabled As Boolean = True
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 8)
        Public Property IsTextAutoFit As Boolean
        Public Property MaximumAutoSize As Single
        Public ReadOnly Property CustomItems As New Collection(Of LegendItem)
    End Class

    Public Class LegendItem
        Public Property Name As String
        Public Property Color As Color
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 8)
        Private _isValueShownAsLabel As Boolean
        Public Property IsValueShownAsLabel As Boolean
            Get
                Return _isValueShownAsLabel
            End Get
            Set(ByVal value As Boolean)
                _isValueShownAsLabel = value
                Chart?.Invalidate()
            End Set
        End Property
        Public Property IsVisibleInLegend As Boolean = True
        Public Property LabelAngle As Integer
        Public Property LabelBackColor As Color
        Public Property LabelBorderColor As Color
        Public Property Legend As String
        Public Property LegendText As String
        Public Property ToolTip As String
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property EmptyPointStyle As New DataPointCustomProperties
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection(Me)
        ' The chart that shows this series, so that what it shows repaints it.
        Friend Chart As Chart
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly chart As Chart

        Friend Sub New(ByVal chart As Chart)
            Me.chart = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Chart = chart
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class DataPointCustomProperties
        Public Property LabelForeColor As Color
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class DataPoint
        Public Property Color As Color
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(ByVal series As Series)
            Me.series = series
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            series.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            series.Chart?.Invalidate()
        End Sub

        Public Function AddY(ByVal yValue As Object) As Integer
            Add(New DataPoint With {.YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function
    End Class

End Namespace
