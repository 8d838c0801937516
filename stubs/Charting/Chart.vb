' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's assembly throws NotImplementedException).
Namespace System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Global.System.Windows.Forms.Control
    End Class
End Namespace
