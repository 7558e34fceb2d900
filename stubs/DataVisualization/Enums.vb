' Stand-in for System.Windows.Forms.DataVisualization.Charting, written because Mono's
' assembly throws NotImplementedException. Enumerations: only the values that OcaSim's
' files use, plus the default value of each property that has one.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>Kind of drawing for a series.</summary>
    Public Enum SeriesChartType
        Point
        Line
        Column          ' valeur par défaut d'une série
        StackedColumn
        StackedArea
        Pie
    End Enum

    ''' <summary>Type of the X or Y values of a series (only recorded).</summary>
    Public Enum ChartValueType
        Auto
        [Single]
        [String]
    End Enum

    ''' <summary>Which Y axis a series is scaled on.</summary>
    Public Enum AxisType
        Primary
        Secondary
    End Enum

    ''' <summary>Whether an axis is shown (only recorded).</summary>
    Public Enum AxisEnabled
        Auto
        [True]
    End Enum

    ''' <summary>Unit of an axis interval (only recorded).</summary>
    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    ''' <summary>How an automatic interval is computed (only recorded).</summary>
    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    ''' <summary>Orientation of a title's text (only recorded).</summary>
    Public Enum TextOrientation
        Auto
        Horizontal
        Rotated270
    End Enum

    ''' <summary>Side of the chart where a legend is placed.</summary>
    Public Enum Docking
        Top
        Right           ' valeur par défaut d'une légende
    End Enum

End Namespace
