Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports MapWinGIS

''' <summary>
''' Form
''' </summary>
Partial Public Class ShapeSearchForm

#Region "Form Variables"
    ''' <summary>
    ''' Global bool whether form is closing.
    ''' </summary>
    Private IsClosing As Boolean

    ''' <summary>
    ''' Reference to shape
    ''' </summary>
    Private TheShape As Shape
    ''' <summary>
    ''' Reference to shapefile
    ''' </summary>
    Private TheShapefile As Shapefile
    ''' <summary>
    ''' Shapefile index for shape
    ''' </summary>
    Private TheShapefileIndex As Integer

    ''' <summary>
    ''' Holds one SearchMode; until assigned it is MaximumDistance, because an unset enum field
    ''' starts at 0.
    ''' </summary>
    Private outlets As SearchMode
    Private SegmentAttributeIndex As Double
    Private GetOnlyCSsWithinReach As Boolean
    Private DrawElevationStrip As Boolean

    Private PercentOfCS_X_STEpointsRemoved As Double
    Private CreateMultipleShapeFiles As Integer
    Private SaveShapFile As Integer
    Private ShapeFileName As String
    Private Directory_Created_But_No_Files_Yet As Boolean
#End Region

    ''' <summary>
    ''' The explicit values keep each mode's number fixed even if members are reordered or added.
    ''' </summary>
    Public Enum SearchMode As Integer
        MaximumDistance = 0
        NumCS = 1
        ByLocation = 2
    End Enum
End Class
