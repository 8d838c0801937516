''' <summary>
''' Shares one caption, page index, page size and scale factor program-wide.
''' </summary>
Module DisplaySettings
    Public Caption As String

    Public Property PageIndex As Integer
    Public Property PageSize As Integer
    Public Property ScaleFactor As Double
End Module
