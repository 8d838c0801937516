' Declares the class with one private integer index, importing distribution, charting and
' statistics namespaces.
Imports MathNet.Numerics.Distributions
Imports System.Windows.Forms.DataVisualization.Charting
Imports MathNet.Numerics.Statistics

Public Class ParameterForm

    Private currentIndex As Integer

End Class
