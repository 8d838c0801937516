' Keeps the form's state only in private fields (paths, a numeric extent and spacing, layer names,
' string arrays and flags), with no methods shown that read or set them.
Imports MapWinGIS

Public Class ReprojectForm
    ''' <summary>
    ''' Boolean fields start as False because Visual Basic gives fields their default values.
    ''' </summary>
    Private isLoaded As Boolean

    Private sourcePath As String
    Private outputFolder As String
    Private selectedField As String

    Private minX As Double
    Private maxX As Double
    Private minY As Double
    Private maxY As Double
    Private pinSpacing As Double
    Private pinThreshold As Double
    Private thresholdsFromBank As Boolean
    Private pumName As String
    Private pumIndex As Integer

    ''' <summary>
    ''' Shape is the MapWinGIS type from the import above and stays Nothing until assigned.
    ''' </summary>
    Private bankShape As Shape
    Private boundX As Double()
    Private boundY As Double()

    Private bankPointsLayer As String
    Private rightBankLayer As String
    Private leftBankLayer As String
    Private riverAxisLayer As String
    Private hasRiverAxis As Boolean

    Private groupNames() As String
    Private entryNames() As String
    Private channelInfo() As String

    Private selectingBankPoints As Boolean

End Class
