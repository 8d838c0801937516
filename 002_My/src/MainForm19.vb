''' <summary>
''' Holds private per-instance state: a working directory, Double parameters, Integer grid counts, a
''' NamedValue2 array and Boolean flags; every field except fdir starts at its type's default of 0,
''' False or Nothing.
''' </summary>
Public Class MainForm19

    Dim wrkDirectory As String
    Dim bSize As Double
    Dim minArea As Double
    Dim distU As Double
    Dim distD As Double
    Dim dredge As Double
    Dim ar_minimumarea As Double
    Dim xllc As String
    Dim cell As Double
    Dim xXcoordinate As Double
    Dim xYcoordinate As Double
    Dim xminAcc As Double
    Dim xmd50 As Double
    Dim xk_sed As Double
    Dim xnumClasses As Integer
    Dim istimed As Integer
    Dim xInputFileType As String
    Dim zbot As Double
    Dim zFeed As Double
    Dim zStart As Double
    Dim minPondArea As Double
    Dim nCol As Integer
    Dim nRow As Integer
    Dim fil As NamedValue2()
    Dim wshedDone As Boolean
    ''' <summary>
    ''' The only field with an initializer, so it starts as an empty String rather than Nothing.
    ''' </summary>
    Dim fdir As String = ""
    Dim hasWeirs As Boolean
    Dim runODModel As Boolean
    Dim ChnRougmap_filename As String

End Class
