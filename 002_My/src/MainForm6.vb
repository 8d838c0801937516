' Contributes one private Integer field to the partial MainForm6 class.
Partial Public Class MainForm6
    Private selection As Integer

End Class
