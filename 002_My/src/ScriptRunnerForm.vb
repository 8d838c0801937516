' Declares the script runner form's state: a shared JSON serializer and invariant culture, a
' script file filter, readiness and running flags, script paths and counters, stop and closing
' flags, and a charts window reference.
Imports System.Globalization
Imports System.Web.Script.Serialization

Public Class ScriptRunnerForm
    Private Shared ReadOnly Serializer As New JavaScriptSerializer()

    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>
    ''' Entries alternate description and pattern, so .js scripts are listed before all files.
    ''' </summary>
    Private Const ScriptFilter As String = "Earth Engine scripts (*.js)|*.js|All files (*.*)|*.*"

    Private Dim webViewReady As Boolean = False
    Private Dim iconsLoaded As Boolean = False
    Private Dim isRunning As Boolean = False

    Private Dim satellitesVerified As Boolean = False

    Private Dim usesTempPath As Boolean = False
    Private Dim currentScriptPath As String
    Private Dim runCounter As Integer

    Private Dim appendConsole As Boolean = False
    Private Dim stopRequested As Boolean = False

    Private Dim tempScriptPath As String


    Private Dim isClosing As Boolean = False

    Private Dim pollCount As Int32


    Private Dim chartsWindow As ChartsForm


End Class
