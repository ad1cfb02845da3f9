Imports Windows.ApplicationModel.Activation
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Controls
Imports Windows.UI.Xaml.Markup

''' <summary>
''' Starts the app and shows MainPage in the window's frame. It answers the XAML framework's
''' questions about its types and members through the XAML type information.
''' </summary>
Public NotInheritable Class App
    Inherits Application
    Implements IXamlMetadataProvider

    Private ReadOnly _provider As New Test_XamlTypeInfo.XamlTypeInfoProvider()

    Public Shared Sub Main()
        Application.Start(Function(p) New App())
    End Sub

    Protected Overrides Sub OnLaunched(e As LaunchActivatedEventArgs)
        Dim rootFrame As New Frame()
        Window.Current.Content = rootFrame
        rootFrame.Navigate(GetType(MainPage), e.Arguments)
        Window.Current.Activate()
    End Sub

    Public Function GetXamlType(type As Type) As IXamlType Implements IXamlMetadataProvider.GetXamlType
        Return _provider.GetXamlTypeByType(type)
    End Function

    Public Function GetXamlType(fullName As String) As IXamlType Implements IXamlMetadataProvider.GetXamlType
        Return _provider.GetXamlTypeByName(fullName)
    End Function

    Public Function GetXmlnsDefinitions() As XmlnsDefinition() Implements IXamlMetadataProvider.GetXmlnsDefinitions
        Return Array.Empty(Of XmlnsDefinition)()
    End Function
End Class
