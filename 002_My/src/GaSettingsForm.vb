''' <summary>
''' Holds four Integer, five Double and one String private field, each starting at its default of
''' zero or Nothing.
''' </summary>
Public Class GaSettingsForm
    Dim gi As Integer
    Dim da As Integer
    Dim o As Integer
    Dim LOW_B As Double
    Dim UP_B As Double
    Dim pen_m As Double
    Dim simu As Integer
    Dim method As String
    Dim LOADED_CAL As Double
    Dim LOADED_PEN As Double
End Class
