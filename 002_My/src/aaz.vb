''' <summary>
''' Shared state of the shape-processing options.
''' </summary>
Module aaz
    Public ab As Double
End Module
