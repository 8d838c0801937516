Partial Public Class EqResultsForm
    ''' <summary>
    ''' Declared without bounds, so this Integer array and the Double arrays below it stay Nothing
    ''' until assigned.
    ''' </summary>
    Private Coeff_a() As Integer
    Private y2() As Double
    Private Up_Range() As Double
    Private Down_Range() As Double
    Private MeanX() As Double
    ''' <summary>
    ''' MeanY holds one Double, unlike the MeanX array.
    ''' </summary>
    Private MeanY As Double
    Private R2 As Double
    Private SST As Double
    Private SSR As Double
    Private Min_Range_Data As Double
    Private Max_Range_Data As Double
    Private b_c As Double
    Private a_n As Double
    Private Title_a As String
    Private Title_b As String
End Class
