''' <summary>
''' Carries a dialog's outcome (cancel, raster or direct) and the chosen layer name.
''' </summary>
Public Class SelectionDialog
    Public Result As SelectionDialog.SelectionResult
    Public SelectedLayer As String

    Public Enum SelectionResult As Integer
        Cancel = 0
        RasterSelected = 1
        Directly = 2
    End Enum
End Class
