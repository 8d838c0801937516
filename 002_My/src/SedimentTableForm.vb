' Declares a class with a public status message and one read value.
Option Strict Off
Option Explicit On
Public Class SedimentTableForm
    Public StatusMessage As String
#Region "   Read data   "

    ''' <summary>
    ''' ReadOnly fixes the array reference, but its single element can still change.
    ''' </summary>
    Private ReadOnly ReadValues() As Object = {0}
#End Region

End Class
