''' <summary>
''' The profile window's state to put back when the shape-processing screen closes.
''' </summary>
Module ansi
    Public bol, bom, bon, boo, bop, boq, bos As Boolean
    Public bor As Decimal
End Module
