Imports Windows.ApplicationModel.Activation
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Controls

''' <summary>
''' Starts the app and shows MainPage in the window's frame.
''' </summary>
Public NotInheritable Class App
    Inherits Application

    Public Shared Sub Main()
        Application.Start(Function(p) New App())
    End Sub

    Protected Overrides Sub OnLaunched(e As LaunchActivatedEventArgs)
        Dim rootFrame As New Frame()
        Window.Current.Content = rootFrame
        rootFrame.Navigate(GetType(MainPage), e.Arguments)
        Window.Current.Activate()
    End Sub
End Class
