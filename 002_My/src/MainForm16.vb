Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class MainForm16
    Public staval As Integer
    Public ofval As Integer
    Dim filename As String

    ''' <summary>
    ''' Explicit values keep each source at 0, 1 or 2 even if the members are reordered.
    ''' </summary>
    Private Enum ElevationSource
        GetBedELfromDEM = 0
        GetBedELShapefileZ = 1
        GetManningFromRaster = 2
    End Enum

    ''' <summary>
    ''' Until it is assigned, this field holds the enum's zero value, so it starts as
    ''' GetBedELfromDEM.
    ''' </summary>
    Dim ActivationType As ElevationSource
    Dim mpllen As Double
    Dim mplws As Double
    Dim lastcl As ShapefileSource
    Dim currentFace As GeometryStructs.PolyFace
    ''' <summary>
    ''' Like any unassigned Boolean field, this starts as False.
    ''' </summary>
    Dim isBusy As Boolean
    Dim GraphLayerName As String
    ''' <summary>
    ''' Starts at 0, which is also a valid index, until it is assigned.
    ''' </summary>
    Dim storedIndex As Integer
    Dim IsNewgraph As Boolean

    ''' <summary>
    ''' The explicit values keep red, green and blue at 0, 1 and 2 whatever the member order.
    ''' </summary>
    Private Enum ColorChannel
        red = 0
        green = 1
        blue = 2
    End Enum

End Class
