''' <summary>
''' Checks the serial and custom log options. One test shows that switching the serial log off
''' survives a restart. The other shows that, while connected, both logs are written into a chosen
''' folder and then deleted by the clear buttons. Program.Answer is called before each click that
''' leads to a dialog.
''' </summary>
Public Class LogTests
    <Fact>
    Public Sub SerialLogSwitchedOff_StaysOffAfterRestart()
        Program.Start()
        Program.Run(Sub()
                        ' Turning the box on first makes the final off an actual change of the
                        ' checkbox and not just its starting state.
                        Program.Home.SLG_Enabled.Checked = True
                        Program.Home.SLG_Enabled.Checked = False
                    End Sub)
        Program.Start()
        Assert.False(Program.Run(Function() Program.Home.SLG_Enabled.Checked))
    End Sub

    <Fact>
    Public Sub SerialAndCustomLogs_WrittenWhileConnected_ThenCleared()
        Dim folder = Directory.CreateDirectory(Path.Combine(Program.Start(), "logs")).FullName
        Dim home = Program.Home
        Program.Run(Sub()
                        home.Panel_Communication.PerformClick()
                        home.LogFilePath.SelectedPath = folder
                    End Sub)
        ' The OK answer is queued before Communication_SetFileLog is clicked, with LogFilePath
        ' already pointing at the test folder.
        Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        home.Communication_SetFileLog.PerformClick()
                        home.SLG_Name.Text = "serial"
                        home.CustomLogFileName.Text = "custom"
                        home.CustomLog_enabled.Checked = True
                        home.custom_vdc.Checked = True
                        home.SLG_Enabled.Checked = True
                        home.Panel_Settings.PerformClick()
                    End Sub)
        Dim serial = Path.Combine(folder, "serial.txt"), custom = Path.Combine(folder, "custom.csv")
        Try
            Program.Connect()
            Assert.True(Program.WaitFor(Function() File.Exists(custom)), "no custom log in " & folder)
        Finally
            ' Disconnecting and switching both logs off here runs even when the wait fails, so
            ' later tests start with logging off and the files are read only after logging stops.
            Program.Disconnect()
            Program.Run(Sub()
                            home.CustomLog_enabled.Checked = False
                            home.SLG_Enabled.Checked = False
                        End Sub)
        End Try
        Assert.Contains(" (Rx)  100 3 0 0 0 10 ", File.ReadAllText(serial))
        ' With only custom_vdc checked, the custom log's last line must be digits followed by a
        ' single trailing comma.
        Assert.Matches("^\d+,$", File.ReadAllLines(custom).Last())
        Program.Run(Sub() home.Panel_Communication.PerformClick())
        Program.Answer(DialogResult.OK)
        Program.Run(Sub() home.SLG_ClearLog.PerformClick())
        Program.Answer(DialogResult.OK)
        Program.Run(Sub() home.Communications_ClearCustomLog.PerformClick())
        Assert.False(File.Exists(serial) OrElse File.Exists(custom))
    End Sub
End Class
