''' <summary>
''' Holds the state for editing how one MapWinGIS shapefile layer is drawn: layer identifiers fixed
''' at construction, a current and a backup set of drawing options, lists of category and label
''' classes with flags marking changes, and type and flag fields used elsewhere in the class.
''' </summary>
Public Class LayerStyleForm

    Private ReadOnly _layerHandle As Integer
    Private ReadOnly _layerIndex As Integer
    Private ReadOnly _shapefile As MapWinGIS.Shapefile
    Private ReadOnly _shapeKind As ShapeKind
    Private ReadOnly _layerFileName As String
    Private _currentOptions As MapWinGIS.ShapeDrawingOptions
    Private _backupOptions As MapWinGIS.ShapeDrawingOptions
    Private _keepChanges As Boolean
    Private _forceReset As Boolean
    ''' <summary>
    ''' ReadOnly fixes only the list reference after construction; its items can still be added,
    ''' removed or changed.
    ''' </summary>
    Private ReadOnly _categories As List(Of CategoryClass)
    Private _categoriesChanged As Boolean
    Private Const PreviewSize As Integer = 52
    Private Const MenuIconSize As Integer = 22
    Private ReadOnly _labelClasses As List(Of LabelClass)
    Private _labelConfig As KeyValueStore
    Private _labelsChanged As Boolean
    Private _symbolType As Type
    Private _editorType As Type
    Private _lastSymbolType As Type
    ''' <summary>
    ''' Shared, so every form instance sees one array, assignable only from a Shared initializer or
    ''' constructor.
    ''' </summary>
    Private Shared ReadOnly _styleExtensions() As String
    Private _sampleValid As Boolean
    Private _sampleText As String
    Private _sampleIndex As Integer
    Private _loading As Boolean
    Private _updating As Boolean
    Private _pendingType As Type
    Private _pendingEditorType As Type

    ''' <summary>
    ''' Plain mutable data holder; list items are references, so changing a field updates the entry
    ''' held in _labelClasses.
    ''' </summary>
    Private Class LabelClass
        Public Name As String
        Public Expression As String
        Public Style As KeyValueStore
        Public Show As Boolean
    End Class

    Private Class CategoryClass
        Public Name As String
        Public Expression As String
        Public Options As MapWinGIS.ShapeDrawingOptions
        Public Show As Boolean
        Public Count As Integer
    End Class

End Class
