' Holds state for one part of a partial form class: two string arrays, five Double arrays, eight
' strings and eight Double limits, all private, plus a public flag and index.
Partial Public Class ResultsForm2
#Region "Variable Declaration"
    Private textArray1() As String
    Private textArray2() As String
    Private values1() As Double
    Private values2() As Double
    Private values3() As Double
    Private values4() As Double
    Private values5() As Double
    Private text1 As String
    Private text2 As String
    Private text3 As String
    Private text4 As String
    Private text5 As String
    Private text6 As String
    Private text7 As String
    Private text8 As String
    Private limit1 As Double
    Private limit2 As Double
    Private limit3 As Double
    Private limit4 As Double
    Private limit5 As Double
    Private limit6 As Double
    Private limit7 As Double
    Private limit8 As Double
    ''' <summary>
    ''' Public, unlike the fields above, so code outside this class can read and set it directly.
    ''' </summary>
    Public StateFlag As Boolean
    Public SelectedIndex As Integer
#End Region

End Class
