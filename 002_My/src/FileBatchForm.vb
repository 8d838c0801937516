' Holds state and no behaviour: a public source path that outside code can set, and a private
' array of coefficient records for the class's own use.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports ACadSharp
Imports NetTopologySuite.Geometries
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports MapWinGIS
Imports MathNet.Numerics
Imports netDxf
Imports netDxf.Entities
Imports netDxf.Tables
Imports System.Windows.Forms

Public Class FileBatchForm

    ''' <summary>
    ''' This array is Nothing until it is assigned or sized with ReDim, so indexing it before then
    ''' throws.
    ''' </summary>
    Dim valueSets() As ValueSet
    Public SourcePath As String

#Region "Public Properties"


#End Region

    ''' <summary>
    ''' Each element is a value type, so its seven coefficients start at zero and are copied on
    ''' assignment.
    ''' </summary>
    Private Structure ValueSet
        Public Coefficient1 As Double
        Public Coefficient2 As Double
        Public Coefficient3 As Double
        Public Coefficient4 As Double
        Public Coefficient5 As Double
        Public Coefficient6 As Double
        Public Coefficient7 As Double
    End Structure

End Class
