' Brings the charting namespace into scope for ChartForm, whose body declares nothing.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ChartForm

End Class
