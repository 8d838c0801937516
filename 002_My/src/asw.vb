''' <summary>
''' Declares three small contracts: converting a point with a success flag and ByRef outputs or
''' interpolating between two points, blending two doubles, and table lookup by index, value or
''' name.
''' </summary>
Public Interface IPointConverter
    Function TryConvert(x As Double, y As Double, ByRef resultX As Double, ByRef resultY As Double) As Boolean
    Function Interpolate(x1 As Double, y1 As Double, x2 As Double, y2 As Double) As Double
End Interface

Public Interface IValueBlender
    Function Blend(first As Double, second As Double) As Double
End Interface

Public Interface ILookupTable
    Function GetValue(index As Integer) As Double
    Function FindIndex(value As Double) As Integer
    Function GetName(index As Integer) As String
End Interface
