Imports System.Collections.ObjectModel

''' <summary>
''' The usage days that the page hands to its charts.
''' </summary>
Public Class ColumnChartViewModel
    Public Property InternodeUsage As New ObservableCollection(Of InternodeUsage)()
End Class
