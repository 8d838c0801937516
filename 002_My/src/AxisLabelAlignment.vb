''' <summary>
''' Where an axis places its labels; Center = 0, so an unassigned field reads as Center.
''' </summary>
Public Enum AxisLabelAlignment As Integer
    Center = 0
End Enum
