''' <summary>
''' Shows the supplied model groups by name in two combo boxes and records whether the user
''' confirmed. Callers should read Confirmed and SelectedName after the dialog closes.
''' </summary>
Public Class LayerSelectForm
    ''' <summary>
    ''' Stays False if the form is closed without either button.
    ''' </summary>
    Public Confirmed As Boolean
    Public SelectedName As String
    Private objectName As String
    Private isNewObject As Boolean

    ''' <summary>
    ''' ReadOnly only stops reassignment outside a constructor; entries can still change.
    ''' </summary>
    Private ReadOnly modelGroups As Dictionary(Of String, ModelGroup)

    Public Sub New(groups As IEnumerable(Of ModelGroup))
        InitializeComponent()
        modelGroups = New Dictionary(Of String, ModelGroup)
        For Each group As ModelGroup In groups
            ' A repeated GroupName overwrites the earlier group, so each name is listed once.
            modelGroups(group.GroupName) = group
        Next
        FirstCombo.Items.AddRange(modelGroups.Keys.ToArray())
        SecondCombo.Items.AddRange(modelGroups.Keys.ToArray())
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Confirmed = True
        ' Only the first combo's text is returned.
        SelectedName = FirstCombo.Text
        Close()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Confirmed = False
        Close()
    End Sub

End Class
