Option Strict Off
Option Explicit On

Namespace Test_XamlTypeInfo
    Partial Friend Class XamlTypeInfoProvider
        Private Sub set_110_ChartColumnDefinition_BorderStroke(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartColumnDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartColumnDefinition)
            typedInstance.BorderStroke = CType(Value, Windows.UI.Xaml.Media.Brush)
        End Sub
        Private Function get_111_ChartBase_RowDefinitions(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            Return typedInstance.RowDefinitions
        End Function
        Private Sub set_111_ChartBase_RowDefinitions(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            typedInstance.RowDefinitions = CType(Value, Syncfusion.UI.Xaml.Charts.ChartRowDefinitions)
        End Sub
        Private Function get_112_ChartRowDefinition_RowTop(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            Return typedInstance.RowTop
        End Function
        Private Function get_113_ChartRowDefinition_Height(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            Return typedInstance.Height
        End Function
        Private Sub set_113_ChartRowDefinition_Height(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            typedInstance.Height = CType(Value, Double)
        End Sub
        Private Function get_114_ChartRowDefinition_Unit(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            Return typedInstance.Unit
        End Function
        Private Sub set_114_ChartRowDefinition_Unit(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            typedInstance.Unit = CType(Value, Syncfusion.UI.Xaml.Charts.ChartUnitType)
        End Sub
        Private Function get_115_ChartRowDefinition_BorderThickness(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            Return typedInstance.BorderThickness
        End Function
        Private Sub set_115_ChartRowDefinition_BorderThickness(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            typedInstance.BorderThickness = CType(Value, Double)
        End Sub
        Private Function get_116_ChartRowDefinition_BorderStroke(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            Return typedInstance.BorderStroke
        End Function
        Private Sub set_116_ChartRowDefinition_BorderStroke(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartRowDefinition = CType(instance,Syncfusion.UI.Xaml.Charts.ChartRowDefinition)
            typedInstance.BorderStroke = CType(Value, Windows.UI.Xaml.Media.Brush)
        End Sub
        Private Function get_117_ChartBase_Axes(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            Return typedInstance.Axes
        End Function
        Private Function get_118_ChartAxis_ActualPlotOffset(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ActualPlotOffset
        End Function
        Private Function get_119_ChartAxis_MaximumLabels(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.MaximumLabels
        End Function
        Private Sub set_119_ChartAxis_MaximumLabels(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.MaximumLabels = CType(Value, Integer)
        End Sub
        Private Function get_120_ChartAxis_VisibleRange(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.VisibleRange
        End Function
        Private Function get_121_ChartAxis_ArrangeRect(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ArrangeRect
        End Function
        Private Function get_122_ChartAxis_PositionPath(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.PositionPath
        End Function
        Private Sub set_122_ChartAxis_PositionPath(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.PositionPath = CType(Value, String)
        End Sub
        Private Function get_123_ChartAxis_ContentPath(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ContentPath
        End Function
        Private Sub set_123_ChartAxis_ContentPath(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ContentPath = CType(Value, String)
        End Sub
        Private Function get_124_ChartAxis_LabelFormat(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelFormat
        End Function
        Private Sub set_124_ChartAxis_LabelFormat(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelFormat = CType(Value, String)
        End Sub
        Private Function get_125_ChartAxis_LabelsSource(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelsSource
        End Function
        Private Sub set_125_ChartAxis_LabelsSource(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelsSource = Value
        End Sub
        Private Function get_126_ChartAxis_PostfixLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.PostfixLabelTemplate
        End Function
        Private Sub set_126_ChartAxis_PostfixLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.PostfixLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_127_ChartAxis_PrefixLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.PrefixLabelTemplate
        End Function
        Private Sub set_127_ChartAxis_PrefixLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.PrefixLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_128_ChartAxis_PlotOffset(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.PlotOffset
        End Function
        Private Sub set_128_ChartAxis_PlotOffset(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.PlotOffset = CType(Value, Double)
        End Sub
        Private Function get_129_ChartAxis_AxisLineOffset(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.AxisLineOffset
        End Function
        Private Sub set_129_ChartAxis_AxisLineOffset(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.AxisLineOffset = CType(Value, Double)
        End Sub
        Private Function get_130_ChartAxis_LabelsPosition(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelsPosition
        End Function
        Private Sub set_130_ChartAxis_LabelsPosition(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelsPosition = CType(Value, Syncfusion.UI.Xaml.Charts.AxisElementPosition)
        End Sub
        Private Function get_131_ChartAxis_LabelsIntersectAction(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelsIntersectAction
        End Function
        Private Sub set_131_ChartAxis_LabelsIntersectAction(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelsIntersectAction = CType(Value, Syncfusion.UI.Xaml.Charts.AxisLabelsIntersectAction)
        End Sub
        Private Function get_132_ChartAxis_LabelExtent(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelExtent
        End Function
        Private Sub set_132_ChartAxis_LabelExtent(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelExtent = CType(Value, Double)
        End Sub
        Private Function get_133_ChartAxis_LabelRotationAngle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelRotationAngle
        End Function
        Private Sub set_133_ChartAxis_LabelRotationAngle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelRotationAngle = CType(Value, Double)
        End Sub
        Private Function get_134_ChartAxis_AxisLineStyle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.AxisLineStyle
        End Function
        Private Sub set_134_ChartAxis_AxisLineStyle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.AxisLineStyle = CType(Value, Windows.UI.Xaml.Style)
        End Sub
        Private Function get_135_ChartAxis_OpposedPosition(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.OpposedPosition
        End Function
        Private Sub set_135_ChartAxis_OpposedPosition(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.OpposedPosition = CType(Value, Boolean)
        End Sub
        Private Function get_136_ChartAxis_DesiredIntervalsCount(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.DesiredIntervalsCount
        End Function
        Private Sub set_136_ChartAxis_DesiredIntervalsCount(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.DesiredIntervalsCount = Value
        End Sub
        Private Function get_137_ChartAxis_ThumbLabelVisibility(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ThumbLabelVisibility
        End Function
        Private Sub set_137_ChartAxis_ThumbLabelVisibility(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ThumbLabelVisibility = CType(Value, Windows.UI.Xaml.Visibility)
        End Sub
        Private Function get_138_ChartAxis_ThumbLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ThumbLabelTemplate
        End Function
        Private Sub set_138_ChartAxis_ThumbLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ThumbLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_139_ChartAxis_Header(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.Header
        End Function
        Private Sub set_139_ChartAxis_Header(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.Header = Value
        End Sub
        Private Function get_140_ChartAxis_HeaderTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.HeaderTemplate
        End Function
        Private Sub set_140_ChartAxis_HeaderTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.HeaderTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_141_ChartAxis_TickLineSize(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.TickLineSize
        End Function
        Private Sub set_141_ChartAxis_TickLineSize(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.TickLineSize = CType(Value, Double)
        End Sub
        Private Function get_142_ChartAxis_VisibleLabels(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.VisibleLabels
        End Function
        Private Function get_143_ChartAxisLabel_LabelContent(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            Return typedInstance.LabelContent
        End Function
        Private Sub set_143_ChartAxisLabel_LabelContent(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            typedInstance.LabelContent = Value
        End Sub
        Private Function get_144_ChartAxisLabel_Position(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            Return typedInstance.Position
        End Function
        Private Sub set_144_ChartAxisLabel_Position(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            typedInstance.Position = CType(Value, Double)
        End Sub
        Private Function get_145_ChartAxisLabel_PrefixLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            Return typedInstance.PrefixLabelTemplate
        End Function
        Private Sub set_145_ChartAxisLabel_PrefixLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            typedInstance.PrefixLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_146_ChartAxisLabel_PostfixLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            Return typedInstance.PostfixLabelTemplate
        End Function
        Private Sub set_146_ChartAxisLabel_PostfixLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxisLabel = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxisLabel)
            typedInstance.PostfixLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_147_ChartAxis_IsInversed(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.IsInversed
        End Function
        Private Sub set_147_ChartAxis_IsInversed(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.IsInversed = CType(Value, Boolean)
        End Sub
        Private Function get_148_ChartAxis_Origin(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.Origin
        End Function
        Private Sub set_148_ChartAxis_Origin(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.Origin = CType(Value, Double)
        End Sub
        Private Function get_149_ChartAxis_ShowOrigin(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ShowOrigin
        End Function
        Private Sub set_149_ChartAxis_ShowOrigin(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ShowOrigin = CType(Value, Boolean)
        End Sub
        Private Function get_150_ChartAxis_TickLinesPosition(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.TickLinesPosition
        End Function
        Private Sub set_150_ChartAxis_TickLinesPosition(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.TickLinesPosition = CType(Value, Syncfusion.UI.Xaml.Charts.AxisElementPosition)
        End Sub
        Private Function get_151_ChartAxis_ShowAxisNextToOrigin(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ShowAxisNextToOrigin
        End Function
        Private Sub set_151_ChartAxis_ShowAxisNextToOrigin(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ShowAxisNextToOrigin = CType(Value, Boolean)
        End Sub
        Private Function get_152_ChartAxis_EdgeLabelsDrawingMode(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.EdgeLabelsDrawingMode
        End Function
        Private Sub set_152_ChartAxis_EdgeLabelsDrawingMode(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.EdgeLabelsDrawingMode = CType(Value, Syncfusion.UI.Xaml.Charts.EdgeLabelsDrawingMode)
        End Sub
        Private Function get_153_ChartAxis_MajorGridLineStyle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.MajorGridLineStyle
        End Function
        Private Sub set_153_ChartAxis_MajorGridLineStyle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.MajorGridLineStyle = CType(Value, Windows.UI.Xaml.Style)
        End Sub
        Private Function get_154_ChartAxis_MinorGridLineStyle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.MinorGridLineStyle
        End Function
        Private Sub set_154_ChartAxis_MinorGridLineStyle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.MinorGridLineStyle = CType(Value, Windows.UI.Xaml.Style)
        End Sub
        Private Function get_155_ChartAxis_MajorTickLineStyle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.MajorTickLineStyle
        End Function
        Private Sub set_155_ChartAxis_MajorTickLineStyle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.MajorTickLineStyle = CType(Value, Windows.UI.Xaml.Style)
        End Sub
        Private Function get_156_ChartAxis_MinorTickLineStyle(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.MinorTickLineStyle
        End Function
        Private Sub set_156_ChartAxis_MinorTickLineStyle(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.MinorTickLineStyle = CType(Value, Windows.UI.Xaml.Style)
        End Sub
        Private Function get_157_ChartAxis_ShowTrackBallInfo(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ShowTrackBallInfo
        End Function
        Private Sub set_157_ChartAxis_ShowTrackBallInfo(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ShowTrackBallInfo = CType(Value, Boolean)
        End Sub
        Private Function get_158_ChartAxis_TrackBallLabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.TrackBallLabelTemplate
        End Function
        Private Sub set_158_ChartAxis_TrackBallLabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.TrackBallLabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_159_ChartAxis_ShowGridLines(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.ShowGridLines
        End Function
        Private Sub set_159_ChartAxis_ShowGridLines(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.ShowGridLines = CType(Value, Boolean)
        End Sub
        Private Function get_160_ChartAxis_EnableAutoIntervalOnZooming(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.EnableAutoIntervalOnZooming
        End Function
        Private Sub set_160_ChartAxis_EnableAutoIntervalOnZooming(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.EnableAutoIntervalOnZooming = CType(Value, Boolean)
        End Sub
        Private Function get_161_ChartAxis_LabelTemplate(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.LabelTemplate
        End Function
        Private Sub set_161_ChartAxis_LabelTemplate(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            typedInstance.LabelTemplate = CType(Value, Windows.UI.Xaml.DataTemplate)
        End Sub
        Private Function get_162_ChartAxis_CustomLabels(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.CustomLabels
        End Function
        Private Function get_163_ChartAxis_IsLogarithmic(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartAxis = CType(instance,Syncfusion.UI.Xaml.Charts.ChartAxis)
            Return typedInstance.IsLogarithmic
        End Function
        Private Function get_164_ChartBase_SideBySideSeriesPlacement(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            Return typedInstance.SideBySideSeriesPlacement
        End Function
        Private Sub set_164_ChartBase_SideBySideSeriesPlacement(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            typedInstance.SideBySideSeriesPlacement = CType(Value, Boolean)
        End Sub
        Private Function get_165_ChartBase_Header(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            Return typedInstance.Header
        End Function
        Private Sub set_165_ChartBase_Header(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            typedInstance.Header = Value
        End Sub
        Private Function get_166_ChartBase_ColorModel(ByVal instance As Object) As Object
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            Return typedInstance.ColorModel
        End Function
        Private Sub set_166_ChartBase_ColorModel(ByVal instance As Object, ByVal Value As Object)
            Dim typedInstance as Syncfusion.UI.Xaml.Charts.ChartBase = CType(instance,Syncfusion.UI.Xaml.Charts.ChartBase)
            typedInstance.ColorModel = CType(Value, Syncfusion.UI.Xaml.Charts.ChartColorModel)
        End Sub
        Private Function get_167_ChartBase_Row(ByVal instance As Object) As Object
            Return Syncfusion.UI.Xaml.Charts.ChartBase.GetRow(CType(instance,Windows.UI.Xaml.UIElement))
        End Function
        Private Sub set_167_ChartBase_Row(ByVal instance As Object, ByVal Value As Object)
            Syncfusion.UI.Xaml.Charts.ChartBase.SetRow(CType(instance,Windows.UI.Xaml.UIElement), CType(Value,Integer))
        End Sub
    End Class
End Namespace
