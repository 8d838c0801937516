' Declares two private Boolean flags held as state by this form.
Imports System.Threading.Thread
Imports MapWinGIS

Public Class ReprojectionForm
    Private FirstFlag As Boolean
    Private SecondFlag As Boolean
End Class
