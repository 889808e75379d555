' Stand-in for the LGauge ActiveX control (AxLGAUGELib.AxLGauge): a linear gauge with one pointer,
' one caption and one band; the scale grows to take in the band and the pointer.
Namespace AxLGAUGELib
    Public Class AxLGauge
        Inherits StandIns.OcxStandIn

        Private pointer As Double
        Private caption_text As String = ""
        Private band_from As Double
        Private band_to As Double
        Private digital As Boolean = True

        Public Property PointerID As Integer
        Public Property CaptionID As Integer
        Public Property BandID As Integer

        Public Property PointerValue As Double
            Get
                Return pointer
            End Get
            Set(ByVal v As Double)
                pointer = v
                Invalidate()
            End Set
        End Property

        Public Property PointerDigital As Boolean
            Get
                Return digital
            End Get
            Set(ByVal v As Boolean)
                digital = v
                Invalidate()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return caption_text
            End Get
            Set(ByVal v As String)
                caption_text = v
                Invalidate()
            End Set
        End Property

        Public Property BandStart As Double
            Get
                Return band_from
            End Get
            Set(ByVal v As Double)
                band_from = v
                Invalidate()
            End Set
        End Property

        Public Property BandStop As Double
            Get
                Return band_to
            End Get
            Set(ByVal v As Double)
                band_to = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim low As Double = Math.Min(0, Math.Min(band_from, pointer))
            Dim high As Double = Math.Ceiling(Math.Max(100, Math.Max(band_to, pointer)) / 100) * 100
            Dim bar As New Rectangle(4, Height \ 2 - 4, Math.Max(1, Width - 8), 8)
            Dim x = Function(v As Double) CInt(bar.X + bar.Width * (v - low) / (high - low))
            e.Graphics.FillRectangle(Brushes.DimGray, bar)
            e.Graphics.FillRectangle(Brushes.SteelBlue, x(band_from), bar.Y, Math.Max(0, x(band_to) - x(band_from)), bar.Height)
            e.Graphics.FillRectangle(New SolidBrush(ForeColor), x(low), bar.Y + 2, Math.Max(0, x(pointer) - x(low)), bar.Height - 4)
            DrawCentred(e.Graphics, caption_text, New Rectangle(0, 0, Width, Height \ 2 - 4))
            If digital Then DrawCentred(e.Graphics, Math.Round(pointer, 1).ToString, New Rectangle(0, Height \ 2 + 4, Width, Height \ 2 - 4))
        End Sub
    End Class
End Namespace
