' Declares a class with two private fields: a path string and an Integer named counter.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Public Class ListEditorForm
    Dim pathToCSV As String
    Dim counter As Integer
End Class
