''' <summary>
''' Diese Klasse ist zum Kapseln eines Objekts notwendig. 
''' Beim indizierten Zugriff auf übergeordnete Objekte ist es möglich, 
''' dass ein Zielobjekt gekapselt wurde und damit nicht indiziert aufgerufen werden kann (z.B. lok.schnittDX zu Index)
''' </summary>
Public Class ProjectNode2

    Public OwnerGroup As ModelGroup
    Public ItemKind As LayerKind2
    Public TreeItem As TreeNode
    Public ItemLinks As MeshProject
    Public Element As ModelElement
    Public Controller As MapController2
    Public ItemIndex As Integer
    Public Transparency As Double
    Public IsSelected As Boolean
    Public ItemStyle As RenderSettings
    Public ResultLinks As MeshProject
    Public FilePath As String
    Public IsHidden As Boolean
    Public Options As RunOptions
    Friend PrimaryBuffer As BufferedSource
    Friend SecondaryBuffer As BufferedSource
    Public IsLocked As Boolean
    Friend StartOffset As Double
    Friend EndOffset As Double
    Friend ReadOnly SyncRoot As Object

    'Neu 27.10.2022
    Public ReadOnly Property DisplayName As String
        Get
            Dim result As String
            ' With no Element this yields an empty string instead of Nothing, so callers can use
            ' it without a null check.
            If Element Is Nothing Then
                result = ""
            Else
                result = Element.Caption
            End If

            Return result
        End Get
    End Property
    'Neu 11.01.2023
    Public ReadOnly Property ParentElement As ILookupTable
        Get
            ' Returns the same Element object typed as ILookupTable, and Nothing when Element is
            ' Nothing.
            Return Element
        End Get
    End Property

End Class
