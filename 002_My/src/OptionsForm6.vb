''' <summary>
''' Holds settings in public fields with no logic of its own; callers read and write them directly,
''' and both depth values are stored as text.
''' </summary>
Public Class OptionsForm6
    Public power As Boolean
    Public netcdf As Boolean
    Public SourceName As String
    Public depth As String
    Public sea_depth As String
    Public surge As Integer
    Public ocean_boundary As Double
    Public domain As Integer
    Public dxdata As Double
    Public Note As String
End Class
