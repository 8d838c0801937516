' Declares ResultsForm holding a private String array and a private Integer array, both Nothing
' until assigned.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Web
Imports System

Public Class ResultsForm
    Private textValues() As String
    Private numberValues() As Integer

End Class
