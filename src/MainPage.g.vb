' What the XAML compiler writes for MainPage.xaml, kept by hand since no XAML compiler runs here.

Imports Syncfusion.UI.Xaml.Charts
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Controls.Primitives

Partial Class MainPage
    Private TopHistoryChart As SfChart
    Private BottomHistoryChart As SfChart
    Private _contentLoaded As Boolean

    Public Sub InitializeComponent()
        If _contentLoaded Then Return
        _contentLoaded = True
        Application.LoadComponent(Me, New Uri("ms-appx:///MainPage.xaml"), ComponentResourceLocation.Application)
        TopHistoryChart = DirectCast(FindName("TopHistoryChart"), SfChart)
        BottomHistoryChart = DirectCast(FindName("BottomHistoryChart"), SfChart)
    End Sub
End Class
