''' <summary>
''' Logs in with each passkey in turn on one running instance and reads back which panels and labels
''' that access level shows. The values are joined into one pipe-separated string, so a single
''' equality check covers them all.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub CclPasskey_OpensRawDataAndCclSetup_AndViewShowsItsPasskey()
        Program.Start()
        Program.LogIn(Settings.passkey3)
        Dim home = Program.Home
        Dim seen = Program.Run(Function()
                                   ' view_passkeys is clicked first so that CCL_Passkey shows the
                                   ' passkey just used; then each panel button is clicked and the
                                   ' visibility of its panel is read.
                                   home.view_passkeys.PerformClick()
                                   Dim passkey = home.CCL_Passkey.Text
                                   home.Panel_SerialData.PerformClick()
                                   Dim raw = home.SerialPanel.Visible
                                   home.Panel_ChargerSetup.PerformClick()
                                   Return passkey & "|" & raw & "|" & home.CCL_setupPanel.Visible
                               End Function)
        ' Booleans joined into a string appear as True and False, which is why the expected text
        ' has them.
        Assert.Equal(Settings.passkey3 & "|True|True", seen)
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
            (Settings.passkey1, "Engineer Log In|True|False|False|False|Full Access|1"),
            (Settings.passkey2, "Manager Log In|True|True|False|False|Full Access|2"),
            (Settings.passkey3, "BRIVIVIA Log In|True|True|True|True|Full Access|3"),
            (Settings.superuserpasscode, "BRIVIVIA Log In|True|True|True|True|Super User Access|3"),
            ("wrong", "View Level Only|False|False|False|False|Full Access|0")}
        ' The order of the rows matters: the wrong code comes right after the super user code, so
        ' its row proves that Label61 goes back to Full Access and loginlevel drops to 0.
        For Each level In levels
            Program.LogIn(level.Item1)
            Dim seen = Program.Run(Function()
                                       Dim h = Program.Home
                                       Return String.Join("|", h.applicationaccesslevel.Text, h.Panel_engineer.Visible, h.Panel_manager.Visible,
                                                          h.Panel_ccl.Visible, h.Panel_ChargerSetup.Enabled, h.Label61.Text,
                                                          Settings.loginlevel)
                                   End Function)
            Assert.Equal(level.Item2, seen)
        Next
    End Sub
End Class
