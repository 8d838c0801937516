' Stand-in for the CircularProgressBar control (CircularProgressBar.CircularProgressBar): draws the
' share Value/Maximum as an arc.
Imports System.Windows.Forms

Namespace CircularProgressBar
    Public Class CircularProgressBar
        Inherits Control

        Private _maximum As Integer = 100
        Private _value As Integer

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                Invalidate()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                ' Any value is accepted and the arc clamps it to 0 through Maximum, unlike the
                ' library control, a ProgressBar, which throws outside Minimum to Maximum.
                _value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim side = Math.Min(Width, Height) - 8
            If side <= 0 Then Return
            Dim r As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            Using back As New Pen(Color.LightGray, 6), fore As New Pen(Color.DodgerBlue, 6)
                e.Graphics.DrawEllipse(back, r)
                If _maximum > 0 Then e.Graphics.DrawArc(fore, r, -90, CSng(360 * Math.Min(1, Math.Max(0, _value / _maximum))))
            End Using
        End Sub
    End Class
End Namespace
