' Partial form part exposing a selected sediment load kind and its index as public fields.
Partial Public Class SelectionForm7
    Public _selection As SedimentTransport.SedimentLoadKind
    Public _selectedIndex As Integer
End Class
