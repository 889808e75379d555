' Stand-in for the Toggle ActiveX control (AxTOGGLELib.AxToggle): a lamp, lit when _Value is True.
Namespace AxTOGGLELib
    Public Class AxToggle
        Inherits StandIns.OcxStandIn

        Private state As Boolean

        Public Property _Value As Boolean
            Get
                Return state
            End Get
            Set(ByVal v As Boolean)
                state = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim side As Integer = Math.Max(1, Math.Min(Width, Height) - 2)
            Using brush As New SolidBrush(If(state, Color.Lime, Color.DarkGreen))
                e.Graphics.FillEllipse(brush, (Width - side) \ 2, (Height - side) \ 2, side, side)
            End Using
        End Sub
    End Class
End Namespace
