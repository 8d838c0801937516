' Holds river model settings and error results as auto-implemented properties tagged with Category
' and Description attributes, so a property grid can group them and show help text. Eddy
' viscosity, Manning roughness and secondary flow each pair a free-text mode with three doubles
' for the left flood plain, main canal and right flood plain.
Imports System.ComponentModel

Public Class RiverModelSettings
#Region "Dependent Variables"
    ''' <summary>
    ''' Category sets the group heading and Description the help text shown for the selected
    ''' property; neither affects stored values.
    ''' </summary>
    <Category("Eddy Viscosity")>
    <Description("Eddy Viscosity Coefficient Calculation Mode")>
    Public Property EddyViscosityMode As String
    Private m_EddyViscosityMode As String
    <Category("Eddy Viscosity")>
    <Description("Eddy Viscosity Coefficient for Left Flood Plain")>
    Public Property LeftFloodPlainEddyViscosity As Double
    Private m_LeftFloodPlainEddyViscosity As Double
    <Category("Eddy Viscosity")>
    <Description("Eddy Viscosity Coefficient for Main Canal")>
    Public Property MainCanalEddyViscosity As Double
    Private m_MainCanalEddyViscosity As Double
    <Category("Eddy Viscosity")>
    <Description("Eddy Viscosity Coefficient for Right Flood Plain")>
    Public Property RightFloodPlainEddyViscosity As Double
    Private m_RightFloodPlainEddyViscosity As Double

    ''' <summary>
    ''' Grouping matches the category text exactly, so all four Manning properties must share this
    ''' string to appear together.
    ''' </summary>
    <Category("n Manning")>
    <Description("Manning Roughness Coefficient Calculation Mode")>
    Public Property ManningCalculationMode As String
    Private m_ManningCalculationMode As String
    <Category("n Manning")>
    <Description("Manning Roughness Coefficient for Left Flood Plain")>
    Public Property LeftFloodPlainManning As Double
    Private m_LeftFloodPlainManning As Double
    ''' <summary>
    ''' Attribute order does not matter here; listing Description first gives the same grouping and
    ''' help text.
    ''' </summary>
    <Description("Manning Roughness Coefficient for Main Canal")>
    <Category("n Manning")>
    Public Property MainCanalManning As Double
    Private m_MainCanalManning As Double
    <Category("n Manning")>
    <Description("Manning Roughness Coefficient for Right Flood Plain")>
    Public Property RightFloodPlainManning As Double
    Private m_RightFloodPlainManning As Double

    <Category("Secondary Flow")>
    <Description("Secondary Flow Parameters Calculation Mode")>
    Public Property SecondaryFlowMode As String
    Private m_SecondaryFlowMode As String
    <Category("Secondary Flow")>
    <Description("Secondary Flow Parameters for Left Flood Plain")>
    Public Property LeftFloodPlainSecondaryFlow As Double
    Private m_LeftFloodPlainSecondaryFlow As Double
    <Category("Secondary Flow")>
    <Description("Secondary Flow Parameters for Main Canal")>
    Public Property MainCanalSecondaryFlow As Double
    Private m_MainCanalSecondaryFlow As Double
    <Category("Secondary Flow")>
    <Description("Secondary Flow Parameters for Right Flood Plain")>
    Public Property RightFloodPlainSecondaryFlow As Double
    Private m_RightFloodPlainSecondaryFlow As Double

    <Category("Error Values")>
    <Description("Evaluation Mode")>
    Public Property EvaluationMode As String
    Private m_ErrorSum As Double
    <Category("Error Values")>
    <Description("Sum of Error Values" & vbNewLine & "Unit : [m/s]")>
    Public Property ErrorSum As Double
    Private m_EvaluationMode As String
    <Category("Error Values")>
    <Description("Maximum Value of Errors" & vbNewLine & "Unit : [m/s]")>
    Public Property MaxError As Double
    Private m_MaxError As Double
    <Category("Error Values")>
    <Description("Discharge Error Value" & vbNewLine & "Unit : [m³/s]")>
    Public Property DischargeError As Double
    Private m_DischargeError As Double

    <Category("River Slope")>
    <Description("River Slope Value")>
    Public Property RiverSlope As Double
    Private m_RiverSlope As Double
#End Region

End Class
