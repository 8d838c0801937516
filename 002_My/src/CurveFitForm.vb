' Declares a form's state: a square world rectangle, a pair of matrices, a fit flag with
' coefficient and point lists, and text lines with a file name.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports WELVATRO
Imports MathNet.Numerics

Public Class CurveFitForm

    ''' <summary>
    ''' Both axes span -1 to 110, so each covers 111 world units.
    ''' </summary>
    Private Const WorldXMin As Single = -1.0F
    Private Const WorldXMax As Single = 110.0F
    Private Const WorldYMin As Single = -1.0F
    Private Const WorldYMax As Single = 110.0F

    Private WorldToDevice As Matrix
    Private DeviceToWorld As Matrix
    Private HasFit As Boolean
    Private Coefficients As List(Of Double)
    Private FitPoints As List(Of PointF)
    Private DataLines As String()
    Private CurrentFile As String

End Class
