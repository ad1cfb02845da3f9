' Stands in for the third-party chart library: the enums and the range structure that the app's
' XAML type information reads and writes. It draws nothing.

Public Enum ChartUnitType
    Pixels
    Star
End Enum

Public Enum Direction
    Ascending
    Descending
End Enum

Public Enum SortingAxis
    X
    Y
End Enum

Public Enum ChartColorPalette
    None
    Custom
End Enum

Public Enum AxisElementPosition
    Outside
    Inside
End Enum

Public Enum AxisLabelsIntersectAction
    None
    Hide
End Enum

Public Enum EdgeLabelsDrawingMode
    Center
    Shift
End Enum

Public Structure DoubleRange
    Public Property Start As Double
    Public Property [End] As Double
End Structure
