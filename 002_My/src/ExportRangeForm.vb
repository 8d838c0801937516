' Keeps a form's state: busy and loaded flags, the current text, a counter, a per-instance
' selection list, and a culture and string groups shared by all instances.
Imports System.Globalization

Public Class ExportRangeForm

    ' Fields
    Private _isBusy As Boolean
    Private _currentText As String
    Private Shared ReadOnly Culture As CultureInfo
    Private Shared ReadOnly GroupedItems As Dictionary(Of String, List(Of String))
    Private ReadOnly _selectedItems As List(Of String)
    Private _counter As Integer
    Private _isLoaded As Boolean

    ' Properties
    Private ReadOnly Property Asset As AssetDescriptor
End Class
