''' <summary>
''' Declared here as a public module with no members, so it adds no values or procedures of its own.
''' </summary>
Public Module ConfigurationValues
End Module
