''' <summary>
''' Holds project-wide mutable state: a three-level jagged array of doubles plus auto-implemented
''' index, scale, offset, threshold and count values, with no logic or validation.
''' </summary>
Module SharedState
    ''' <summary>
    ''' Stays Nothing until assigned, and each jagged level is allocated separately, so inner arrays
    ''' may differ in length.
    ''' </summary>
    Public Grid As Double()()()
    Private indexA, indexB, indexC As Integer
    Private valueA, valueB, valueC, valueD, valueE, valueF As Double
    Private countA, countB, countC As Integer

    ''' <summary>
    ''' These properties start at zero and accept any value, including negatives.
    ''' </summary>
    Public Property FirstIndex As Integer
    Public Property SecondIndex As Integer
    Public Property ThirdIndex As Integer
    Public Property FirstScale As Double
    Public Property SecondScale As Double
    Public Property FirstOffset As Double
    Public Property SecondOffset As Double
    Public Property FirstThreshold As Double
    Public Property SecondThreshold As Double
    Public Property FirstCount As Integer
    Public Property SecondCount As Integer
    Public Property ThirdCount As Integer

End Module
