''' <summary>
''' Holds a rectangle's four coordinates and a handle. IsEmpty is true only for the Empty sentinel
''' (every coordinate 1, Handle Long.MaxValue), so a zeroed default extent counts as non-empty.
''' </summary>
Public Structure MapExtent

    Public MinX As Double, MinY As Double, MaxX As Double

    Public MaxY As Double

    Public Handle As Long

    Public Shared ReadOnly Property Empty As MapExtent
        Get
            Return New MapExtent() With {.MinX = 1, .MinY = 1, .MaxX = 1, .MaxY = 1, .Handle = Long.MaxValue}
        End Get
    End Property

    Public ReadOnly Property IsEmpty() As Boolean
        Get
            Return MinX = 1 AndAlso MinY = 1 AndAlso MaxX = 1 AndAlso MaxY = 1 AndAlso Handle = Long.MaxValue
        End Get
    End Property

End Structure
