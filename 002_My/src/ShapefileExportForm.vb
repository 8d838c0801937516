' Private form state: a MapWinGIS shape and shapefile, paths, field names, delimiter and layer
' settings, Boolean flags, a no-data value and a numeric range with its step.
Imports OSGeo.OGR

Public Class ShapefileExportForm

    Dim CurrentShape As MapWinGIS.Shape
    Dim TargetShapefile As MapWinGIS.Shapefile
    Dim FieldNames() As String
    Dim IsLoaded As Boolean
    Dim SourcePath, TargetPath, KeyName, ValueName As String
    Dim OverwriteExisting As Boolean
    Dim PrefixText, SuffixText As String
    Dim HasHeader, SelectAllFields As Boolean
    Dim NoDataValue As Double
    Dim IsCancelled As Boolean
    Dim DelimiterText, LayerName As String
    Dim MinValue, MaxValue, StepValue As Double

End Class
