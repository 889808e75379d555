Public Class LogTests
    <Fact>
    Public Sub SerialLogSwitchedOff_StaysOffAfterRestart()
        Program.Start()
        Program.Run(Sub()
                        Program.Home.SLG_Enabled.Checked = True
                        Program.Home.SLG_Enabled.Checked = False
                    End Sub)
        Program.Start()
        Assert.False(Program.Run(Function() Program.Home.SLG_Enabled.Checked))
    End Sub
End Class
