Partial Public Class ModelProvider
    Inherits DataProvider

    ''' <summary>
    ''' ReadOnly lets Options be assigned only in its declaration or in a constructor.
    ''' </summary>
    Public ReadOnly Options As ModelGroup
    Private settingsNode As ProjectNode2

    Public Overrides ReadOnly Property DisplayName As String
        Get
            Return Options.GroupCaption
        End Get
    End Property

    Public Overrides ReadOnly Property Key As String
        Get
            Return Options.GroupKey
        End Get
    End Property

    ''' <summary>
    ''' A model group converts no points, so there is no converter to return.
    ''' </summary>
    Public Overrides Function Resolve(ByRef message As String) As IPointConverter
        message = DisplayName & ": no point converter"
        Return Nothing
    End Function

End Class
