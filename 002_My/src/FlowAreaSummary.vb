''' <summary>
''' Base model of a 2D mesh storing only summary information.
''' </summary>
Public Class FlowAreaSummary
    Public Name As String
    Public Left As Double
    Public Top As Double
    Public Right As Double
    Public Bottom As Double

    Public CellCount As Integer
    Public FaceCount As Integer
    Public CellIds(), FaceIds() As Integer
    Public RainLevels() As Single
    Public Infiltration() As Single
    Public RoughnessLevels() As Single

    ''' <summary>
    ''' ReadOnly: only a constructor can assign these lists; their contents stay changeable.
    ''' </summary>
    Public ReadOnly ColumnNames, RowNames As List(Of String)
End Class
