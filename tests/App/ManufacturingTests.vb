Public Class ManufacturingTests
    <Fact>
    Public Sub SaveFolderDialogCancelled_KeepsTheSavedFolder()
        Dim folder = Program.Start()
        Dim settings = Global.SNTL150P_Interface_Suite.My.MySettingsProperty.Settings
        settings.mtf_save_path = folder
        ' The Manufacturing button sits on the advanced CCL panel, which only the super user reaches.
        Program.Run(Sub()
                        Program.Home.loginattemptcode.Text = "SUPERUSER_PASSCODE_PLACEHOLDER"
                        Program.Home.Application_login.PerformClick()
                        Program.Home.Panel_ChargerSetup.PerformClick()
                        Program.Home.CCL_returntoadvanced.PerformClick()
                        Program.Home.Manufacturing_Editor.PerformClick()
                    End Sub)
        Dim answered = Program.Answer(DialogResult.Cancel)
        Program.Run(Sub() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form6.mtf_save_root.PerformClick())
        Assert.NotNull(answered())
        Assert.Equal(folder, settings.mtf_save_path)
    End Sub
End Class
