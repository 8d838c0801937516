' Sets up a sediment project on this form from folder paths kept in ftp_setup.ini in the current
' directory. A Button1 click fills the repair grid's dropdown columns, derives the DBase, script
' and MAF folders from main_folder and main_ftp_folder, and writes them to that ini and to a copy
' under main_folder. It then lists the MAF subfolders in ComboBox0, resets the controls and
' defaults, and lists the folders and .csi files of the chosen subfolder. Choosing another
' ComboBox0 entry reruns that listing and reloads the Dflt_ and bSwitch_ fields from a saved
' settings file or from Clear_form's values. Set_Default_FTP_Ini has to run first, because the
' listing steps read the keys it writes.
Imports System.IO

Partial Public Class MainForm20


    Private SedimentFiles() As String
    Private SedimentCalFiles() As String
    Private SedimentSimFiles() As String
    Private SedimentRunFolders() As String

    'Default Folder States
    Dim m_bSkipReadMe As Boolean
    ''' <summary>
    ''' Set_Default_FTP_Ini sets this to the derived MAF folder, but Clear_form replaces it with
    ''' My.Settings.FTP_MAF_Folder each time it runs, and during setup Clear_form runs later.
    ''' </summary>
    Dim m_strDefaultFolder As String

    'Control Section
    Private Dflt_JDAY_start As Double
    Private Dflt_HR_JDAY_start As Double
    Private Dflt_JDAY_end As Double
    Private Dflt_timeSeriesIntervalHR As Boolean
    Private Dflt_HR_JDAY_end As Double
    Private Dflt_timeSeriesIntervalVal As Double

    ''' <summary>
    ''' Two precision defaults, 1e-14 and 1e-15, are stored apart, and each is replaced only when
    ''' the settings file holds its own key.
    ''' </summary>
    Private Dflt_Precision_Num As Double
    Private Dflt_Precision_Num_d As Double

    Private Dflt_Dt_val As Double
    Private Dflt_Interim_val As Double

    ''' <summary>
    ''' These string defaults hold whole text fragments, such as the MSINTP line set in Clear_form,
    ''' kept exactly as written rather than parsed into numbers.
    ''' </summary>
    Private Dflt_timeSeriesInterval As String
    Private Dflt_Dt_def As String
    Private Dflt_Interpolates As String

    'Number of settling Particle sizes
    Private Dflt_NPS_val As Double

    Dim Dflt_Control_FileSize As Double

    'Geometry Section
    Private Dflt_scalelinkLength As Double
    Private Dflt_scaleWidth As Double
    Private Dflt_Value1 As Double
    Private Dflt_Value2 As Double
    Private Dflt_timestepCFL As String

    Private Dflt_Value3 As Double
    Private Dflt_Value4 As Double
    Private Dflt_Value5 As Double
    Private Dflt_Value6 As Double
    Private Dflt_Value7 As Double
    Private Dflt_Value8 As Double
    Private Dflt_Value9 As Double
    Private Dflt_Value10 As Double
    Private Dflt_Text1 As String
    Private Dflt_Value11 As Double
    Private Dflt_Value12 As Double
    Private Dflt_Value13 As Double
    Private Dflt_Value14 As Double
    Private Dflt_Value15 As Double
    Private Dflt_Value16 As Double
    Private Dflt_Value17 As Double
    Private Dflt_Text2 As String
    Private Dflt_Value18 As Double
    Private Dflt_Value19 As Double
    Private Dflt_Value20 As Double
    Private Dflt_Value21 As Double
    Private Dflt_Value22 As Double
    Private Dflt_Value23 As Double
    Private m_intCount1 As Integer
    Private m_dblTable1()() As Double
    Private m_dblTable2()() As Double
    Private m_dblTable3()() As Double
    Private m_dblTable4()() As Double
    Private ReadOnly m_dblConstant As Double
    Private m_dblSeries1() As Double
    Private m_dblSeries2() As Double
    Private m_strNames() As String
    Private m_bFlags1() As Boolean
    Private m_dblTable5()() As Double
    Private m_dblTable6()() As Double
    Private m_bFlags2() As Boolean
    Private m_dblTable7()() As Double
    Private m_dblTable8()() As Double
    ''' <summary>
    ''' The bSwitch_ fields default to True in Clear_form, and a saved "True" or "False" text is
    ''' converted to Boolean when loaded.
    ''' </summary>
    Dim bSwitch_Lateral_Flow As Boolean
    Private m_intCount2 As Integer
    Private m_dblValue1 As Double
    Private m_intCount3 As Integer
    Dim bSwitch_Transport As Boolean
    Private m_intCount4 As Integer
    Private m_strText1 As String
    Private m_strText2 As String
    Dim bSwitch_EQDispersion As Boolean
    Private m_dblValue2 As Double
    Private m_dblValue3 As Double
    Private m_dblValue4 As Double
    Private m_dblValue5 As Double
    Private m_intCount5 As Integer
    Private m_dblValue6 As Double
    Dim bSwitch_UnsedimentsWQ As Boolean
    Dim bSwitch_ApplySedimentSourcesWQ As Boolean
    Dim Dflt_Iteration As Double


