''' <summary>
''' Program-wide flags; module members are shared by every form.
''' </summary>
Module GlobalDeclarations
    Public understandingmode As Boolean
End Module
