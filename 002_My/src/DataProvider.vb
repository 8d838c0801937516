Public MustInherit Class DataProvider

    Public MustOverride ReadOnly Property DisplayName As String

    Public MustOverride ReadOnly Property Key As String

    ''' <summary>
    ''' Resolve returns the converter and can pass text back to the caller through the ByRef
    ''' message.
    ''' </summary>
    Public MustOverride Function Resolve(ByRef message As String) As IPointConverter

End Class
