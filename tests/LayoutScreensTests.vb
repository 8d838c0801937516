''' <summary>
''' Checks that three forms build their controls when shown. ModelSelectionForm must hold each named
''' control exactly once, and DemSettingsForm must show every listed control as visible.
''' LayerSelectForm, opened modally, must report the group picked in its first combo on OK and no
''' confirmation on Cancel.
''' </summary>
Public Class LayoutScreensTests
    Private Shared Function Find(Of T As Control)(owner As Control, name As String) As T
        ' Searches all nested controls. Single fails when the name is missing or used twice.
        Return CType(owner.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub ModelSelectionFormShowsTheTabsAndPanelItsLayoutCreates()
        Using f As New ModelSelectionForm()
            f.Show()
            For Each name In {"TabControl2", "Panel3", "TabPage5", "TreeView3", "TabControl3", "TabPage9"}
                Assert.Single(f.Controls.Find(name, True))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DemSettingsFormShowsEveryControlItCreates()
        Using f As New DemSettingsForm()
            f.Show()
            For Each name In {"ApplyButton", "CancelButton", "LoadButton", "SaveButton", "ResetButton", "MinLabel", "MaxLabel",
                              "CaptionLabel", "UnitsLabel", "RangeLabel", "HillshadeLabel", "TransparencyLabel", "TextureCombo",
                              "DemTextureCombo", "SourceCombo", "HillshadeSlider", "TransparencySlider", "ReverseCheck",
                              "HistogramCheck", "EnableCheck", "ValueUpDown"}
                Assert.True(Find(Of Control)(f, name).Visible, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LayerSelectFormReturnsTheChosenGroupOnOkAndNoConfirmationOnCancel()
        Dim groups = {New ModelGroup With {.GroupName = "Reach A"}, New ModelGroup With {.GroupName = "Reach B"}}
        ' Each call builds a new dialog. Its Shown handler picks the second group and clicks the
        ' button, which must close the dialog for ShowDialog to return.
        Dim answer = Function(buttonName As String)
                         Dim f As New LayerSelectForm(groups)
                         AddHandler f.Shown, Sub()
                                                 Find(Of ComboBox)(f, "FirstCombo").SelectedIndex = 1
                                                 Find(Of Button)(f, buttonName).PerformClick()
                                             End Sub
                         f.ShowDialog()
                         Return f
                     End Function

        Dim ok = answer("OkButton")
        Assert.True(ok.Confirmed)
        Assert.Equal("Reach B", ok.SelectedName)
        ' SecondCombo is also expected to list every group name in the given order.
        Assert.Equal({"Reach A", "Reach B"}, Find(Of ComboBox)(ok, "SecondCombo").Items.Cast(Of String)())
        Assert.False(answer("CancelButton").Confirmed)
    End Sub
End Class
