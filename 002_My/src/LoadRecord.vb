''' <summary>
''' Public Const values are copied into calling code at build time, so callers must be rebuilt after
''' a change.
''' </summary>
Public Class LoadRecord

#Region "const Values"

    ''' <summary>
    ''' The name of the flow output parameter
    ''' </summary>
    Public Const FlowKey As String = "Flow"


    ''' <summary>
    ''' The name of the total load output parameter
    ''' </summary>
    Public Const TotalLoadKey As String = "Total Load"


#End Region 'const Values

#Region "fields"

    Public _flow As ModelGroup
    Public _loadCase As ProjectNode2
    Public _label As String

#End Region 'fields

    Public ReadOnly Property HasData As Boolean

    Public ReadOnly Property Summary As String

End Class
