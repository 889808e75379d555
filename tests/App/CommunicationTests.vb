''' <summary>
''' Checks the communication panel against a live connection, taking snapshots of its labels through
''' Program.Run before and after each click. Pause is proved by the send counter holding still for a
''' second, and Continue by the counter climbing past the paused value. Disconnect is proved the
''' same way once the communications worker is idle. The last connect runs after a pause and a
''' disconnect, so it would fail if the pause outlived the connection.
''' </summary>
Public Class CommunicationTests
    ' Communication panel: the last exchange shown, Pause stops the traffic and Continue starts it
    ' again, Reset Counters zeroes the counts, Disconnect ends the connection.
    <Fact>
    Public Sub CommunicationPanel_PauseContinueResetDisconnect()
        Program.Start()
        Program.Connect()
        Dim home = Program.Home
        Program.PauseAndWait()
        ' All five texts are read in one call, so they come from the same paused moment; index 1,
        ' the send count, is compared again after the sleep.
        Dim paused = Program.Run(Function() New String() {home.Communication_Pause.Text, home.SEND.Text, home.TXOut.Text, home.RXIn.Text, home.ReceiveLength.Text})
        Threading.Thread.Sleep(1000)
        Assert.Equal(paused(1), Program.Run(Function() home.SEND.Text))
        Assert.Equal("Continue", paused(0))
        Assert.StartsWith(paused(2), paused(3))
        ' The length label must equal the number of space-separated tokens in the received text,
        ' e.g. "100 3 0 0 0 10" gives "6".
        Assert.Equal(paused(3).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length.ToString, paused(4))

        Program.Run(Sub() home.Communication_Pause.PerformClick())
        Assert.True(Program.WaitFor(Function() CInt(home.SEND.Text) > CInt(paused(1)) + 2))
        Dim counts = Program.Run(Function()
                                     home.Communication_CountersReset.PerformClick()
                                     Return home.SEND.Text & " " & home.RECEIVE.Text
                                 End Function)
        Assert.Equal("0 0", counts)

        Program.Run(Sub() home.Communication_Disconnect.PerformClick())
        Assert.True(Program.WaitFor(Function() Not home.MainCommunications.IsBusy))
        ' The send count is taken once the worker has stopped, and it must be unchanged a second
        ' later.
        Dim sent = Program.Run(Function() home.SEND.Text)
        Threading.Thread.Sleep(1000)
        Assert.Equal(New Object() {sent, "Disconnected", True, False},
                     Program.Run(Function() New Object() {home.SEND.Text, home.Messagebox_ConnectionStatus.Text, home.ScanNetwork.Visible, home.ChargerDashboard1.Visible}))

        ' A disconnect while paused leaves the next connection free to poll.
        Program.Connect()
        Program.PauseAndWait()
        Program.Disconnect()
        Program.Connect()
    End Sub
End Class
