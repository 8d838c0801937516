''' <summary>
''' Keeps a Boolean flag, a current text string and a current integer index as private state for the
''' form.
''' </summary>
Public Class ImportGridForm

    Private _isSet As Boolean
    Private _currentText As String
    Private _currentIndex As Integer

End Class
