Public Class LayerSelectForm
    Public Confirmed As Boolean
    Public SelectedName As String
    Private objectName As String
    Private isNewObject As Boolean

    ''' <summary>
    ''' ReadOnly only stops reassignment outside a constructor; entries can still change.
    ''' </summary>
    Private ReadOnly modelGroups As Dictionary(Of String, ModelGroup)

End Class
