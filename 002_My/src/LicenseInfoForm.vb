' Holds one license action per form instance, typed by the nested enum and starting at None.
Imports System.Windows.Forms

Public Class LicenseInfoForm


    Private selectedAction As LicenseAction = LicenseAction.None

    Public Enum LicenseAction
        ''' <summary>
        ''' Zero is also the default for any unset LicenseAction value, so it reads as None.
        ''' </summary>
        None = 0
        Upgrade = 1
        ContactSupport = 2
    End Enum

End Class
