' Gives a form a Boolean busy flag and imports the charting namespace.
Imports System.Windows.Forms.DataVisualization.Charting
Imports WELVATRO

Public Class ProgressDialogForm
    Private isBusy As Boolean

End Class
