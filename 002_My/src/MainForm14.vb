' Part of a partial class that holds one private Boolean flag.
Partial Public Class MainForm14
    ''' <summary>
    ''' Dim at class level makes this field Private, and it starts as False.
    ''' </summary>
    Dim lockControls As Boolean
End Class
