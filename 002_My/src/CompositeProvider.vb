Partial Public Class CompositeProvider
    Inherits DataProvider

    ''' <summary>
    ''' These ReadOnly fields can be assigned only in their declarations or in a constructor.
    ''' </summary>
    Public ReadOnly Tiles As MeshProject
    Public ReadOnly Legend As MapController2
    Public ReadOnly Clock As MapController
    Public ReadOnly Palette As LayerInfo

    Public Overrides ReadOnly Property DisplayName As String
        Get
            Return Tiles.DisplayName
        End Get
    End Property

    Public Overrides ReadOnly Property Key As String
        Get
            Return Tiles.FilePath
        End Get
    End Property

    ''' <summary>
    ''' None of the parts converts points, so there is no converter to return.
    ''' </summary>
    Public Overrides Function Resolve(ByRef message As String) As IPointConverter
        message = DisplayName & ": no point converter"
        Return Nothing
    End Function

End Class
