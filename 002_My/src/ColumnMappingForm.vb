' Adds private state to this partial class: a boolean flag, a text value and an integer index.
Partial Public Class ColumnMappingForm

    Private stateFlag As Boolean

    Private currentText As String
    Private currentIndex As Integer

End Class
