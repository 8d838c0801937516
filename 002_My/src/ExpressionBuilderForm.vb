Imports MapWinGIS

Public Class ExpressionBuilderForm
    ''' <summary>
    ''' The Shapefile that the query should be based on.
    ''' </summary>
    Private ReadOnly sourceShapefile As Shapefile

    Private ReadOnly shapefileName As String

    ''' <summary>
    ''' Both flags are ReadOnly, so they are set once when the form is constructed and never change
    ''' afterwards.
    ''' </summary>
    Private ReadOnly firstFlag As Boolean

    Private ReadOnly secondFlag As Boolean

    Private expressionText As String

    ''' <summary>
    ''' A property to hold our SQL expression
    ''' </summary>
    ''' <value>A string.</value>
    ''' <returns>A string.</returns>
    Public Property Expression As String
End Class
