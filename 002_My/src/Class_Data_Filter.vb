''' <summary>
''' Holds only private state with no methods: folder and directory paths, document texts, IDs and
''' names, jagged Double arrays for train and test rows with their counters, Integer output arrays,
''' and three Double values, all arrays starting as Nothing.
''' </summary>
Public Class Class_Data_Filter
    Dim I As Integer
    Dim J As Integer
    Dim Excelfiles_location As String
    Dim Excel_Documents_datas() As String
    Dim Excel_Documents_IDs() As String
    Dim Excel_Documents_Names() As String
    Dim Ga_directory As String
    Dim Output_Folder As String
    Dim Output_Folder1 As Integer
    Dim Output_Folder2 As Integer
    Dim Output_Folder3 As Integer
    Dim Output_matrix() As Integer
    Dim train As Double()()
    Dim traincounter As Integer
    Dim GA As Integer
    Dim traindoc As String
    Dim PBR As Integer
    Dim Test As Double()()
    Dim testcounter As Integer
    Dim RG As Integer
    Dim Output_matrix_Test As Integer()
    Dim Output_matrix_Train As Integer()
    Dim RDM1 As Double
    Dim RDM2 As Double
    Dim RDM3 As Double
End Class
