' Gives a form a loading flag, four Long arrays and two Long totals.
Imports System.Windows.Forms.DataVisualization.Charting
Imports WELVATRO

Public Class DataTableForm
    Private isLoading As Boolean
    ''' <summary>
    ''' Arrays stay Nothing until assigned.
    ''' </summary>
    Private firstValues As Long()
    Private secondValues As Long()
    Private thirdValues As Long()
    Private fourthValues As Long()
    Private firstTotal As Long
    Private secondTotal As Long

End Class
