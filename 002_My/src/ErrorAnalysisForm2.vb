' Declares a class whose only state is an Integer field and a Double field, both private because
' Dim fields default to Private.
Imports System.Runtime.InteropServices.Marshal
Imports WinFormAnimation

Public Class ErrorAnalysisForm2
    '''''''' )==================================== Define Essential Variables ===========================================
    Dim iii As Integer
    Dim Q As Double
    '''''''' )===========================================================================================================


End Class
