' Stand-in base for the ActiveX controls of the program's forms (NumLED, Toggle, AGauge, GSlider,
' LGauge, Strip). No COM here, and an AxHost hangs Form.Show under Mono, so each stand-in is a plain
' Control that keeps the OcxState the designer gives it, takes ISupportInitialize, and paints its
' value plainly.
Namespace StandIns
    Public MustInherit Class OcxStandIn
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Black
            ForeColor = Color.Lime
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Draws text centred in the control.</summary>
        Protected Sub DrawCentred(ByVal g As Graphics, ByVal text As String, ByVal area As Rectangle)
            Using brush As New SolidBrush(ForeColor)
                Dim format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawString(text, Font, brush, area, format)
            End Using
        End Sub
    End Class
End Namespace
