''' <summary>
''' Keeps only private state, with no methods: two MapWinGIS.Shape arrays, shape-name strings,
''' Double parameters and D-prefixed Double values, a Double cross-section count, and Boolean flags
''' with one String profile field.
''' </summary>
Public Class ShapeProcessForm2


    ''' <summary>
    ''' Both arrays are declared without bounds, so they stay Nothing until assigned and must be set
    ''' before any indexing.
    ''' </summary>
    Private dshp() As MapWinGIS.Shape
    Private dwahp() As MapWinGIS.Shape
    Private asfn As String
    Private hlm32 As Double
    Private hlmn As Double
    Private hfm As Double
    Private asn As Double
    Private zep As Double
    Private zess As Double
    Private bshapename1 As String
    Private c0h As Double
    Private c0sstl As Double
    Private c0sstm As Double
    Private ess As Double
    Private hm As Double
    Private ka As Double
    Private shapename1 As String
    Private Da As Double
    Private Dl As Double
    Private Dcs As Double
    Private Dfin As Double
    Private Dbottom As Double
    Private NCrosssections As Double
    Private EePoint As Boolean
    Private EeProfile As String
    Private DwaPoint As Boolean
End Class
