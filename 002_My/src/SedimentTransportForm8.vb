' Adds two string fields to this partial class.
Partial Public Class SedimentTransportForm8

    Private storedValue As String

    ''' <summary>
    ''' ReadOnly means it can be assigned only in its declaration or a constructor.
    ''' </summary>
    Public ReadOnly ConfigPath As String

End Class
