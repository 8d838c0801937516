' Declares a partial Windows Forms form that derives from Form and holds nine private Integer
' fields and five private String fields, which start as zero and Nothing.
Partial Public Class SedimentTransportForm4
    Inherits Form

    Private Number1 As Integer
    Private Number2 As Integer
    Private Text1 As String
    Private Number3 As Integer
    Private Number4 As Integer
    Private Number5 As Integer
    Private Number6 As Integer
    Private Text2 As String
    Private Text3 As String
    Private Number7 As Integer
    Private Number8 As Integer
    Private Text4 As String
    Private Text5 As String
    Private Number9 As Integer

End Class
