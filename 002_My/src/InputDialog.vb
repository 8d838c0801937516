' Exposes a public integer ResultCode and string ResultText for callers to read.
Imports WELVATRO
Imports WELVATRO.Taudem
Imports MapWinGIS
Imports System.Management
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class InputDialog
    Public ResultCode As Integer
    Public ResultText As String
End Class
