' Computes, on a BackgroundWorker, the critical mean velocity and tractive force for three bed
' grain-size bands and writes them as labelled rows to ResultsGrid2. Choosing an item in
' MethodCombo2 stores the model name. The Calculate button resets the first band's pass counter
' and starts the worker. For each band, DoWork first calls Br_Calculation, which sets the shared
' fields Dbed_Cohesive and R from the channel width and depth boxes. The branch for the current
' model then sets u_c_value and tao_slope_T5, and each row goes through Chart_Table5_100_cls to
' the form's thread. Row labels are Persian when the running thread's culture is fa-IR and English
' otherwise.
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Runtime.CompilerServices
Imports WinFormAnimation

Partial Public Class HydraulicCalculatorForm
    Dim Dbedient As Double()
    Dim b_OptionTracking As Boolean
    Dim Click_Action As Integer
    Dim Colo_Coherence As Color
    Dim Color_ForeGorund As Color
    ''' <summary>
    ''' Set only by MethodCombo2's change handler and compared against four exact strings. It stays
    ''' Nothing until a selection is made, and then no branch matches, so a run adds no rows. Each
    ''' band's If reads it again.
    ''' </summary>
    Dim Current_model As String

    ''' <summary>
    ''' Only Br_Calculation writes this field, with 0.0001, 0.0003 or 0.001, and it is replaced at
    ''' the start of each band.
    ''' </summary>
    Dim Dbed_Cohesive As Double                                 'Bed grain size of the band (m)
    ''' <summary>
    ''' Worked from the width and depth boxes. A depth of 0 makes R 0, which makes Dbed_Cohesive / R
    ''' infinite.
    ''' </summary>
    Dim R As Double                                             'Hydraulic radius of the channel (m)
    ''' <summary>
    ''' Held as text rounded to four decimals by Format. Each 1000 * u_c_value converts it back to
    ''' Double, so the rounding carries into the row: 5.6e-5 becomes "00.0001" and shows as 0.1.
    ''' </summary>
    Dim u_c_value As String                                     'Critical mean velocity, as formatted
    ''' <summary>
    ''' Written in every SKM and VanRijn pass, and in bands 1 and 2 for the other two models. Rows
    ''' read it through tao_slope_T5_Quite.
    ''' </summary>
    Dim tao_slope_T5 As Double                                  'Tractive force
    ''' <summary>
    ''' Set to 1 by the Calculate button. The band 0 loop leaves it at 3, so a run that starts
    ''' without that reset adds no band 0 rows.
    ''' </summary>
    Dim Iran_Cls_100 As Integer                                 'Pass counter of the 10-200 band
    ''' <summary>
    ''' Set to 1 immediately before each band 1 loop, so that loop always makes exactly one pass.
    ''' </summary>
    Dim Cls_Iran_Prb_300 As Integer                             'Pass counter of the 200-500 band

    ''' <summary>
    ''' The plotted tractive force: the value each band sets in tao_slope_T5.
    ''' </summary>
    Private ReadOnly Property tao_slope_T5_Quite As Double
        Get
            Return tao_slope_T5
        End Get
    End Property

    Public Property PrimaryColor As Color
    Public Property SecondaryColor As Color

    ''' <summary>
    ''' Runs off the form's thread. The three bands run in order, each starting with its own
    ''' Br_Calculation call, because the formulas read the Dbed_Cohesive and R that call leaves
    ''' behind. Within a band, u_c_value and tao_slope_T5 must be set before the rows that use them
    ''' are added. Grid rows and the check box change only through Invoke, and each Invoke waits
    ''' until the form's thread has applied the change.
    ''' </summary>
    Private Sub Coherence_Model_DoWork(sender As Object, e As DoWorkEventArgs) Handles CoherenceWorker2.DoWork

#Region "Generic Procedures"

