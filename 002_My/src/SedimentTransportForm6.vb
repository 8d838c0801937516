''' <summary>
''' Holds nine private Integer fields and five private String fields; by Visual Basic defaults, each
''' Integer starts at zero and each String at Nothing.
''' </summary>
Public Class SedimentTransportForm6

    Private firstNumber As Integer
    Private secondNumber As Integer
    Private firstText As String
    Private thirdNumber As Integer
    Private fourthNumber As Integer
    Private fifthNumber As Integer
    Private sixthNumber As Integer
    Private secondText As String
    Private thirdText As String
    Private seventhNumber As Integer
    Private eighthNumber As Integer
    Private fourthText As String
    Private fifthText As String
    Private ninthNumber As Integer

End Class
