Imports MapWinGIS

''' <summary>
''' Interaction logic for shape style editor.
''' </summary>
Public Class ShapeStyleEditor
    Public Event OptionsChanged As EventHandler

    ''' <summary>
    ''' ReadOnly: the reference is fixed after construction, so edits change this object's
    ''' properties and never replace it.
    ''' </summary>
    Private ReadOnly _options As ShapeDrawingOptions
    Private ReadOnly _host As ShapeKind
    Private _loading As Boolean
    Private _modified As Boolean

    ''' <summary>
    ''' Shared, so all editor instances use one list.
    ''' </summary>
    Private Shared ReadOnly _symbolTypes As tkPointSymbolType()

    ''' <summary>
    ''' Gets shape drawing options
    ''' </summary>
    Public ReadOnly Property ShapeOptions As ShapeDrawingOptions
        Get
            Return _options
        End Get
    End Property

    Public ReadOnly Property Host As ShapeKind
        Get
            Return _host
        End Get
    End Property

End Class
