' Adds four private integer fields to the partial RiverDataForm class.
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Math
Imports Reach.ModClassCalculated
Imports Section.ModClassCalculated

Partial Public Class RiverDataForm
    ''' <summary>
    ''' Each of these fields starts at zero until something assigns it.
    ''' </summary>
    Private _value1 As Integer
    Private _value2 As Integer
    Private _value3 As Integer
    Private _value4 As Integer
End Class
