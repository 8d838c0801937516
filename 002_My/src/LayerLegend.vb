''' <summary>
''' Describes one layer's legend: a title and subtitle, the symbol's render settings, a list of
''' entries, a display order, and expanded and checked flags. HasEntries reads Entries.Count, so
''' Entries must be assigned before it is read.
''' </summary>
Public Class LayerLegend
    Public Property Title As String
    Public Property Subtitle As String
    Public Property Symbol As RenderSettings
    Public Property Entries As List(Of LegendEntry)
    Public Property Order As Integer
    Public Property IsExpanded As Boolean
    Public Property IsChecked As Boolean
    Public ReadOnly Property HasEntries As Boolean
        Get
            Return Entries.Count > 0
        End Get
    End Property

    Private titleText As String = Nothing
    Private subtitleText As String = Nothing
    Private symbolSettings As RenderSettings = Nothing
    Private entryList As List(Of LegendEntry) = Nothing
    Private orderIndex As Integer = 0
    Private expanded As Boolean = False
    Private checkedState As Boolean = False
End Class
