''' <summary>
''' Holds HDF5 group paths, slash-separated from the file root, for unsteady result time series, 2D
''' flow area summaries and geometry, plan information, break lines, refinement regions and boundary
''' condition lines, plus a shared lock object.
''' </summary>
Public Module HdfPaths

    Friend ReadOnly SyncRoot As Object

    Friend Const UnsteadyTimeSeriesPath As String = "Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series"
    Friend Const FlowAreaSummaryPath As String = "Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/2D Flow Areas"
    Friend Const FlowAreaGeometryPath As String = "Geometry/2D Flow Areas"
    Friend Const PlanInformationPath As String = "Plan Data/Plan Information"
    Friend Const BreakLinesPath As String = "Geometry/2D Flow Area Break Lines"
    Friend Const RefinementRegionsPath As String = "Geometry/2D Flow Area Refinement Regions"
    Friend Const BoundaryLinesPath As String = "Geometry/Boundary Condition Lines"

End Module
