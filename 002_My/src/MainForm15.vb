Imports MapWinGIS
Imports System.Drawing.Drawing2D

Imports WinFormAnimation

Partial Public Class MainForm15

End Class
