''' <summary>
''' Drives one state change end to end: log in with the first passkey, connect, choose Perform
''' Battery Check on the profile panel, send it, and wait for the active state label to follow.
''' </summary>
Public Class ChargerStateTests
    <Fact>
    Public Sub SetNewState_ChargerStartsABatteryCheck()
        Program.Start()
        Program.LogIn(Settings.passkey1)
        Program.Connect()
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.Profile_SetNewChargerState.SelectedItem = "Perform Battery Check"
                        Program.Home.Profile_NewChargerState.PerformClick()
                    End Sub)
        ' If the wait times out, the label's current text becomes the failure message.
        Assert.True(Program.WaitFor(Function() Program.Home.ActiveState.Text = "Checking Battery..."), Program.Run(Function() Program.Home.ActiveState.Text))
    End Sub
End Class
