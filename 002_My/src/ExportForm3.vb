''' <summary>
''' Declares only private fields, grouped by name into four named sets plus shared data. The first
''' and third sets share one shape: a name with mean and standard-deviation Double values for SV,
''' slope and H. The second and fourth share another: a name with mean N, ExpRho, and active and
''' high stage and water Doubles. Beside them sit a Point3 array with a separate pointCount, a
''' SedimentLoadKind, three iso indexes, output and temporary string names, Boolean flags,
''' streamLength and the jagged Object array streamwiseData.
''' </summary>
Public Class ExportForm3

    Private firstSetName As String
    Private firstMeanSV As Double
    Private firstMeanSlope As Double
    Private firstMeanH As Double
    Private firstStdSV As Double
    Private firstStdSlope As Double
    Private firstStdH As Double

    Private secondSetName As String
    Private secondMeanN As Double
    Private secondExpRho As Double
    Private secondActiveStage As Double
    Private secondHighStage As Double
    Private secondActiveWater As Double
    Private secondHighWater As Double

    Private thirdSetName As String
    Private thirdMeanSV As Double
    Private thirdMeanSlope As Double
    Private thirdMeanH As Double
    Private thirdStdSV As Double
    Private thirdStdSlope As Double
    Private thirdStdH As Double

    Private fourthSetName As String
    Private fourthMeanN As Double
    Private fourthExpRho As Double
    Private fourthActiveStage As Double
    Private fourthHighStage As Double
    Private fourthActiveWater As Double
    Private fourthHighWater As Double

    Private points() As GeometryStructs.Point3
    Private loadKind As SedimentTransport.SedimentLoadKind
    Private pointCount As Integer

    Private bdlFile As String
    Private isoIndex1 As Integer
    Private sectionCoordsFile As String
    Private excavationFile As String
    Private isoIndex2 As Integer
    Private meanSV As Double
    Private isoIndex3 As Integer
    Private meanSlope As Double
    Private meanH As Double
    Private stdSV As Double
    Private stdSlope As Double
    Private stdH As Double

    Private outputName1 As String
    Private outputName2 As String
    Private outputName3 As String

    Private flagSet As Boolean
    Private tempFile1, tempFile2, tempFile3 As String
    Private tempDirect As Boolean
    Private tempList1, tempList2, tempList3 As String
    Private smallChanges As Boolean
    Private streamLength As Double
    Private streamwiseData()() As Object

End Class
