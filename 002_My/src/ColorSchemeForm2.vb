' Declares the form's state: built-in and custom scheme lists, layer and selected-layer lists, a
' project node, a shared palette-name array and two flags.
Partial Public Class ColorSchemeForm2

    Private Class SchemeEntry
        Public SchemeName As String
        Public Colors As ModelGroup
        Public Font As MapController2
        Public Description As String
        Public Palette As MeshProject
        Public Display As MapController
    End Class
    ''' <summary>
    ''' ReadOnly fixes the list reference only; entries can still change.
    ''' </summary>
    Private ReadOnly _schemes As List(Of SchemeEntry)
    Private ReadOnly _customSchemes As List(Of SchemeEntry)
    Private _isLoading As Boolean
    Private ReadOnly _layers As List(Of LayerInfo)
    Private ReadOnly _selectedLayers As List(Of LayerInfo)
    Private _projectNode As ProjectNode2
    Private _isUpdating As Boolean
    Private Shared ReadOnly _paletteNames As String()

End Class
