''' <summary>
''' Shared state; the shape-processing screen clears bmz when it closes.
''' </summary>
Module cbg
    Public NotInheritable Class bmz
        Public Shared aeg As String
        Public Shared ada As Integer
    End Class
End Module
