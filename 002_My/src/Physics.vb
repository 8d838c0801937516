' Holds module-wide physics constants, three coefficient tables and public settings; as a Module,
' every member is shared without an instance.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Reflection
Imports Microsoft.Win32

Module Physics
    Private Const Gravity As Double = 9.81 ' Acceleration due to gravity (m/s²)
    Private Const Tolerance As Double = 0.0001 ' Small tolerance value for floating-point comparisons

    ''' <summary>
    ''' The three coefficient arrays are parallel, with nine entries each, so one index picks a
    ''' matching A, B and C value.
    ''' </summary>
    Private ReadOnly CoefficientsA As Double() = {0.000395, 0.000505, 0.000606, 0.001923, 0.004008, 0.006676, 0.01324, 0.02559, 0.05103}
    Private ReadOnly CoefficientsB As Double() = {0.435, 0.593, 0.566, 0.85, 0.792, 0.763, 0.8, 0.802, 0.782}
    Private ReadOnly CoefficientsC As Double() = {1.47, 1.31, 1.605, 1.18, 1.15, 1.25, 1.255, 1.282, 1.31}

    Public Property Enabled As Boolean

    Private initialized As Boolean

    Public IsVerbose As Boolean

    ''' <summary>
    ''' Velocity starts at 0.04, while Height starts at 0 because it has no initializer.
    ''' </summary>
    Public Velocity As Double = 0.04

    Public Height As Double
End Module
