' Declares a class keeping a Boolean flag, an integer counter and a string for each instance, plus
' one culture setting shared by every instance.
Imports System.Globalization
Imports System.Net.Http
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MapWinGIS
Imports Newtonsoft.Json
Imports System.IO.Compression
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.Web.UI

Public Class SetupDownloadForm

    Private flagState As Boolean
    ''' <summary>
    ''' Being Shared ReadOnly, this value can be assigned only in its declaration or in a Shared
    ''' constructor.
    ''' </summary>
    Private Shared ReadOnly formatCulture As CultureInfo
    Private counterValue As Integer
    Private stringValue As String

End Class
