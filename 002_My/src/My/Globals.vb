Namespace My

    ''' <summary>
    ''' The program's globals. MainWindow is the main window; it is set when the program starts.
    ''' </summary>
    Public Module Globals
        Public MainWindow As MainForm23
    End Module

End Namespace
