' Stands in for the third-party chart library: keeps the attached Row of each element, in place of
' an attached dependency property.

Imports System.Runtime.CompilerServices
Imports Windows.UI.Xaml

Friend NotInheritable Class RowTable
    Private ReadOnly _rows As New ConditionalWeakTable(Of UIElement, Object)

    Public Function GetRow(element As UIElement) As Integer
        Dim row As Object = Nothing
        Return If(_rows.TryGetValue(element, row), CInt(row), 0)
    End Function

    Public Sub SetRow(element As UIElement, value As Integer)
        _rows.AddOrUpdate(element, value)
    End Sub
End Class
