' Holds class-level state only (doubles, integers, strings and arrays) with no methods, so every
' field keeps its default value until assigned: 0 for numbers, Nothing for strings and arrays.
Imports WinFormAnimation

Imports WELVATRO.GeoFiles
Imports System.Xml 'The System.Xml namespace provides standards-based support for processing XML.
Imports System.Xml.XPath 'The System.Xml.XPath TREE for fast navigation and retrieval of nodes.


Public Class MainForm5

    ''' <summary>
    ''' At class level, Dim declares a Private field, so these four have the same access as the
    ''' fields declared with Private below.
    ''' </summary>
    Dim kcsss As Double
    Dim fnm_a As String
    Dim fnm_w As String
    Dim appl As Integer

    Private aws As Double
    Private aq As String
    Private td As String

    Private SegDist As Double
    Private aw As Double
    Private ndxmil As Integer
    Private LD As Integer
    Private Iqw_n As String()
    Private Count_iter As Integer

    Private ls As Integer()
    ''' <summary>
    ''' Jagged array: each row is a separate Double() that may differ in length, and each row stays
    ''' Nothing until it is allocated on its own.
    ''' </summary>
    Private data As Double()()
    Private ds As Integer
    Private dm As Integer
    ''' <summary>
    ''' Jagged like data, so each row needs its own allocation before it is indexed.
    ''' </summary>
    Private cmr As Double()()
    Private tcm As Integer
    Private nscm As Integer()
    Private wcqm As String()
    Private is1 As String()
    Private ns As Integer()
    Private waf_p As Integer()
    Private ndxio As Integer()
    Private ngc As Double()
    Private coefK As Double()
    Private alf As Double()
    Private coefP As Double()
    Private coefO As Double()
    Private indexJ As Integer()
    Private namesS As String()
    Private namesT As String()
    Private waf As Integer()
    Private tell As Integer()
    Private pff As Integer()
    Private Sqwx As Double
    Private he_F As Double
    Private ie_F As Double


#Region "Header & Variables"

    Dim Qd As Double()
    Dim bt As Double()


    Dim qq As Double()
    Dim Sw As Double()
    Dim ne As Double
    Dim varx As Double()
    Dim nps As Integer

#End Region


End Class
