''' <summary>
''' Shared state of the shape-processing screen: the open screen, the project name it loads, and
''' whether several shapes are processed at once.
''' </summary>
Module ShapeProcessingState
    Public OpenScreen As Form
    Public ProjectName As String
    Public MultipleShapes As Boolean
    Public ScreenClosed As Boolean
    Public CheckBox2Checked As Boolean
End Module
