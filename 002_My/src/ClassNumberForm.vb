' Declares a class holding three private fields and no methods.
Imports MapWinGIS

Public Class ClassNumberForm
    Dim classCount As Integer
    Dim valueParts() As String
    Dim inputText As String
End Class
