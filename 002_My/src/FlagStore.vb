' Holds one shared on/off flag that any code can set, plus an object value that outside code can
' only read.
Option Infer Off

Module FlagStore
    Private _enabled As Boolean
    Private _currentValue As Object

    Public Property Enabled As Boolean
        Get
            Return _enabled
        End Get
        Set(value As Boolean)
            _enabled = value
        End Set
    End Property
    Public ReadOnly Property CurrentValue As Object
        Get
            Return _currentValue
        End Get
    End Property
End Module
