''' <summary>
''' Writes setups to a connected charger and checks them by reading them back through a second Home.
''' One test sends the one-click setup, one sends the default line for the charger's nominal
''' voltage, and one runs the full CCL setup. Data files are replaced in prepare, before Home's Load
''' reads them. Completion is judged by the pressed button being enabled again with Home visible. A
''' second Start and Connect then show what the charger kept.
''' </summary>
Public Class SetupTests
    <Fact>
    Public Sub OneClickDownload_AppliesTheChosenSetup()
        ' The file is written in prepare, so Home's Load fills the one-click list from this single
        ' Site 24V line.
        Program.Start(Sub(folder) File.WriteAllText(Path.Combine(folder, "setups.pro"), "Site 24V@Site charger@SNTL150P Setup Profile@268@284@246@45@218@302@12@40@90@30@0@255@88@14@88@255@240@75@2@1@360@120@80" & Environment.NewLine))
        Program.LogIn(Settings.passkey1)
        Program.Connect()
        ' This serial number is expected to come back unchanged after the write.
        Dim serial = Program.Run(Function() Program.Home.connection_serialnumber.Text)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.oneclick_download.PerformClick()
                    End Sub)
        Assert.True(Program.WaitFor(Function() Program.Home.Visible AndAlso Program.Home.oneclick_download.Enabled), "the setup was not written")

        Program.Start()
        Program.Connect()
        ' Tenths come back with one decimal: float 268 reads as 26.8, low 218 as 21.8, and field
        ' 40 as 4.0 Amps. The part label shows the setup's name.
        Assert.Equal({"26.8", "45", "21.8", "4.0 Amps", "90 Mins", "14 Day(s)", "Site 24V", serial},
                     Program.Run(Function() {Program.Home.ActiveFloat, Program.Home.ActiveBoostTimer, Program.Home.ActiveLow, Program.Home.CurrentILimit, Program.Home.CurrentBatteryCheck, Program.Home.CurrentAutoBoost, Program.Home.connection_part, Program.Home.connection_serialnumber}.Select(Function(l) l.Text).ToArray))
    End Sub

    <Fact>
    Public Sub ResetToFactoryDefault_AppliesTheLineForTheChargersNominal()
        ' Two default lines are written. The values checked below are those of the 24V line.
        Program.Start(Sub(folder) File.WriteAllLines(Path.Combine(folder, "defaults.pro"), {
            "Default 12V@Sentinel 150P@SNTL150P Setup Profile@136@144@125@60@110@150@6@50@60@30@0@255@88@28@88@255@120@75@2@1@360@120@80",
            "Default 24V@Sentinel 150P@SNTL150P Setup Profile@274@287@249@75@224@298@12@60@120@30@0@255@88@21@88@255@240@75@2@1@360@120@80"}))
        Program.LogIn(Settings.passkey2)
        Using Program.KeepCharger()
            ' The charger's batch, 3000000000, is above 2147483647 and is written back as it was.
            Program.Charger({100, 58, 0, 0, 0, 1, 94, 0})
            Program.Charger({100, 210, 0, 0, 0, 1, 178, 208})
            Program.Connect()
            Program.Run(Sub() Program.Home.ResetToFactoryDefault.PerformClick())
            Assert.True(Program.WaitFor(Function() Program.Home.Visible AndAlso Program.Home.ResetToFactoryDefault.Enabled), "the defaults were not written")

            Program.Start()
            Program.Connect()
            ' The 24V line was applied: 274 reads as 27.4, 298 as 29.8 and 60 as 6.0 Amps, while
            ' the batch number is kept.
            Assert.Equal({"27.4", "75", "22.4", "29.8", "6.0 Amps", "120 Mins", "21 Day(s)", "3000000000"},
                         Program.Run(Function() {Program.Home.ActiveFloat, Program.Home.ActiveBoostTimer, Program.Home.ActiveLow, Program.Home.ActiveHigh, Program.Home.CurrentILimit, Program.Home.CurrentBatteryCheck, Program.Home.CurrentAutoBoost, Program.Home.new_batch_number}.Select(Function(l) l.Text).ToArray))
        End Using
    End Sub

    <Fact>
    Public Sub CclSetup_WritesIdentityProfileAndSettings()
        ' The folder and log names are UL followed by the current month as two digits.
        Dim month = Now.Month.ToString("00")
        Dim folder = Program.Start()
        Directory.CreateDirectory(Path.Combine(folder, "UL" & month))
        ' The log's last serial is 41, and the charger is expected to receive 42, shown as 000042.
        File.WriteAllLines(Path.Combine(folder, "UL" & month, "USN Log.ccl"), {"S/No." & vbTab & "Date", "41" & vbTab & "UL" & month})
        ' The save path is the working folder, so the log written above is the one the program
        ' finds.
        settings.mtf_save_path = folder
        settings.mtf_datecode_year = "UL"
        settings.manufacturing_user = False
        Program.LogIn(Settings.superuserpasscode)
        Program.Connect()
        Dim warning = Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerSetup.PerformClick()
                        Program.Home.Get_Serial_Number.PerformClick()
                        Program.Home.cclsetup_stockcode.SelectedItem = "150P-24V"
                        Program.Home.cclsetup_batchnumber.Text = "7000"
                        Program.Home.ccl_setup.PerformClick()
                    End Sub)
        Assert.NotEmpty(warning())
        Dim progress = Program.Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form2)
        ' Form2 reports progress as Updating n of 11. If the wait fails, its text at that moment
        ' becomes the failure message.
        Assert.True(Program.WaitFor(Function() progress.Visible AndAlso progress.formstatus.Text Like "Updating * of 11"), Program.Run(Function() progress.formstatus.Text))
        Assert.True(Program.WaitFor(Function() Program.Home.Visible AndAlso Program.Home.ccl_setup.Enabled), "the setup was not written")

        Program.Start()
        Program.Connect()
        Assert.Equal({"UL" & month, "000042", "150P-24V", "7000", "27.2", "5.0 Amps"},
                     Program.Run(Function() {Program.Home.connection_datecode.Text, Program.Home.connection_serialnumber.Text, Program.Home.connection_part.Text, Program.Home.cclsetup_batchnumber.Text, Program.Home.ActiveFloat.Text, Program.Home.CurrentILimit.Text}))
    End Sub
End Class
