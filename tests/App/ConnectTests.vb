Public Class ConnectTests
    <Fact>
    Public Sub ScanAndConnect_ReadsTheChargersSettings()
        Program.Start()
        Program.Connect()
        Assert.Equal("Connected to Charger at 100", Program.Run(Function() Program.Home.Messagebox_ConnectionStatus.Text))
    End Sub
End Class
