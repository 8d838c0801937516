Partial Public Class ModelProvider
    Inherits DataProvider

    ''' <summary>
    ''' ReadOnly lets Options be assigned only in its declaration or in a constructor.
    ''' </summary>
    Public ReadOnly Options As ModelGroup
    Private settingsNode As ProjectNode2

End Class
