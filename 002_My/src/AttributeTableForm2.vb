' Holds form state linking a source model group to target groups, with selected-node sets, action
' and target names, and a name-to-group lookup.
Imports System.ComponentModel

Partial Public Class AttributeTableForm2
    Inherits Form

    'Neu 27.10.2022
    ''' <summary>
    ''' source network (flow area, lines)
    ''' </summary>
    Public SourceGroup As ModelGroup
    Private ReadOnly targetGroups As List(Of ModelGroup)
    Private ReadOnly selectedItemSets As List(Of HashSet(Of ProjectNode2))
    Private ReadOnly actionNames As List(Of String)
    Private ReadOnly targetNames As List(Of String)
    Private isLoading As Boolean
    Private ReadOnly groupsByName As Dictionary(Of String, ModelGroup)

End Class
