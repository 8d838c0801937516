' Gathers Earth Engine collection IDs, band and property name lists and shared constants for
' Sentinel-2 surface reflectance, a Cloud Score+ collection and Sentinel-1 GRD radar queries, plus
' export band names, plot names and a no-data value.
Imports System.Globalization

Public NotInheritable Class EarthEngineSources
    Private Shared ReadOnly _culture As CultureInfo

#Region "cloud"
    Public Const Sentinel2Collection As String = "COPERNICUS/S2_SR_HARMONIZED"
    Public Const CloudScorePlusCollection As String = "GOOGLE/CLOUD_SCORE_PLUS/V1/S2_HARMONIZED"

    ''' <summary>
    ''' B4, B3 and B2 are the red, green and blue reflectance bands and B8 is near infrared; TCI_R,
    ''' TCI_G and TCI_B are the true-colour image channels, and the last two are sun angle names.
    ''' </summary>
    Public Shared ReadOnly Sentinel2Bands() As String = {
                            "B4",
                            "B3",
                            "B2",
                            "B8",
                             "TCI_R",
                             "TCI_G",
                             "TCI_B",
                            "SunAzimuthAngles",
                            "SunZenithAngles"}

    ''' <summary>
    ''' Six-digit hex RGB with no leading hash; 0000FF is pure blue.
    ''' </summary>
    Public Const HighlightColor As String = "0000FF"

#End Region
#Region "S1GRD"
    Public Const Sentinel1Collection As String = "COPERNICUS/S1_GRD"

    ''' <summary>
    ''' Transmit/receive polarisation pairs; a given Sentinel-1 scene carries only some of them,
    ''' such as VV and VH.
    ''' </summary>
    Public Shared ReadOnly Sentinel1Polarizations() As String = {
        "VV",
        "VH",
        "HH",
        "HV"
        }

    Public Shared ReadOnly Sentinel1Properties() As String = {
        "instrumentMode",
        "orbitProperties_pass",
        "transmitterReceiverPolarisation",
        "resolution",
        "resolution_meters",
        "platformNumber",
        "orbitNumber_start",
        "orbitNumber_stop",
        "productType",
        "instrumentConfigurationID",
        "sliceNumber",
         "relativeOrbitNumber_start",
         "relativeOrbitNumber_stop",
        "dopplerCentroidEstimates"
        }
    ''' <summary>
    ''' IW and EW are the Interferometric Wide and Extra Wide swath acquisition modes.
    ''' </summary>
    Public Shared ReadOnly Sentinel1Modes() As String = {
        "IW",
        "EW"
        }

    Public Shared ReadOnly Sentinel1ProductProperties() As String = {
        "platformNumber",
        "resolution",
        "swath",
        "transmitterReceiverPolarisation",
        "instrumentMode",
        "processingLevel",
        "productType",
        "slcProcessVersion",
        "slcProcessVersion_string",
        "system:footprint"
    }
    Public Shared ReadOnly ExportBands() As String = {
        "SPEED_WIND_850mb",
        "SURFACE_TEMPERATURE"
        }
    Public Shared ReadOnly PlotNames() As String = {
        "Sentinel1Plot",
        "WindPlot",
        "TemperaturePlot",
        "AdditionalObservationPlot"
        }

#End Region

#Region "Constants"

    Private Const BatchSize As Integer = 32

    Private Shared ReadOnly _serializer As System.Web.Script.Serialization.JavaScriptSerializer
    Public Const NoDataValue As Double = -99999

#End Region

End Class
