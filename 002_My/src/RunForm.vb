''' <summary>
''' Holds private per-instance state; unlike MainForm19, it keeps bSize as a String.
''' </summary>
Public Class RunForm

	Dim fdir As String
	Dim wrkDirectory As String
	Dim bSize As String
	Dim hasWeirs As Boolean
	Dim perviousAreaRaster As ReportEntry

End Class
