' Declares an options form's state: a confirmation flag, model groups keyed by string, and
' read-only selection, item count and minimum/maximum value properties.
Imports MapWinGIS

Public Class OptionsForm8

    Public Confirmed As Boolean

    Private _updating As Boolean

    Private ReadOnly _entries As Dictionary(Of String, ModelGroup)

    Public ReadOnly Property HasSelection As Boolean

    Public ReadOnly Property SelectedIndex As Integer

    Public ReadOnly Property ItemCount As Integer

    Public ReadOnly Property SelectedEntry As ModelGroup

    Public ReadOnly Property MinimumValue As Double

    Public ReadOnly Property MaximumValue As Double
End Class
