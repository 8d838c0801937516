' Declares an empty public class, with the Windows Forms charting namespace imported.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class TimeSeriesForm

End Class
