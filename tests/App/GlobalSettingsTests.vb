''' <summary>
''' Writes global settings from the charger settings panel and proves them by restarting and
''' reconnecting, so the values are read back from the charger rather than from the screen. A write
''' counts as finished when the upload button is enabled again. The second test power cycles the
''' charger just before writing, so the first frames go unanswered and must be retried.
''' </summary>
Public Class GlobalSettingsTests
    <Fact>
    Public Sub DownloadToCharger_WritesTheSettingsAndKeepsTheProfile()
        Program.Start()
        Program.LogIn(Settings.passkey2)
        Program.Connect()
        ' The alarm levels are captured before the write and compared after reconnecting, because
        ' writing settings must leave the profile unchanged.
        Dim alarms = Program.Run(Function() {Program.Home.ActiveLow.Text, Program.Home.ActiveHigh.Text})
        Program.Run(Sub()
                        Program.Home.Panel_ChargerSettings.PerformClick()
                        Program.Home.NewILimit.Value = 4.5D
                        Program.Home.NewInput1Action.SelectedItem = "Float Mode"
                        Program.Home.GlobalSettingsUpload.PerformClick()
                    End Sub)
        Assert.True(Program.WaitFor(Function() Program.Home.GlobalSettingsUpload.Enabled), "the settings were not written")

        Program.Start()
        Program.Connect()
        ' After the restart, both the current and the new input action read Float Mode, so the
        ' new-value controls are filled from the charger's value.
        Assert.Equal({"4.5 Amps", "Float Mode", "Float Mode"}, Program.Run(Function() {Program.Home.CurrentILimit.Text, Program.Home.CurrentInput1Action.Text, Program.Home.NewInput1Action.Text}))
        Assert.Equal(4.5D, Program.Run(Function() Program.Home.NewILimit.Value))
        Assert.Equal(alarms, Program.Run(Function() {Program.Home.ActiveLow.Text, Program.Home.ActiveHigh.Text}))
    End Sub

    <Fact>
    Public Sub DownloadToCharger_AWriteLeftUnansweredIsSentAgain()
        Program.Start()
        Program.LogIn(Settings.passkey2)
        Using Program.KeepCharger()
            Program.Connect()
            ' Switched off and on, the charger answers no frame for the seconds its bootloader waits.
            Program.PowerCycleCharger()
            Program.Run(Sub()
                            Program.Home.Panel_ChargerSettings.PerformClick()
                            Program.Home.NewILimit.Value = 3.5D
                            Program.Home.GlobalSettingsUpload.PerformClick()
                        End Sub)
            ' A wait limit of 30 leaves room for the writes that go unanswered after the power
            ' cycle.
            Assert.True(Program.WaitFor(Function() Program.Home.GlobalSettingsUpload.Enabled, 30), "the settings were not written")

            Program.Start()
            Program.Connect()
            Assert.Equal("3.5 Amps", Program.Run(Function() Program.Home.CurrentILimit.Text))
        End Using
    End Sub
End Class
