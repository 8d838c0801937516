''' <summary>
''' Holds state for a grid-based batch form: eleven column index constants from 0 to 10, a
''' "Choose..." combo prompt, a busy flag, the current path and row, the active combo column with
''' its context menu and row, and a list of project documents.
''' </summary>
Public Class BatchRunForm3

    Private Const ColumnIndex0 = 0
    Private Const ColumnIndex1 = 1
    Private Const ColumnIndex2 = 2
    Private Const ColumnIndex3 = 3
    Private Const ColumnIndex4 = 4
    Private Const ColumnIndex5 = 5
    Private Const ColumnIndex6 = 6
    Private Const ColumnIndex7 = 7
    Private Const ColumnIndex8 = 8
    Private Const ColumnIndex9 = 9
    Private Const ColumnIndex10 = 10

    Private Const ChoosePrompt As String = "Choose..."

    Private busyFlag As Boolean

    Private currentPath As String

    Private currentRowIndex As Integer


    Private activeComboColumn As DataGridViewComboBoxColumn
    Private gridMenu As ContextMenuStrip
    Private menuRowIndex As Integer

    Private documents As List(Of ProjectDocument)

End Class
