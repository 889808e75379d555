' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks): a
' ShapeContainer that paints the rectangle shapes given to it. The real container covers its
' parent but hides nothing behind it; Mono has no such see-through control, so this one stays out
' of sight and paints its shapes on its parent's background instead, under the parent's controls.
' Otherwise a form-sized container hides every panel sent behind it (Home's dashboard).
Namespace Microsoft.VisualBasic.PowerPacks
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public Enum FillGradientStyle
        None = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public MustOverride Sub Paint(ByVal g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property BackColor As Color
        Public Property FillColor As Color
        Public Property FillGradientColor As Color
        Public Property FillGradientStyle As FillGradientStyle
        Public Property FillStyle As FillStyle

        Public Overrides Sub Paint(ByVal g As Graphics)
            Dim area As New Rectangle(Location, Size)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            If FillStyle = FillStyle.Solid Then
                Using brush As New SolidBrush(FillColor)
                    g.FillRectangle(brush, area)
                End Using
            End If
            If FillGradientStyle = FillGradientStyle.Vertical Then
                Using brush As New Drawing2D.LinearGradientBrush(area, FillColor, FillGradientColor, Drawing2D.LinearGradientMode.Vertical)
                    g.FillRectangle(brush, area)
                End Using
            End If
            g.DrawRectangle(Pens.Black, area)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection
        Private painted As Control

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If painted IsNot Nothing Then RemoveHandler painted.Paint, AddressOf PaintOnParent
            painted = Parent
            If painted IsNot Nothing Then AddHandler painted.Paint, AddressOf PaintOnParent
        End Sub

        Private Sub PaintOnParent(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In Shapes
                s.Paint(e.Graphics)
            Next
            e.Graphics.TranslateTransform(-Left, -Top)
        End Sub
    End Class
End Namespace
