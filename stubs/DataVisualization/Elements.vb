' Stand-in for System.Windows.Forms.DataVisualization.Charting, written because Mono's
' assembly throws NotImplementedException. The elements of a chart: areas and their axes,
' legends, titles, series and data points. Properties that OcaSim only sets and that the
' simple drawing in Chart.vb does not use are plain auto properties.

Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>A plotting zone with its axes.</summary>
    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property AxisY2 As New Axis()
        ''' <summary>Place of the area, in percent of the chart, when Auto is False.</summary>
        Public ReadOnly Property Position As New ElementPosition()
    End Class

    ''' <summary>Position and size in percent of the chart (0 to 100).</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    ''' <summary>An axis. Minimum and Maximum are NaN (automatic) until set.</summary>
    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        ''' <summary>Step between labels; 0 means automatic.</summary>
        Public Property Interval As Double
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()
        Public ReadOnly Property MinorGrid As New Grid() With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark()
        ' Seulement mémorisés :
        Public Property Crossing As Double = Double.NaN
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public Property IntervalAutoMode As IntervalAutoMode = IntervalAutoMode.FixedCount
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Auto
        Public Property IsLabelAutoFit As Boolean = True
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto
    End Class

    ''' <summary>Font and step of an axis' labels (step 0 = the axis' own).</summary>
    Public Class LabelStyle
        Public Property Font As Font
        Public Property Interval As Double
    End Class

    ''' <summary>Grid lines drawn across the plot at each step (0 = the labels' step).</summary>
    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.LightGray
        Public Property Interval As Double
    End Class

    ''' <summary>Tick marks of an axis (only recorded).</summary>
    Public Class TickMark
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Auto
    End Class

    ''' <summary>A legend box listing the series (or the slices of a pie).</summary>
    Public Class Legend
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property Docking As Docking = Docking.Right
        ''' <summary>Place of the box along its side of the chart.</summary>
        Public Property Alignment As StringAlignment = StringAlignment.Near
    End Class

    ''' <summary>A line of text at the top of the chart. A title without Text draws nothing.</summary>
    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Font As Font
        ''' <summary>Only the horizontal part (left, center, right) is used.</summary>
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto
    End Class

    ''' <summary>A series of data points drawn in one area.</summary>
    Public Class Series
        Public Property Name As String = ""
        ''' <summary>Name of the ChartArea; empty means the first area.</summary>
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        ''' <summary>Name of the Legend; empty means the first legend.</summary>
        Public Property Legend As String = ""
        ''' <summary>Text in the legend; empty means Name.</summary>
        Public Property LegendText As String = ""
        ''' <summary>Colour; Color.Empty means the default palette.</summary>
        Public Property Color As Color = Color.Empty
        ''' <summary>Diameter in pixels of the dots of a Point series.</summary>
        Public Property MarkerSize As Integer = 5
        Public Property YAxisType As AxisType = AxisType.Primary
        ' Seulement mémorisés :
        Public Property Font As Font
        Public Property ShadowColor As Color = Color.Empty
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public ReadOnly Property Points As DataPointCollection

        ''' <summary>The chart the series was added to, to redraw it when points change.</summary>
        Friend Chart As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    ''' <summary>One point: an X value, a Y value and an optional label.</summary>
    Public Class DataPoint
        Public Property Label As String = ""
        Friend ReadOnly XValue As Double
        Friend ReadOnly YValue As Double

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            Me.YValue = yValue
        End Sub

        ''' <summary>The point's Y values, as the framework's DataPoint.YValues gives them.</summary>
        Public ReadOnly Property YValues As Double()
            Get
                Return {YValue}
            End Get
        End Property
    End Class

End Namespace
