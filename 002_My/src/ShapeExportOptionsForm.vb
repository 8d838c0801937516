''' <summary>
''' Declares only private state and no methods: two shape-name strings, Double parameters alongside
''' one String, cross-section counts and profile values as Integers, and Boolean flags including
''' Loading and Busy.
''' </summary>
Public Class ShapeExportOptionsForm


    Private bshapename As String

    Private hlm32 As Double
    Private hlmn As Double
    Private asn As Double
    Private hfm As Double
    Private zes As Double
    Private zess As Double
    Private asfn As String
    Private c0h As Double
    Private c0sstl As Double
    Private c0sstm As Double
    Private ess As Double
    Private hm As Double
    Private ka As Double

    Private NCrosssections As Integer
    Private BaPoint As Boolean
    Private NCrosssectionsW As Integer
    Private DwaPoint As Boolean
    Private BaProfile As Integer
    Private DwaProfile As Integer
    Private EePoint As Boolean
    Private shapename As String
    Private Loading As Boolean
    Private Busy As Boolean


End Class
