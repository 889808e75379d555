' Stand-in for the Strip chart ActiveX control (AxSTRIPLib.AxStrip): a strip chart of the points
' added to each channel, showing the last XSpan of x, each channel on its own scale. A click puts the
' cursor at that x and raises CursorChange.
Namespace AxSTRIPLib
    Public Class _DStripEvents_CursorChangeEvent
    End Class

    Public Delegate Sub _DStripEvents_CursorChangeEventHandler(ByVal sender As Object, ByVal e As _DStripEvents_CursorChangeEvent)

    Public Class AxStrip
        Inherits StandIns.OcxStandIn

        Private Shared ReadOnly ChannelColours As Color() = {Color.Yellow, Color.Cyan, Color.Magenta, Color.White}
        ' Points are kept in Double: x is an OLE date (about 46000 days), which a Single only
        ' resolves to some minutes.
        Private ReadOnly channels As New Dictionary(Of Integer, List(Of KeyValuePair(Of Double, Double)))
        Private span As Double = 1

        Public Event CursorChange As _DStripEvents_CursorChangeEventHandler

        Public Property MaxBufferSize As Integer = 100000
        Public ReadOnly Property CursorX As Double

        Public Property XSpan As Double
            Get
                Return span
            End Get
            Set(ByVal v As Double)
                span = v
                Invalidate()
            End Set
        End Property

        Public Sub AddXY(ByVal channel As Integer, ByVal x As Double, ByVal y As Double)
            If Not channels.ContainsKey(channel) Then channels(channel) = New List(Of KeyValuePair(Of Double, Double))
            Dim points As List(Of KeyValuePair(Of Double, Double)) = channels(channel)
            points.Add(New KeyValuePair(Of Double, Double)(x, y))
            If points.Count > MaxBufferSize Then points.RemoveRange(0, points.Count - MaxBufferSize)
            Invalidate()
        End Sub

        Public Sub ClearAll()
            channels.Clear()
            Invalidate()
        End Sub

        ''' <summary>The y of the channel's point nearest the cursor, 0 when it has none.</summary>
        Public Function CursorValue(ByVal channel As Integer) As Double
            If Not channels.ContainsKey(channel) OrElse channels(channel).Count = 0 Then Return 0
            Dim nearest As KeyValuePair(Of Double, Double) = channels(channel)(0)
            For Each p As KeyValuePair(Of Double, Double) In channels(channel)
                If Math.Abs(p.Key - _CursorX) < Math.Abs(nearest.Key - _CursorX) Then nearest = p
            Next
            Return nearest.Value
        End Function

        Private ReadOnly Property LastX As Double
            Get
                Dim last As Double = 0
                For Each points As List(Of KeyValuePair(Of Double, Double)) In channels.Values
                    If points.Count > 0 Then last = Math.Max(last, points(points.Count - 1).Key)
                Next
                Return last
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim right As Double = LastX
            For Each channel As KeyValuePair(Of Integer, List(Of KeyValuePair(Of Double, Double))) In channels
                Dim top As Double = 1
                For Each p As KeyValuePair(Of Double, Double) In channel.Value
                    top = Math.Max(top, p.Value)
                Next
                Dim screen As New List(Of PointF)
                For Each p As KeyValuePair(Of Double, Double) In channel.Value
                    If p.Key >= right - span Then screen.Add(New PointF(CSng((Width - 1) * (1 - (right - p.Key) / span)), CSng((Height - 2) * (1 - p.Value / top) + 1)))
                Next
                If screen.Count > 1 Then e.Graphics.DrawLines(New Pen(ChannelColours(channel.Key Mod ChannelColours.Length)), screen.ToArray)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            _CursorX = LastX - span * (1 - e.X / Math.Max(1, Width))
            RaiseEvent CursorChange(Me, New _DStripEvents_CursorChangeEvent)
        End Sub
    End Class
End Namespace
