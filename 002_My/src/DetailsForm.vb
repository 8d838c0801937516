' Declares DetailsForm as a public class with no members.
Imports WELVATRO
Imports System.Windows.Forms

Public Class DetailsForm

End Class
