''' <summary>
''' Assembly-wide shared state: read-only path properties, settable UI and status properties, a
''' coordinate-dimension enum, and a record pairing a SizeInfo, a Point3 and a value.
''' </summary>
Friend Module SharedState4

    Private ReadOnly DefaultName As String
    Private Counter As Integer

    Public ReadOnly Property StartupPath As String
    Public ReadOnly Property ConfigPath As String
    Public ReadOnly Property LogPath As String
    Public ReadOnly Property TempPath As String
    Public Property IsDebugMode As Boolean
    Public Property MainWindow As Form
    Public Property TypeSelector As ComboBox
    Public Property IsLoaded As Boolean
    Public Property CurrentItem As Object

    ''' <summary>
    ''' The values behave like flags, with Z adding 1 and M adding 2, so XYZM is 1 + 2 = 3.
    ''' </summary>
    Public Enum ProcessingState
        XY = 0
        XYZ = 1
        XYM = 2
        XYZM = 3
    End Enum

    Public Structure SizedPoint
        Public Size As GeometryStructs.SizeInfo
        Public Point As GeometryStructs.Point3
        Public Value As Double
    End Structure

End Module
