''' <summary>
''' Keeps private form-level state in six Doubles, two Strings and one Boolean, each defaulting to
''' Nothing, 0 or False.
''' </summary>
Public Class ConversionProgressForm
    Dim shape_file As String
    Dim cell_width As Double
    Dim garda_dip As Double
    Dim billi_gategory As Double
    Dim solution_scale As Double
    Dim lower_value As Double
    Dim upper_value As Double
    Dim internet_misto_katy_xyz As String

    Dim out_put_For_point_file As Boolean

End Class
