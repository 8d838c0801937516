''' <summary>
''' Groups a ViewerWindow reference with one DisplaySettings value and private key-binding state,
''' exposing the first two as public fields that other code reads and writes directly.
''' </summary>
Public Class SettingsForm2
    Public Config As ViewerWindow
    ''' <summary>
    ''' Assigning this structure to or from another variable copies its value fields, so changing a
    ''' copy leaves CurrentSettings unchanged.
    ''' </summary>
    Public CurrentSettings As DisplaySettings
    Private KeyBindings() As System.Windows.Input.Key
    Private CurrentIndex As Integer

    ''' <summary>
    ''' A default DisplaySettings has every number zero, every Boolean False, and Caption, the fonts
    ''' and Keys set to Nothing.
    ''' </summary>
    Public Structure DisplaySettings
        Public Scale As Double
        Public OffsetX As Double
        Public OffsetY As Double
        Public ScaleFactor As Single
        Public Angle As Double
        Public Pitch As Double
        Public Roll As Double
        Public Factor As Single
        ''' <summary>
        ''' FillColor is a WPF color while TextColor, BackColor and BorderColor are System.Drawing
        ''' colors, so values need conversion between them.
        ''' </summary>
        Public FillColor As System.Windows.Media.Color
        Public Mode As Integer
        Public Caption As String
        Public IsVisible As Boolean

        Public IsEnabled As Boolean

        Public ShowLabels As Boolean

        Public MinValue As Double
        Public MaxValue As Double
        Public StartValue As Double
        Public EndValue As Double

        Public Segments As Integer
        Public UseShadow As Boolean


        Public MarginLeft As Integer
        Public MarginTop As Integer
        Public MarginRight As Integer

        Public MarginBottom As Integer
        ''' <summary>
        ''' Fonts are references, so copies of the structure share and dispose the same Font
        ''' objects.
        ''' </summary>
        Public TitleFont As System.Drawing.Font
        Public LabelFont As System.Drawing.Font
        Public TextColor As System.Drawing.Color
        Public BackColor As System.Drawing.Color
        Public BorderWidth As Integer
        Public BorderColor As System.Drawing.Color
        Public Width As Integer
        Public Height As Integer
        Public LeftPadding As Integer

        Public RightPadding As Integer
        Public TopPadding As Integer
        Public BottomPadding As Integer

        Public Columns As Integer
        Public Rows As Integer
        Public CellWidth As Integer

        Public CellHeight As Integer
        Public GapX As Integer

        Public GapY As Integer
        Public ScaleX As Double
        Public ScaleY As Double
        Public OffsetZ As Double
        Public Distance As Double

        Public Speed As Double
        Public Altitude As Double
        Public Frames As Integer
        Public Detail As Integer
        ''' <summary>
        ''' Copies of the structure share this one array, so changing an element changes it in every
        ''' copy.
        ''' </summary>
        Public Keys() As System.Windows.Input.Key

    End Structure

End Class
