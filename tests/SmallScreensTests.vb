Imports System.Reflection

Public Class SmallScreensTests
    Private Shared Function Find(Of T As Control)(owner As Control, name As String) As T
        Return CType(owner.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub PictureListFormClosesOnceItsWorkerIsDone()
        Using f As New PictureListForm()
            f.Show()
            ' Close right after Show is not expected to end the form at once. It stays until its
            ' worker finishes, and the loop waits up to 10 seconds for that.
            f.Close()
            ' During that wait the file bar runs in marquee style.
            Assert.Equal(ProgressBarStyle.Marquee, Find(Of ProgressBar)(f, "FileProgressBar").Style)
            Dim until As Date = Now.AddSeconds(10)
            Do Until f.IsDisposed OrElse Now > until
                Application.DoEvents()
            Loop
            Assert.True(f.IsDisposed)
            Assert.DoesNotContain(f, Application.OpenForms.Cast(Of Form)())
        End Using
    End Sub

    <Fact>
    Public Sub SedimentTransportFormStartsWithOneHundredGenerations()
        Using f As New SedimentTransportForm3()
            ' maxgens is a private field, read through reflection.
            Dim maxgens = GetType(SedimentTransportForm3).GetField("maxgens", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.Equal(100, maxgens.GetValue(f))
        End Using
    End Sub

    <Fact>
    Public Sub GridEditorClosesFromItsButtonWithIsModifiedSet()
        ' No Using block here, as the button click is expected to dispose the form.
        Dim f As New GridEditorForm4()
        f.Show()
        Find(Of Button)(f, "ActionButton").PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(f.IsModified)
    End Sub

    <Fact>
    Public Sub LabelStyleEditorInLayerStyleFormRedrawsThePreviewWithTheNewSampleText()
        Using f As New LayerStyleForm()
            f.Show()
            Dim editor = Find(Of LabelStyleEditor)(f, "LblStyleEd")
            editor.SampleText = "Bridge"
            Dim preview = CType(Find(Of PictureBox)(f, "PicLsePreview").Image, Bitmap)
            ' Any pixel with red below 128 counts as ink, showing that the preview was redrawn
            ' with the text.
            Dim inked = Enumerable.Range(0, preview.Width).Any(Function(x) Enumerable.Range(0, preview.Height).Any(Function(y) preview.GetPixel(x, y).R < 128))
            Assert.True(inked)
            Assert.Equal("Bridge", editor.SampleText)
        End Using
    End Sub
End Class
