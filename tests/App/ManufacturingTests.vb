Public Class ManufacturingTests
    <Fact>
    Public Sub SaveFolderDialogCancelled_KeepsTheSavedFolder()
        Dim folder = Program.Start()
        Dim settings = Global.SNTL150P_Interface_Suite.My.MySettingsProperty.Settings
        settings.mtf_save_path = folder
        Program.Run(Sub() Program.Home.Manufacturing_Editor.PerformClick())
        Program.Answer(DialogResult.Cancel)
        Program.Run(Sub() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form6.mtf_save_root.PerformClick())
        Assert.Equal(folder, settings.mtf_save_path)
    End Sub
End Class
