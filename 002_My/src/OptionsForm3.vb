''' <summary>
''' Form exposing one public Boolean field, Accepted, for callers to read.
''' </summary>
Public Class OptionsForm3
    Public Accepted As Boolean


End Class
