' Declares part of MainForm4, adding one private integer field, initially zero.
Partial Class MainForm4

    Private currentRow As Integer

End Class
