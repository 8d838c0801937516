' Exposes one shared object value read-only; it stays Nothing until assigned within the module.
Option Infer Off

Module SharedValueHolder
    Private _defaultValue As Object

    Public ReadOnly Property DefaultValue As Object
        Get
            Return _defaultValue
        End Get
    End Property
End Module
