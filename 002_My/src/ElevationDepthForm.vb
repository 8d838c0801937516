''' <summary>
''' Holds a read-only integer, a public Boolean flag and a private counter starting at zero.
''' </summary>
Public Class ElevationDepthForm
    Public ReadOnly LineIndex As Integer
    Public ShowMissingOnly As Boolean
    Dim CurrentIndex As Integer = 0
End Class
