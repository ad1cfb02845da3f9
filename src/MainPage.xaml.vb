Imports Windows.UI.Xaml.Controls
Imports Windows.UI.Xaml.Navigation

''' <summary>
''' An empty page that can be used on its own or navigated to within a Frame.
''' </summary>
Public NotInheritable Class MainPage
    Inherits Page

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each navigation builds a fresh view model, so revisiting reloads the sample days rather than
    ''' duplicating them.
    ''' </summary>
    Protected Overrides Sub OnNavigatedTo(e As NavigationEventArgs)
        Dim colViewModel As New ColumnChartViewModel()

        ' Dates feed the DateTimeAxis, whose dd/MM format labels this column 12/02.
        colViewModel.InternodeUsage.Add(New InternodeUsage() With {.iDate = New Date(2014, 2, 12), .iTotal = 0.45, .iUp = 0.1, .iDown = 4.5})
        colViewModel.InternodeUsage.Add(New InternodeUsage() With {.iDate = New Date(2014, 2, 13), .iTotal = 5.35, .iUp = 0.2, .iDown = 1.5})

        BottomHistoryChart.Series(0).ItemsSource = Nothing
        BottomHistoryChart.Series(0).ItemsSource = colViewModel.InternodeUsage
        TopHistoryChart.Series(0).ItemsSource = Nothing
        TopHistoryChart.Series(0).ItemsSource = colViewModel.InternodeUsage
    End Sub
End Class
