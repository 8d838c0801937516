' Declares state for this form's members: a fixed data source, render settings, an extent, a flag
' and a preset name.
Imports MapWinGIS
Imports System.Drawing.Drawing2D

Public Class MeshStyleForm

    ''' <summary>
    ''' ReadOnly, so it can be assigned only here or in a constructor.
    ''' </summary>
    Private ReadOnly _dataSource As IDataSource
    Private _renderSettings As RenderSettings
    Private _extent As MapExtent
    Private _isUpdating As Boolean
    Public PresetName As String
    Private Const LayoutSpacing As Double = 14

End Class
