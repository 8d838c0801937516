''' <summary>
''' A field-only record of one image: its id, name, path, public and enabled flags, bands,
''' dimensions, tags and CRS.
''' </summary>
Public NotInheritable Class ImageMetadata
    Public Id As String
    Public Name As String
    Public IsPublic As Boolean
    Public IsEnabled As Boolean
    Public Path As String
    Public Bands() As String
    Public Dimensions() As Integer
    Public Tags() As String
    Public Crs As String
End Class
