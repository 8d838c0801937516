' Holds the form's private helper types and state: a wrapper that presents a window handle as an
' owner window, small holders for entries and records, lists of layers and names, and update
' flags.
Partial Public Class ColorSchemeForm3
    Private NotInheritable Partial Class WindowHandleWrapper
        Implements System.Windows.Forms.IWin32Window
        Private ReadOnly _handle As IntPtr

        ''' <summary>
        ''' Returns the stored handle, so the wrapper can go wherever Windows Forms expects an
        ''' IWin32Window.
        ''' </summary>
        Public ReadOnly Property Handle As IntPtr Implements IWin32Window.Handle
            Get
                Return _handle
            End Get
        End Property
    End Class
    Private Class SchemeEntry
        Public Method As FlowMethod
        Public Title As String
    End Class
    ''' <summary>
    ''' Groups a name with its palette, color item and terrain layer.
    ''' </summary>
    Private Class SchemeRecord
        Public _name As String
        Public _palette As ModelGroup
        Public _color As ModelData2.ModelItem
        Public _texture As SurfaceDefaults.TerrainLayer
    End Class

    Private ReadOnly _records As List(Of SchemeRecord)

    Private _resultsAvailable As Boolean
    Private ReadOnly _primaryLayers As List(Of LayerInfo)
    Private ReadOnly _secondaryLayers As List(Of LayerInfo)
    Private ReadOnly _entries As List(Of SchemeEntry)

    Private ReadOnly _names As List(Of String)

    Private _state As Object
    Private _isUpdating As Boolean
    ''' <summary>
    ''' Shared, so all form instances use one array.
    ''' </summary>
    Private Shared ReadOnly _defaultNames() As String

End Class
