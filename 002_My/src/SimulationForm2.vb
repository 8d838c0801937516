Partial Public Class SimulationForm2

#Region "Class"

    ''' <summary>
    ''' Value type: reading an element of settingsCells into a variable copies it, so changing that
    ''' copy leaves the array element as it was.
    ''' </summary>
    Public Structure CellPosition
        Public Row As Integer
        Public Column As Integer
    End Structure

#End Region

#Region "Variable declaration"

    'batch processing variables

    Dim simulatedInputPath As String 'path to the simulated_input.csv file exported by the batch file processing
    Dim simulatedInputData As DataSet 'data from the simulated_input.csv file stored in a dataset
    Dim trajectoryRowCount, filesToOpenCount As Integer 'Simulated hydraulic trajectory file rows count / number of files to open

    Dim resultsFolder As String 'current folder "Results" for batch processing
    Dim runInfoPath As String 'Run_Info file path
    Dim computationTime As Double 'Computation time
    Dim featuresPhrase As String 'phrase displayed in the results about activated features
    Dim settingsRowCount As Integer 'Running settings rows count
    Dim settingsCells() As CellPosition
    ''' <summary>
    ''' Stays Nothing until ReDim gives it bounds. ReDim Preserve can change only the last
    ''' dimension, so resizing the first one loses the stored flags.
    ''' </summary>
    Dim settingsGrid As Boolean(,) 'Running settings 2d array
    Dim firstIndices() As Integer
    Dim secondIndices() As Integer
    Dim indexCount As Integer
    Dim flagGrid As Boolean(,)
    Dim rangeValue1 As Double
    Dim rangeValue2 As Double
    Dim rangeValue3 As Double
    Dim rangeValue4 As Double
    Dim shapeValue As Double
    Dim shapeSeriesNumbers() As Integer 'shapefile series number array
    Dim shapes() As MapWinGIS.Shape 'Shapefiles data array
    Dim shapefiles() As MapWinGIS.Shapefile ' Shapefiles array
    Dim textValues1() As String
    Dim textValues2() As String
    Dim textValues3() As String
    Dim textValues4() As String
    Dim textValues5() As String
    Dim textValue1 As String
    Dim textValue2 As String

    Dim csvArrayDimension As Integer ' data_csv_array dimension
    ''' <summary>
    ''' Jagged array: each line is a separate inner array, so lines may differ in length and each
    ''' must be allocated before its values are assigned.
    ''' </summary>
    Dim csvData()() As Double ' array containing data csv files lines
    Dim secondaryCsvData()() As Double
    Dim statusText As String
    Dim counterValue As Integer
    Dim numericValue As Double
    Dim lcpSeriesNumber As Integer ' LCP series number
    Dim factorValue As Double
    Dim optionEnabled1 As Boolean
    Dim optionEnabled2 As Boolean
    Dim optionEnabled3 As Boolean

    Dim textValue3 As String
    Dim runSettingsValue As RunSettings
    Dim textValue4 As String

    Dim resultStoreValue As ResultStore
    Dim textValue5 As String
    Dim textValue6 As String
    Dim textValue7 As String

    Dim intValue1 As Integer
    Dim intValue2 As Integer

    Private Const Level0 As Integer = 0
    Private Const Level1 As Integer = 1
    Private Const Level2 As Integer = 2
    Private Const Level3 As Integer = 3

    Dim intValue3 As Integer
    Dim intValue4 As Integer
    Dim intValue5 As Integer
    Dim intValue6 As Integer
    Dim intValue7 As Integer
    Dim intValue8 As Integer
    Dim intValue9 As Integer

#End Region

End Class
