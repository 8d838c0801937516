''' <summary>
''' Declares private setting fields (one Integer, four Strings, four Doubles) and defines no
''' methods.
''' </summary>
Public Class SettingsForm

    Private TS_Val As Integer

    ''' <summary>
    ''' These String fields start as Nothing until assigned.
    ''' </summary>
    Private Sv_Type_S As String
    Private Data_Set As String
    Private Sv_Estimator As String
    Private Sv_RatingCurveType As String
    Private Sv_CS_CW As String

    Private TS_Val1 As Double
    Private TS_Val2 As Double
    Private TS_Val3 As Double
    Private TS_Val4 As Double

End Class
