''' <summary>
''' Declares the form class, whose body here holds no members.
''' </summary>
Public Class ItemPickerForm
End Class
