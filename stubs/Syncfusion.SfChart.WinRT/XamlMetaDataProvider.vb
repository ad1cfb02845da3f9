' Stands in for the third-party chart library's own XAML type information, which the app's
' provider asks after its own types. This stand-in describes none of its types.

Imports Windows.UI.Xaml.Markup

Namespace Syncfusion_SfChart_WinRT_2013_XamlTypeInfo
    Public NotInheritable Class XamlMetaDataProvider
        Implements IXamlMetadataProvider

        Public Function GetXamlType(type As Type) As IXamlType Implements IXamlMetadataProvider.GetXamlType
            Return Nothing
        End Function

        Public Function GetXamlType(fullName As String) As IXamlType Implements IXamlMetadataProvider.GetXamlType
            Return Nothing
        End Function

        Public Function GetXmlnsDefinitions() As XmlnsDefinition() Implements IXamlMetadataProvider.GetXmlnsDefinitions
            Return Array.Empty(Of XmlnsDefinition)()
        End Function
    End Class
End Namespace
