''' <summary>
''' Holds one read-only string, visible throughout the assembly through this Friend module.
''' </summary>
Friend Module SharedConstants
    Public ReadOnly ConstantText As String = "Microsoft Shell Dialog"
End Module
