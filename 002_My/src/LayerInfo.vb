''' <summary>
''' Describes one output layer through public fields: kind, name, source, unit, path, Single values
''' and limits, plus an IsValid flag.
''' </summary>
Public Class LayerInfo

#Region "Fields"

    Public _kind As FlowOutputKind

    Public _name As String

    Public _metadata As RoughnessSource

    Public _unit As String

    Public _values() As Single

    Public _limits() As Single

    Public _path As String

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property IsValid As Boolean

#End Region '"Properties"

End Class
