' Windows Forms form that declares result column positions zero to eight, the names of its main,
' results and water surface layers, and an updating flag. Its nested layer item pairs an index
' with an owning result variable and a caption. The layer item shows that caption unchanged as its
' display name.
Partial Public Class MainForm24
    Inherits System.Windows.Forms.Form

    Private Const ResultColumn0 As Integer = 0
    Private Const ResultColumn1 As Integer = 1
    Private Const ResultColumn2 As Integer = 2
    Private Const ResultColumn3 As Integer = 3
    Private Const ResultColumn4 As Integer = 4
    Private Const ResultColumn5 As Integer = 5
    Private Const ResultColumn6 As Integer = 6
    Private Const ResultColumn7 As Integer = 7
    Private Const ResultColumn8 As Integer = 8

    'Layer Names
    Private Const MainLayersName As String = "MainLayers"
    Private Const ResultsLayerName As String = "Results"
    Private Const WaterSurfaceLayerName As String = "WaterSurface"

    Private _updating As Boolean

    Private NotInheritable Class LayerItem

#Region "Attributes"

        Public ReadOnly Index As Integer
        Public ReadOnly Owner As ResultVariable
        Public ReadOnly Caption As String
#End Region 'Attributes

#Region "Properties"

        Public ReadOnly Property DisplayName As String
            Get
                Return Caption
            End Get
        End Property

#End Region 'Properties

    End Class

End Class
