''' <summary>
''' A mutable record for one patch: names, paths, a rule, a region filter, and optional shape,
''' region and XML element.
''' </summary>
Public NotInheritable Class PatchEntry

    Public Name As String
    Public FilePath As String
    Public SourceName As String
    Public RuleName As String
    Public UseSource As Boolean
    Public RegionFilter As String
    Public Shape As ShapeDocument
    Public Region As TerrainModel.ModelFeature
    Public Element As XElement

End Class
