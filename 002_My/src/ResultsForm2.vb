' Makes the Windows Forms charting types usable by name, though the ResultsForm2 body declares no
' members.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ResultsForm2

End Class
