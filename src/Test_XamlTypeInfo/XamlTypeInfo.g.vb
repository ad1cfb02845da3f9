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

    End Class
End Namespace
