''' <summary>
''' The profile window's state to put back when the shape-processing screen closes.
''' </summary>
Module SavedProfileState
    Public GroupBox3Visible, RadioButton1Checked, RadioButton2Checked, RadioButton1Enabled, RadioButton2Enabled, GroupBox1Visible, MuddinessRowShown As Boolean
    Public NumericUpDownBVValue As Decimal
End Module
