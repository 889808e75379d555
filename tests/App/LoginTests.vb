Public Class LoginTests
    Private Shared Sub LogIn(ByVal code As String)
        Program.Run(Sub()
                        Program.Home.loginattemptcode.Text = code
                        Program.Home.Application_login.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub CclPasskey_OpensRawDataAndCclSetup_AndViewShowsItsPasskey()
        Program.Start()
        LogIn("PASSKEY3_PLACEHOLDER")
        Dim home = Program.Home
        Dim seen = Program.Run(Function()
                                   home.view_passkeys.PerformClick()
                                   Dim passkey = home.CCL_Passkey.Text
                                   home.Panel_SerialData.PerformClick()
                                   Dim raw = home.SerialPanel.Visible
                                   home.Panel_ChargerSetup.PerformClick()
                                   Return passkey & "|" & raw & "|" & home.CCL_setupPanel.Visible
                               End Function)
        Assert.Equal("PASSKEY3_PLACEHOLDER|True|True", seen)
    End Sub

    ''' <summary>
    ''' Each code gives one tier (label, passkey boxes shown, Raw Data/CCL Setup enabled, saved
    ''' level); the super user code adds super user access, and a wrong code afterwards takes all
    ''' of it away again.
    ''' </summary>
    <Fact>
    Public Sub EachPasskey_GivesItsAccessLevel()
        Program.Start()
        Dim levels = {
            ("PASSKEY1_PLACEHOLDER", "Engineer Log In|True|False|False|False|Full Access|1"),
            ("PASSKEY2_PLACEHOLDER", "Manager Log In|True|True|False|False|Full Access|2"),
            ("PASSKEY3_PLACEHOLDER", "BRIVIVIA Log In|True|True|True|True|Full Access|3"),
            ("SUPERUSER_PASSCODE_PLACEHOLDER", "BRIVIVIA Log In|True|True|True|True|Super User Access|3"),
            ("wrong", "View Level Only|False|False|False|False|Full Access|0")}
        For Each level In levels
            LogIn(level.Item1)
            Dim seen = Program.Run(Function()
                                       Dim h = Program.Home
                                       Return String.Join("|", h.applicationaccesslevel.Text, h.Panel_engineer.Visible, h.Panel_manager.Visible,
                                                          h.Panel_ccl.Visible, h.Panel_ChargerSetup.Enabled, h.Label61.Text,
                                                          Global.SNTL150P_Interface_Suite.My.MySettingsProperty.Settings.loginlevel)
                                   End Function)
            Assert.Equal(level.Item2, seen)
        Next
    End Sub
End Class
