''' <summary>
''' Declares the form's state: model groups and project nodes, checked tree nodes kept in a set so
''' none is counted twice, a number per model group and per shape document, an export format, and
''' flags for updating, loading, unsaved changes and closing.
''' </summary>
Public Class EstimateForm
    Public _isUpdating As Boolean
    Private ReadOnly _groups As List(Of ModelGroup)
    Private ReadOnly _nodes As List(Of ProjectNode2)
    Private ReadOnly _checkedNodes As HashSet(Of TreeNode)
    Private _isLoading As Boolean
    Private ReadOnly _groupValues As Dictionary(Of ModelGroup, Double)
    Private ReadOnly _shapeValues As Dictionary(Of ShapeDocument, Double)
    Private _isChanged As Boolean
    Private _exportFormat As ExportFormat
    Private _isClosing As Boolean
End Class
