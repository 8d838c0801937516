' Declares a JSON helper module with a culture, a serializer, a 50000 record cap and a private
' RecordRange type, plus tile constants: 256-pixel tiles and the Web Mercator origin shift.
#Region "Imports"

Imports System.Globalization

#End Region ' Imports

Public Module JsonHelpers

    Private ReadOnly _culture As CultureInfo
    Private ReadOnly _serializer As System.Web.Script.Serialization.JavaScriptSerializer

#Region "Constants"
    Public Const MaxRecords As Long = 50000

    Private Class RecordRange
        Public Label As String
        Public StartIndex As Integer
        Public Count As Integer
        Public Unit As String
    End Class

#End Region

End Module

Friend NotInheritable Class TileConstants

    Public Const TileSize As Integer = 256
    Private Const OriginShift As Double = 20037508.342789244

End Class
