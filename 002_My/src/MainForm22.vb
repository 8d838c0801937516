''' <summary>
''' A form that exposes an output folder and privately keeps projection arrays, an output DEM path
''' and several flags.
''' </summary>
Public Class MainForm22
    Inherits Form

    Public OutputFolder As String
    Private Basedat As String
    Private oldPrj As Double()
    Private newPrj As Double()
    Private newPrj_EPSG As String()
    Private OutputDEM As String
    Private gridBrowse As Boolean
    Private InputExtension As String
    Private sameImg As Boolean
    Private ImgClass As String
    Private sameBM As Boolean
End Class
