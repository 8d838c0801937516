' Holds private state for the form class and declares no methods: a set of integer counts, single
' strings, string arrays, one integer index array and a three-level jagged array of doubles, plus
' three double scalars. Two groups of fields share one layout, each with a count, an integer index
' array, three string arrays and four double arrays, so the code that fills one group can be
' mirrored for the other.
Partial Class SedimentTransportForm

    Private mCount1 As Integer
    Private mCount2 As Integer
    Private mText1 As String
    Private mTexts1 As String()
    Private mTexts2 As String()
    Private mTexts3 As String()
    Private mText2 As String
    Private mText3 As String
    Private mCount3 As Integer
    Private mCount4 As Integer
    Private mCount5 As Integer
    Private mIndices As Integer()
    Private mResults As Double()()()
    Private mCount6 As Integer
    Private mText4 As String
    Private mTexts4 As String()

    Private firstSetCount As Integer
    Private firstSetIndices As Integer()
    Private firstSetTexts1 As String()
    Private firstSetTexts2 As String()
    Private firstSetTexts3 As String()
    Private firstSetValues1 As Double()
    Private firstSetValues2 As Double()
    Private firstSetValues3 As Double()
    Private firstSetValues4 As Double()

    Private secondSetCount As Integer
    Private secondSetIndices As Integer()
    Private secondSetTexts1 As String()
    Private secondSetTexts2 As String()
    Private secondSetTexts3 As String()
    Private secondSetValues1 As Double()
    Private secondSetValues2 As Double()
    Private secondSetValues3 As Double()
    Private secondSetValues4 As Double()

    Private mCount7 As Integer
    Private mCount8 As Integer
    Private mValue1 As Double
    Private mValue2 As Double
    Private mValue3 As Double

End Class
