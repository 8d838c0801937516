''' <summary>
''' Contains a Select_files-Form
''' </summary>
Partial Public Class SelectionForm10

    'Neu 27.10.2022
    Public SearchText As String
    Public AvailableItems As List(Of ProjectNode2)
    ''' <summary>
    ''' A HashSet, so an item excluded twice is stored only once.
    ''' </summary>
    Public ExcludedItems As HashSet(Of ProjectNode2)

End Class
