' Stands in for the third-party chart library: the axes and their labels. It draws nothing; an axis
' only keeps what it is set to.

Imports System.Collections.ObjectModel
Imports Windows.Foundation
Imports Windows.UI.Xaml

''' <summary>
''' Unlike the library, whose axis is a control, this is a plain class; ActualPlotOffset,
''' VisibleRange, ArrangeRect and VisibleLabels are never filled here and keep their defaults,
''' whereas the library computes them while laying out the chart.
''' </summary>
Public Class ChartAxis
    Public ReadOnly Property ActualPlotOffset As Double
    Public Property MaximumLabels As Integer
    Public ReadOnly Property VisibleRange As DoubleRange
    Public ReadOnly Property ArrangeRect As Rect
    Public Property PositionPath As String
    Public Property ContentPath As String
    Public Property LabelFormat As String
    Public Property LabelsSource As Object
    Public Property PostfixLabelTemplate As DataTemplate
    Public Property PrefixLabelTemplate As DataTemplate
    Public Property PlotOffset As Double
    Public Property AxisLineOffset As Double
    Public Property LabelsPosition As AxisElementPosition
    Public Property LabelsIntersectAction As AxisLabelsIntersectAction
    Public Property LabelExtent As Double
    Public Property LabelRotationAngle As Double
    Public Property AxisLineStyle As Style
    Public Property OpposedPosition As Boolean
    Public Property DesiredIntervalsCount As Object
    Public Property ThumbLabelVisibility As Visibility
    Public Property ThumbLabelTemplate As DataTemplate
    Public Property Header As Object
    Public Property HeaderTemplate As DataTemplate
    Public Property TickLineSize As Double
    Public ReadOnly Property VisibleLabels As New ObservableCollection(Of ChartAxisLabel)()
    Public Property IsInversed As Boolean
    Public Property Origin As Double
    Public Property ShowOrigin As Boolean
    Public Property TickLinesPosition As AxisElementPosition
    Public Property ShowAxisNextToOrigin As Boolean
    Public Property EdgeLabelsDrawingMode As EdgeLabelsDrawingMode
    Public Property MajorGridLineStyle As Style
    Public Property MinorGridLineStyle As Style
    Public Property MajorTickLineStyle As Style
    Public Property MinorTickLineStyle As Style
    Public Property ShowTrackBallInfo As Boolean
    Public Property TrackBallLabelTemplate As DataTemplate
    Public Property ShowGridLines As Boolean
    Public Property EnableAutoIntervalOnZooming As Boolean
    Public Property LabelTemplate As DataTemplate
    Public ReadOnly Property CustomLabels As New ObservableCollection(Of ChartAxisLabel)()
    Public ReadOnly Property IsLogarithmic As Boolean
End Class

Public Class DateTimeAxis
    Inherits ChartAxis
End Class

Public Class NumericalAxis
    Inherits ChartAxis
End Class

Public Class ChartAxisLabel
    Public Property LabelContent As Object
    Public Property Position As Double
    Public Property PrefixLabelTemplate As DataTemplate
    Public Property PostfixLabelTemplate As DataTemplate
End Class
