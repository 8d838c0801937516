''' <summary>
''' These are plain Shared fields, and an increment from several threads is not atomic.
''' </summary>
Public NotInheritable Class AppState
    Public Shared RetryCount As Integer
    Public Shared IsDebug As Boolean
    Public Shared RequestCount As Integer
    ''' <summary>
    ''' Fill colour, fill transparency (0 to 255) and outline colour of the extent polygons that
    ''' screens draw on the map.
    ''' </summary>
    Public Shared SubAreaControlColor As UInteger = CUInt(ColorTranslator.ToOle(Color.DodgerBlue))
    Public Shared SubAreaControlTransparency As Single = 128
    Public Shared TrapLabelColor As UInteger = CUInt(ColorTranslator.ToOle(Color.Navy))
End Class
