''' <summary>
''' Raised when a line of a theme or shape file cannot be read; the message names the line.
''' </summary>
Public Class ShapeFileCorruptedException
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
