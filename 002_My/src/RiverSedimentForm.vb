Public Class RiverSedimentForm

    ''' <summary>
    ''' Arrays declared here start as Nothing until assigned, so reading Length or an element before
    ''' the first assignment throws NullReferenceException.
    ''' </summary>
    Dim sectionNumbers() As Integer
    Dim firstValues As Double()
    Dim secondValues As Double()
    Dim thirdValues() As Double
    Dim fourthValues() As Double
    Dim firstText As String

    Dim secondText As String
    Dim thirdText As String
    Dim fourthText As String

    Dim fifthText As String

    Dim crossSectionCount As Integer 'Cross Section Numbers 
    Dim selectedSection As Integer 'Selected Cross Section No 

    Dim sixthText As String

    Dim firstList() As String
    Dim secondList() As String
    Dim thirdList() As String

    Dim seventhText As String
    Dim eighthText As String

    Dim sheetNames() As String 'Names of Sheets 

    Dim firstIndex As Integer
    Dim secondIndex As Integer

    Dim pointCounts() As Integer 'Number of points 
    ''' <summary>
    ''' Jagged array: each level is allocated separately and may have its own length, and any inner
    ''' level never assigned stays Nothing.
    ''' </summary>
    Dim sampleData()()() As Double
    Dim equationIndex As Integer 'Equation index for every samples

    ''' <summary>
    ''' Form-level fields keep their values for the life of the form, so a later run sees what an
    ''' earlier run left unless it resets them.
    ''' </summary>
    Dim sampleCount As Integer 'Number of samples 
    Dim calibrationEquation As String 'Choosen EQn for calibration 

    Dim customMode As Integer 'Custom or Automatic 
    Dim powerMode As Integer 'Power or Alternative 
    Dim sigmoidMode As Integer 'Sigmoid or Swartz Baldwin
    Dim horizontalSectionCount As Integer 'Horizontal Cross section numbers 
    Dim thirdIndex As Integer

    Dim betterSampleCount As Double 'for number of samples that the new equations is better 
    Dim recommendedCount As Integer 'Number of Recommended Equations 
    Dim firstMeasure As Double
    Dim firstMeasures() As Double

    Dim samplingMode As Integer 'Sampling or Validation
    Dim thresholdIndex As Integer 'No of Selected Hreshold
    Dim selectedIndices() As Integer
    Dim fourthList() As String
    Dim fifthList() As String
    Dim existingEquations() As String 'List of exist equation before Updating
    Dim fifthValues() As Double
    Dim sixthValues() As Double
    Dim seventhValues() As Double
    Dim sixthList() As String
    Dim eighthValues() As Double
    Dim ninthValues() As Double
    Dim tenthValues() As Double
    Dim ninthText As String
    Dim eleventhValues() As Double
    Dim twelfthValues() As Double
    Dim secondMeasure As Double
    Dim thirdMeasure As Double

End Class
