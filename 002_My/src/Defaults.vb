''' <summary>
''' Holds one shared default label string, set to "Utils".
''' </summary>
Friend Module Defaults

    Public ReadOnly DefaultLabel As String = "Utils"

End Module
