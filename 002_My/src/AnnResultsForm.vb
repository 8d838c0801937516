' Declares a class that holds a DataTable in a field.
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Public Class AnnResultsForm
    ''' <summary>
    ''' Dim at class level makes this field private.
    ''' </summary>
    Dim resultsTable As DataTable
End Class
