' Declares a class whose one member is a private structure pairing a text string with an object
' argument array.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class ChartDataForm

    Private Structure RowEntry
        Public Text As String
        Public Arguments As Object()
    End Structure

End Class
