' Keeps 88 Double values, Coefficient01 through Coefficient88, as module-level properties, so
' every part of the project reads and writes the same single copy without naming the module. The
' module holds only storage: no method computes, validates or resets these values, so whatever
' code assigns them decides their meaning and range. Each property starts at 0.0, so a read that
' happens before the matching write silently yields zero rather than failing, and callers that
' depend on a value must make sure it was set first.
Imports MathNet.Numerics.Statistics
Imports MathNet.Numerics.Distributions
Imports System.Math

''' <summary>
''' A Module cannot be instantiated and its members are implicitly Shared, so these values last for
''' the whole run of the application and are not synchronized; code that writes on one thread and
''' reads on another has to order those steps itself.
''' </summary>
Module Coefficients
    ''' <summary>
    ''' Each auto-implemented property acts like a public field with a hidden backing variable: the
    ''' getter returns the last value assigned, with no rounding or clamping, so NaN and infinities
    ''' are stored exactly as given.
    ''' </summary>
    Public Property Coefficient01 As Double
    Public Property Coefficient02 As Double
    Public Property Coefficient03 As Double
    Public Property Coefficient04 As Double
    Public Property Coefficient05 As Double
    Public Property Coefficient06 As Double
    Public Property Coefficient07 As Double
    Public Property Coefficient08 As Double
    Public Property Coefficient09 As Double
    Public Property Coefficient10 As Double
    Public Property Coefficient11 As Double
    Public Property Coefficient12 As Double
    Public Property Coefficient13 As Double
    Public Property Coefficient14 As Double
    Public Property Coefficient15 As Double
    Public Property Coefficient16 As Double
    Public Property Coefficient17 As Double
    Public Property Coefficient18 As Double
    Public Property Coefficient19 As Double
    Public Property Coefficient20 As Double
    Public Property Coefficient21 As Double
    Public Property Coefficient22 As Double
    Public Property Coefficient23 As Double
    Public Property Coefficient24 As Double
    Public Property Coefficient25 As Double
    Public Property Coefficient26 As Double
    Public Property Coefficient27 As Double
    Public Property Coefficient28 As Double
    Public Property Coefficient29 As Double
    Public Property Coefficient30 As Double
    Public Property Coefficient31 As Double
    Public Property Coefficient32 As Double
    Public Property Coefficient33 As Double
    Public Property Coefficient34 As Double
    Public Property Coefficient35 As Double
    Public Property Coefficient36 As Double
    Public Property Coefficient37 As Double
    Public Property Coefficient38 As Double
    Public Property Coefficient39 As Double
    Public Property Coefficient40 As Double
    Public Property Coefficient41 As Double
    Public Property Coefficient42 As Double
    Public Property Coefficient43 As Double
    Public Property Coefficient44 As Double
    Public Property Coefficient45 As Double
    Public Property Coefficient46 As Double
    Public Property Coefficient47 As Double
    Public Property Coefficient48 As Double
    Public Property Coefficient49 As Double
    Public Property Coefficient50 As Double
    Public Property Coefficient51 As Double
    Public Property Coefficient52 As Double
    Public Property Coefficient53 As Double
    Public Property Coefficient54 As Double
    Public Property Coefficient55 As Double
    Public Property Coefficient56 As Double
    Public Property Coefficient57 As Double
    Public Property Coefficient58 As Double
    Public Property Coefficient59 As Double
    Public Property Coefficient60 As Double
    Public Property Coefficient61 As Double
    Public Property Coefficient62 As Double
    Public Property Coefficient63 As Double
    Public Property Coefficient64 As Double
    Public Property Coefficient65 As Double
    Public Property Coefficient66 As Double
    Public Property Coefficient67 As Double
    Public Property Coefficient68 As Double
    Public Property Coefficient69 As Double
    Public Property Coefficient70 As Double
    Public Property Coefficient71 As Double
    Public Property Coefficient72 As Double
    Public Property Coefficient73 As Double
    Public Property Coefficient74 As Double
    Public Property Coefficient75 As Double
    Public Property Coefficient76 As Double
    Public Property Coefficient77 As Double
    Public Property Coefficient78 As Double
    Public Property Coefficient79 As Double
    Public Property Coefficient80 As Double
    Public Property Coefficient81 As Double
    Public Property Coefficient82 As Double

    ''' <summary>
    ''' The last six properties follow the blank line but are declared exactly like the others, with
    ''' the same type, access and zero default.
    ''' </summary>
    Public Property Coefficient83 As Double
    Public Property Coefficient84 As Double
    Public Property Coefficient85 As Double
    Public Property Coefficient86 As Double
    Public Property Coefficient87 As Double
    Public Property Coefficient88 As Double

End Module
