' Keeps a point filter form's label flag, layer names, selection state and string-keyed model
' groups.
Imports System.ComponentModel
Imports HelixToolkit.SharpDX
Imports System.Numerics
Imports SharpDX

Partial Public Class PointFilterForm


    Public ShowLabels As Boolean
    Public LayerName As String
    Private _selectedLayer As String
    Private _hasSelection As Boolean
    Private ReadOnly _groups As Dictionary(Of String, ModelGroup)
    Private Const AllPointsText = "All Points"

    ''' <summary>
    ''' Read-only view of _hasSelection, which only this class can change.
    ''' </summary>
    Public ReadOnly Property HasSelection As Boolean
        Get
            Return _hasSelection
        End Get
    End Property


End Class
