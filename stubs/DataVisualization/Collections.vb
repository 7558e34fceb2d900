' Stand-in for System.Windows.Forms.DataVisualization.Charting, written because Mono's
' assembly throws NotImplementedException. The collections of a chart: every change
' asks the chart to redraw itself.

Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Chart.ChartAreas, Legends, Series and Titles: a list indexed by position or by name,
    ''' with Add, Clear and Count from Collection(Of T).
    ''' </summary>
    Public Class NamedCollection(Of T As Class)
        Inherits Collection(Of T)

        Private ReadOnly mChart As Chart
        Private ReadOnly mGetName As Func(Of T, String)

        Friend Sub New(chart As Chart, getName As Func(Of T, String))
            mChart = chart
            mGetName = getName
        End Sub

        ''' <summary>The element with this name; ArgumentException if there is none.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim found = Find(name)
                If found Is Nothing Then Throw New ArgumentException("No element named '" & name & "'.")
                Return found
            End Get
        End Property

        ''' <summary>The element with this name, or Nothing.</summary>
        Friend Function Find(name As String) As T
            For Each element In Me
                If mGetName(element) = name Then Return element
            Next
            Return Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Dim s = TryCast(item, Series)
            If s IsNot Nothing Then s.Chart = mChart
            mChart.Redraw()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            Dim s = TryCast(item, Series)
            If s IsNot Nothing Then s.Chart = mChart
            mChart.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            mChart.Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mChart.Redraw()
        End Sub
    End Class

    ''' <summary>Series.Points: the points of a series, in the order they were added.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly mSeries As Series

        Friend Sub New(series As Series)
            mSeries = series
        End Sub

        ''' <summary>Adds a point (x, y) and returns its index.</summary>
        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function

        ''' <summary>
        ''' Adds a point with only a Y value and returns its index. Its X is 0; a series whose
        ''' X values are all 0 is drawn at 1, 2, 3... in the order of its points.
        ''' </summary>
        Public Function AddY(yValue As Double) As Integer
            Add(New DataPoint(0, yValue))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Redraw()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            MyBase.SetItem(index, item)
            Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Redraw()
        End Sub

        Private Sub Redraw()
            If mSeries.Chart IsNot Nothing Then mSeries.Chart.Redraw()
        End Sub
    End Class

End Namespace
