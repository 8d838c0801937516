''' <summary>
''' Holds two nested classes, SchemaElement and SolverOptions, neither with members.
''' </summary>
Public Module SolverSchema
    Public Class SchemaElement
    End Class

    Public Class SolverOptions
    End Class
End Module
