' Adds one private integer field to the partial RiverDepthForm class.
Partial Public Class RiverDepthForm

    ''' <summary>
    ''' Holds zero until some code assigns it.
    ''' </summary>
    Private currentValue As Integer

End Class
