' Declares the private state of PurchaseForm: doubles, integer counts, strings, two Boolean flags,
' a GDAL raster data type, and a constant fixed at 2.
Imports OSGeo.GDAL
Imports MathNet.Numerics.Statistics
Imports OSGeo.OGR
Imports System.Math
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Web.UI
Imports Ookii.Dialogs.WinForms
Imports SharpDX
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class PurchaseForm
    Private iniPath As String()
    Private hro As Double
    Private hra As Double
    Private xmin As Double
    Private xmax As Double
    Private shpcols As Integer
    Private shprows As Integer
    Private demproj As String
    ''' <summary>
    ''' GDAL's DataType enum names a raster band's pixel type, such as Byte, Int16 or Float32, which
    ''' sets the bytes per cell.
    ''' </summary>
    Private demdatatype As OSGeo.GDAL.DataType
    Private demcols As Integer
    Private demrows As Integer
    ''' <summary>
    ''' As a Const, this value is fixed at compile time and cannot be reassigned at run time.
    ''' </summary>
    Private Const soilnoactivity As Double = 2
    Private donotcalc As Boolean
    Private erosionmaxx As Integer
    Private erosionmaxy As Integer
    Private pondcontrolcells As Integer
    Private totalcontrolvolume As Double
    Private work As String
    Private vloss As Boolean
End Class
