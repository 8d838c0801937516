Imports MapWinGIS

''' <summary>
''' The controls live in ReadOnly fields, so each is assigned once while the form is constructed and
''' never replaced.
''' </summary>
Public Class FilterEditorForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Shapefile that the query should be based on.
    ''' </summary>
    Private ReadOnly sourceShapefile As Shapefile

    Private ReadOnly styleEditor As LabelStyleEditor

    ''' <summary>
    ''' Our UI control elements
    ''' </summary>
    Private ReadOnly fieldNameTextBox As TextBox

    Private ReadOnly valueTextBox As TextBox

    Private ReadOnly firstButton As Button

    Private ReadOnly secondButton As Button

    Private ReadOnly thirdButton As Button

    Private ReadOnly configStore As KeyValueStore

    Private ReadOnly sourceName As String

    ''' <summary>
    ''' private variable for findField results.
    ''' </summary>
    Private findFieldResult As String

    ''' <summary>
    ''' The original expression that was loaded.
    ''' </summary>
    Private originalExpression As String

    Public Property FieldName As String

    Public Property Value As String

    ''' <summary>
    ''' Callers cannot assign a different ConfigStore here, though the object it refers to can still
    ''' change.
    ''' </summary>
    Public ReadOnly Property Filter As KeyValueStore
End Class
