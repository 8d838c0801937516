''' <summary>
''' The profile window; Instance is the one the program uses. The shape-processing screen sets its
''' options while it is open and puts them back from SavedProfileState when it closes.
''' </summary>
Public Class frmprof
    Public Shared Instance As New frmprof

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
