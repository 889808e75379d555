Public Class ProfileTests
    <Fact>
    Public Sub UpdateCharger_WritesTheSelectedProfile()
        Program.Start(Sub(folder) File.WriteAllText(Path.Combine(folder, "CustomProfiles.txt"), "USER@Mine@270@286@245@90@215@305@12" & Environment.NewLine))
        Program.Login("PASSKEY1_PLACEHOLDER")
        Program.Connect()
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.CustomProfileList.SelectedItem = "Mine"
                        Program.Home.CustomProfile_Upload.PerformClick()
                    End Sub)
        Assert.True(Program.WaitFor(Function() Program.Home.CustomProfile_Upload.Enabled), "the profile was not written")

        Program.Start()
        Program.Connect()
        Dim shown = Program.Run(Function() {Program.Home.ActiveFloat, Program.Home.ActiveBoost, Program.Home.ActiveBoostInitiate, Program.Home.ActiveBoostTimer, Program.Home.ActiveLow, Program.Home.ActiveHigh, Program.Home.ActiveCellCount}.Select(Function(l) l.Text).ToArray)
        Assert.Equal({"27.0", "28.6", "24.5", "90", "21.5", "30.5", "12"}, shown)
    End Sub
End Class
