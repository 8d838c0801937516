Partial Public Class MainForm23

    Private _mainPluginContainer As MapController

    ''' <summary>
    ''' The map holder over AxMap1 that screens use to find, add and order layers. It is made on
    ''' first use, once AxMap1 exists.
    ''' </summary>
    Public ReadOnly Property MainPluginContainer As MapController
        Get
            If _mainPluginContainer Is Nothing Then _mainPluginContainer = New MapController(AxMap1)
            Return _mainPluginContainer
        End Get
    End Property

End Class
