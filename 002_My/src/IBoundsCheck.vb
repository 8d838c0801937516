''' <summary>
''' Tests whether a point, or a box given by two corners, lies inside.
''' </summary>
Public Interface IBoundsCheck
    Function IsInside(x As Double, y As Double) As Boolean
    Function IsInsideBox(x1 As Double, y1 As Double, x2 As Double, y2 As Double) As Boolean
End Interface
