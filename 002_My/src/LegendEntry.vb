''' <summary>
''' Holds one legend line's color, caption, icon and visibility, plus a read-only IsDefault flag.
''' </summary>
Public Class LegendEntry
    Public Property Color As Color
    Public Property Caption As String
    Public Property Icon As Image
    Public Property IsVisible As Boolean
    Public ReadOnly Property IsDefault As Boolean

    Private entryColor As Color
    Private entryCaption As String
    Private entryIcon As Image
    Private entryVisible As Boolean
End Class
