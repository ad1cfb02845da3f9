' Stands in for the third-party chart library: the date range navigator, its panel and its scroll
' bar. It draws nothing.

Imports System.Collections.ObjectModel
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Controls
Imports Windows.UI.Xaml.Media

''' <summary>
''' Has no members of its own here, unlike the library's navigator, so neither its data nor its
''' selected range can be set.
''' </summary>
Public Class SfDateTimeRangeNavigator
    Inherits Control
End Class

Public Class RangeNavigatorPanel
    Private Shared ReadOnly Rows As New RowTable()

    Public Property RowDefinitions As New RangeNavigatorRowDefinitions()

    Public Shared Function GetRow(element As UIElement) As Integer
        Return Rows.GetRow(element)
    End Function

    Public Shared Sub SetRow(element As UIElement, value As Integer)
        Rows.SetRow(element, value)
    End Sub
End Class

Public Class RangeNavigatorRowDefinitions
    Inherits ObservableCollection(Of RangeNavigatorRowDefinition)
End Class

Public Class RangeNavigatorRowDefinition
    Public Property Height As Double
    Public Property Unit As ChartUnitType
    Public ReadOnly Property RowTop As Double
    Public Property BorderThickness As Double
    Public Property BorderStroke As Brush
End Class

Public Class ResizableScrollBar
    Public Property Orientation As Orientation
    Public Property Maximum As Double
    Public Property Minimum As Double
    Public Property ViewSizePort As Double
    Public Property SmallChange As Double
    Public Property LargeChange As Double
    Public Property Scale As Double
    Public Property RangeStart As Double
    Public Property RangeEnd As Double
    Public Property ScrollButtonVisibility As Visibility
    Public Property EnableTouchMode As Boolean
    Public ReadOnly Property ResizableThumbSize As Double
End Class
