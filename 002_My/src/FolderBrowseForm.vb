' Imports Ookii.Dialogs.WinForms and exposes a public selection flag and folder string that
' callers read.
Imports Ookii.Dialogs.WinForms

Public Class FolderBrowseForm
    Public _isSelected As Boolean
    Public _selectedFolder As String
End Class
