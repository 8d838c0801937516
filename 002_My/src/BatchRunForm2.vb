' Late binding is allowed here; the form keeps three strings and two flags that start False.
Option Strict Off
Option Explicit On
Imports MapWinGIS

Public Class BatchRunForm2
    Dim checkWSEr As String
    Dim checkWSEc As String
    Dim checkWSEt As String
    Dim dontknow As Boolean = False
    Dim isGood As Boolean = False

End Class
