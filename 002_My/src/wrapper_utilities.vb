''' <summary>
''' Haupt-Eintrag in der Übersicht der Wrapper-Objekte
''' </summary>
Public Class ModelGroup

    'Neu 27.10.2022
    Public GroupName As String
    Public GroupPath As String
    Public GroupKey As String
    Public GroupCaption As String
    Public Template As UnsteadyResultsFile
    ''' <summary>
    ''' ReadOnly fixes only the list reference, so templates can still be added or removed; Template
    ''' is a separate single reference.
    ''' </summary>
    Public ReadOnly Templates As List(Of UnsteadyResultsFile)
    Public GroupLinks As MeshProject
    Public GroupNotes As String
    Public IsExpanded As Boolean
    Public GroupIndex As Integer
    Public GroupTag As String
    Public Layer As ShapefileLayer
    Public ReadOnly Elements As List(Of ModelElement)
    Public ReadOnly Items As List(Of ProjectNode2)
    Public ReadOnly Layers As List(Of ShapefileLayer)
    Public GroupTreeNode As TreeNode
End Class

''' <summary>
''' Haupt-Eintrag in der Übersicht der Wrapper-Objekte
''' </summary>
Public Class ShapefileLayer

    'Neu 27.10.2022
    Public Group As ModelGroup
    Public Kind As ModelElementKind
    ''' <summary>
    ''' Tree node for this layer, matching ModelGroup.GroupTreeNode one level up.
    ''' </summary>
    Public LayerNode As TreeNode
    Public LayerIndex As Integer
    Public Shapes As MapWinGIS.Shapefile
    Public Links As MeshProject
    Public Controller As MapController2
    Public LayerStyle As MapController
    Public IsLoaded As Boolean
    Public RenderStyle As RenderSettings
    ''' <summary>
    ''' An integer handle stored apart from LayerIndex, so position and handle can differ.
    ''' </summary>
    Public LayerHandle As Integer
    Public FilePath As String
    Public FieldIndex As Integer
    ''' <summary>
    ''' Held separately from Shapes, so replacing one leaves the other untouched.
    ''' </summary>
    Public SelectionShapes As MapWinGIS.Shapefile

End Class
