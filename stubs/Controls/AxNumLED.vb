' Stand-in for the NumLED ActiveX control (AxNUMLEDLib.AxNumLED, NUMLEDLib.enumDisplayMode): a
' display that shows the number or the text last given to it.
Namespace NUMLEDLib
    Public Enum enumDisplayMode
        NUMERIC_MODE = 0
        ALPHANUMERIC_MODE = 1
    End Enum
End Namespace

Namespace AxNUMLEDLib
    Public Class AxNumLED
        Inherits StandIns.OcxStandIn

        Private number As Double
        Private text_shown As String = ""
        Private mode As NUMLEDLib.enumDisplayMode

        Public Property Value As Double
            Get
                Return number
            End Get
            Set(ByVal v As Double)
                number = v
                DisplayMode = NUMLEDLib.enumDisplayMode.NUMERIC_MODE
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

        Public Property AlphaNumeric As String
            Get
                Return text_shown
            End Get
            Set(ByVal v As String)
                text_shown = v
                DisplayMode = NUMLEDLib.enumDisplayMode.ALPHANUMERIC_MODE
            End Set
        End Property

        Public Property DisplayMode As NUMLEDLib.enumDisplayMode
            Get
                Return mode
            End Get
            Set(ByVal v As NUMLEDLib.enumDisplayMode)
                mode = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            DrawCentred(e.Graphics, If(mode = NUMLEDLib.enumDisplayMode.ALPHANUMERIC_MODE, text_shown, Math.Round(number, 2).ToString), ClientRectangle)
        End Sub
    End Class
End Namespace
