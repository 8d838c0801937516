''' <summary>
''' A source that reports how many items it holds. UnsteadyResultsFile supplies ItemCount through
''' NumberOfSteps.
''' </summary>
Public Interface IFeatureSource2
    ReadOnly Property ItemCount As Integer
End Interface
