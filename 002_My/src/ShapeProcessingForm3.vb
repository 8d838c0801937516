' Declares private form fields for a watershed shape, its sub-basin shapes and counts, change and
' mode flags, and a land-use grid with a combo column.
Imports MapWinGIS

Public Class ShapeProcessingForm3
    Dim DBpath As String
    Dim catchmentnumber, subBasinNumber As Integer
    Dim watershed As MapWinGIS.Shape
    ''' <summary>
    ''' Declared without bounds, so this array and the one below are Nothing until a ReDim gives
    ''' them a size.
    ''' </summary>
    Dim subBasins() As MapWinGIS.Shape
    Dim totalSubBasins() As Integer
    Dim basinofinterest As String
    Dim ischange As Boolean
    Dim firsttime As Boolean
    Dim menuselection As String
    Dim isDistributed As Boolean
    Dim landuseLayerNumber As Integer
    Dim LanduseandSubBasinGrid As DataGridView
    Dim LanduseandSubBasinColumn As DataGridViewComboBoxColumn

End Class
