''' <summary>
''' Covers custom profiles on the charger profile panel: saving one to CustomProfiles.txt, listing
''' it after a restart, deleting it, refusing a profile that mixes voltages, and writing a chosen
''' profile to the charger. Program.Start accepts an action that is given the new folder, and the
''' tests use it to seed CustomProfiles.txt.
''' </summary>
Public Class ProfileTests
    Private Shared Function ProfileNames() As String()
        ' Items are read as strings so the list can be compared with plain string arrays.
        Return Program.Run(Function() Program.Home.CustomProfileList.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
    End Function

    <Fact>
    Public Sub CustomProfile_SavedListedAfterRestart_Deleted()
        Dim first = Program.Start()
        Program.LogIn(settings.passkey2)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        ' Index 1 is Lead Acid 24V; its values are saved under the new name and
                        ' show a float of 27.2 when reloaded.
                        Program.Home.CustomProfileList.SelectedIndex = 1
                        Program.Home.CustomProfileName.Text = "Bench 24V"
                        Program.Home.CustomProfile_Save.PerformClick()
                    End Sub)
        ' Only CustomProfiles.txt is carried into the fresh folder, so the third entry can come
        ' only from that file.
        Dim restarted = Program.Start(Sub(folder) File.Copy(Path.Combine(first, "CustomProfiles.txt"), Path.Combine(folder, "CustomProfiles.txt"), True))
        Assert.Equal({"Lead Acid 12V", "Lead Acid 24V", "Bench 24V"}, ProfileNames())
        Assert.Equal(27.2D, Program.Run(Function()
                                             Program.Home.CustomProfileList.SelectedIndex = 2
                                             Return Program.Home.CustomProfileFloat.Value
                                         End Function))

        Program.LogIn(settings.passkey2)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.CustomProfileList.SelectedIndex = 2
                        Program.Home.CustomProfile_Delete.PerformClick()
                    End Sub)
        Assert.Equal({"Lead Acid 12V", "Lead Acid 24V"}, ProfileNames())
        ' Deleting the only custom profile empties the file, while the two Lead Acid profiles stay
        ' listed because they are not stored in it.
        Assert.Empty(File.ReadAllLines(Path.Combine(restarted, "CustomProfiles.txt")))
    End Sub

    <Fact>
    Public Sub CustomProfile_12VFloatWith24VBoost_IsRejected()
        Dim folder = Program.Start()
        Program.LogIn(settings.passkey2)
        Dim answered = Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.CustomProfileList.SelectedIndex = 0
                        ' Profile 0 is the 12V one; a boost of 28.8 is a 24V value, so the save is
                        ' refused with Invalid Profile and nothing is written.
                        Program.Home.CustomProfileBoost.Value = 28.8D
                        Program.Home.CustomProfile_Save.PerformClick()
                    End Sub)
        Assert.Equal({"Invalid Profile"}, answered())
        Assert.Empty(File.ReadAllLines(Path.Combine(folder, "CustomProfiles.txt")))
        Assert.Equal(2, ProfileNames().Length)
    End Sub

    <Fact>
    Public Sub UpdateCharger_WritesTheSelectedProfile()
        ' The fields after the two names map in order to float, boost, boost initiate, boost
        ' timer, low alarm, high alarm and cell count. Voltages are in tenths, so 270 shows as
        ' 27.0, while the timer 90 and the count 12 show as written.
        Program.Start(Sub(folder) File.WriteAllText(Path.Combine(folder, "CustomProfiles.txt"), "USER@Mine@270@286@245@90@215@305@12" & Environment.NewLine))
        Program.LogIn(settings.passkey1)
        Program.Connect()
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.CustomProfileList.SelectedItem = "Mine"
                        Program.Home.CustomProfile_Upload.PerformClick()
                    End Sub)
        ' The upload button being enabled again marks the write as done.
        Assert.True(Program.WaitFor(Function() Program.Home.CustomProfile_Upload.Enabled), "the profile was not written")

        ' A restart and reconnect make the labels show what the charger returns, not what was sent
        ' to it.
        Program.Start()
        Program.Connect()
        Dim shown = Program.Run(Function() {Program.Home.ActiveFloat, Program.Home.ActiveBoost, Program.Home.ActiveBoostInitiate, Program.Home.ActiveBoostTimer, Program.Home.ActiveLow, Program.Home.ActiveHigh, Program.Home.ActiveCellCount}.Select(Function(l) l.Text).ToArray)
        Assert.Equal({"27.0", "28.6", "24.5", "90", "21.5", "30.5", "12"}, shown)
    End Sub
End Class
