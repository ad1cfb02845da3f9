''' <summary>
''' One day of the account's usage, as the charts bind it: iDate on the date axis, iTotal, iUp and
''' iDown as the stacked columns.
''' </summary>
Public Class InternodeUsage
    Public Property iDate As Date
    Public Property iText As String
    Public Property iUp As Double
    Public Property iDown As Double
    Public Property iTotal As Double
End Class
