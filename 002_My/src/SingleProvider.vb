Partial Public Class SingleProvider
    Inherits DataProvider

    ''' <summary>
    ''' Because project is ReadOnly, it is set only during construction, so each provider keeps one
    ''' MeshProject.
    ''' </summary>
    Private ReadOnly project As MeshProject

    Public Overrides ReadOnly Property DisplayName As String
        Get
            Return project.DisplayName
        End Get
    End Property

    Public Overrides ReadOnly Property Key As String
        Get
            Return project.FilePath
        End Get
    End Property

    ''' <summary>
    ''' A mesh project converts no points, so there is no converter to return.
    ''' </summary>
    Public Overrides Function Resolve(ByRef message As String) As IPointConverter
        message = DisplayName & ": no point converter"
        Return Nothing
    End Function

End Class
