' Declares ChartEditorForm with one private Boolean field, result_Saved, which starts as False.
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class ChartEditorForm

    Private result_Saved As Boolean
End Class
