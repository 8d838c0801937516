''' <summary>
''' Declares the form's state fields and holds no behavior; every field starts at its type's default
''' (Nothing, 0 or False) except firstRun and selectedIndices.
''' </summary>
Public Class ExportForm2
    Dim currentName As String
    Dim shapeIndices() As Integer
    Dim shapeNames() As String
    Dim shapes() As MapWinGIS.Shape
    Dim fieldNames() As String
    Dim firstRun As Boolean = True
    ''' <summary>
    ''' Created at construction, so items can be added without a null check.
    ''' </summary>
    Dim selectedIndices As New List(Of Integer)
    Dim currentValue As Double
    Dim previousValue As Double
    Dim outputPath As String
    Dim layerName As String
    Dim fileFormat As String
    Dim lastChange As String
    Dim scaleFactor As Double
    ''' <summary>
    ''' Stays Nothing until assigned, so member calls on it before then throw
    ''' NullReferenceException; fileNames behaves the same.
    ''' </summary>
    Dim blocks As List(Of GeometryStructs.BlockInfo)
    Dim selectedLayer As String
    Dim isLoading As Boolean
    Dim exportFolder As String
    Dim rowIndex As Integer
    Dim activeGrid As DataGridView
    Dim comboColumn As DataGridViewComboBoxColumn
    Dim cancelRequested As Boolean
    Dim hasChanges As Boolean
    Dim isExporting As Boolean
    Dim isInitialized As Boolean
    Dim sourcePath As String
    Dim targetPath As String
    Dim fileNames As List(Of String)
End Class
