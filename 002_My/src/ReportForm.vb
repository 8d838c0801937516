' Declares only the report's fields, and none is initialized here.
Imports MathNet.Numerics

Public Class ReportForm

#Region "Fields"

    Private stateFlag As Boolean

    Private currentText As String
    Private options As TerrainDefaults.TerrainOptions
    Private spectrum As SpectralTypes.SpectrumEntry
    Private curve As SpectralTypes.CurveSamples

    ''' <summary>
    ''' ReadOnly with no initializer, so only a constructor can assign it.
    ''' </summary>
    Private ReadOnly baseText As String

#End Region ' Fields

End Class
