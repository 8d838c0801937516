''' <summary>
''' Holds a download form's state: a cancellation source, a surface grid, summary text, a dataset,
''' fixed limits, and a nested item type.
''' </summary>
Public Class DownloadForm2
    Private components As System.ComponentModel.IContainer

    Private isInitializing As Boolean = True
    Private cancelSource As System.Threading.CancellationTokenSource
    ''' <summary>
    ''' Shared and read-only, so one culture instance serves every form.
    ''' </summary>
    Private Shared ReadOnly CzechCulture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.GetCultureInfo("cs-CZ")

    Private surfaceGrid As SurfaceGrid
    Private summaryText As String

    Private Const DefaultLimit As Integer = 20000

    Private Const MaxExtent As Long = 100000000

    Private ReadOnly Property Dataset As EarthEngineDataset

    ''' <summary>
    ''' Pairs an item's name with a percentage value.
    ''' </summary>
    Private Class DownloadItem
        Public Name As String ' název
        Public Percent As Double

    End Class

End Class
