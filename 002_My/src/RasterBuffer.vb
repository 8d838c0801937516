''' <summary>
''' Pixel and value arrays with a width, all ReadOnly, plus a shared Empty instance.
''' </summary>
Friend NotInheritable Class RasterBuffer
    Public ReadOnly Pixels() As Integer
    Public ReadOnly Values() As Single
    Public ReadOnly Width As Integer
    Public Shared ReadOnly Empty As RasterBuffer
End Class
