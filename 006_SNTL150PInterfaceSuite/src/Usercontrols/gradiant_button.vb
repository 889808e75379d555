' A custom-painted Windows Forms button that fills its client area with a vertical two-colour
' gradient and draws its text on top with a gradient brush. Each appearance property stores its
' value and calls Invalidate, so the next OnPaint picks up the change. The mouse enter and leave
' handlers set a hover flag. The mouse down and up handlers, and Space key down and up, set a
' pressed flag. OnPaint reads Enabled and both flags. From them it picks the normal, hover or
' disabled fill. It also picks an Etched or Bump border and nudges the text 2 pixels down and
' right while pressed.
Namespace Usercontrols
Public Class gradiant_button

#Region " Declarations "

    Private _OutlineColor As Color = Color.White
    ''' <summary>
    ''' Each colour pair is used only by OnPaint: the plain field is the top colour of a vertical
    ''' gradient and the _Gradiant field is the bottom colour.
    ''' </summary>
    Private _FillColor As Color = Color.Gray
    Private _FillColor_Gradiant As Color = Color.SteelBlue
    Private _FillColorDisabled As Color = Color.LightGray
    Private _FillColorDisabled_Gradiant As Color = Color.Gray
    Private _FillColorHover As Color = Color.Beige
    Private _FillColorHover_Gradiant As Color = Color.Beige
    Private _TextColor As Color = Color.Black
    Private _TextColor_Gradiant As Color = Color.Black
    Private _HasBorder As Boolean = False
    ''' <summary>
    ''' True from mouse enter until mouse leave; while Enabled it selects the hover gradient instead
    ''' of the normal fill.
    ''' </summary>
    Private SwapMouse As Boolean = False
    ''' <summary>
    ''' Set by any mouse button going down (the button is not checked) or by Space being held;
    ''' OnPaint then offsets the text by 2 pixels and uses a Bump border.
    ''' </summary>
    Private DownMouse As Boolean = False
    Private HasFocus As Boolean = False
    ''' <summary>
    ''' When False the text starts near the left edge (x = 2, or 4 while pressed) instead of being
    ''' centred horizontally; vertical centring applies either way.
    ''' </summary>
    Private _CentreAlignment As Boolean = False

#End Region

#Region " Control Specific Properties "

    Public Property FillColor As Color
        Get
            Return _FillColor
        End Get
        Set(ByVal value As Color)
            _FillColor = value
            Invalidate()
        End Set
    End Property

    Public Property FillColor_Gradiant As Color
        Get
            Return _FillColor_Gradiant
        End Get
        Set(ByVal value As Color)
            _FillColor_Gradiant = value
            Invalidate()
        End Set
    End Property

    Public Property FillColorDisabled As Color
        Get
            Return _FillColorDisabled
        End Get
        Set(ByVal value As Color)
            _FillColorDisabled = value
            Invalidate()
        End Set
    End Property

    Public Property FillColorDisabled_Gradiant As Color
        Get
            Return _FillColorDisabled_Gradiant
        End Get
        Set(ByVal value As Color)
            _FillColorDisabled_Gradiant = value
            Invalidate()
        End Set
    End Property

    Public Property FillColorHover As Color
        Get
            Return _FillColorHover
        End Get
        Set(ByVal value As Color)
            _FillColorHover = value
            Invalidate()
        End Set
    End Property

    Public Property FillColorHover_Gradiant As Color
        Get
            Return _FillColorHover_Gradiant
        End Get
        Set(ByVal value As Color)
            _FillColorHover_Gradiant = value
            Invalidate()
        End Set
    End Property

    Public Property TextColor As Color
        Get
            Return _TextColor
        End Get
        Set(ByVal value As Color)
            _TextColor = value
            Invalidate()
        End Set
    End Property

    Public Property TextColor_Gradiant As Color
        Get
            Return _TextColor_Gradiant
        End Get
        Set(ByVal value As Color)
            _TextColor_Gradiant = value
            Invalidate()
        End Set
    End Property

    Public Property HasBorder As Boolean
        Get
            Return _HasBorder
        End Get
        Set(ByVal value As Boolean)
            _HasBorder = value
            Invalidate()
        End Set
    End Property

    Public Property CentreAlignment As Boolean
        Get
            Return _CentreAlignment
        End Get
        Set(ByVal value As Boolean)
            _CentreAlignment = value
            Invalidate()
        End Set
    End Property

#End Region

