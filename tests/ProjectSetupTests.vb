Imports System.IO
Imports System.Reflection

<CollectionDefinition("Current folder", DisableParallelization:=True)>
Public Class CurrentFolderCollection
End Class

''' <summary>
''' MainForm20 reads ftp_setup.ini from the current folder, so these tests set it and run alone.
''' </summary>
<Collection("Current folder")>
Public Class ProjectSetupTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance, and so a new GUID-named root folder under the temporary path.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "setup" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Work As String = Path.Combine(Root, "app", "bin")
    Private ReadOnly Ini As String = Path.Combine(Work, "ftp_setup.ini")
    ''' <summary>
    ''' Field initializers run before the constructor body, so this keeps the folder that was
    ''' current before the constructor changes it.
    ''' </summary>
    Private ReadOnly OldFolder As String = Environment.CurrentDirectory
    Private ReadOnly Messages As New List(Of String)
    Private ReadOnly Form As New MainForm20()

    Public Sub New()
        Directory.CreateDirectory(Work)
        Environment.CurrentDirectory = Work
        Form.Show()
    End Sub

    ''' <summary>
    ''' The old current folder is restored before Root is deleted, because the current folder lies
    ''' inside Root.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Environment.CurrentDirectory = OldFolder
        Directory.Delete(Root, True)
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Takes the first match by name across all nested controls.
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    ' Runs the action while a timer closes the message boxes it shows, keeping their text (Mono's message box).
    Private Sub AnsweringMessages(action As Action)
        ' The timer ticks on the form's thread while a message box waits modally. This lets it
        ' close the box, so the action can return.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' The matching forms are copied to a list first, because closing them changes
                    ' OpenForms.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub SetupListsTheProjectsAndAChosenProjectListsItsFoldersAndCsiFiles()
        Dim main As String = Directory.CreateDirectory(Path.Combine(Root, "main")).FullName
        Dim ftp As String = Path.Combine(Root, "ftp")
        ' b.txt checks that only .csi files are listed for a folder.
        For Each file As String In {"Alpha/Grid/a.csi", "Beta/Flow/b.csi", "Beta/Flow/b.txt"}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(ftp, "MAF", file)))
            System.IO.File.WriteAllText(Path.Combine(ftp, "MAF", file), "")
        Next
        System.IO.File.WriteAllLines(Ini, {"main_folder=" & main, "main_ftp_folder=" & ftp})

        AnsweringMessages(Sub() Find(Of Button)("Button1").PerformClick())

        Assert.Empty(Messages)
        Dim projects As ComboBox = Find(Of ComboBox)("ComboBox0")
        Assert.Contains("Alpha", projects.Items.Cast(Of String)())
        Assert.Contains("Beta", projects.Items.Cast(Of String)())
        ' Setup is expected to write MAF_folder into the working ini, and Dbase_Path into a new
        ' ftp_setup.ini in the main folder. Both paths are joined with a backslash.
        Assert.Equal(ftp & "\MAF", New IniFile(Ini).Read("MAF_folder"))
        Assert.Equal(main & "\DBase", New IniFile(Path.Combine(main, "ftp_setup.ini")).Read("Dbase_Path"))

        AnsweringMessages(Sub() projects.SelectedItem = "Beta")

        Assert.Empty(Messages)
        ' Choosing Beta lists its subfolder Flow and only b.csi, leaving out b.txt.
        Assert.Equal({"Flow"}, Find(Of ComboBox)("ComboBox8").Items.Cast(Of String)().ToArray())
        Assert.Equal({"b.csi"}, Find(Of ComboBox)("ComboBox6").Items.Cast(Of String)().ToArray())

        ' A project folder nested in another is listed and opened by its path below MAF.
        AnsweringMessages(Sub() projects.SelectedItem = Path.Combine("Alpha", "Grid"))

        Assert.Empty(Messages)
        Assert.Equal({"a.csi"}, Find(Of ComboBox)("ComboBox6").Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub SetupWithoutMainFolderSaysSoAndWritesNothing()
        ' The ini has a main_ftp_folder line but no main_folder line.
        System.IO.File.WriteAllLines(Ini, {"main_ftp_folder=" & Root})

        AnsweringMessages(Sub() Find(Of Button)("Button1").PerformClick())

        Assert.NotEmpty(Messages)
        Assert.All(Messages, Sub(m) Assert.StartsWith("Use Set main folder location first", m))
        ' The ini must still hold its single line, so setup wrote nothing.
        Assert.Equal({"main_ftp_folder=" & Root}, System.IO.File.ReadAllLines(Ini))
        Assert.Empty(Find(Of ComboBox)("ComboBox0").Items)
    End Sub
End Class
