' Stands in for the third-party chart library: the chart control, its series collection and its
' row and column definitions. It draws nothing.

Imports System.Collections.ObjectModel
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Controls
Imports Windows.UI.Xaml.Markup
Imports Windows.UI.Xaml.Media

Public Class ChartBase
    Inherits Control

    Private Shared ReadOnly Rows As New RowTable()

    Public Property RowDefinitions As New ChartRowDefinitions()
    Public ReadOnly Property Axes As New ObservableCollection(Of ChartAxis)()
    Public Property SideBySideSeriesPlacement As Boolean
    Public Property Header As Object
    Public Property ColorModel As ChartColorModel

    Public Shared Function GetRow(element As UIElement) As Integer
        Return Rows.GetRow(element)
    End Function

    Public Shared Sub SetRow(element As UIElement, value As Integer)
        Rows.SetRow(element, value)
    End Sub
End Class

<ContentProperty(Name:="Series")>
Public Class SfChart
    Inherits ChartBase

    ''' <summary>
    ''' Adding a series here leaves its Area unset, while the library's chart sets the Area of each
    ''' series added to it.
    ''' </summary>
    Public Property Series As New ChartSeriesCollection()
    Public Property PrimaryAxis As ChartAxis
    Public Property SecondaryAxis As ChartAxis
End Class

Public Class ChartSeriesCollection
    Inherits ObservableCollection(Of ChartSeries)
End Class

Public Class ChartRowDefinitions
    Inherits ObservableCollection(Of ChartRowDefinition)
End Class

Public Class ChartRowDefinition
    Public ReadOnly Property RowTop As Double
    Public Property Height As Double
    Public Property Unit As ChartUnitType
    Public Property BorderThickness As Double
    Public Property BorderStroke As Brush
End Class

Public Class ChartColumnDefinition
    Public Property BorderStroke As Brush
End Class

Public Class ChartColorModel
End Class
