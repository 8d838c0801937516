' Declares private fields of a partial form class: a database path, a value range, per-geometry
' values, HRU thresholds and option flags, none of them assigned here.
Imports MapWinGIS

Partial Public Class ParameterSettingsForm

    Dim DBpath As String
    Dim startValue As Double
    Dim endValue As Double
    Dim valueLayer As Double
    Dim valuePoint As Double
    Dim valueGrid As Double
    Dim valueLine As Double
    Dim selectedItems As String
    ''' <summary>
    ''' Seven threshold fields follow, one for each non-empty combination of the land use, soil and
    ''' slope layers.
    ''' </summary>
    Dim HRU_LandUseLayerThreshold As Double
    Dim HRU_SoilLayerThreshold As Double
    Dim HRU_SlopeLayerThreshold As Double
    Dim HRU_LandUseAndSoilLayerThreshold As Double
    Dim HRU_LandUseAndSlopeLayerThreshold As Double
    Dim HRU_SoilAndSlopeLayerThreshold As Double
    Dim HRU_LandUseSoilAndSlopeLayerThreshold As Double
    Dim ThresholdIndex As Integer
    Dim ThresholdUnit As String
    Dim manualLandUse As Integer
    Dim useOption As String
    Dim isclicked As Boolean
End Class
