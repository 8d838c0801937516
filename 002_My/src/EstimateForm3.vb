''' <summary>
''' A Windows form keeping one model record plus display, selection, loading and change flags.
''' </summary>
Public Class EstimateForm3
    Inherits System.Windows.Forms.Form
    Public ShowDetails As Boolean
    Public ResultText As String
    Dim _record As ModelData2.ModelRecord
    Private _selectedKey As String
    Private _isLoading As Boolean
    Private _hasChanged As Boolean

End Class
