' A Windows form that keeps a list of web-map source presets, the index of the chosen preset,
' status flags, the open project, layer names and per-layer settings; its nested settings class
' turns one layer's options into a single semicolon-joined string.
Partial Public Class AddLayerForm
    Inherits Form

    Public Sub New()
        ' Call the Windows Forms designer–generated code.
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Holds all configuration preset
    ''' </summary>
    Private ReadOnly _presets As List(Of WebMapConstants.WebMapSource)

    ''' <summary>
    ''' Selected Preset. Index of configuration in <see cref="_presets"/>
    ''' </summary>
    Private _selectedPreset As Integer

    Private _loading As Boolean

    Private _geeReady As Boolean
    Private _ogcConnected As Boolean
    Private ReadOnly _layerSettings As List(Of LayerSettings)
    Private _settingsChanged As Boolean
    Private _project As ProjectDocument
    Private ReadOnly _layerNames As List(Of String)

    ''' <summary>
    ''' Shared fixed key strings that start with a slash and are the same for every instance.
    ''' </summary>
    Private Shared ReadOnly Property ElevationsAddedKey As String
        Get
            Return "/ElevationsAdded"
        End Get
    End Property

    Private Shared ReadOnly Property ElevationsConfigKey As String
        Get
            Return "/ElevationsConfig"
        End Get
    End Property

    ''' <summary>
    ''' Plain holder of one layer's options, with public mutable fields and no checks.
    ''' </summary>
    Private NotInheritable Class LayerSettings
        Public _asset As String
        Public _name As String
        Public _singleImage As Boolean
        Public _style As String
        Public _useDates As Boolean
        Public _reduceIndex As Integer
        Public _startDate As Date
        Public _endDate As Date
        Public _format As String
        Public _min As String
        Public _max As String
        Public _palette As String
        Public _bands As String
        Public _clip As Boolean
        ''' <summary>
        ''' Joins the twelve option fields and then _asset and _name, 14 values with 13 semicolons;
        ''' Booleans become "True" or "False", and Nothing strings add nothing between separators.
        ''' </summary>
        Public ReadOnly Property _displayName As String
            Get
                Return _singleImage & ";" & _style & ";" & _useDates & ";" & _reduceIndex & ";" & _startDate & ";" & _endDate & ";" & _format & ";" & _min & ";" & _max & ";" & _palette & ";" & _bands & ";" & _clip & ";" & _asset & ";" & _name
            End Get
        End Property
    End Class
End Class
