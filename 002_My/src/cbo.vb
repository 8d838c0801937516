''' <summary>
''' Shared state of the shape-processing screen: ajr is the open screen, nbo the project name it
''' loads, nbm set when several shapes are processed at once.
''' </summary>
Module cbo
    Public ajr As Form
    Public nbo As String
    Public nbm As Boolean
    Public bje As Boolean
    Public boq As Boolean
End Module
