' Abstract source of indexed double values with a name, units and a length. Values are read
' through GetValue, or through GetValueAsync with a token, and derived types decide what each one
' does. HasTimes and IsCumulative default to False unless a derived type overrides them.
Imports System.Threading

Partial Public MustInherit Class SeriesSource
    Implements System.IDisposable

#Region "class methods"

#Region "Abstract"

    Public MustOverride ReadOnly Property Name As String

    Public MustOverride ReadOnly Property Units As String

    Public MustOverride ReadOnly Property Length As Integer

    Public MustOverride Function GetValue(ByVal index As Integer) As Double

    ''' <summary>
    ''' In the shown sources Prepare runs before any reads, and one of them creates its cache here.
    ''' </summary>
    Public MustOverride Sub Prepare(ByVal token As CancellationToken)

    Public MustOverride Function GetValueAsync(ByVal index As Integer, ByVal token As CancellationToken) As Double

#End Region

#Region "Virtuall"

    Public Overridable ReadOnly Property HasTimes As Boolean

    Public Overridable ReadOnly Property IsCumulative As Boolean

    ''' <summary>
    ''' The base holds nothing to release.
    ''' </summary>
    Public Overridable Sub Dispose() Implements System.IDisposable.Dispose
    End Sub

#End Region

#End Region 'class methods

End Class
