' Holds a private integer state field, a Win32 SendMessage import that passes wParam and lParam as
' integers, and a three-value signal colour enumeration.
Partial Class OptimizerForm

    Private stateValue As Integer

    Public Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" _
                                (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, _
                                 ByVal lParam As Integer) As Integer

    Public Enum SignalColor
        Green = 1
        Red = 2
        Yellow = 3
    End Enum

End Class
