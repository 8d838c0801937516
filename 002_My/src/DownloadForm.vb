' Holds state for a form that generates layer selections over an area: the layer list, a
' generation flag, a cancellation flag and token source, the active project, and the area's CRS
' string with min/max X/Y bounds. is_working and is_progress_cancelled just return the generation
' and cancellation flags.
Imports System.Globalization

Public Class DownloadForm

    Private generating_layers As List(Of LayerSelection)
    Private is_generating_layers As Boolean
    Private layer_generation_cancelled As Boolean
    Private layer_generation_cancellationTokenSource As Threading.CancellationTokenSource
    Private active_project As ImageStats
    Private area_crs_string As String
    Private area_min_x As Double
    Private area_min_y As Double
    Private area_max_x As Double
    Private area_max_y As Double

    ''' <summary>
    ''' Shared, so the last layers folder and the latest CRS choice carry over to every later
    ''' instance of this form in the process.
    ''' </summary>
    Private Shared _last_lyrs_folder As String

    Private Const save_to_tempfile As String = "[Save to temporary file]"
    Private Const auto_crs_string As String = "Automatic (UTM zone for WGS 84 areas)"
    Private Const project_crs_string As String = "Project CRS"
    Private Shared latest_crs_setting As String

    Private initial_tab_index As Integer
    Private selected_source As String
    Private selected_target As String

    Private is_search_slope_update_running As Boolean

    Private Shared ReadOnly app_culture As CultureInfo

    Private last_output_path As String

    Private ReadOnly Property is_progress_cancelled As Boolean
        Get
            Return layer_generation_cancelled
        End Get
    End Property
    Private ReadOnly Property is_working As Boolean
        Get
            Return is_generating_layers
        End Get
    End Property

End Class
