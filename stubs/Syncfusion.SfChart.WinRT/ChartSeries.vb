' Stands in for the third-party chart library: the series, their adornments and segments. It draws
' nothing; a series only keeps the items it is given.

Imports System.Collections.ObjectModel
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Media

''' <summary>
''' A plain class here, whereas the library's series derives from Control, so this one has no
''' template, visual tree or dependency properties to bind.
''' </summary>
Public Class ChartSeriesBase
    Public ReadOnly Property DataCount As Integer
        Get
            Return If(ItemsSource Is Nothing, 0, ItemsSource.Cast(Of Object)().Count())
        End Get
    End Property

    Public Property IsSortData As Boolean
    Public Property SortDirection As Direction
    Public Property SortBy As SortingAxis
    Public Property StrokeThickness As Double
    Public Property TooltipTemplate As DataTemplate
    Public Property ShowTooltip As Boolean
    Public Property ListenPropertyChange As Boolean
    Public ReadOnly Property Adornments As New ObservableCollection(Of ChartAdornment)()
    Public Property IsSeriesVisible As Boolean
    Public Property Palette As ChartColorPalette
    Public Property ItemsSource As IEnumerable
End Class

Public Class ChartSeries
    Inherits ChartSeriesBase

    Public Property Area As SfChart
End Class

Public Class StackingColumnSeries
    Inherits ChartSeries

    Public Property XBindingPath As String
    Public Property YBindingPath As String
End Class

Public Class ChartAdornment
    Public ReadOnly Property Series As ChartSeriesBase
    Public Property ConnectorRotationAngle As Double
    Public Property ConnectorHeight As Double
    Public ReadOnly Property ActualContent As Object
    Public Property XData As Double
    Public Property YData As Double
    Public ReadOnly Property X As Double
    Public ReadOnly Property Y As Double
End Class

Public Class ChartSegment
    Public Property XRange As DoubleRange
    Public Property YRange As DoubleRange
    Public Property Item As Object
    Public Property Interior As Brush
    Public Property StrokeThickness As Double
    Public Property StrokeDashArray As DoubleCollection
    Public Property Stroke As Brush
End Class
