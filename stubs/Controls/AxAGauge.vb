' Stand-in for the AGauge ActiveX control (AxAGAUGELib.AxAGauge): a round gauge from 0 to 50 with
' needles chosen by NeedleID and an annular band from AnnularStartValue to the top of the scale.
' Dragging with the mouse moves needle 0 and raises Change.
Namespace AxAGAUGELib
    Public Class AxAGauge
        Inherits StandIns.OcxStandIn

        Private Const Maximum As Double = 50
        Private ReadOnly needles As New Dictionary(Of Integer, Double)
        Private band_start As Double = Maximum

        Public Event Change As EventHandler

        Public Property NeedleID As Integer
        Public Property AnnularID As Integer

        Public Property NeedleValue As Double
            Get
                Dim v As Double
                needles.TryGetValue(NeedleID, v)
                Return v
            End Get
            Set(ByVal v As Double)
                needles(NeedleID) = v
                Invalidate()
            End Set
        End Property

        Public Property _NeedleValue As Double
            Get
                Return NeedleValue
            End Get
            Set(ByVal v As Double)
                NeedleValue = v
            End Set
        End Property

        Public Property AnnularStartValue As Double
            Get
                Return band_start
            End Get
            Set(ByVal v As Double)
                band_start = v
                Invalidate()
            End Set
        End Property

        ''' <summary>The scale runs over 270 degrees, from 135 (bottom left) clockwise.</summary>
        Private Function AngleOf(ByVal v As Double) As Double
            Return 135 + 270 * Math.Max(0, Math.Min(Maximum, v)) / Maximum
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim dial As New Rectangle(4, 4, Math.Max(1, Width - 8), Math.Max(1, Height - 8))
            g.DrawArc(Pens.White, dial, 135, 270)
            g.DrawArc(New Pen(Color.Red, 4), dial, CSng(AngleOf(band_start)), CSng(AngleOf(Maximum) - AngleOf(band_start)))
            Dim centre As New PointF(Width / 2.0F, Height / 2.0F)
            For Each needle As KeyValuePair(Of Integer, Double) In needles
                Dim radians As Double = AngleOf(needle.Value) * Math.PI / 180
                Dim tip As New PointF(CSng(centre.X + Math.Cos(radians) * dial.Width / 2), CSng(centre.Y + Math.Sin(radians) * dial.Height / 2))
                g.DrawLine(New Pen(If(needle.Key = 0, Color.Yellow, ForeColor), 2), centre, tip)
            Next
            Dim shown As Double
            needles.TryGetValue(0, shown)
            DrawCentred(g, Math.Round(shown, 1).ToString, New Rectangle(0, Height * 2 \ 3, Width, Height \ 3))
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            MoveNeedle(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then MoveNeedle(e)
        End Sub

        ''' <summary>Puts needle 0 at the mouse's angle and raises Change.</summary>
        Private Sub MoveNeedle(ByVal e As MouseEventArgs)
            Dim degrees As Double = Math.Atan2(e.Y - Height / 2.0, e.X - Width / 2.0) * 180 / Math.PI
            Dim sweep As Double = (degrees - 135 + 720) Mod 360
            If sweep > 270 Then sweep = If(sweep > 315, 0, 270)
            needles(0) = Math.Round(Maximum * sweep / 270, 1)
            Invalidate()
            RaiseEvent Change(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