#Region " Control "

    Public Sub New()

        InitializeComponent()

        ' Together with DoubleBuffer, all drawing happens in one buffered WM_PAINT pass, so the
        ' fill and text do not flicker separately.
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        ' The gradients span y = 0 to Height, so a resize must repaint the whole control rather
        ' than only the newly exposed strip.
        SetStyle(ControlStyles.ResizeRedraw, True)

    End Sub

    ''' <summary>
    ''' Paints in a fixed order: fill, then optional 3D border, then text, so border and text always
    ''' sit on top of the background.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim TextDrawing As Brush
        Dim DrawBrush As Brush
        Dim DrawBrush_Over As Brush
        Dim DrawBrushDisabled As Brush
        Dim TextSize As SizeF
        Dim point_1 As Point
        Dim point_2 As Point

        ' Draw the various visuals.

        point_1 = New Point(0, 0)
        point_2 = New Point(0, Height)
        ' All four gradients run from y = 0 (first colour) down to y = Height (second colour),
        ' whatever the point variable names suggest.
        DrawBrush_Over = New System.Drawing.Drawing2D.LinearGradientBrush(point_1, point_2, FillColorHover, FillColorHover_Gradiant)

        point_2 = New Point(0, 0)
        point_1 = New Point(0, Height)
        DrawBrush = New System.Drawing.Drawing2D.LinearGradientBrush(point_2, point_1, _FillColor, _FillColor_Gradiant)

        point_2 = New Point(0, 0)
        point_1 = New Point(0, Height)
        TextDrawing = New System.Drawing.Drawing2D.LinearGradientBrush(point_2, point_1, _TextColor, _TextColor_Gradiant)

        point_2 = New Point(0, 0)
        point_1 = New Point(0, Height)
        DrawBrushDisabled = New System.Drawing.Drawing2D.LinearGradientBrush(point_2, point_1, _FillColorDisabled, _FillColorDisabled_Gradiant)

        ' Disabled wins over hover: a disabled control shows the disabled gradient even with the
        ' pointer over it.
        If Enabled Then
            If SwapMouse Then
                e.Graphics.FillRectangle(DrawBrush_Over, ClientRectangle)
            Else
                e.Graphics.FillRectangle(DrawBrush, ClientRectangle)
            End If
        Else
            e.Graphics.FillRectangle(DrawBrushDisabled, ClientRectangle)
        End If

        ' The measured size drives vertical centring in every branch and horizontal centring when
        ' CentreAlignment is set.
        TextSize = e.Graphics.MeasureString(Text, Font)

        ' The pressed look needs both a held press and Enabled; pressing a disabled control falls
        ' through to the normal layout.
        If DownMouse And Enabled Then
            If _HasBorder Then
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Bump)
            End If
            If _CentreAlignment Then
                ' Example: Width 100, Height 25, text 40 x 15 gives x = 50 - 20 + 2 = 32 and y =
                ' 12 - 8 + 2 = 6; Convert.ToInt32 rounds halves to even, so 12.5 becomes 12 and
                ' 7.5 becomes 8.
                e.Graphics.DrawString(Text, Font, TextDrawing, Convert.ToInt32(Width / 2) - Convert.ToInt32(TextSize.Width / 2) + 2, Convert.ToInt32(Height / 2) - Convert.ToInt32(TextSize.Height / 2) + 2)
            End If
            If _CentreAlignment = False Then
                e.Graphics.DrawString(Text, Font, TextDrawing, 4, Convert.ToInt32(Height / 2) - Convert.ToInt32(TextSize.Height / 2) + 2)
            End If
        Else
            If _HasBorder Then
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Etched)
            End If
            If _CentreAlignment Then
                e.Graphics.DrawString(Text, Font, TextDrawing, Convert.ToInt32(Width / 2) - Convert.ToInt32(TextSize.Width / 2), Convert.ToInt32(Height / 2) - Convert.ToInt32(TextSize.Height / 2))
            End If
            If _CentreAlignment = False Then
                e.Graphics.DrawString(Text, Font, TextDrawing, 2, Convert.ToInt32(Height / 2) - Convert.ToInt32(TextSize.Height / 2))
            End If
        End If


        ' New brushes are built on every paint, so each is disposed here to release its GDI+
        ' resources before the next paint.
        DrawBrush_Over.Dispose()
        DrawBrush.Dispose()
        TextDrawing.Dispose()
        DrawBrushDisabled.Dispose()

    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)

        SwapMouse = False
        Invalidate()

        ' The base handler receives a fresh EventArgs rather than e, so MouseLeave subscribers get
        ' an empty argument object.
        MyBase.OnMouseLeave(New EventArgs())

    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)

        SwapMouse = True
        Invalidate()

        MyBase.OnMouseEnter(New EventArgs())

    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)

        DownMouse = True
        Invalidate()

        MyBase.OnMouseDown(e)

    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)

        DownMouse = False
        Invalidate()

        MyBase.OnMouseUp(e)

    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)

        HasFocus = True
        Invalidate()

    End Sub

    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)

        HasFocus = False
        Invalidate()

    End Sub

    ''' <summary>
    ''' Only Space sets the pressed state and reaches the base handler, so KeyDown subscribers are
    ''' raised for Space alone.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal kevent As System.Windows.Forms.KeyEventArgs)

        If kevent.KeyCode = Keys.Space Then
            DownMouse = True
            Invalidate()
            MyBase.OnKeyDown(kevent)
        End If

    End Sub

    Protected Overrides Sub OnKeyUp(ByVal kevent As System.Windows.Forms.KeyEventArgs)

        ' Mirrors OnKeyDown: releasing Space clears the pressed look, and other keys never reach
        ' the base KeyUp handler.
        If kevent.KeyCode = Keys.Space Then
            DownMouse = False
            Invalidate()
            MyBase.OnKeyUp(kevent)
        End If

    End Sub

#End Region

End Class
End Namespace
