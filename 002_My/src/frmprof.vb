''' <summary>
''' The profile window; bout is the one the program uses. The shape-processing screen sets its
''' options while it is open and puts them back from SavedProfileState when it closes.
''' </summary>
Public Class frmprof
    Public Shared bout As New frmprof

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
