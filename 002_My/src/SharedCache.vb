''' <summary>
''' One shared Object value that can be read anywhere but set only inside this module.
''' </summary>
Module SharedCache
    Public ReadOnly Property CachedValue As Object
End Module
