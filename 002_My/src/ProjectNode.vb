''' <summary>
''' One node of a project tree, linked through ChildNodes. It holds a name, id and path, folder and
''' expanded flags, a MinX/MinY to MaxX/MaxY box, and ReadOnly collections whose references are
''' fixed after construction while their contents can still change.
''' </summary>
Public NotInheritable Class ProjectNode
    Public Name As String
    Public Id As String
    Public Path As String
    Public ReadOnly Assets As List(Of ServerConnection)
    Public ReadOnly Tags As List(Of String)
    Public ReadOnly Labels As List(Of String)
    Public ReadOnly Properties As List(Of KeyValuePair(Of String, String))
    Public ReadOnly Metadata As Dictionary(Of String, String)
    Public ReadOnly Notes As List(Of String)
    Public IsFolder As Boolean
    Public MinX As Double
    Public MinY As Double
    Public MaxX As Double
    Public MaxY As Double
    Public IsExpanded As Boolean
    Public ReadOnly ChildNodes As List(Of ProjectNode)
End Class
