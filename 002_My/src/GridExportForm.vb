' Imports the charting namespace for the GridExportForm class, whose body here declares no
' members.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class GridExportForm

End Class
