' Declares per-instance private state only: eleven Double, four Integer and seven String fields
' plus the Boolean isBusy. Until assigned, each String is Nothing, each number is 0 and isBusy is
' False, so readers see those defaults first.
Partial Public Class WorkerForm2

    Private currentPath As String
    Private firstValue As Double
    Private secondValue As Double
    Private thirdValue As Double
    Private fourthValue As Double
    Private fifthValue As Double
    Private sixthValue As Double
    Private itemCount As Integer
    Private modeName As String
    Private selectedIndex As Integer
    Private serverName As String
    Private userName As String
    Private portNumber As Integer
    Private timeoutValue As Double
    Private stepCount As Integer
    Private firstFactor As Double
    Private secondFactor As Double
    Private thirdFactor As Double
    Private encodingName As String
    Private protocolName As String
    Private localeName As String
    Private isBusy As Boolean
    Private progressValue As Double
End Class