#Region "Calculate Dbed and C (Concentration)"

        ' The critical Shields value is 0.04 in band 0. In bands 1 and 2 it is 0.045 for SKM and
        ' VanRijn and 0.04 for the other two models. The band 0 Raudkivi and Zahiri branches never
        ' set it.
        Dim Tc_Sub As Double                                    'Critical Shields parameter

#End Region

#End Region

#Region "COHERENCE VELOCITY- Dbed= 10-200 micrometer"

        ' Band 0: Dbed_Cohesive becomes 0.0001 m. With width 2 and depth 1, R is 0.5.
        Call Br_Calculation(0, 0)

        '=========================================
        '==========Table 5: SKM Model=========
        '=========================================
        If (Current_model = "SKM") = True Then
            ''=============Table 5: u_c column===================================================================
            '                                Dbed = 10-200 micrometer
            '     Critical Mean Velocity in cm/s   -before and exacly at beginning of movement-
            '___________________________________________________________________________________________________

            Do Until Iran_Cls_100 > 2

                '============= Tractive Force===================================================================
                Tc_Sub = 0.04
                ' With Dbed_Cohesive 0.0001: 0.04 * 1.65 * 0.0001 = 6.6e-6. The calculated row
                ' then shows 1000 * 6.6e-6 * 1.65 * 5e-5, about 5.4e-7.
                tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

                ' The band 0 velocity is squared. With D/R = 0.0002, (0.0002)^0.6 ≈ 0.00603; times
                ' 124 gives 0.748; divided by 100 gives 0.00748; squared gives 5.6e-5. Formatting
                ' gives "00.0001". A result below 0.00005 formats as "00.0000" and plots as 0.
                u_c_value = Format((((124 * ((Dbed_Cohesive / R) ^ (0.6))) / 100) ^ 2), "00.0000")

                ' The loop runs with the counter at 1 and then 2, but rows are added only on the
                ' pass at 1. The second pass just recomputes the same values.
                If (Iran_Cls_100 = 1) Then
                    ' The same four rows are added in either language: a blank spacer, the
                    ' calculated tractive force, the velocity times 1000, and another spacer.
                    If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", "")
                        '============================================================================

                        Chart_Table5_100_cls("چنگ و 100 میکرومتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))

                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", 1000 * u_c_value)

                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", "")
                    Else
                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", "")
                        '============================================================================

                        Chart_Table5_100_cls("Chang 100 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))

                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", 1000 * u_c_value)

                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", "")
                    End If

                End If

                ' Raises the counter from 1 to 2, then to 3, at which point Do Until stops the
                ' loop.
                Iran_Cls_100 = Iran_Cls_100 + 1                         'add one to the counting
            Loop

            '=========================================
            '==========2- VANRIJN MODEL=========
            '=========================================
        ElseIf (Current_model = "VanRijn") = True Then

            ''=============Table 5: u_c column===================================================================
            '                                Dbed = 10-200 micrometer
            '     Critical Mean Velocity in cm/s   -before and exacly at beginning of movement-
            '___________________________________________________________________________________________________
            Do Until Iran_Cls_100 > 2

                '============= Tractive Force===================================================================

                Tc_Sub = 0.04
                ' The VanRijn band 0 branch repeats the SKM computation and rows exactly, with the
                ' same Shields value and formula.
                tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

                u_c_value = Format((((124 * ((Dbed_Cohesive / R) ^ (0.6))) / 100) ^ 2), "00.0000")

                ' As in the SKM branch, only the pass with the counter at 1 adds rows.
                If (Iran_Cls_100 = 1) Then
                    If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", "")
                        '============================================================================

                        Chart_Table5_100_cls("چنگ و 100 میکرومتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))

                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", 1000 * u_c_value)

                        'چنگ و 100 میکرومتر: 
                        Chart_Table5_100_cls("چنگ و 100 میکرومتر ", "")
                    Else
                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", "")
                        '============================================================================

                        Chart_Table5_100_cls("Chang 100 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))

                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", 1000 * u_c_value)

                        'Chang 100 μm: 
                        Chart_Table5_100_cls("Chang 100 μm ", "")
                    End If

                End If

                ' Leaves the counter at 3 after two passes.
                Iran_Cls_100 = Iran_Cls_100 + 1
            Loop
            '=========================================
            '==========3- Raudkivi MODEL=========
            '=========================================
        ElseIf (Current_model = "Raudkivi(1997)") = True Then

            ' Raudkivi band 0 computes only the velocity. There is no loop and no tractive-force
            ' row, so this branch does not use the counter or Tc_Sub.
            u_c_value = Format((((124 * ((Dbed_Cohesive / R) ^ (0.6))) / 100) ^ 2), "00.0000")

            ' Three rows are added here: a spacer, the velocity times 1000 marked as considered in
            ' plot, and another spacer.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                'چنگ و 100 میکرومتر: 
                Chart_Table5_100_cls("چنگ و 100 میکرومتر", "")
                '============================================================================

                Chart_Table5_100_cls("چنگ و 100 میکرومتر (considered in plot)", 1000 * u_c_value)

                'چنگ و 100 میکرومتر: 
                Chart_Table5_100_cls("چنگ و 100 میکرومتر", "")
            Else
                'Chang 100 μm: 
                Chart_Table5_100_cls("Chang 100 μm ", "")
                '============================================================================

                Chart_Table5_100_cls("Chang 100 μm (considered in plot)", 1000 * u_c_value)

                'Chang 100 μm: 
                Chart_Table5_100_cls("Chang 100 μm ", "")
            End If


            '-------------------------------------------------
            '==========4- ZAHIRI AND GHORBANI MODEL=========
            '-------------------------------------------------
        ElseIf (Current_model = "Zahiri and Ghorbani (2012)") = True Then

            ' The Zahiri and Ghorbani band 0 branch is identical to the Raudkivi one: the same
            ' velocity formula and three rows.
            u_c_value = Format((((124 * ((Dbed_Cohesive / R) ^ (0.6))) / 100) ^ 2), "00.0000")

            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                'چنگ و 100 میکرومتر: 
                Chart_Table5_100_cls("چنگ و 100 میکرومتر", "")
                '============================================================================

                Chart_Table5_100_cls("چنگ و 100 میکرومتر (considered in plot)", 1000 * u_c_value)

                'چنگ و 100 میکرومتر: 
                Chart_Table5_100_cls("چنگ و 100 میکرومتر", "")
            Else
                'Chang 100 μm: 
                Chart_Table5_100_cls("Chang 100 μm ", "")
                '============================================================================

                Chart_Table5_100_cls("Chang 100 μm (considered in plot)", 1000 * u_c_value)

                'Chang 100 μm: 
                Chart_Table5_100_cls("Chang 100 μm ", "")
            End If


        End If

#End Region

#Region "COHERENCE - Dbed = 200-500 micrometer"

        ' Band 1: Dbed_Cohesive becomes 0.0003 m and R is recomputed from the boxes, replacing the
        ' band 0 values.
        Call Br_Calculation(0, 1)
        '=========================================
        '==========1- SKM MODEL=========
        '=========================================
        If (Current_model = "SKM") = True Then

            '=============Table 5: u_c column===================================================================

            u_c_value = Format(((170) * ((Dbed_Cohesive / R) ^ (0.5))) / 100, "00.0000")

            '============= Tractive Force===================================================================
            Tc_Sub = 0.045
            ' With Dbed_Cohesive 0.0003: 0.045 * 1.65 * 0.0003 = 2.2275e-5.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================

            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type
            ' Starting at 1 against the exit test "> 1" gives one pass.
            Cls_Iran_Prb_300 = 1

            ' The pass recomputes tao_slope_T5 with the same inputs, so its value equals the one
            ' set before the loop.
            Do Until Cls_Iran_Prb_300 > 1
                '_________________ Tractive Force ___________________

                tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


                ' This band adds four rows, the same pattern as band 0, under the 300 µm labels.
                If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                    ' With tao_slope_T5 = 2.2275e-5: 1000 * 2.2275e-5 * 1.65 * 5e-5 ≈ 1.84e-6.
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                    ' The band 1 velocity is (170 * (D/R)^0.5) / 100 and is not squared. With D/R
                    ' = 0.0006: 170 * 0.0245 / 100 = 0.0416, which formats as "00.0416" and shows
                    ' as 41.6.
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", 1000 * u_c_value)
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                Else
                    ' English labels for the same four rows.
                    Chart_Table5_100_cls("Chang 300 μm", "")
                    Chart_Table5_100_cls("Chang 300 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                    Chart_Table5_100_cls("Chang 300 μm", 1000 * u_c_value)
                    Chart_Table5_100_cls("Chang 300 μm", "")
                End If

                '_______________________________________________________


                Cls_Iran_Prb_300 = Cls_Iran_Prb_300 + 1
            Loop
        End If
        '-----------------------------------------------------------------------------
        '==========1- VAN RIJN MODEL=========
        '-----------------------------------------------------------------------------

        If (Current_model = "VanRijn") = True Then

            '=============Table 5: u_c column===================================================================

            u_c_value = Format(((170) * ((Dbed_Cohesive / R) ^ (0.5))) / 100, "00.0000")

            '============= Tractive Force===================================================================

            Tc_Sub = 0.045

            ' VanRijn uses the same Shields value, 0.045, as SKM in this band, so the values match
            ' the SKM branch.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================

            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' One-pass loop, as in the SKM branch.
            Cls_Iran_Prb_300 = 1

            ' The rows added inside match the SKM branch's rows for this band.
            Do Until Cls_Iran_Prb_300 > 1
                '_________________ Tractive Force ___________________

                tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


                ' Four rows are added, under Persian or English labels.
                If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", 1000 * u_c_value)
                    Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                Else
                    Chart_Table5_100_cls("Chang 300 μm", "")
                    Chart_Table5_100_cls("Chang 300 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                    Chart_Table5_100_cls("Chang 300 μm", 1000 * u_c_value)
                    Chart_Table5_100_cls("Chang 300 μm", "")
                End If

                '_______________________________________________________


                Cls_Iran_Prb_300 = Cls_Iran_Prb_300 + 1
            Loop
            '-----------------------------------------------------------------------------
            '==========2- BASIC crteria for Raudkivi (1997)=========
            '-----------------------------------------------------------------------------
        ElseIf (Current_model = "Raudkivi(1997)") = True Then

            '=============Table 5: u_c column===================================================================

            u_c_value = Format(((170) * ((Dbed_Cohesive / R) ^ (0.5))) / 100, "00.0000")

            '============= Tractive Force===================================================================

            Tc_Sub = 0.04

            ' Raudkivi uses 0.04 here, so tao_slope_T5 is 0.04 * 1.65 * 0.0003 = 1.98e-5. The rows
            ' below list only the velocity.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================

            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' Three rows: spacers around the velocity times 1000. There is no loop in this branch.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                Chart_Table5_100_cls("چنگ و 300 میکرومتر (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
            Else
                Chart_Table5_100_cls("Chang 300 μm", "")
                Chart_Table5_100_cls("Chang 300 μm (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 300 μm", "")
            End If

            '_______________________________________________________

            '-----------------------------------------------------------------------------
            '==========3- BASIC crteria for Zahiri and Ghorbani (2012)=========
            '-----------------------------------------------------------------------------
        ElseIf (Current_model = "Zahiri and Ghorbani (2012)") = True Then

            '=============Table 5: u_c column===================================================================

            u_c_value = Format(((170) * ((Dbed_Cohesive / R) ^ (0.5))) / 100, "00.0000")

            '============= Tractive Force===================================================================

            Tc_Sub = 0.04

            ' Zahiri and Ghorbani sets the same Shields value as Raudkivi in this band.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive


            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================

            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' The same three-row pattern as the Raudkivi branch.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
                Chart_Table5_100_cls("چنگ و 300 میکرومتر (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 300 میکرومتر", "")
            Else
                Chart_Table5_100_cls("Chang 300 μm", "")
                Chart_Table5_100_cls("Chang 300 μm (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 300 μm", "")
            End If


            '_______________________________________________________

        End If

#End Region

#Region "COHERENCE VELOCITY- Dbed= 500-1000 micrometer"

        ' Band 2: Dbed_Cohesive becomes 0.001 m and R is recomputed.
        Call Br_Calculation(0, 2)

        '================================================
        '---------------Table 5: S.K.M Model-------------
        '================================================

        If (Current_model = "SKM") = True Then

            ' The band 2 velocity is (226 * (D/R)^0.4) / 100. With D/R = 0.002: 0.002^0.4 ≈
            ' 0.0833; 226 * 0.0833 / 100 ≈ 0.188, which formats as "00.1882" and shows as 188.2.
            u_c_value = Format(((226) * ((Dbed_Cohesive / R) ^ (0.4))) / 100, "00.0000")

            '============= Tractive Force===================================================================
            Tc_Sub = 0.045
            ' With Dbed_Cohesive 0.001: 0.045 * 1.65 * 0.001 = 7.425e-5.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================
            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' There is no counter loop in band 2, so the four rows are added once.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
                ' With tao_slope_T5 = 7.425e-5: 1000 * 7.425e-5 * 1.65 * 5e-5 ≈ 6.1e-6.
                Chart_Table5_100_cls("چنگ و 1 میلیمتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                ' The velocity string is converted back to a number and scaled by 1000, as in the
                ' earlier bands.
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
            Else
                Chart_Table5_100_cls("Chang 1000 μm", "")
                Chart_Table5_100_cls("Chang 1000 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                Chart_Table5_100_cls("Chang 1000 μm", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 1000 μm", "")
            End If

            '_______________________________________________________


            '====================
            '----VANRIJN MODEL----
            '====================


        ElseIf (Current_model = "VanRijn") = True Then

            ' The VanRijn band 2 velocity uses the same formula and inputs as SKM.
            u_c_value = Format(((226) * ((Dbed_Cohesive / R) ^ (0.4))) / 100, "00.0000")

            '============= Tractive Force===================================================================
            Tc_Sub = 0.045
            ' The same Shields value as SKM, so this gives the same 7.425e-5 in the worked case.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================
            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' The same four-row pattern as the SKM branch.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
                Chart_Table5_100_cls("چنگ و 1 میلیمتر (محاسباتی)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
            Else
                Chart_Table5_100_cls("Chang 1000 μm", "")
                Chart_Table5_100_cls("Chang 1000 μm (calculated)", 1000 * tao_slope_T5_Quite * 1.65 * (5 / 100000))
                Chart_Table5_100_cls("Chang 1000 μm", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 1000 μm", "")
            End If

            '_______________________________________________________


            '====================
            '----Raudkivi Model----
            '====================


        ElseIf (Current_model = "Raudkivi(1997)") = True Then

            ' The Raudkivi band 2 velocity uses the same formula as the other models in this band.
            u_c_value = Format(((226) * ((Dbed_Cohesive / R) ^ (0.4))) / 100, "00.0000")

            '============= Tractive Force===================================================================
            Tc_Sub = 0.04
            ' With Shields value 0.04, this gives 0.04 * 1.65 * 0.001 = 6.6e-5. This branch adds
            ' no row that uses it.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================
            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' Three rows: the velocity alone between spacers.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
                Chart_Table5_100_cls("چنگ و 1 میلیمتر (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
            Else
                Chart_Table5_100_cls("Chang 1000 μm", "")
                Chart_Table5_100_cls("Chang 1000 μm (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 1000 μm", "")
            End If

            '_______________________________________________________


            '====================
            '--Zahiri and Ghorbani Model--
            '====================


        ElseIf (Current_model = "Zahiri and Ghorbani (2012)") = True Then

            ' The Zahiri and Ghorbani band 2 branch mirrors the Raudkivi one.
            u_c_value = Format(((226) * ((Dbed_Cohesive / R) ^ (0.4))) / 100, "00.0000")

            '============= Tractive Force===================================================================
            Tc_Sub = 0.04
            ' The same 0.04 Shields value as Raudkivi for this band.
            tao_slope_T5 = Tc_Sub * 1.65 * Dbed_Cohesive

            '=====================================================================================
            '=====================NOW TRY TO DRAW DATA============================================
            '=====================================================================================
            ShowDetailsCheckBox2.Invoke(Sub() ShowDetailsCheckBox2.Checked = True)                         'gred check button for allow for user to choose the model type

            ' The same three-row pattern as the Raudkivi branch.
            If (System.Threading.Thread.CurrentThread.CurrentCulture.Name = "fa-IR") Then
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
                Chart_Table5_100_cls("چنگ و 1 میلیمتر (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("چنگ و 1 میلیمتر", "")
            Else
                Chart_Table5_100_cls("Chang 1000 μm", "")
                Chart_Table5_100_cls("Chang 1000 μm (considered in plot)", 1000 * u_c_value)
                Chart_Table5_100_cls("Chang 1000 μm", "")
            End If

            '_______________________________________________________


        End If

#End Region

    End Sub

    ''' <summary>
    ''' Sets Dbed_Cohesive and R for one bed band (0 = 10-200, 1 = 200-500, 2 = 500-1000 µm). The
    ''' grain size is the one the band's labels name (100, 300 and 1000 µm); R is the hydraulic
    ''' radius of the rectangular channel given by its width and maximum depth. The first argument
    ''' is the channel section, 0 (main channel) in every call.
    ''' </summary>
    Private Sub Br_Calculation(section As Integer, band As Integer)
        ' Val reads the leading number in the text with a period as the decimal mark, and gives 0
        ' for blank or non-numeric text.
        Dim width As Double = Val(ChannelWidthBox2.Text)
        Dim depth As Double = Val(MaxDepthBox2.Text)
        ' The band picks the grain size from this inline array. A band outside 0 to 2 throws
        ' IndexOutOfRangeException.
        Dbed_Cohesive = {0.0001, 0.0003, 0.001}(band)
        ' Hydraulic radius of a rectangle, area over wetted perimeter. Width 2 and depth 1 give 2
        ' / (2 + 2) = 0.5. If both boxes read 0, the result is 0/0, which is NaN.
        R = width * depth / (width + 2 * depth)
    End Sub

    ''' <summary>
    ''' Adds one labelled entry of the Table 5 results to ResultsGrid2; an empty value leaves a
    ''' spacer row. Called from CoherenceWorker2's DoWork, so the row is added on the form's thread.
    ''' </summary>
    Private Sub Chart_Table5_100_cls(label As String, value As Object)
        ' Control.Invoke runs the add on the form's thread and blocks the worker until it
        ' completes, so rows appear in call order.
        ResultsGrid2.Invoke(Sub() ResultsGrid2.Rows.Add(label, value))
    End Sub

    ''' <summary>
    ''' This is the only place that writes the model name DoWork branches on.
    ''' </summary>
    Private Sub MethodCombo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MethodCombo2.SelectedIndexChanged
        ' The combo's text must match one of the four names exactly, or no branch runs.
        Current_model = MethodCombo2.Text
    End Sub

    ''' <summary>
    ''' Starts a calculation run.
    ''' </summary>
    Private Sub CalculateButton2_Click(sender As Object, e As EventArgs) Handles CalculateButton2.Click
        ' Must come before RunWorkerAsync so the band 0 loop adds its rows on its first pass.
        Iran_Cls_100 = 1                                        'the first band plots on the pass at 1
        ' RunWorkerAsync throws InvalidOperationException while the worker is still busy, so a new
        ' run can start only after the previous one has finished.
        CoherenceWorker2.RunWorkerAsync()
    End Sub

End Class
