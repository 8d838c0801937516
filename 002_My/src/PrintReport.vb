''' <summary>
''' Groups report text fields, a date, a copy count and a logo with a private PrintDocument declared
''' WithEvents for event handling.
''' </summary>
Public Class PrintReport

    Private WithEvents PrintDoc As System.Drawing.Printing.PrintDocument
    Public Title As String
    Public Author As String
    Public Summary As String
    Public [Date] As Date
    Public Location As String
    Public Notes As String
    Public Copies As Integer
    Public Code As String
    Public Category As String
    Public Reference As String
    Public Logo As System.Drawing.Image
End Class
