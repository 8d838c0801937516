' Holds shapefile filter settings: allowed shape types, filter text, selected and target layers,
' and busy, loaded and enabled flags.
Imports MapWinGIS

Public Class ShapefileFilterForm

    ''' <summary>
    ''' ReadOnly fixes the dictionary reference only; entries can still change.
    ''' </summary>
    Private ReadOnly groupLookup As Dictionary(Of String, ModelGroup)

    Public Property SelectedShapeIndex As Integer
    Public Property ShapeTypes As ShpfileType()
    Public Property IsLoaded As Boolean
    Public Property IsBusy As Boolean
    Public Property IsEnabled As Boolean
    Public Property FilterText As String
    Public Property SelectedLayer As MapLayer2
    Public ReadOnly Property TargetLayer As MapLayer2

End Class
