' Stand-in for the GSlider ActiveX control (AxSLIDERLib.AxGSlider): a vertical slider from 0 to
' 1023. Clicking or dragging with the mouse moves it and raises Slide.
Namespace AxSLIDERLib
    Public Class AxGSlider
        Inherits StandIns.OcxStandIn

        Private Const Maximum As Double = 1023
        Private position As Double

        Public Event Slide As EventHandler

        Public Property Value As Double
            Get
                Return position
            End Get
            Set(ByVal v As Double)
                position = Math.Max(0, Math.Min(Maximum, v))
                Invalidate()
            End Set
        End Property

        Public Property _Value As Double
            Get
                Return Value
            End Get
            Set(ByVal v As Double)
                Value = v
            End Set
        End Property

        Private ReadOnly Property Track As Rectangle
            Get
                Return New Rectangle(Width \ 2 - 3, 10, 6, Math.Max(1, Height - 40))
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim t As Rectangle = Track
            e.Graphics.FillRectangle(Brushes.Gray, t)
            Dim y As Integer = CInt(t.Bottom - t.Height * position / Maximum)
            e.Graphics.FillRectangle(Brushes.Silver, t.X - 12, y - 4, t.Width + 24, 8)
            DrawCentred(e.Graphics, CInt(position).ToString, New Rectangle(0, Height - 28, Width, 28))
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            MoveTo(e.Y)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then MoveTo(e.Y)
        End Sub

        Private Sub MoveTo(ByVal y As Integer)
            Dim t As Rectangle = Track
            Value = Math.Round(Maximum * (t.Bottom - y) / t.Height)
            RaiseEvent Slide(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
