' Exposes one public, writable file-name string on DataEditorForm2.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class DataEditorForm2
    ''' <summary>
    ''' Holds Nothing until some caller assigns it.
    ''' </summary>
    Public SelectedFileName As String
End Class
