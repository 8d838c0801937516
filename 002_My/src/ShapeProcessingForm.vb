Imports STePS.Data_Storage.read_project_data_v3__open
Imports STePS.Data_Storage.write_project_data_v3__save

Public Class ShapeProcessingForm
    ''' <summary>
    ''' This flag is needed to avoid the endless rotation of this methode.
    ''' </summary>
    ''' <remarks></remarks>
    Dim flag As Boolean = False

    ''' <summary>
    ''' This string storages the path of the file.
    ''' </summary>
    ''' <remarks></remarks>
    Dim path As String

    ''' <summary>
    ''' This is the polylayer. The chainage lable are all stored in it.
    ''' </summary>
    ''' <remarks></remarks>
    Dim pShp0 As MapWinGIS.Shape

    ''' <summary>
    ''' This is the pointlayer. All points are stored in this pointlayer.
    ''' </summary>
    ''' <remarks></remarks>
    Dim pShp1 As MapWinGIS.Shape

    ''' <summary>
    ''' This is a local copy of the pointlayer. It is used to load and store puropse.
    ''' If any user defined changes where done, they are written into the pShp1 layer.
    ''' </summary>
    ''' <remarks></remarks>
    Dim pShp2 As MapWinGIS.Shape

    ''' <summary>
    ''' This float value storages the minimum chainage value
    ''' </summary>
    ''' <remarks></remarks>
    Dim minchainage As Double

    ''' <summary>
    ''' This float value storages the maximal chainage.
    ''' </summary>
    ''' <remarks></remarks>
    Dim maxchainage As Double

    ''' <summary>
    ''' This flag is needed to avoid the closing process. If this true, closing process was done by the user.
    ''' </summary>
    ''' <remarks></remarks>
    Dim finished As Boolean

    Dim ziele As Boolean

    Dim arraysize As Integer

    Dim shpArray() As MapWinGIS.Shape = Nothing

    Dim LoadProjectName As String

    Dim busy As Boolean

    Dim counter As Integer

    ''' <summary>
    ''' Puts the profile window back into the state saved in SavedProfileState before this form
    ''' opened. The vegetation and muddiness rows are removed through the menu items' click handlers,
    ''' not edited directly.
    ''' </summary>
    Private Sub ShapeProcessingForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ShapeProcessingState.ScreenClosed = True

        frmprof.Instance.GroupBox3.Visible = SavedProfileState.GroupBox3Visible
        frmprof.Instance.RadioButton1.Checked = SavedProfileState.RadioButton1Checked
        frmprof.Instance.RadioButton2.Checked = SavedProfileState.RadioButton2Checked
        frmprof.Instance.RadioButton1.Enabled = SavedProfileState.RadioButton1Enabled
        frmprof.Instance.RadioButton2.Enabled = SavedProfileState.RadioButton2Enabled
        frmprof.Instance.GroupBox1.Visible = SavedProfileState.GroupBox1Visible
        frmprof.Instance.NumericUpDownBV.Value = SavedProfileState.NumericUpDownBVValue

        If SavedProfileState.GroupBox3Visible = True Then
            frmprof.Instance.RemoveVegetationRowToolStripMenuItem.PerformClick()
        End If

        If SavedProfileState.MuddinessRowShown = True Then
            frmprof.Instance.RemoveMuddinessRowToolStripMenuItem.PerformClick()
        End If

        LoadProjectName = Nothing

        ShapeProcessingState.CheckBox2Checked = Me.CheckBox2.Checked

        cbg.bmz.aeg = ""

        cbg.bmz.ada = 0

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ShapeProcessingState.OpenScreen = Me
        ShapeProcessingState.ProjectName = LoadProjectName
        Threading.Thread.Sleep(100)

        LoadingState.Dialog = New Project_Files.frmLoad2("Loading process of the selected shapefiles!")
        ' The bar counts single steps: every point of both shapes plus four more. Shapes with 10
        ' and 20 points give a maximum of 34.
        LoadingState.Dialog.CircularProgressBar1.Maximum = Me.pShp0.NumPoints + Me.pShp1.NumPoints + 2 + 2
        LoadingState.Dialog.CircularProgressBar1.Value = 0
        LoadingState.Dialog.CircularProgressBar1.Update()
        ' ShowDialog is modal, so DoWork does not return while the loading dialog stays open.
        LoadingState.Dialog.ShowDialog()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' ProgressPercentage holds an absolute step count measured against the maximum set in
        ' DoWork, not a percentage.
        LoadingState.Dialog.CircularProgressBar1.Value = e.ProgressPercentage
        LoadingState.Dialog.CircularProgressBar1.Update()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' When ShapeProcessingState.MultipleShapes is set, shpArray holds the shape and arraysize is
    ''' the array's length.
    ''' Otherwise shpArray holds the one shape and arraysize stays 0.
    ''' </summary>
    Public Sub New(shape As MapWinGIS.Shape)
        InitializeComponent()

        Me.arraysize = 0


        aaz.ab = NumericUpDown3.Value


        If ShapeProcessingState.MultipleShapes = True Then
            ReDim Me.shpArray(0)
            Me.shpArray(0) = shape
            Me.arraysize = Me.shpArray.Length
        Else
            Me.arraysize = 0
            ReDim Me.shpArray(0)
            Me.shpArray(0) = shape
        End If

        Me.ziele = True

    End Sub


    Private Sub ShapeProcessingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SavedProfileState.GroupBox3Visible = frmprof.Instance.GroupBox3.Visible
        SavedProfileState.RadioButton1Checked = frmprof.Instance.RadioButton1.Checked
        SavedProfileState.RadioButton2Checked = frmprof.Instance.RadioButton2.Checked
        SavedProfileState.RadioButton1Enabled = frmprof.Instance.RadioButton1.Enabled
        SavedProfileState.RadioButton2Enabled = frmprof.Instance.RadioButton2.Enabled
        SavedProfileState.GroupBox1Visible = frmprof.Instance.GroupBox1.Visible
        SavedProfileState.NumericUpDownBVValue = frmprof.Instance.NumericUpDownBV.Value

        frmprof.Instance.GroupBox3.Visible = False
        frmprof.Instance.RadioButton1.Checked = True
        frmprof.Instance.RadioButton2.Checked = False
        frmprof.Instance.RadioButton1.Enabled = True
        frmprof.Instance.RadioButton2.Enabled = False

        Me.CheckBox1.Checked = True

        ' Setting Value outside the control's Minimum and Maximum throws
        ' ArgumentOutOfRangeException.
        Me.NumericUpDown5.Value = dui.dom.gtj / dui.dom.gtn

        Me.Panel2.Enabled = Me.CheckBox1.Checked
        ' This repeats the ValueChanged handler, because that handler does not fire if the
        ' assigned value equals the current one. Label9 and Panel3 are disabled only at exactly
        ' 100.
        Me.Label9.Enabled = Not Me.NumericUpDown5.Value = 100
        Me.Panel3.Enabled = Not Me.NumericUpDown5.Value = 100

        Me.CheckBox3.Enabled = Me.CheckBox1.Checked

        Me.NumericUpDown5.Enabled = Me.CheckBox1.Checked

        Me.InitializeView()

        Me.LoadShapeArrays()
        Me.BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub InitializeView()


    End Sub


    ''' <summary>
    ''' ShapeProcessingState.MultipleShapes picks the single-shape or multi-shape loader.
    ''' PrepareTables runs after either one.
    ''' </summary>
    Private Sub LoadShapeArrays()

        If Not ShapeProcessingState.MultipleShapes = True Then
            Call Me.LoadSinglePolyline()
        Else
            Call Me.LoadMultiplePolylines()
        End If

        Me.PrepareTables()

    End Sub


    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs)
    End Sub


    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Loads the selected polyline into pShp0; pShp1, its point shape, starts empty.
    ''' </summary>
    Private Sub LoadSinglePolyline()
        Me.pShp0 = Me.shpArray(0)
        Me.pShp1 = New MapWinGIS.Shape
    End Sub


    Private Sub LoadMultiplePolylines()

        If Not ShapeProcessingState.MultipleShapes = True Then
            Call Me.LoadSinglePolyline()
        Else
            Call Me.LoadSinglePolyline()
        End If

    End Sub


    Private Sub PrepareTables()


    End Sub


    Private Sub NumericUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown5.ValueChanged
        Me.Panel2.Enabled = Me.CheckBox1.Checked
        Me.Label9.Enabled = Not Me.NumericUpDown5.Value = 100
        Me.Panel3.Enabled = Not Me.NumericUpDown5.Value = 100
    End Sub

End Class
