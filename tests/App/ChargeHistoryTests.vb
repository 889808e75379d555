''' <summary>
''' Talks to the charger directly, after Program.PauseAndWait, to read its last 15 boost bytes and
''' to set a boost counter Home has not yet seen. It then checks that Refresh brings both into the
''' panel's counter and bar chart. After Reset it checks Home's counters and pie, then reads the
''' charger's own values again to confirm they were cleared there too.
''' </summary>
Public Class ChargeHistoryTests
    ' Charge History panel (manager login): the bars are the charger's last 15 boosts, Refresh
    ' shows what the charger holds now, Reset clears the counters in Home and in the charger.
    <Fact>
    Public Sub ChargeHistory_RefreshShowsAndResetClearsTheChargersCounters()
        Program.Start()
        Dim home = Program.Home
        Program.LogIn(Settings.passkey2)
        Program.Connect()
        Program.PauseAndWait()
        Dim boosts = Program.Charger({100, 3, &HA5, 29, 0, 8}, 16).Take(15).ToArray()
        ' Adding 5 modulo 200 always gives a value different from the one read (198 becomes 3), so
        ' the counter Refresh shows can only come from a fresh read. The result stays below 200,
        ' so CByte always fits.
        Dim count = CByte((Program.Charger({100, 3, &HA5, 90, 0, 1}, 2)(0) + 5) Mod 200)
        Program.Charger({100, 90, 0, 0, 0, 2, count, 0, 0, 0})   ' boost counter set in the charger alone
        Program.Run(Sub()
                        home.Communication_Pause.PerformClick()
                        home.Panel_chargehistory.PerformClick()
                        home.charge_times_chart.PerformClick()
                        home.ChargeHistory_Refresh.PerformClick()
                    End Sub)
        Assert.True(Program.WaitFor(Function() home.history_boostcounter.Value = count))
        Dim bars = Program.Run(Function()
                                   Dim points = home.zg2.GraphPane.CurveList(0).Points
                                   Return Enumerable.Range(0, points.Count).Select(Function(i) points(i).Y).ToArray()
                               End Function)
        ' Each byte becomes a bar of ten times its value (12 gives 120), except 255, which is
        ' drawn as 0.
        Assert.Equal(boosts.Select(Function(b) If(b = 255, 0.0, b * 10.0)), bars)
        ' The chart's window sits in its panel's window, where the panel places it.
        Assert.Equal(Program.Run(Function() home.ChargeHistoryPanel.PointToScreen(home.zg2.Location)),
                     Program.Run(Function() home.zg2.PointToScreen(Drawing.Point.Empty)))

        Program.Run(Sub() home.ChargeHistory_Reset.PerformClick())
        ' Reset counts as finished once its button is enabled again.
        Assert.True(Program.WaitFor(Function() home.ChargeHistory_Reset.Enabled))
        Dim shown = Program.Run(Function() New Double() {home.history_boostcounter.Value, home.history_acfailurescounter.Value,
                                    home.history_ac_days.Value + home.history_ac_hours.Value + home.history_ac_mins.Value,
                                    home.history_battmissing_days.Value + home.history_battmissing_hours.Value + home.history_battmissing_mins.Value,
                                    home.history_boost_days.Value + home.history_boost_hours.Value + home.history_boost_mins.Value,
                                    home.history_float_days.Value + home.history_float_hours.Value,
                                    home.zg1.GraphPane.CurveList.Cast(Of ZedGraph.PieItem).Sum(Function(slice) slice.Value)})
        ' The six counter sums must be exactly 0. The pie total is allowed up to 1, since float
        ' minutes may already have counted again.
        Assert.Equal(New Double() {0, 0, 0, 0, 0, 0}, shown.Take(6))
        Assert.InRange(shown(6), 0, 1)
        ' Communication is paused again before the charger is read directly. The three reads of
        ' 16, 8 and 4 values are concatenated in that order, so index 0 is the first value of the
        ' first read.
        Program.PauseAndWait()
        Dim counters = Program.Charger({100, 3, &HA5, 70, 0, 8}, 16) _
            .Concat(Program.Charger({100, 3, &HA5, 90, 0, 4}, 8)).Concat(Program.Charger({100, 3, &HA5, 46, 0, 2}, 4)).ToArray()
        Assert.InRange(counters(0), 0, 1)   ' float minutes go on counting
        Assert.All(counters.Skip(1), Sub(b) Assert.Equal(0, b))
    End Sub
End Class
