''' <summary>
''' Defines three category name constants, a private RunOptions list and a read-only Items list of
''' RunOptions.
''' </summary>
Public Module Categories
    Public Const CategoryHydraulics As String = "Hydraulics"
    Public Const CategoryEventConditions As String = "Event Conditions"
    Public Const CategorySediments As String = "Sediments"

    Private _project As List(Of RunOptions)
    Public ReadOnly Property Items As List(Of RunOptions)

End Module
