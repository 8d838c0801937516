''' <summary>
''' Holds application-wide settings and counters as auto-implemented module properties that any code
''' in the same assembly can read and assign. A VB module's members are shared, so each property has
''' exactly one value per running application, and a write from one routine is seen by every other
''' reader. The module has no methods and no validation, so callers alone keep related values
''' consistent. Integers start at zero, doubles at 1.1, booleans at False, most strings empty, and
''' the three Chart references at Nothing.
''' </summary>
Friend Module ChartSettings

    ''' <summary>
    ''' Both starting toggles default to False, so anything gated on them stays off until a caller
    ''' sets them explicitly.
    ''' </summary>
    Public Property Toggle1 As Boolean = False
    Public Property Toggle2 As Boolean = False
    Public Property Counter3 As Integer = 0
    ''' <summary>
    ''' This is the only string that starts with display-style text rather than an empty value; code
    ''' comparing Label4 against a literal must match "Show ALL" with this exact casing and spacing.
    ''' </summary>
    Public Property Label4 As String = "Show ALL"
    ''' <summary>
    ''' A relative path with a backslash separator and no file extension. If it is passed unchanged
    ''' to a .NET file API, it is resolved against the process's current directory. A caller that
    ''' needs an extension or an absolute location must add it.
    ''' </summary>
    Public Property Label5 As String = "Hydraulic_Files_From_Dams\DataByMinMaxDamLevels_GATES_DamsListOnly"
    ''' <summary>
    ''' Uses the same folder as Label5 but names a complete .txt file. Renaming the folder here does
    ''' not change Label5, so the two paths must be kept in step by hand.
    ''' </summary>
    Public Property Label6 As String = "Hydraulic_Files_From_Dams\DataByMinMaxDamLevels_detailed.txt"
    Public Property Counter7 As Integer = 0
    Public Property Counter8 As Integer = 0
    Public Property Counter9 As Integer = 0
    ''' <summary>
    ''' These strings start as "" rather than Nothing, so a caller testing whether a value has been
    ''' set should compare against empty or use String.IsNullOrEmpty.
    ''' </summary>
    Public Property Label10 As String = ""
    Public Property Counter11 As Integer = 0
    Public Property Counter12 As Integer = 0
    Public Property Label13 As String = ""
    Public Property Counter14 As Integer = 0
    Public Property Counter15 As Integer = 0
    Public Property Counter16 As Integer = 0
    Public Property Counter17 As Integer = 0
    Public Property Counter18 As Integer = 0
    Public Property Label19 As String = ""
    Public Property Label20 As String = ""
    Public Property Counter21 As Integer = 0
    ''' <summary>
    ''' Defaults to 1.1 rather than 0 or 1. A caller multiplying 50 by it before reassignment would
    ''' get 55.
    ''' </summary>
    Public Property Ratio22 As Double = 1.1
    Public Property Counter23 As Integer = 0
    Public Property Counter24 As Integer = 0
    Public Property Counter25 As Integer = 0
    Public Property Counter26 As Integer = 0
    Public Property Counter27 As Integer = 0
    Public Property Counter28 As Integer = 0
    Public Property Label29 As String = ""
    Public Property Counter30 As Integer = 0
    Public Property Counter31 As Integer = 0
    Public Property Counter32 As Integer = 0
    Public Property Counter33 As Integer = 0
    Public Property Counter34 As Integer = 0
    Public Property Label35 As String = ""
    Public Property Label36 As String = ""
    Public Property Label37 As String = ""
    Public Property Label38 As String = ""
    Public Property Label39 As String = ""
    Public Property Label40 As String = ""
    Public Property Ratio41 As Double = 1.1
    Public Property Counter42 As Integer = 0
    Public Property Label43 As String = ""
    Public Property Label44 As String = ""
    Public Property Label45 As String = ""
    Public Property Label46 As String = ""
    Public Property Label47 As String = ""
    Public Property Label48 As String = ""
    Public Property Label49 As String = ""
    ''' <summary>
    ''' Starts as Nothing, and nothing here creates a Chart, so accessing members through Plot50
    ''' before a caller assigns a control throws NullReferenceException. Chart is a reference type,
    ''' so assigning a chart stores a reference to that control, not a copy.
    ''' </summary>
    Public Property Plot50 As System.Windows.Forms.DataVisualization.Charting.Chart = Nothing
    Public Property Label51 As String = ""
    Public Property Label52 As String = ""
    Public Property Counter53 As Integer = 0
    Public Property Counter54 As Integer = 0
    Public Property Counter55 As Integer = 0
    Public Property Counter56 As Integer = 0
    Public Property Counter57 As Integer = 0
    Public Property Counter58 As Integer = 0
    Public Property Counter59 As Integer = 0
    Public Property Counter60 As Integer = 0
    Public Property Counter61 As Integer = 0
    Public Property Counter62 As Integer = 0
    Public Property Counter63 As Integer = 0
    Public Property Counter64 As Integer = 0
    Public Property Counter65 As Integer = 0
    Public Property Counter66 As Integer = 0
    Public Property Counter67 As Integer = 0
    Public Property Counter68 As Integer = 0
    Public Property Counter69 As Integer = 0
    Public Property Counter70 As Integer = 0
    Public Property Counter71 As Integer = 0
    Public Property Counter72 As Integer = 0
    Public Property Counter73 As Integer = 0
    Public Property Counter74 As Integer = 0
    Public Property Counter75 As Integer = 0
    Public Property Counter76 As Integer = 0
    Public Property Counter77 As Integer = 0
    Public Property Counter78 As Integer = 0
    Public Property Counter79 As Integer = 0
    Public Property Counter80 As Integer = 0
    Public Property Counter81 As Integer = 0
    Public Property Counter82 As Integer = 0
    Public Property Counter83 As Integer = 0
    Public Property Counter84 As Integer = 0
    Public Property Counter85 As Integer = 0
    Public Property Counter86 As Integer = 0
    Public Property Counter87 As Integer = 0
    Public Property Counter88 As Integer = 0
    Public Property Counter89 As Integer = 0
    Public Property Counter90 As Integer = 0
    Public Property Counter91 As Integer = 0
    Public Property Counter92 As Integer = 0
    Public Property Counter93 As Integer = 0
    Public Property Counter94 As Integer = 0
    Public Property Counter95 As Integer = 0
    Public Property Counter96 As Integer = 0
    Public Property Counter97 As Integer = 0
    Public Property Counter98 As Integer = 0
    Public Property Counter99 As Integer = 0
    Public Property Counter100 As Integer = 0
    Public Property Counter101 As Integer = 0
    Public Property Counter102 As Integer = 0
    Public Property Counter103 As Integer = 0
    Public Property Counter104 As Integer = 0
    Public Property Counter105 As Integer = 0
    Public Property Counter106 As Integer = 0
    Public Property Counter107 As Integer = 0
    Public Property Counter108 As Integer = 0
    Public Property Counter109 As Integer = 0
    Public Property Counter110 As Integer = 0
    Public Property Counter111 As Integer = 0
    Public Property Counter112 As Integer = 0
    Public Property Counter113 As Integer = 0
    Public Property Counter114 As Integer = 0
    Public Property Counter115 As Integer = 0
    Public Property Counter116 As Integer = 0
    Public Property Counter117 As Integer = 0
    Public Property Counter118 As Integer = 0
    Public Property Counter119 As Integer = 0
    Public Property Counter120 As Integer = 0
    Public Property Counter121 As Integer = 0
    Public Property Counter122 As Integer = 0
    Public Property Counter123 As Integer = 0
    Public Property Counter124 As Integer = 0
    Public Property Counter125 As Integer = 0
    Public Property Counter126 As Integer = 0
    Public Property Counter127 As Integer = 0
    Public Property Counter128 As Integer = 0
    Public Property Counter129 As Integer = 0
    Public Property Counter130 As Integer = 0
    Public Property Counter131 As Integer = 0
    Public Property Counter132 As Integer = 0
    Public Property Counter133 As Integer = 0
    Public Property Counter134 As Integer = 0
    Public Property Counter135 As Integer = 0
    Public Property Counter136 As Integer = 0
    Public Property Counter137 As Integer = 0
    Public Property Counter138 As Integer = 0
    Public Property Counter139 As Integer = 0
    Public Property Counter140 As Integer = 0
    Public Property Counter141 As Integer = 0
    Public Property Counter142 As Integer = 0
    Public Property Counter143 As Integer = 0
    Public Property Counter144 As Integer = 0
    Public Property Counter145 As Integer = 0
    Public Property Counter146 As Integer = 0
    ''' <summary>
    ''' Ratio147 through Ratio149 share the 1.1 default of every other Ratio property, and setting
    ''' one leaves the others unchanged.
    ''' </summary>
    Public Property Ratio147 As Double = 1.1
    Public Property Ratio148 As Double = 1.1
    Public Property Ratio149 As Double = 1.1
    Public Property Counter150 As Integer = 0
    Public Property Counter151 As Integer = 0
    Public Property Counter152 As Integer = 0
    Public Property Counter153 As Integer = 0
    Public Property Counter154 As Integer = 0
    Public Property Ratio155 As Double = 1.1
    Public Property Ratio156 As Double = 1.1
    Public Property Ratio157 As Double = 1.1
    Public Property Counter158 As Integer = 0
    Public Property Counter159 As Integer = 0
    ''' <summary>
    ''' Like Toggle1 and Toggle2, this boolean starts False.
    ''' </summary>
    Public Property Toggle160 As Boolean = False
    Public Property Counter161 As Integer = 0
    Public Property Ratio162 As Double = 1.1
    Public Property Ratio163 As Double = 1.1
    Public Property Counter164 As Integer = 0
    Public Property Counter165 As Integer = 0
    Public Property Ratio166 As Double = 1.1
    Public Property Counter167 As Integer = 0
    Public Property Counter168 As Integer = 0
    Public Property Counter169 As Integer = 0
    Public Property Counter170 As Integer = 0
    Public Property Counter171 As Integer = 0
    Public Property Label172 As String = ""
    Public Property Counter173 As Integer = 0
    ''' <summary>
    ''' Follows the same Nothing-by-default rule as Plot50, so any read that may come before
    ''' assignment needs a null check.
    ''' </summary>
    Public Property Plot174 As System.Windows.Forms.DataVisualization.Charting.Chart = Nothing
    Public Property Counter175 As Integer = 0
    Public Property Counter176 As Integer = 0
    ''' <summary>
    ''' A third chart slot, independent of Plot50 and Plot174. Assigning one Chart to two slots
    ''' makes both refer to the same control.
    ''' </summary>
    Public Property Plot177 As System.Windows.Forms.DataVisualization.Charting.Chart = Nothing
    ''' <summary>
    ''' The last string setting, empty by default. Module properties have no locking, so writes from
    ''' several threads to this or any other property here are not synchronized.
    ''' </summary>
    Public Property Label178 As String = ""

End Module
