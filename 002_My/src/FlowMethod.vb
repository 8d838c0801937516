''' <summary>
''' Lists three flow methods stored as Integer, valued 0 to 2.
''' </summary>
Public Enum FlowMethod As Integer
    Downhill = 0
    EightDirection = 1
    Steepest360 = 2
End Enum
