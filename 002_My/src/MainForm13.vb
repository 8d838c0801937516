' Adds one integer field to the partial class MainForm13.
Partial Public Class MainForm13
    ''' <summary>
    ''' Dim at class level makes this field private, and it starts at zero.
    ''' </summary>
    Dim buttonCode As Integer

End Class
