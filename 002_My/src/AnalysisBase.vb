Partial Public MustInherit Class AnalysisBase
    Implements IDisposable

    ''' <summary>
    ''' ReadOnly, so all code in the assembly that locks on it locks the same instance.
    ''' </summary>
    Friend ReadOnly _syncRoot As Object = New Object()

    Private _nameValue As String
    Private _locationValue As ResultVariable

#Region "Class Properties"

#Region "Implemented"

    ''' <summary>
    ''' The name under which the loaded data is seen inside the application. This should be unique indentifier.
    ''' </summary>
    Public Property Name As String

    Public Property Location As ResultVariable
#End Region 'Implemented

#Region "Virtual"

    ''' <summary>
    ''' Defaults for subclasses that do not override: empty text, zero duration, priority -1 and
    ''' disabled.
    ''' </summary>
    Public Overridable ReadOnly Property Description As String
        Get
            Return ""
        End Get
    End Property

    Public Overridable ReadOnly Property Duration As Double
        Get
            Return 0
        End Get
    End Property

    Public Overridable ReadOnly Property Priority As Integer
        Get
            Return -1
        End Get
    End Property

    Public Overridable ReadOnly Property IsEnabled As Boolean
        Get
            Return False
        End Get
    End Property

#End Region 'Virtual

#Region "Abstract"

    Public MustOverride ReadOnly Property Locations As ResultVariable()

    Public MustOverride ReadOnly Property Kind As String

#End Region 'Abstract

#End Region 'Class Properties

#Region "Class Methods"

#Region "Abstract"

    Public MustOverride Sub Run(ByVal dataHolderConditions As ModelData, _
                                ByVal inputConditions As Setting, _
                                ByVal token As System.Threading.CancellationToken)

    ''' <summary>
    ''' timeIndex is a Double, so positions between whole steps can be passed.
    ''' </summary>
    Public MustOverride Function Evaluate(ByVal timeIndex As Double, _
                                          ByVal token As System.Threading.CancellationToken) As FlowResult

#End Region 'Abstract

    ''' <summary>
    ''' The base holds only a name and a location, so there is nothing to release here.
    ''' </summary>
    Public Overridable Sub Dispose() Implements IDisposable.Dispose
    End Sub

#End Region 'Class Methods

End Class