#Region "Setup Project"

    ''' <summary>
    ''' Steps run in this order: grid dropdowns, ini paths, the ComboBox0 list (whose first
    ''' selection already triggers the file listing), the reset, then the listing once more. If a
    ''' step exits on a missing ini key, the later steps still run and show their own messages.
    ''' </summary>
    Private Sub Button_SetupProject_Click(sender As Object, e As EventArgs) Handles Button1.Click


        'Initialize Grid
        Initialize_SedimentRepair_Grid()

        'Make Program Selections
        Set_Default_FTP_Ini()

        'Setup Folders
        Setup_Project_Folders()

        'Clear screen
        Clear_form()

        ' Each listing run clears its three combo boxes first, so running it twice adds no
        ' duplicate entries.
        Read_Ini_FileSelection_sediment()


    End Sub

    ''' <summary>
    ''' Resets TextBox1, DataGridView1 and every Dflt_ and bSwitch_ field that Read_Project_Settings
    ''' can load, reporting progress from 0 to 100 as it goes. Read_Project_Settings calls it first,
    ''' so any key the settings file lacks falls back to these values.
    ''' </summary>
    Private Sub Clear_form()

        'Clear Screen
        BackgroundWorker1.ReportProgress(0.01)

        'Reset Default Folder
        m_strDefaultFolder = My.Settings.FTP_MAF_Folder

        BackgroundWorker1.ReportProgress(1)

        'Clear textboxes
        BackgroundWorker1.ReportProgress(10)


        TextBox1.Text = ""


        BackgroundWorker1.ReportProgress(25)

        'Clear Original Grids
        DataGridView1.Rows.Clear()

        ' DataGridView1 rows are cleared every time this runs, and that includes each ComboBox0
        ' selection change through the listing method.
        BackgroundWorker1.ReportProgress(50)



        'Default
        Dflt_JDAY_start = 0
        Dflt_HR_JDAY_start = 0
        Dflt_JDAY_end = 3653
        Dflt_HR_JDAY_end = 2400


        Dflt_timeSeriesIntervalVal = 1  'days
        Dflt_timeSeriesInterval = "1DAY"
        Dflt_timeSeriesIntervalHR = False


        Dflt_Precision_Num = 0.00000000000001
        Dflt_Precision_Num_d = 1.0E-15
        Dflt_Dt_def = "= 0.0D+0 year   AUTO"
        Dflt_Dt_val = 0

        Dflt_Interim_val = 0
        Dflt_Interpolates = "= 2                         MSINTP    : interpolation method"

        Dflt_NPS_val = 1

        Dflt_Control_FileSize = 10000

        'Geometry Section
        Dflt_scalelinkLength = 1
        Dflt_scaleWidth = 1
        Dflt_timestepCFL = "0"

        'Switches
        bSwitch_Lateral_Flow = True
        bSwitch_Transport = True
        bSwitch_EQDispersion = True
        bSwitch_UnsedimentsWQ = True
        bSwitch_ApplySedimentSourcesWQ = True
        ' Dflt_Iteration is a Double, so a saved value may carry decimals.
        Dflt_Iteration = 2


        BackgroundWorker1.ReportProgress(100)


    End Sub

    ''' <summary>
    ''' Reads main_folder and main_ftp_folder from the working ini, builds the derived folder paths
    ''' from them, and writes the same seven keys to both the working ini and an ftp_setup.ini
    ''' inside main_folder.
    ''' </summary>
    Private Sub Set_Default_FTP_Ini()


        'Create default new folder to current default
        Dim root_path As String = My.Computer.FileSystem.CurrentDirectory
        ' The grandparent of the current directory; GetParent(...).Parent is Nothing when the
        ' directory is fewer than two levels below a root, and .FullName then throws.
        Dim parent_path As String = Directory.GetParent(root_path).Parent.FullName
        Dim working_path As String = My.Computer.FileSystem.CurrentDirectory
        Dim log_name As String = "ftp_setup.ini"
        Dim ini As New IniFile(working_path + "\" + log_name)

        'Find Network DBase path from Ini file if it exists
        Dim text As String = "main_folder"
        Dim folder_path As String = ini.Read(text)
        Dim folder2_path As String = ini.Read("main_ftp_folder")
        ' log_1 is built before the empty checks, but nothing is written to it when either check
        ' exits.
        Dim log_1 As New IniFile(folder_path + "\" + log_name)

        If folder_path = "" Then
            MsgBox("Use Set main folder location first ")
            Exit Sub
        End If

        If folder2_path = "" Then
            MsgBox("Use Set main ftp folder location first ")
            Exit Sub
        End If


        ' For example, main_folder P and main_ftp_folder F give P\DBase, P\Scripts_Fortran,
        ' P\Scripts_Fortran\CE_QUAL_W2_GUI and F\MAF.
        Dim Dbase_Path As String = folder_path + "\DBase"
        Dim Scripts_Folder_path As String = folder_path + "\Scripts_Fortran"
        Dim Exe_Folder_path As String = folder_path + "\Scripts_Fortran\CE_QUAL_W2_GUI"
        Dim MAF_Folder_path As String = folder2_path + "\MAF"

        'Defaults
        ini.Write("MAF_folder", MAF_Folder_path)
        ' Clear_form overwrites this later in the setup sequence.
        m_strDefaultFolder = MAF_Folder_path

        ini.Write("Exe_Folder_path", Exe_Folder_path)
        ini.Write("Dbase_Path", Dbase_Path)
        ini.Write("root_path", root_path)
        ini.Write("ConnectText", parent_path)
        ini.Write("working_path", working_path)
        ini.Write("Scripts_Folder_path", Scripts_Folder_path)

        'Write defaults to DBase
        log_1.Write("root_path", root_path)
        log_1.Write("ConnectText", parent_path)
        log_1.Write("working_path", working_path)
        log_1.Write("MAF_folder", MAF_Folder_path)
        log_1.Write("Dbase_Path", Dbase_Path)
        log_1.Write("Scripts_Folder_path", Scripts_Folder_path)
        log_1.Write("Exe_Folder_path", Exe_Folder_path)


    End Sub

#End Region

#Region "Read Ini"

    ''' <summary>
    ''' Fills ComboBox8 with subfolder names and ComboBox6 with .csi file names under the MAF folder
    ''' joined with ComboBox0's text, and gives ComboBox10 only "None". It then loads saved settings
    ''' or resets the defaults.
    ''' </summary>
    Private Sub Read_Ini_FileSelection_sediment()

        Try

            ' Clearing first keeps repeated calls, one per selection change, from stacking
            ' entries.
            ComboBox8.Items.Clear()
            ComboBox6.Items.Clear()
            ComboBox10.Items.Clear()

            'Create default new folder to current default
            Dim working_path As String = My.Computer.FileSystem.CurrentDirectory
            Dim log_name As String = "ftp_setup.ini"
            Dim ini As New IniFile(working_path + "\" + log_name)

            'Find Network DBase path from Ini file if it exists
            Dim text As String = "main_folder"
            Dim folder_path As String = ini.Read(text)
            Dim folder2_path As String = ini.Read("main_ftp_folder")

            If folder_path = "" Then
                MsgBox("Use Set main folder location first ")
                Exit Sub
            End If

            If folder2_path = "" Then
                MsgBox("Use Set main ftp folder location first ")
                Exit Sub
            End If

            'Read Folders
            Dim Dbase_Path As String = ini.Read("Dbase_Path")
            Dim Scripts_Folder_path As String = ini.Read("Scripts_Folder_path")
            Dim MAF_Folder_path As String = ini.Read("MAF_folder")

            'If folder equals blanks then use set defaults!
            If Dbase_Path = "" Or Scripts_Folder_path = "" Or MAF_Folder_path = "" Then

                MsgBox("First Setup Project! Control/MAF Setup Project")
                Exit Sub

            End If

            'Find Folder 1 (selector for Project)
            Dim Desired_folder As String
            ' ComboBox0 holds paths relative to the MAF folder, such as "A\B", so the joined path
            ' can point to a nested folder; empty text leaves the MAF folder itself.
            Desired_folder = ComboBox0.Text

            'Find Theme Name
            Dim current_file_name As String = MAF_Folder_path + "\" + Desired_folder


            ' add combo box items.
            If Dir(current_file_name, FileAttribute.Directory) <> Nothing Then

                ' Dir returns "" when nothing matches, and VB compares "" as equal to Nothing, so
                ' this branch runs only for an existing path. The search takes subfolders at every
                ' depth.
                Dim paths() As String = Directory.GetDirectories(current_file_name, "*.*", SearchOption.AllDirectories)
                ' Only the last path segment is kept, so same-named folders at different depths
                ' show as repeated entries.
                Dim fileNames() As String = paths.Select(AddressOf Path.GetFileName).ToArray()

                For Each FILF_Path As String In fileNames
                    ' Mid from position 1 returns the whole name, so only a name exactly equal to
                    ' "." is skipped.
                    If Mid(FILF_Path, 1) <> "." Then
                        ComboBox8.Items.Add(FILF_Path)
                    End If
                Next

            Else
                MsgBox("File Path doesnt exist")
            End If

            ' add combo box items.
            If Dir(current_file_name, FileAttribute.Directory) <> Nothing Then

                'Maps
                Dim paths() As String = Directory.GetFiles(current_file_name, "*.csi", SearchOption.AllDirectories)
                ' File names from all depths are listed without their folders.
                Dim fileNames() As String = paths.Select(AddressOf Path.GetFileName).ToArray()

                Dim fileName As String

                For Each fileName In fileNames

                    ComboBox6.Items.Add(fileName)

                Next

                'Flow Bnd


                ComboBox10.Items.Add("None")


            Else

                MsgBox("File Path doesnt exist")
            End If


            'Read in Control Files for Dealing with Switched
            'Check to see if settings file exists already

            Dim Setup_file As String = ini.Read("project_settings")

            ' Both branches end up running Clear_form, because Read_Project_Settings calls it
            ' first.
            If Setup_file <> "" Then

                'Read in settings
                Read_Project_Settings()

            Else

                'Set defaults
                Clear_Form()


            End If

        Catch ex As Exception

            ' Any exception, including a failed value conversion in Read_Project_Settings, shows
            ' its message here and stops the remaining steps.
            MsgBox(ex.Message)




        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved settings in place of the defaults Clear_form sets. The file named by project_settings
    ''' holds key=value lines keyed by the field names; a key it lacks keeps the default.
    ''' </summary>
    Private Sub Read_Project_Settings()

        'Defaults first
        Clear_form()

        Dim ini As New IniFile(My.Computer.FileSystem.CurrentDirectory + "\ftp_setup.ini")
        Dim settings As New IniFile(ini.Read("project_settings"))
        ' saved returns Object, so each assignment below converts the stored text to the field's
        ' type implicitly, and text that cannot convert to a number throws.
        Dim saved = Function(key As String, current As Object) If(settings.Read(key) = "", current, settings.Read(key))

        'Control Section
        Dflt_JDAY_start = saved("Dflt_JDAY_start", Dflt_JDAY_start)
        Dflt_HR_JDAY_start = saved("Dflt_HR_JDAY_start", Dflt_HR_JDAY_start)
        ' For example, a file line Dflt_JDAY_end=365 gives the text "365", stored as 365.0; with
        ' no such line the value from Clear_form stays.
        Dflt_JDAY_end = saved("Dflt_JDAY_end", Dflt_JDAY_end)
        Dflt_HR_JDAY_end = saved("Dflt_HR_JDAY_end", Dflt_HR_JDAY_end)
        Dflt_timeSeriesIntervalVal = saved("Dflt_timeSeriesIntervalVal", Dflt_timeSeriesIntervalVal)
        Dflt_timeSeriesInterval = saved("Dflt_timeSeriesInterval", Dflt_timeSeriesInterval)
        Dflt_timeSeriesIntervalHR = saved("Dflt_timeSeriesIntervalHR", Dflt_timeSeriesIntervalHR)
        Dflt_Precision_Num = saved("Dflt_Precision_Num", Dflt_Precision_Num)
        Dflt_Precision_Num_d = saved("Dflt_Precision_Num_d", Dflt_Precision_Num_d)
        Dflt_Dt_def = saved("Dflt_Dt_def", Dflt_Dt_def)
        Dflt_Dt_val = saved("Dflt_Dt_val", Dflt_Dt_val)
        Dflt_Interim_val = saved("Dflt_Interim_val", Dflt_Interim_val)
        Dflt_Interpolates = saved("Dflt_Interpolates", Dflt_Interpolates)
        Dflt_NPS_val = saved("Dflt_NPS_val", Dflt_NPS_val)
        Dflt_Control_FileSize = saved("Dflt_Control_FileSize", Dflt_Control_FileSize)

        'Geometry Section
        Dflt_scalelinkLength = saved("Dflt_scalelinkLength", Dflt_scalelinkLength)
        Dflt_scaleWidth = saved("Dflt_scaleWidth", Dflt_scaleWidth)
        Dflt_timestepCFL = saved("Dflt_timestepCFL", Dflt_timestepCFL)

        'Switches
        bSwitch_Lateral_Flow = saved("bSwitch_Lateral_Flow", bSwitch_Lateral_Flow)
        ' The text "False" converts to Boolean False here, while a missing key keeps True from
        ' Clear_form.
        bSwitch_Transport = saved("bSwitch_Transport", bSwitch_Transport)
        bSwitch_EQDispersion = saved("bSwitch_EQDispersion", bSwitch_EQDispersion)
        bSwitch_UnsedimentsWQ = saved("bSwitch_UnsedimentsWQ", bSwitch_UnsedimentsWQ)
        bSwitch_ApplySedimentSourcesWQ = saved("bSwitch_ApplySedimentSourcesWQ", bSwitch_ApplySedimentSourcesWQ)
        Dflt_Iteration = saved("Dflt_Iteration", Dflt_Iteration)

    End Sub


#End Region

#Region "Setup Folders"

    ''' <summary>
    ''' Refills ComboBox0 with every subfolder under the MAF folder, at all depths, as a path
    ''' relative to that folder, then selects the first entry.
    ''' </summary>
    Private Sub Setup_Project_Folders()

        'Clear Entire tree
        ComboBox0.Items.Clear()

        Dim working_path As String = My.Computer.FileSystem.CurrentDirectory
        Dim log_name As String = "ftp_setup.ini"
        Dim ini As New IniFile(working_path + "\" + log_name)

        'Find Network DBase path from Ini file if it exists
        Dim text As String = "main_folder"
        Dim folder_path As String = ini.Read(text)
        Dim folder2_path As String = ini.Read("main_ftp_folder")

        If folder_path = "" Then
            MsgBox("Use Set main folder location first ")
            Exit Sub
        End If

        If folder2_path = "" Then
            MsgBox("Use Set main ftp folder location first ")
            Exit Sub
        End If

        'Find MAP Folder
        Dim MAF_Folder_path As String = ini.Read("MAF_folder")
        ' add combo box items.


        If Dir(MAF_Folder_path, FileAttribute.Directory) <> Nothing Then

            Dim paths() As String = Directory.GetDirectories(MAF_Folder_path, "*.*", SearchOption.AllDirectories)
            ' Stripping the MAF prefix and the leading separator turns MAF\A\B into "A\B", which
            ' the listing method joins back onto the MAF folder.
            Dim fileNames() As String = paths.Select(Function(p) p.Substring(MAF_Folder_path.Length).TrimStart(Path.DirectorySeparatorChar)).ToArray()

            For Each FILF_Path As String In fileNames
                If Mid(FILF_Path, 1) <> "." Then

                    ComboBox0.Items.Add(FILF_Path)

                End If
            Next

            'Select First
            If ComboBox0.Items.Count > 0 Then
                ' After Items.Clear the index is -1, so setting it to 0 raises
                ' SelectedIndexChanged, and the handler runs the file listing at once.
                ComboBox0.SelectedIndex = 0
            End If

        Else
            MsgBox("File Path doesnt exist")
        End If

    End Sub


#End Region

#Region "Main Controls"

    ''' <summary>
    ''' Each new selection relists that folder's contents and reloads or resets all default fields,
    ''' clearing DataGridView1 along the way.
    ''' </summary>
    Private Sub ComboBox0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox0.SelectedIndexChanged

        'Setup Control Folder
        Read_Ini_FileSelection_sediment()

    End Sub

#End Region

#Region "Repair Flow Files"

    ''' <summary>
    ''' Fills the choice lists of four grid combo columns. Column10 and Column12 get the same 13
    ''' names, and Column8 and Column2 get Off and Linear.
    ''' </summary>
    Private Sub Initialize_SedimentRepair_Grid()

        'All selections
        'Normal cell type
        With Column10
            ' Clearing before adding keeps repeated Setup clicks from duplicating the choices.
            .Items.Clear()
            .Items.Add("TSS")
            .Items.Add("TOX")
            .Items.Add("MICRO")
            .Items.Add("LGC")
            .Items.Add("SGC")
            .Items.Add("LDOM")
            .Items.Add("G-DOM")
            .Items.Add("RDOM")
            .Items.Add("LPOM")
            .Items.Add("RPOM")
            .Items.Add("DO")
            .Items.Add("pH")
            .Items.Add("Fixed")

        End With

        'Grab data from Linear Timeseries PE Files
        With Column8
            .Items.Clear()
            .Items.Add("Off")
            .Items.Add("Linear")

        End With

        With Column12
            .Items.Clear()
            .Items.Add("TSS")
            .Items.Add("TOX")
            .Items.Add("MICRO")
            .Items.Add("LGC")
            .Items.Add("SGC")
            .Items.Add("LDOM")
            .Items.Add("G-DOM")
            .Items.Add("RDOM")
            .Items.Add("LPOM")
            .Items.Add("RPOM")
            .Items.Add("DO")
            .Items.Add("pH")
            .Items.Add("Fixed")

        End With

        'Grab data from Linear Timeseries PE Files
        With Column2
            .Items.Clear()
            .Items.Add("Off")
            .Items.Add("Linear")

        End With

        'Grab data from Linear Timeseries PE Files
        With Column10
            ' This block appends to Column10 without clearing it, so Column10 ends each run with
            ' 15 choices: the 13 names followed by Off and Linear.
            .Items.Add("Off")
            .Items.Add("Linear")

        End With


    End Sub

#End Region


End Class
