''' <summary>
''' Three line orientations stored as Integer: Off, Vertical and Horizontal, valued 0 to 2.
''' </summary>
Public Enum LineOrientation As Integer
    Off = 0
    Vertical = 1
    Horizontal = 2
End Enum
