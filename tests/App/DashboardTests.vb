Public Class DashboardTests
    ' The live dashboard above every panel: seen where it sits, and showing what the charger holds
    ' at the last refresh before a pause.
    <Fact>
    Public Sub Dashboard_ShowsTheChargersLiveValues()
        Program.Start()
        Dim name = Program.Charger({100, 3, &HA5, 235, 0, 10}, 20)
        Program.Connect()
        ' A charger just started by an earlier test settles in float first.
        Assert.True(Program.WaitFor(Function() Program.Home.ActiveState.Text = "Float Mode", 30))
        Program.PauseAndWait()
        Dim r = Program.Charger({100, 3, 0, 0, 0, 10}, 20)   ' R0-R9
        Dim shown = Program.Run(Function()
                                    Dim home = Program.Home
                                    Dim board = home.ChargerDashboard1
                                    Dim centre As New Drawing.Point(board.Left + board.Width \ 2, board.Top + board.Height \ 2)
                                    Return New Object() {home.GetChildAtPoint(centre, GetChildAtPointSkip.Invisible) Is board,
                                        home.ActiveState.Text, home.ChargerVolts.NeedleValue, home.ChargerAmps.NeedleValue,
                                        home.ActiveOutputOnState._Value, home.ActiveRelayState._Value, home.connection_splashscreen.Text,
                                        home.chargerstatus(r(4))}
                                End Function)
        Assert.True(CBool(shown(0)), "the dashboard is hidden behind another control")
        Assert.Equal(shown(7), shown(1))
        Assert.InRange(CDbl(shown(2)), (r(0) * 256 + r(1)) / 10 - 0.2, (r(0) * 256 + r(1)) / 10 + 0.2)
        Assert.InRange(CDbl(shown(3)), r(2) / 10 - 0.2, r(2) / 10 + 0.2)
        Assert.Equal(New Object() {(r(3) And 1) <> 0, (r(3) And 2) <> 0, Text.Encoding.ASCII.GetString(name.Where(Function(c) c > 31 AndAlso c < 128).ToArray)}, shown.Skip(4).Take(3).ToArray())
    End Sub
End Class
