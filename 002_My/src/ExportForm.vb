' Holds export state for a form: a RequestContext estimator, cancellation and in-progress flags, a
' cancellation token source, and a last save value shared across instances.
Imports System.Globalization

Public Class ExportForm

    Private estimator As RequestContext
    Private export_cancelled As Boolean
    Private exporting As Boolean
    Private export_cancellationTokenSource As Threading.CancellationTokenSource
    Private Shared last_save As String

    Private Const SAVE_TO_TEMPFILE_STRING As String = "[Save to temporary file]"

    Private Shared ReadOnly app_culture As CultureInfo

End Class
