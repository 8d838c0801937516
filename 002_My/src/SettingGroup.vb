''' <summary>
''' A keyed, labelled group whose Items list of run statistics cannot be replaced.
''' </summary>
Public NotInheritable Class SettingGroup
    Public Key As String
    Public Label As String
    Public ReadOnly Items As List(Of RunStatistics)
End Class
