' Declares this form's per-instance working fields, most with zero or empty-string starting
' values. Its constructor builds the designer controls, then sets maxgens to 100 and clears the
' shared GlobalDeclarations.understandingmode flag.
Partial Public Class SedimentTransportForm3

    Dim n As Integer = 0
    Dim txt_filepath As String = ""
    Dim num_of_records As Integer = 0
    Dim records As String = ""
    Dim Count As Integer
    Dim state As Integer = 0
    Dim default_lay_path As String = ""
    Dim optimizaionMode As String = ""
    Dim dataFilter As Double = 0
    Dim curvefittingDataFilter As Integer = 0
    Dim UCL1 As Double = 0
    Dim LCL1 As Double = 0
    Dim mymethod As String = ""
    ''' <summary>
    ''' Unlike mymethod, these two have no initializer, so they start as Nothing rather than an
    ''' empty string.
    ''' </summary>
    Dim mymethod2 As String
    Dim mymethod3 As String
    Dim a1, b1, a2, b2 As Integer
    Dim sampled_data_filter As Integer = 0
    Dim sampled_data_filter_step As Integer = 0
    Dim bestfitness_ndx As Integer = 0
    Dim bestndx As Integer = 0
    Dim finaldim_data_filter_shearstress As Integer
    Dim cancelled As Boolean
    Dim nchromosomes As Integer = 0
    Dim ngenes As Integer = 0
    Dim tournsize As Integer = 0
    Dim n_crossovers As Integer = 0
    Dim maxgens As Integer = 0
    Dim bestfit1 As Integer
    Dim bestfit2 As Integer
    Dim generation As Integer
    Dim resultsText As String
    ''' <summary>
    ''' Jagged array that stays Nothing until something allocates its rows.
    ''' </summary>
    Dim population()() As Double
    Dim optim_bestchrom() As Double
    Dim finaldim_units_of_shearstress() As Integer
    Dim sampled_indices() As Integer
    Dim rowIndex As Integer
    Dim columnIndex As Integer
    Dim optim_bestfitness() As Double
    Dim finalsampledshearstress_distribution() As Double
    Dim startIndex As Integer
    Dim endIndex As Integer
    Dim stepIndex As Integer
    Dim lastIndex As Integer
    Dim crossoverrate As Double = 0.0
    Dim mutationrate As Double = 0.0
    Dim AICkg As Double = 0.0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Overrides the field's zero initializer, since field initializers run before the
        ' constructor body.
        maxgens = 100
        ' The flag is shared, so each new instance overwrites whatever value earlier code left
        ' there.
        GlobalDeclarations.understandingmode = False

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
