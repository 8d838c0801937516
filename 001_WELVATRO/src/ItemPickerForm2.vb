' Declares an empty class, with strict typing and explicit variable declarations enforced.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Public Class ItemPickerForm2
End Class
