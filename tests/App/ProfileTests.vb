Public Class ProfileTests
    Private Shared ReadOnly settings As Global.SNTL150P_Interface_Suite.My.MySettings = Global.SNTL150P_Interface_Suite.My.MySettingsProperty.Settings

    Private Shared Function ProfileNames() As String()
        Return Program.Run(Function() Program.Home.CustomProfileList.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
    End Function

    <Fact>
    Public Sub CustomProfile_SavedListedAfterRestart_Deleted()
        Dim first = Program.Start()
        Program.LogIn(settings.passkey2)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.CustomProfileList.SelectedIndex = 1
                        Program.Home.CustomProfileName.Text = "Bench 24V"
                        Program.Home.CustomProfile_Save.PerformClick()
                    End Sub)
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
                        Program.Home.CustomProfileBoost.Value = 28.8D
                        Program.Home.CustomProfile_Save.PerformClick()
                    End Sub)
        Assert.Equal("Invalid Profile", answered())
        Assert.Empty(File.ReadAllLines(Path.Combine(folder, "CustomProfiles.txt")))
        Assert.Equal(2, ProfileNames().Length)
    End Sub
End Class
