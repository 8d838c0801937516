''' <summary>
''' Keeps the dialog's outcome in public fields (acceptance flag, name, group, index) beside private
''' options and a read-only group dictionary.
''' </summary>
Public Class SurfaceEstimateForm

    Public IsAccepted As Boolean
    Public SelectedName As String
    Public SelectedGroup As ModelGroup
    Public SelectedIndex As Integer
    Private options As SurfaceDefaults.EstimateOptions
    Private unitName As String
    Private isLoading As Boolean
    Private ReadOnly groups As Dictionary(Of String, ModelGroup)

End Class
