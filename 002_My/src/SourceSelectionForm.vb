' Keeps a source selection form's label flag, layer title, selection state and string-keyed model
' groups.
Imports System.ComponentModel
Imports HelixToolkit.SharpDX
Imports System.Numerics
Imports SharpDX

Partial Public Class SourceSelectionForm

    Public ShowLabels As Boolean
    Public LayerTitle As String
    Private _selectedLayer As String
    Private _hasSelection As Boolean
    ''' <summary>
    ''' ReadOnly, so only a constructor can assign the dictionary.
    ''' </summary>
    Private ReadOnly _groups As Dictionary(Of String, ModelGroup)

End Class
