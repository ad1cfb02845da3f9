Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports Windows.UI.Xaml
Imports Windows.UI.Xaml.Data
Imports Windows.UI.Xaml.Markup
Imports Windows.UI.Xaml.Media

Namespace Test_XamlTypeInfo
    Partial Friend Class XamlTypeInfoProvider

        Private _xamlTypeCacheByName As New Dictionary(Of String, IXamlType)()
        Private _xamlTypeCacheByType As New Dictionary(Of Type, IXamlType)()
        Private _xamlMembers As New Dictionary(Of String, IXamlMember)()

        ' The app's own types, the chart types that MainPage.xaml names or that own an accessor below,
        ' and the chart types that these have as member types.
        Private Shared ReadOnly _userTypes As Type() = {
            GetType(MainPage), GetType(ColumnChartViewModel), GetType(InternodeUsage),
            GetType(System.Collections.ObjectModel.ObservableCollection(Of InternodeUsage)),
            GetType(Syncfusion.UI.Xaml.Charts.ChartBase), GetType(Syncfusion.UI.Xaml.Charts.SfChart),
            GetType(Syncfusion.UI.Xaml.Charts.ChartSeriesCollection), GetType(Syncfusion.UI.Xaml.Charts.ChartSeriesBase),
            GetType(Syncfusion.UI.Xaml.Charts.ChartSeries), GetType(Syncfusion.UI.Xaml.Charts.StackingColumnSeries),
            GetType(Syncfusion.UI.Xaml.Charts.ChartAxis), GetType(Syncfusion.UI.Xaml.Charts.DateTimeAxis),
            GetType(Syncfusion.UI.Xaml.Charts.NumericalAxis), GetType(Syncfusion.UI.Xaml.Charts.ChartAxisLabel),
            GetType(Syncfusion.UI.Xaml.Charts.ChartAdornment), GetType(Syncfusion.UI.Xaml.Charts.ChartSegment),
            GetType(Syncfusion.UI.Xaml.Charts.ChartRowDefinitions), GetType(Syncfusion.UI.Xaml.Charts.ChartRowDefinition),
            GetType(Syncfusion.UI.Xaml.Charts.ChartColumnDefinition), GetType(Syncfusion.UI.Xaml.Charts.ChartColorModel),
            GetType(Syncfusion.UI.Xaml.Charts.SfDateTimeRangeNavigator), GetType(Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel),
            GetType(Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinitions), GetType(Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition),
            GetType(Syncfusion.UI.Xaml.Charts.ResizableScrollBar), GetType(Syncfusion.UI.Xaml.Charts.DoubleRange),
            GetType(System.Collections.ObjectModel.ObservableCollection(Of Syncfusion.UI.Xaml.Charts.ChartAxis)),
            GetType(System.Collections.ObjectModel.ObservableCollection(Of Syncfusion.UI.Xaml.Charts.ChartAxisLabel)),
            GetType(System.Collections.ObjectModel.ObservableCollection(Of Syncfusion.UI.Xaml.Charts.ChartAdornment)),
            GetType(Syncfusion.UI.Xaml.Charts.ChartUnitType), GetType(Syncfusion.UI.Xaml.Charts.Direction),
            GetType(Syncfusion.UI.Xaml.Charts.SortingAxis), GetType(Syncfusion.UI.Xaml.Charts.ChartColorPalette),
            GetType(Syncfusion.UI.Xaml.Charts.AxisElementPosition), GetType(Syncfusion.UI.Xaml.Charts.AxisLabelsIntersectAction),
            GetType(Syncfusion.UI.Xaml.Charts.EdgeLabelsDrawingMode)}

        ' The Windows Runtime and primitive types that the types above have as base or member types.
        Private Shared ReadOnly _systemTypes As Type() = {
            GetType(Object), GetType(String), GetType(Boolean), GetType(Integer), GetType(Double), GetType(Date),
            GetType(System.Collections.IEnumerable), GetType(Windows.Foundation.Rect), GetType(UIElement),
            GetType(Windows.UI.Xaml.Controls.Control), GetType(Windows.UI.Xaml.Controls.Page),
            GetType(Windows.UI.Xaml.Controls.Orientation), GetType(Visibility), GetType(DataTemplate), GetType(Style),
            GetType(Brush), GetType(DoubleCollection)}

        Public Function GetXamlTypeByType(ByVal type As Type) As IXamlType
            Dim xamlType As IXamlType = Nothing
            If _xamlTypeCacheByType.TryGetValue(type, xamlType) Then
                Return xamlType
            End If
            If _systemTypes.Contains(type) Then
                xamlType = New XamlSystemBaseType(GetXamlTypeName(type), type)
            ElseIf _userTypes.Contains(type) Then
                xamlType = New XamlUserType(Me, GetXamlTypeName(type), type)
            Else
                xamlType = CheckOtherMetadataProvidersForType(type)
            End If
            KeepXamlType(xamlType)
            Return xamlType
        End Function

        Public Function GetXamlTypeByName(ByVal typeName As String) As IXamlType
            If String.IsNullOrEmpty(typeName) Then
                Return Nothing
            End If
            Dim xamlType As IXamlType = Nothing
            If _xamlTypeCacheByName.TryGetValue(typeName, xamlType) Then
                Return xamlType
            End If
            Dim type As Type = _userTypes.Concat(_systemTypes).FirstOrDefault(Function(t) GetXamlTypeName(t) = typeName)
            If type IsNot Nothing Then
                Return GetXamlTypeByType(type)
            End If
            xamlType = CheckOtherMetadataProvidersForName(typeName)
            KeepXamlType(xamlType)
            Return xamlType
        End Function

        Public Function GetMemberByLongName(ByVal longMemberName As String) As IXamlMember
            If String.IsNullOrEmpty(longMemberName) Then
                Return Nothing
            End If
            Dim xamlMember As IXamlMember = Nothing
            If _xamlMembers.TryGetValue(longMemberName, xamlMember) Then
                Return xamlMember
            End If
            xamlMember = CreateXamlMember(longMemberName)
            If xamlMember IsNot Nothing Then
                _xamlMembers.Add(longMemberName, xamlMember)
            End If
            Return xamlMember
        End Function

        Private Sub KeepXamlType(ByVal xamlType As IXamlType)
            If xamlType IsNot Nothing Then
                _xamlTypeCacheByName(xamlType.FullName) = xamlType
                _xamlTypeCacheByType(xamlType.UnderlyingType) = xamlType
            End If
        End Sub

        ' The XAML name of a type: a primitive's short name, a constructed generic type's definition
        ' with its arguments in angle brackets, else the full name.
        Private Shared Function GetXamlTypeName(ByVal type As Type) As String
            If type.IsGenericType Then
                Return type.GetGenericTypeDefinition().FullName & "<" & String.Join(", ", type.GetGenericArguments().Select(Function(t) GetXamlTypeName(t))) & ">"
            End If
            If type.IsPrimitive OrElse type Is GetType(String) OrElse type Is GetType(Object) Then
                Return type.Name
            End If
            Return type.FullName
        End Function

        Private _otherProviders As List(Of IXamlMetadataProvider)

        Private ReadOnly Property OtherProviders() As List(Of IXamlMetadataProvider)

            Get
                If _otherProviders Is Nothing Then
                    _otherProviders = New List(Of IXamlMetadataProvider)()
                    Dim part As IXamlMetadataProvider
                    'Manually add part from Syncfusion.UI.Xaml.Charts.Syncfusion_SfChart_WinRT_2013_XamlTypeInfo.XamlMetaDataProvider Since there is no way to add LibImports
                    part = New Syncfusion.UI.Xaml.Charts.Syncfusion_SfChart_WinRT_2013_XamlTypeInfo.XamlMetaDataProvider()
                    _otherProviders.Add(part)
                    'end manually added part from Syncfusion.UI.Xaml.Charts.Syncfusion_SfChart_WinRT_2013_XamlTypeInfo.XamlMetaDataProvider
                End If
                Return _otherProviders
            End Get
        End Property

        Private Function CheckOtherMetadataProvidersForName(ByVal typeName As String) As IXamlType
            Dim itemPartial As IXamlType = Nothing
            Dim itemWeak As IXamlType = Nothing
            For Each prov As IXamlMetadataProvider In OtherProviders
                itemPartial = prov.GetXamlType(typeName)
                If itemPartial IsNot Nothing Then
                    If itemPartial.IsConstructible Then
                        Return itemPartial
                    End If
                    itemWeak = itemPartial
                End If
            Next
            Return itemWeak
        End Function

        Private Function CheckOtherMetadataProvidersForType(ByVal type As Type) As IXamlType
            Dim itemPartial As IXamlType = Nothing
            Dim itemWeak As IXamlType = Nothing
            For Each prov As IXamlMetadataProvider In OtherProviders
                itemPartial = prov.GetXamlType(type)
                If itemPartial IsNot Nothing Then
                    If itemPartial.IsConstructible Then
                        Return itemPartial
                    End If
                    itemWeak = itemPartial
                End If
            Next
            Return itemWeak
        End Function

        Private Function get_0_RangeNavigatorPanel_RowDefinitions(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel)
            Return e.RowDefinitions
        End Function

        Private Sub set_0_RangeNavigatorPanel_RowDefinitions(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel)
            e.RowDefinitions = DirectCast(Value, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinitions)
        End Sub

        Private Function get_1_RangeNavigatorRowDefinition_Height(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            Return e.Height
        End Function

        Private Sub set_1_RangeNavigatorRowDefinition_Height(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            e.Height = CDbl(Value)
        End Sub

        Private Function get_2_RangeNavigatorRowDefinition_Unit(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            Return e.Unit
        End Function

        Private Sub set_2_RangeNavigatorRowDefinition_Unit(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            e.Unit = CType(Value, Syncfusion.UI.Xaml.Charts.ChartUnitType)
        End Sub

        Private Function get_3_RangeNavigatorRowDefinition_RowTop(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            Return e.RowTop
        End Function

        Private Function get_4_RangeNavigatorRowDefinition_BorderThickness(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            Return e.BorderThickness
        End Function

        Private Sub set_4_RangeNavigatorRowDefinition_BorderThickness(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            e.BorderThickness = CDbl(Value)
        End Sub

        Private Function get_5_RangeNavigatorRowDefinition_BorderStroke(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            Return e.BorderStroke
        End Function

        Private Sub set_5_RangeNavigatorRowDefinition_BorderStroke(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition = DirectCast(instance, Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition)
            e.BorderStroke = DirectCast(Value, Windows.UI.Xaml.Media.Brush)
        End Sub

        Private Function get_6_RangeNavigatorPanel_Row(ByVal instance As Object) As Object
            Return Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel.GetRow(DirectCast(instance, Windows.UI.Xaml.UIElement))
        End Function

        Private Sub set_6_RangeNavigatorPanel_Row(ByVal instance As Object, ByVal Value As Object)
            Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel.SetRow(DirectCast(instance, Windows.UI.Xaml.UIElement), CInt(Value))
        End Sub

        Private Function get_7_ResizableScrollBar_Orientation(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.Orientation
        End Function

        Private Sub set_7_ResizableScrollBar_Orientation(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.Orientation = CType(Value, Windows.UI.Xaml.Controls.Orientation)
        End Sub

        Private Function get_8_ResizableScrollBar_Maximum(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.Maximum
        End Function

        Private Sub set_8_ResizableScrollBar_Maximum(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.Maximum = CDbl(Value)
        End Sub

        Private Function get_9_ResizableScrollBar_Minimum(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.Minimum
        End Function

        Private Sub set_9_ResizableScrollBar_Minimum(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.Minimum = CDbl(Value)
        End Sub

        Private Function get_10_ResizableScrollBar_ViewSizePort(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.ViewSizePort
        End Function

        Private Sub set_10_ResizableScrollBar_ViewSizePort(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.ViewSizePort = CDbl(Value)
        End Sub

        Private Function get_11_ResizableScrollBar_SmallChange(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.SmallChange
        End Function

        Private Sub set_11_ResizableScrollBar_SmallChange(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.SmallChange = CDbl(Value)
        End Sub

        Private Function get_12_ResizableScrollBar_LargeChange(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.LargeChange
        End Function

        Private Sub set_12_ResizableScrollBar_LargeChange(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.LargeChange = CDbl(Value)
        End Sub

        Private Function get_13_ResizableScrollBar_Scale(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.Scale
        End Function

        Private Sub set_13_ResizableScrollBar_Scale(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.Scale = CDbl(Value)
        End Sub

        Private Function get_14_ResizableScrollBar_RangeStart(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.RangeStart
        End Function

        Private Sub set_14_ResizableScrollBar_RangeStart(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.RangeStart = CDbl(Value)
        End Sub

        Private Function get_15_ResizableScrollBar_RangeEnd(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.RangeEnd
        End Function

        Private Sub set_15_ResizableScrollBar_RangeEnd(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.RangeEnd = CDbl(Value)
        End Sub

        Private Function get_16_ResizableScrollBar_ScrollButtonVisibility(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.ScrollButtonVisibility
        End Function

        Private Sub set_16_ResizableScrollBar_ScrollButtonVisibility(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.ScrollButtonVisibility = CType(Value, Windows.UI.Xaml.Visibility)
        End Sub

        Private Function get_17_ResizableScrollBar_EnableTouchMode(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.EnableTouchMode
        End Function

        Private Sub set_17_ResizableScrollBar_EnableTouchMode(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            e.EnableTouchMode = CBool(Value)
        End Sub

        Private Function get_18_ResizableScrollBar_ResizableThumbSize(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ResizableScrollBar = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ResizableScrollBar)
            Return e.ResizableThumbSize
        End Function

        Private Function get_19_ColumnChartViewModel_InternodeUsage(ByVal instance As Object) As Object
            Dim e As ColumnChartViewModel = DirectCast(instance, ColumnChartViewModel)
            Return e.InternodeUsage
        End Function

        Private Sub set_19_ColumnChartViewModel_InternodeUsage(ByVal instance As Object, ByVal Value As Object)
            Dim e As ColumnChartViewModel = DirectCast(instance, ColumnChartViewModel)
            e.InternodeUsage = DirectCast(Value, System.Collections.ObjectModel.ObservableCollection(Of InternodeUsage))
        End Sub

        Private Function get_20_InternodeUsage_iDate(ByVal instance As Object) As Object
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            Return e.iDate
        End Function

        Private Sub set_20_InternodeUsage_iDate(ByVal instance As Object, ByVal Value As Object)
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            e.iDate = CDate(Value)
        End Sub

        Private Function get_21_InternodeUsage_iText(ByVal instance As Object) As Object
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            Return e.iText
        End Function

        Private Sub set_21_InternodeUsage_iText(ByVal instance As Object, ByVal Value As Object)
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            e.iText = CStr(Value)
        End Sub

        Private Function get_22_InternodeUsage_iUp(ByVal instance As Object) As Object
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            Return e.iUp
        End Function

        Private Sub set_22_InternodeUsage_iUp(ByVal instance As Object, ByVal Value As Object)
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            e.iUp = CDbl(Value)
        End Sub

        Private Function get_23_InternodeUsage_iDown(ByVal instance As Object) As Object
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            Return e.iDown
        End Function

        Private Sub set_23_InternodeUsage_iDown(ByVal instance As Object, ByVal Value As Object)
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            e.iDown = CDbl(Value)
        End Sub

        Private Function get_24_InternodeUsage_iTotal(ByVal instance As Object) As Object
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            Return e.iTotal
        End Function

        Private Sub set_24_InternodeUsage_iTotal(ByVal instance As Object, ByVal Value As Object)
            Dim e As InternodeUsage = DirectCast(instance, InternodeUsage)
            e.iTotal = CDbl(Value)
        End Sub

        Private Function get_25_SfChart_Series(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            Return e.Series
        End Function

        Private Sub set_25_SfChart_Series(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            e.Series = DirectCast(Value, Syncfusion.UI.Xaml.Charts.ChartSeriesCollection)
        End Sub

        Private Function get_26_ChartSeries_Area(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeries)
            Return e.Area
        End Function

        Private Sub set_26_ChartSeries_Area(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeries)
            e.Area = DirectCast(Value, Syncfusion.UI.Xaml.Charts.SfChart)
        End Sub

        Private Function get_27_ChartSeriesBase_DataCount(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.DataCount
        End Function

        Private Function get_28_ChartSeriesBase_IsSortData(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.IsSortData
        End Function

        Private Sub set_28_ChartSeriesBase_IsSortData(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.IsSortData = CBool(Value)
        End Sub

        Private Function get_29_ChartSeriesBase_SortDirection(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.SortDirection
        End Function

        Private Sub set_29_ChartSeriesBase_SortDirection(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.SortDirection = CType(Value, Syncfusion.UI.Xaml.Charts.Direction)
        End Sub

        Private Function get_30_ChartSeriesBase_SortBy(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.SortBy
        End Function

        Private Sub set_30_ChartSeriesBase_SortBy(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.SortBy = CType(Value, Syncfusion.UI.Xaml.Charts.SortingAxis)
        End Sub

        Private Function get_31_ChartSeriesBase_StrokeThickness(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.StrokeThickness
        End Function

        Private Sub set_31_ChartSeriesBase_StrokeThickness(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.StrokeThickness = CDbl(Value)
        End Sub

        Private Function get_32_ChartSeriesBase_TooltipTemplate(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.TooltipTemplate
        End Function

        Private Sub set_32_ChartSeriesBase_TooltipTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.TooltipTemplate = DirectCast(Value, Windows.UI.Xaml.DataTemplate)
        End Sub

        Private Function get_33_ChartSeriesBase_ShowTooltip(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.ShowTooltip
        End Function

        Private Sub set_33_ChartSeriesBase_ShowTooltip(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.ShowTooltip = CBool(Value)
        End Sub

        Private Function get_34_ChartSeriesBase_ListenPropertyChange(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.ListenPropertyChange
        End Function

        Private Sub set_34_ChartSeriesBase_ListenPropertyChange(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.ListenPropertyChange = CBool(Value)
        End Sub

        Private Function get_35_ChartSeriesBase_Adornments(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.Adornments
        End Function

        Private Function get_36_ChartAdornment_Series(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.Series
        End Function

        Private Function get_37_ChartAdornment_ConnectorRotationAngle(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.ConnectorRotationAngle
        End Function

        Private Sub set_37_ChartAdornment_ConnectorRotationAngle(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            e.ConnectorRotationAngle = CDbl(Value)
        End Sub

        Private Function get_38_ChartAdornment_ConnectorHeight(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.ConnectorHeight
        End Function

        Private Sub set_38_ChartAdornment_ConnectorHeight(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            e.ConnectorHeight = CDbl(Value)
        End Sub

        Private Function get_39_ChartAdornment_ActualContent(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.ActualContent
        End Function

        Private Function get_40_ChartAdornment_XData(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.XData
        End Function

        Private Sub set_40_ChartAdornment_XData(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            e.XData = CDbl(Value)
        End Sub

        Private Function get_41_ChartAdornment_YData(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.YData
        End Function

        Private Sub set_41_ChartAdornment_YData(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            e.YData = CDbl(Value)
        End Sub

        Private Function get_42_ChartAdornment_X(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.X
        End Function

        Private Function get_43_ChartAdornment_Y(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartAdornment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartAdornment)
            Return e.Y
        End Function

        Private Function get_44_ChartSegment_XRange(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.XRange
        End Function

        Private Sub set_44_ChartSegment_XRange(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.XRange = CType(Value, Syncfusion.UI.Xaml.Charts.DoubleRange)
        End Sub

        Private Function get_45_ChartSegment_YRange(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.YRange
        End Function

        Private Sub set_45_ChartSegment_YRange(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.YRange = CType(Value, Syncfusion.UI.Xaml.Charts.DoubleRange)
        End Sub

        Private Function get_46_ChartSegment_Item(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.Item
        End Function

        Private Sub set_46_ChartSegment_Item(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.Item = Value
        End Sub

        Private Function get_47_ChartSegment_Interior(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.Interior
        End Function

        Private Sub set_47_ChartSegment_Interior(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.Interior = DirectCast(Value, Windows.UI.Xaml.Media.Brush)
        End Sub

        Private Function get_48_ChartSegment_StrokeThickness(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.StrokeThickness
        End Function

        Private Sub set_48_ChartSegment_StrokeThickness(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.StrokeThickness = CDbl(Value)
        End Sub

        Private Function get_49_ChartSegment_StrokeDashArray(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.StrokeDashArray
        End Function

        Private Sub set_49_ChartSegment_StrokeDashArray(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.StrokeDashArray = DirectCast(Value, Windows.UI.Xaml.Media.DoubleCollection)
        End Sub

        Private Function get_50_ChartSegment_Stroke(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            Return e.Stroke
        End Function

        Private Sub set_50_ChartSegment_Stroke(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSegment = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSegment)
            e.Stroke = DirectCast(Value, Windows.UI.Xaml.Media.Brush)
        End Sub

        Private Function get_51_ChartSeriesBase_IsSeriesVisible(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.IsSeriesVisible
        End Function

        Private Sub set_51_ChartSeriesBase_IsSeriesVisible(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.IsSeriesVisible = CBool(Value)
        End Sub

        Private Function get_52_ChartSeriesBase_Palette(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.Palette
        End Function

        Private Sub set_52_ChartSeriesBase_Palette(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.Palette = CType(Value, Syncfusion.UI.Xaml.Charts.ChartColorPalette)
        End Sub

        Private Function get_53_ChartSeriesBase_ItemsSource(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            Return e.ItemsSource
        End Function

        Private Sub set_53_ChartSeriesBase_ItemsSource(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.ChartSeriesBase = DirectCast(instance, Syncfusion.UI.Xaml.Charts.ChartSeriesBase)
            e.ItemsSource = DirectCast(Value, System.Collections.IEnumerable)
        End Sub

        Private Function get_54_SfChart_PrimaryAxis(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            Return e.PrimaryAxis
        End Function

        Private Sub set_54_SfChart_PrimaryAxis(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            e.PrimaryAxis = CType(Value, Syncfusion.UI.Xaml.Charts.ChartAxis)
        End Sub

        Private Function get_55_SfChart_SecondaryAxis(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            Return e.SecondaryAxis
        End Function

        Private Sub set_55_SfChart_SecondaryAxis(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.SfChart = DirectCast(instance, Syncfusion.UI.Xaml.Charts.SfChart)
            e.SecondaryAxis = CType(Value, Syncfusion.UI.Xaml.Charts.ChartAxis)
        End Sub

        Private Function get_56_StackingColumnSeries_XBindingPath(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.StackingColumnSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.StackingColumnSeries)
            Return e.XBindingPath
        End Function

        Private Sub set_56_StackingColumnSeries_XBindingPath(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.StackingColumnSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.StackingColumnSeries)
            e.XBindingPath = CType(Value, String)
        End Sub

        Private Function get_57_StackingColumnSeries_YBindingPath(ByVal instance As Object) As Object
            Dim e As Syncfusion.UI.Xaml.Charts.StackingColumnSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.StackingColumnSeries)
            Return e.YBindingPath
        End Function

        Private Sub set_57_StackingColumnSeries_YBindingPath(ByVal instance As Object, ByVal Value As Object)
            Dim e As Syncfusion.UI.Xaml.Charts.StackingColumnSeries = DirectCast(instance, Syncfusion.UI.Xaml.Charts.StackingColumnSeries)
            e.YBindingPath = CType(Value, String)
        End Sub

        ' Each Case is one accessor pair above, under the full name of the type it casts to, a dot and
        ' the member's name.
        Private Function CreateXamlMember(ByVal longMemberName As String) As IXamlMember
            Dim xamlMember As XamlMember = Nothing
            Select Case longMemberName
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel.RowDefinitions"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_0_RangeNavigatorPanel_RowDefinitions, AddressOf set_0_RangeNavigatorPanel_RowDefinitions)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition.Height"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_1_RangeNavigatorRowDefinition_Height, AddressOf set_1_RangeNavigatorRowDefinition_Height)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition.Unit"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_2_RangeNavigatorRowDefinition_Unit, AddressOf set_2_RangeNavigatorRowDefinition_Unit)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition.RowTop"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_3_RangeNavigatorRowDefinition_RowTop, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition.BorderThickness"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_4_RangeNavigatorRowDefinition_BorderThickness, AddressOf set_4_RangeNavigatorRowDefinition_BorderThickness)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorRowDefinition.BorderStroke"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_5_RangeNavigatorRowDefinition_BorderStroke, AddressOf set_5_RangeNavigatorRowDefinition_BorderStroke)
                Case "Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel.Row"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_6_RangeNavigatorPanel_Row, AddressOf set_6_RangeNavigatorPanel_Row)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.Orientation"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_7_ResizableScrollBar_Orientation, AddressOf set_7_ResizableScrollBar_Orientation)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.Maximum"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_8_ResizableScrollBar_Maximum, AddressOf set_8_ResizableScrollBar_Maximum)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.Minimum"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_9_ResizableScrollBar_Minimum, AddressOf set_9_ResizableScrollBar_Minimum)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.ViewSizePort"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_10_ResizableScrollBar_ViewSizePort, AddressOf set_10_ResizableScrollBar_ViewSizePort)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.SmallChange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_11_ResizableScrollBar_SmallChange, AddressOf set_11_ResizableScrollBar_SmallChange)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.LargeChange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_12_ResizableScrollBar_LargeChange, AddressOf set_12_ResizableScrollBar_LargeChange)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.Scale"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_13_ResizableScrollBar_Scale, AddressOf set_13_ResizableScrollBar_Scale)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.RangeStart"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_14_ResizableScrollBar_RangeStart, AddressOf set_14_ResizableScrollBar_RangeStart)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.RangeEnd"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_15_ResizableScrollBar_RangeEnd, AddressOf set_15_ResizableScrollBar_RangeEnd)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.ScrollButtonVisibility"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_16_ResizableScrollBar_ScrollButtonVisibility, AddressOf set_16_ResizableScrollBar_ScrollButtonVisibility)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.EnableTouchMode"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_17_ResizableScrollBar_EnableTouchMode, AddressOf set_17_ResizableScrollBar_EnableTouchMode)
                Case "Syncfusion.UI.Xaml.Charts.ResizableScrollBar.ResizableThumbSize"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_18_ResizableScrollBar_ResizableThumbSize, Nothing)
                Case "Test.ColumnChartViewModel.InternodeUsage"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_19_ColumnChartViewModel_InternodeUsage, AddressOf set_19_ColumnChartViewModel_InternodeUsage)
                Case "Test.InternodeUsage.iDate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_20_InternodeUsage_iDate, AddressOf set_20_InternodeUsage_iDate)
                Case "Test.InternodeUsage.iText"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_21_InternodeUsage_iText, AddressOf set_21_InternodeUsage_iText)
                Case "Test.InternodeUsage.iUp"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_22_InternodeUsage_iUp, AddressOf set_22_InternodeUsage_iUp)
                Case "Test.InternodeUsage.iDown"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_23_InternodeUsage_iDown, AddressOf set_23_InternodeUsage_iDown)
                Case "Test.InternodeUsage.iTotal"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_24_InternodeUsage_iTotal, AddressOf set_24_InternodeUsage_iTotal)
                Case "Syncfusion.UI.Xaml.Charts.SfChart.Series"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_25_SfChart_Series, AddressOf set_25_SfChart_Series)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeries.Area"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_26_ChartSeries_Area, AddressOf set_26_ChartSeries_Area)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.DataCount"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_27_ChartSeriesBase_DataCount, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.IsSortData"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_28_ChartSeriesBase_IsSortData, AddressOf set_28_ChartSeriesBase_IsSortData)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.SortDirection"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_29_ChartSeriesBase_SortDirection, AddressOf set_29_ChartSeriesBase_SortDirection)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.SortBy"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_30_ChartSeriesBase_SortBy, AddressOf set_30_ChartSeriesBase_SortBy)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.StrokeThickness"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_31_ChartSeriesBase_StrokeThickness, AddressOf set_31_ChartSeriesBase_StrokeThickness)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.TooltipTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_32_ChartSeriesBase_TooltipTemplate, AddressOf set_32_ChartSeriesBase_TooltipTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.ShowTooltip"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_33_ChartSeriesBase_ShowTooltip, AddressOf set_33_ChartSeriesBase_ShowTooltip)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.ListenPropertyChange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_34_ChartSeriesBase_ListenPropertyChange, AddressOf set_34_ChartSeriesBase_ListenPropertyChange)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.Adornments"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_35_ChartSeriesBase_Adornments, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.Series"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_36_ChartAdornment_Series, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.ConnectorRotationAngle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_37_ChartAdornment_ConnectorRotationAngle, AddressOf set_37_ChartAdornment_ConnectorRotationAngle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.ConnectorHeight"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_38_ChartAdornment_ConnectorHeight, AddressOf set_38_ChartAdornment_ConnectorHeight)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.ActualContent"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_39_ChartAdornment_ActualContent, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.XData"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_40_ChartAdornment_XData, AddressOf set_40_ChartAdornment_XData)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.YData"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_41_ChartAdornment_YData, AddressOf set_41_ChartAdornment_YData)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.X"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_42_ChartAdornment_X, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAdornment.Y"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_43_ChartAdornment_Y, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.XRange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_44_ChartSegment_XRange, AddressOf set_44_ChartSegment_XRange)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.YRange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_45_ChartSegment_YRange, AddressOf set_45_ChartSegment_YRange)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.Item"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_46_ChartSegment_Item, AddressOf set_46_ChartSegment_Item)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.Interior"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_47_ChartSegment_Interior, AddressOf set_47_ChartSegment_Interior)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.StrokeThickness"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_48_ChartSegment_StrokeThickness, AddressOf set_48_ChartSegment_StrokeThickness)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.StrokeDashArray"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_49_ChartSegment_StrokeDashArray, AddressOf set_49_ChartSegment_StrokeDashArray)
                Case "Syncfusion.UI.Xaml.Charts.ChartSegment.Stroke"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_50_ChartSegment_Stroke, AddressOf set_50_ChartSegment_Stroke)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.IsSeriesVisible"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_51_ChartSeriesBase_IsSeriesVisible, AddressOf set_51_ChartSeriesBase_IsSeriesVisible)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.Palette"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_52_ChartSeriesBase_Palette, AddressOf set_52_ChartSeriesBase_Palette)
                Case "Syncfusion.UI.Xaml.Charts.ChartSeriesBase.ItemsSource"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_53_ChartSeriesBase_ItemsSource, AddressOf set_53_ChartSeriesBase_ItemsSource)
                Case "Syncfusion.UI.Xaml.Charts.SfChart.PrimaryAxis"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_54_SfChart_PrimaryAxis, AddressOf set_54_SfChart_PrimaryAxis)
                Case "Syncfusion.UI.Xaml.Charts.SfChart.SecondaryAxis"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_55_SfChart_SecondaryAxis, AddressOf set_55_SfChart_SecondaryAxis)
                Case "Syncfusion.UI.Xaml.Charts.StackingColumnSeries.XBindingPath"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_56_StackingColumnSeries_XBindingPath, AddressOf set_56_StackingColumnSeries_XBindingPath)
                Case "Syncfusion.UI.Xaml.Charts.StackingColumnSeries.YBindingPath"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_57_StackingColumnSeries_YBindingPath, AddressOf set_57_StackingColumnSeries_YBindingPath)
                Case "Syncfusion.UI.Xaml.Charts.ChartColumnDefinition.BorderStroke"
                    xamlMember = New XamlMember(Me, longMemberName, Nothing, AddressOf set_110_ChartColumnDefinition_BorderStroke)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.RowDefinitions"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_111_ChartBase_RowDefinitions, AddressOf set_111_ChartBase_RowDefinitions)
                Case "Syncfusion.UI.Xaml.Charts.ChartRowDefinition.RowTop"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_112_ChartRowDefinition_RowTop, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartRowDefinition.Height"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_113_ChartRowDefinition_Height, AddressOf set_113_ChartRowDefinition_Height)
                Case "Syncfusion.UI.Xaml.Charts.ChartRowDefinition.Unit"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_114_ChartRowDefinition_Unit, AddressOf set_114_ChartRowDefinition_Unit)
                Case "Syncfusion.UI.Xaml.Charts.ChartRowDefinition.BorderThickness"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_115_ChartRowDefinition_BorderThickness, AddressOf set_115_ChartRowDefinition_BorderThickness)
                Case "Syncfusion.UI.Xaml.Charts.ChartRowDefinition.BorderStroke"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_116_ChartRowDefinition_BorderStroke, AddressOf set_116_ChartRowDefinition_BorderStroke)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.Axes"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_117_ChartBase_Axes, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ActualPlotOffset"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_118_ChartAxis_ActualPlotOffset, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.MaximumLabels"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_119_ChartAxis_MaximumLabels, AddressOf set_119_ChartAxis_MaximumLabels)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.VisibleRange"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_120_ChartAxis_VisibleRange, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ArrangeRect"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_121_ChartAxis_ArrangeRect, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.PositionPath"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_122_ChartAxis_PositionPath, AddressOf set_122_ChartAxis_PositionPath)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ContentPath"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_123_ChartAxis_ContentPath, AddressOf set_123_ChartAxis_ContentPath)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelFormat"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_124_ChartAxis_LabelFormat, AddressOf set_124_ChartAxis_LabelFormat)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelsSource"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_125_ChartAxis_LabelsSource, AddressOf set_125_ChartAxis_LabelsSource)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.PostfixLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_126_ChartAxis_PostfixLabelTemplate, AddressOf set_126_ChartAxis_PostfixLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.PrefixLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_127_ChartAxis_PrefixLabelTemplate, AddressOf set_127_ChartAxis_PrefixLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.PlotOffset"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_128_ChartAxis_PlotOffset, AddressOf set_128_ChartAxis_PlotOffset)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.AxisLineOffset"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_129_ChartAxis_AxisLineOffset, AddressOf set_129_ChartAxis_AxisLineOffset)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelsPosition"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_130_ChartAxis_LabelsPosition, AddressOf set_130_ChartAxis_LabelsPosition)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelsIntersectAction"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_131_ChartAxis_LabelsIntersectAction, AddressOf set_131_ChartAxis_LabelsIntersectAction)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelExtent"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_132_ChartAxis_LabelExtent, AddressOf set_132_ChartAxis_LabelExtent)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelRotationAngle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_133_ChartAxis_LabelRotationAngle, AddressOf set_133_ChartAxis_LabelRotationAngle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.AxisLineStyle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_134_ChartAxis_AxisLineStyle, AddressOf set_134_ChartAxis_AxisLineStyle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.OpposedPosition"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_135_ChartAxis_OpposedPosition, AddressOf set_135_ChartAxis_OpposedPosition)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.DesiredIntervalsCount"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_136_ChartAxis_DesiredIntervalsCount, AddressOf set_136_ChartAxis_DesiredIntervalsCount)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ThumbLabelVisibility"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_137_ChartAxis_ThumbLabelVisibility, AddressOf set_137_ChartAxis_ThumbLabelVisibility)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ThumbLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_138_ChartAxis_ThumbLabelTemplate, AddressOf set_138_ChartAxis_ThumbLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.Header"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_139_ChartAxis_Header, AddressOf set_139_ChartAxis_Header)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.HeaderTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_140_ChartAxis_HeaderTemplate, AddressOf set_140_ChartAxis_HeaderTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.TickLineSize"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_141_ChartAxis_TickLineSize, AddressOf set_141_ChartAxis_TickLineSize)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.VisibleLabels"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_142_ChartAxis_VisibleLabels, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxisLabel.LabelContent"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_143_ChartAxisLabel_LabelContent, AddressOf set_143_ChartAxisLabel_LabelContent)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxisLabel.Position"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_144_ChartAxisLabel_Position, AddressOf set_144_ChartAxisLabel_Position)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxisLabel.PrefixLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_145_ChartAxisLabel_PrefixLabelTemplate, AddressOf set_145_ChartAxisLabel_PrefixLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxisLabel.PostfixLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_146_ChartAxisLabel_PostfixLabelTemplate, AddressOf set_146_ChartAxisLabel_PostfixLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.IsInversed"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_147_ChartAxis_IsInversed, AddressOf set_147_ChartAxis_IsInversed)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.Origin"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_148_ChartAxis_Origin, AddressOf set_148_ChartAxis_Origin)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ShowOrigin"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_149_ChartAxis_ShowOrigin, AddressOf set_149_ChartAxis_ShowOrigin)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.TickLinesPosition"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_150_ChartAxis_TickLinesPosition, AddressOf set_150_ChartAxis_TickLinesPosition)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ShowAxisNextToOrigin"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_151_ChartAxis_ShowAxisNextToOrigin, AddressOf set_151_ChartAxis_ShowAxisNextToOrigin)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.EdgeLabelsDrawingMode"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_152_ChartAxis_EdgeLabelsDrawingMode, AddressOf set_152_ChartAxis_EdgeLabelsDrawingMode)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.MajorGridLineStyle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_153_ChartAxis_MajorGridLineStyle, AddressOf set_153_ChartAxis_MajorGridLineStyle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.MinorGridLineStyle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_154_ChartAxis_MinorGridLineStyle, AddressOf set_154_ChartAxis_MinorGridLineStyle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.MajorTickLineStyle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_155_ChartAxis_MajorTickLineStyle, AddressOf set_155_ChartAxis_MajorTickLineStyle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.MinorTickLineStyle"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_156_ChartAxis_MinorTickLineStyle, AddressOf set_156_ChartAxis_MinorTickLineStyle)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ShowTrackBallInfo"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_157_ChartAxis_ShowTrackBallInfo, AddressOf set_157_ChartAxis_ShowTrackBallInfo)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.TrackBallLabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_158_ChartAxis_TrackBallLabelTemplate, AddressOf set_158_ChartAxis_TrackBallLabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.ShowGridLines"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_159_ChartAxis_ShowGridLines, AddressOf set_159_ChartAxis_ShowGridLines)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.EnableAutoIntervalOnZooming"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_160_ChartAxis_EnableAutoIntervalOnZooming, AddressOf set_160_ChartAxis_EnableAutoIntervalOnZooming)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.LabelTemplate"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_161_ChartAxis_LabelTemplate, AddressOf set_161_ChartAxis_LabelTemplate)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.CustomLabels"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_162_ChartAxis_CustomLabels, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartAxis.IsLogarithmic"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_163_ChartAxis_IsLogarithmic, Nothing)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.SideBySideSeriesPlacement"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_164_ChartBase_SideBySideSeriesPlacement, AddressOf set_164_ChartBase_SideBySideSeriesPlacement)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.Header"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_165_ChartBase_Header, AddressOf set_165_ChartBase_Header)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.ColorModel"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_166_ChartBase_ColorModel, AddressOf set_166_ChartBase_ColorModel)
                Case "Syncfusion.UI.Xaml.Charts.ChartBase.Row"
                    xamlMember = New XamlMember(Me, longMemberName, AddressOf get_167_ChartBase_Row, AddressOf set_167_ChartBase_Row)
            End Select
            Return xamlMember
        End Function

    End Class

    ' A Windows Runtime or primitive type: the framework knows it, so only its name and type are told.
    Friend Class XamlSystemBaseType
        Implements IXamlType

        Private _fullName As String
        Private _underlyingType As Type

        Public Sub New(ByVal fullName As String, ByVal underlyingType As Type)
            _fullName = fullName
            _underlyingType = underlyingType
        End Sub

        Public ReadOnly Property FullName As String Implements IXamlType.FullName
            Get
                Return _fullName
            End Get
        End Property

        Public ReadOnly Property UnderlyingType As Type Implements IXamlType.UnderlyingType
            Get
                Return _underlyingType
            End Get
        End Property

        ' Its members are the framework's own.
        Public Function GetMember(ByVal name As String) As IXamlMember Implements IXamlType.GetMember
            Return Nothing
        End Function

        Public ReadOnly Property BaseType As IXamlType Implements IXamlType.BaseType
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ContentProperty As IXamlMember Implements IXamlType.ContentProperty
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsArray As Boolean Implements IXamlType.IsArray
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsCollection As Boolean Implements IXamlType.IsCollection
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsConstructible As Boolean Implements IXamlType.IsConstructible
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsDictionary As Boolean Implements IXamlType.IsDictionary
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsMarkupExtension As Boolean Implements IXamlType.IsMarkupExtension
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsBindable As Boolean Implements IXamlType.IsBindable
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ItemType As IXamlType Implements IXamlType.ItemType
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property KeyType As IXamlType Implements IXamlType.KeyType
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function ActivateInstance() As Object Implements IXamlType.ActivateInstance
            Throw New NotImplementedException()
        End Function

        Public Sub AddToMap(ByVal instance As Object, ByVal key As Object, ByVal value As Object) Implements IXamlType.AddToMap
            Throw New NotImplementedException()
        End Sub

        Public Sub AddToVector(ByVal instance As Object, ByVal value As Object) Implements IXamlType.AddToVector
            Throw New NotImplementedException()
        End Sub

        Public Sub RunInitializer() Implements IXamlType.RunInitializer
            Throw New NotImplementedException()
        End Sub

        Public Function CreateFromString(ByVal input As String) As Object Implements IXamlType.CreateFromString
            Throw New NotImplementedException()
        End Function
    End Class

    ' A type of the app's or the chart library's: what it is, and how it is made and filled, is read
    ' off the type itself; its members are the accessors that the provider names.
    Friend Class XamlUserType
        Implements IXamlType

        Private _provider As XamlTypeInfoProvider
        Private _fullName As String
        Private _underlyingType As Type

        Public Sub New(ByVal provider As XamlTypeInfoProvider, ByVal fullName As String, ByVal underlyingType As Type)
            _provider = provider
            _fullName = fullName
            _underlyingType = underlyingType
        End Sub

        Public ReadOnly Property FullName As String Implements IXamlType.FullName
            Get
                Return _fullName
            End Get
        End Property

        Public ReadOnly Property UnderlyingType As Type Implements IXamlType.UnderlyingType
            Get
                Return _underlyingType
            End Get
        End Property

        Public ReadOnly Property BaseType As IXamlType Implements IXamlType.BaseType
            Get
                Return _provider.GetXamlTypeByType(_underlyingType.BaseType)
            End Get
        End Property

        Public ReadOnly Property ContentProperty As IXamlMember Implements IXamlType.ContentProperty
            Get
                Dim attribute As ContentPropertyAttribute = _underlyingType.GetCustomAttributes(GetType(ContentPropertyAttribute), True).OfType(Of ContentPropertyAttribute)().FirstOrDefault()
                Return If(attribute Is Nothing, Nothing, GetMember(attribute.Name))
            End Get
        End Property

        Public ReadOnly Property IsArray As Boolean Implements IXamlType.IsArray
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsCollection As Boolean Implements IXamlType.IsCollection
            Get
                Return GetType(System.Collections.IList).IsAssignableFrom(_underlyingType)
            End Get
        End Property

        Public ReadOnly Property IsConstructible As Boolean Implements IXamlType.IsConstructible
            Get
                Return _underlyingType.IsValueType OrElse (Not _underlyingType.IsAbstract AndAlso _underlyingType.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            End Get
        End Property

        Public ReadOnly Property IsDictionary As Boolean Implements IXamlType.IsDictionary
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsMarkupExtension As Boolean Implements IXamlType.IsMarkupExtension
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsBindable As Boolean Implements IXamlType.IsBindable
            Get
                Return False
            End Get
        End Property

        ' The item type of a collection: the argument of the IList(Of T) that it implements.
        Public ReadOnly Property ItemType As IXamlType Implements IXamlType.ItemType
            Get
                Dim list As Type = _underlyingType.GetInterfaces().FirstOrDefault(Function(i) i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IList(Of )))
                Return If(list Is Nothing, Nothing, _provider.GetXamlTypeByType(list.GetGenericArguments()(0)))
            End Get
        End Property

        Public ReadOnly Property KeyType As IXamlType Implements IXamlType.KeyType
            Get
                Return Nothing
            End Get
        End Property

        Public Function GetMember(ByVal name As String) As IXamlMember Implements IXamlType.GetMember
            Dim xamlMember As IXamlMember = _provider.GetMemberByLongName(_fullName & "." & name)
            If xamlMember Is Nothing AndAlso BaseType IsNot Nothing Then
                xamlMember = BaseType.GetMember(name)
            End If
            Return xamlMember
        End Function

        Public Function ActivateInstance() As Object Implements IXamlType.ActivateInstance
            Return Activator.CreateInstance(_underlyingType)
        End Function

        Public Sub AddToMap(ByVal instance As Object, ByVal key As Object, ByVal value As Object) Implements IXamlType.AddToMap
            Throw New NotImplementedException()
        End Sub

        Public Sub AddToVector(ByVal instance As Object, ByVal value As Object) Implements IXamlType.AddToVector
            DirectCast(instance, System.Collections.IList).Add(value)
        End Sub

        Public Sub RunInitializer() Implements IXamlType.RunInitializer
            System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(_underlyingType.TypeHandle)
        End Sub

        Public Function CreateFromString(ByVal input As String) As Object Implements IXamlType.CreateFromString
            If _underlyingType.IsEnum Then
                Return [Enum].Parse(_underlyingType, input, True)
            End If
            Throw New NotImplementedException()
        End Function
    End Class

    ' A member under its long name: the full name of its owner, a dot and its name. Its type is read
    ' off the owner's property, or, for an attachable member, off the owner's Shared Get method.
    Friend Class XamlMember
        Implements IXamlMember

        Private _provider As XamlTypeInfoProvider
        Private _name As String
        Private _isAttachable As Boolean
        Private _targetType As System.Type
        Private _type As System.Type
        Private _getter As Func(Of Object, Object)
        Private _setter As Action(Of Object, Object)

        Public Sub New(ByVal provider As XamlTypeInfoProvider, ByVal longMemberName As String, ByVal getter As Func(Of Object, Object), ByVal setter As Action(Of Object, Object))
            Dim dot As Integer = longMemberName.LastIndexOf("."c)
            Dim owner As System.Type = provider.GetXamlTypeByName(longMemberName.Substring(0, dot)).UnderlyingType
            _provider = provider
            _name = longMemberName.Substring(dot + 1)
            _getter = getter
            _setter = setter
            Dim prop As System.Reflection.PropertyInfo = owner.GetProperty(_name)
            If prop IsNot Nothing Then
                _targetType = owner
                _type = prop.PropertyType
            Else
                Dim getMethod As System.Reflection.MethodInfo = owner.GetMethod("Get" & _name)
                _isAttachable = True
                _targetType = getMethod.GetParameters()(0).ParameterType
                _type = getMethod.ReturnType
            End If
        End Sub

        Public ReadOnly Property Name As String Implements IXamlMember.Name
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Type As IXamlType Implements IXamlMember.Type
            Get
                Return _provider.GetXamlTypeByType(_type)
            End Get
        End Property

        Public ReadOnly Property TargetType As IXamlType Implements IXamlMember.TargetType
            Get
                Return _provider.GetXamlTypeByType(_targetType)
            End Get
        End Property

        Public ReadOnly Property IsAttachable As Boolean Implements IXamlMember.IsAttachable
            Get
                Return _isAttachable
            End Get
        End Property

        Public ReadOnly Property IsDependencyProperty As Boolean Implements IXamlMember.IsDependencyProperty
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsReadOnly As Boolean Implements IXamlMember.IsReadOnly
            Get
                Return _setter Is Nothing
            End Get
        End Property

        Public Function GetValue(ByVal instance As Object) As Object Implements IXamlMember.GetValue
            If _getter Is Nothing Then
                Throw New InvalidOperationException("GetValue")
            End If
            Return _getter(instance)
        End Function

        Public Sub SetValue(ByVal instance As Object, ByVal value As Object) Implements IXamlMember.SetValue
            If _setter Is Nothing Then
                Throw New InvalidOperationException("SetValue")
            End If
            _setter(instance, value)
        End Sub
    End Class
End Namespace
