''' <summary>
''' Keeps a single integer frame position and declares nothing else.
''' </summary>
Public Class AnimationForm

    Private _frameIndex As Integer

End Class
