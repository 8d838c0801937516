''' <summary>
''' A field-only record, with no logic, of an asset's title, ownership, version, source, scale,
''' publish flag, and its keyword, size and alias arrays.
''' </summary>
Public NotInheritable Class AssetInfo
    Public Title As String
    Public Owner As String
    Public Version As String
    Public Source As String
    Public Scale As Double
    Public IsPublished As Boolean
    Public Keywords() As String
    Public Sizes() As Integer
    Public Aliases() As String
End Class
