''' <summary>
''' Holds a single read-only caption string shared across the module.
''' </summary>
Friend Module UiText
    Public ReadOnly Caption As String
End Module
