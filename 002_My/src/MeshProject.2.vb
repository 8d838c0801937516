Partial Public Class MeshProject

    ''' <summary>
    ''' The reaches of the sediment project, each added by the user through SedimentReachAreaForm.
    ''' </summary>
    Public ReadOnly Property Reaches As New SedimentReachList

    ''' <summary>
    ''' The sediment project of this mesh project: the project keeps its reaches itself.
    ''' </summary>
    Public ReadOnly Property MainSedimentProject As MeshProject
        Get
            Return Me
        End Get
    End Property

End Class
