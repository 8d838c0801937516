' Declares ValueGridForm, whose only state is one private string field, currentText.
Imports System.Globalization.CharUnicodeInfo
Public Class ValueGridForm
    Private currentText As String
End Class
