Imports System.Reflection

''' <summary>
''' Each upload test writes Firmware, whole or altered, into the folder returned by Program.Start
''' and programs it into a connected charger.
''' </summary>
Public Class FirmwareTests
    ''' <summary>
    ''' A firmware file as the program takes it: Intel HEX records up to the end-of-file record,
    ''' then the changelog the program can show. The file check reads records up to the first
    ''' line that is not one, or to the end of the file.
    ''' </summary>
    Private Shared ReadOnly Firmware As String() = {
        ":10000000A7CC60749BF44A53D72E96AA90E2CA1AE2",
        ":100010004745FBBF2D99F6B041061C3648698BFC5D",
        ":10002000EC0EE957731198E465933C098A169643E0",
        ":10003000253F895689E8C22123B5B558D94D0E31DF",
        ":100040005B8A94C0CEBB45689B082BDF18F7CBAD0D",
        ":10005000933CC20CB5CB5C20CB98177FE9EAF47ACD",
        ":060060004C8BD55ABBB029",
        ":00000001FF",
        "*CHANGELOG:",
        "v1.4: test build for the stand-in charger",
        "*END OF CHANGELOG"}

    ''' <summary>Opens the firmware panel from the menu, loads the file through its dialog, presses Program.</summary>
    Private Shared Sub ProgramFirmware(ByVal file As String)
        ' The instruction text checked below counts the eight records, the end record included, of
        ' every file these tests build, so a file with any other number of records fails before
        ' Program is pressed.
        Program.Run(Sub() Program.Home.UpdateFirmwareToolStripMenuItem.PerformClick())
        Program.ChooseFile(file)
        Program.Run(Sub() Program.Home.Firmware_Fileload.PerformClick())
        Assert.Equal("Firmware File Checked" & Environment.NewLine & "8 Lines to Upload", Program.Run(Function() Program.Home.FirmwareFileUploadInstruction.Text))
        Program.Run(Sub() Program.Home.Firmware_Program.PerformClick())
    End Sub

    <Fact>
    Public Sub UpdateFirmwareMenu_OpensTheFirmwarePanel()
        Program.Start()
        ' The menu item must show the firmware panel and hide the disconnected panel even when
        ' nothing is connected.
        Dim shown = Program.Run(Function()
                                    Program.Home.UpdateFirmwareToolStripMenuItem.PerformClick()
                                    Return Program.Home.Panel_FirmwareUpload.Visible AndAlso Not Program.Home.Panel_ChargerDisconnected.Visible
                                End Function)
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub FirmwareFileFilters_NameOnlyPatterns()
        Dim filters As String() = Program.Run(Function()
                                      ' A new Form5 is built only so its two dialog filters can be
                                      ' read alongside Home's OpenFileDialog1 filter.
                                      Dim wizard As New Form5()
                                      Return New String() {wizard.openhex.Filter, wizard.openpro.Filter, Program.Home.OpenFileDialog1.Filter}
                                  End Function)
        For Each filter As String In filters
            ' A filter is a series of description|pattern pairs, so the part count must be even.
            ' Each odd-indexed part must be one pattern such as *.hex or *.*, with no spaces and
            ' no semicolon-joined list.
            Dim parts = filter.Split("|"c)
            Assert.Equal(0, parts.Length Mod 2)
            Assert.All(parts.Where(Function(p, i) i Mod 2 = 1), Sub(pattern) Assert.Matches("^\*\.[a-z*]+$", pattern))
        Next
    End Sub

    <Fact>
    Public Sub UpdateFirmware_SendsEveryLineToTheBootloaderThenConnectsAgain()
        Dim folder = Program.Start()
        ' A file may end with its end record, with no changelog after it.
        File.WriteAllLines(Path.Combine(folder, "v14.hex"), Firmware.Take(8))
        Program.Connect()
        ProgramFirmware(Path.Combine(folder, "v14.hex"))
        Dim home = Program.Home
        ' The upload counts as done when the progress text reads Upload Completed, program_state
        ' is positive and initial_sdr_connections is false, all within a wait limit of 40.
        Assert.True(Program.WaitFor(Function() home.Progresstext.Text = "Upload Completed" AndAlso home.program_state > 0 AndAlso Not home.initial_sdr_connections, 40))
    End Sub

    <Fact>
    Public Sub FirmwareLineNotAcknowledged_IsSentAgainUntilItIs()
        Dim folder = Program.Start()
        Dim damaged = Firmware.ToArray()
        ' The record at index 3 keeps its data, but its last two hex digits, the Intel HEX
        ' checksum byte, become 00, so its checksum no longer matches.
        damaged(3) = damaged(3).Substring(0, damaged(3).Length - 2) & "00"
        File.WriteAllLines(Path.Combine(folder, "damaged.hex"), damaged)
        Program.Connect()
        ProgramFirmware(Path.Combine(folder, "damaged.hex"))
        Dim home = Program.Home
        ' The charger's bootloader gives no "x" to a line with a wrong checksum: three of eight lines done.
        Dim stuck = "Completed " & Format(3 / 8 * 100, "0.00") & "%"
        Assert.True(Program.WaitFor(Function() home.Progresstext.Text = stuck), "three lines")
        Threading.Thread.Sleep(1000)
        ' A second later the ISP worker is still busy and the text is unchanged, so the upload
        ' neither skips the bad record nor gives up on it.
        Assert.True(Program.Run(Function() home.ISP.IsBusy AndAlso home.Progresstext.Text = stuck))
        ' The line gets through whole on a later sending.
        Program.Run(Sub() DirectCast(GetType(Home).GetField("programdata", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(home), String())(3) = Firmware(3))
        Assert.True(Program.WaitFor(Function() home.Progresstext.Text = "Upload Completed" AndAlso home.program_state > 0 AndAlso Not home.initial_sdr_connections, 40))
    End Sub

    <Fact>
    Public Sub FirmwareAndProfileWizard_UploadsOnceTheChargerIsSwitchedOnThenSetsItUpFromTheProfile()
        Dim folder = Program.Start()
        File.WriteAllLines(Path.Combine(folder, "v14.hex"), Firmware)
        ' The profile's first @-separated field, WIZ-24, must come back as the connection part,
        ' and its fourth field, 270, as holding register 10.
        File.WriteAllText(Path.Combine(folder, "wizard.pro"), "WIZ-24@Wizard 24V setup@SNTL150P Setup Profile@270@286@248@90@220@300@12@50@60@30@0@255@88@28@88@255@240@75@2@1@360@120@80")
        Using Program.KeepCharger()
            Program.Run(Sub()
                            ' The COM port is chosen on Home before the wizard opens, and each
                            ' Program.ChooseFile call comes before the click that opens its
                            ' dialog.
                            Program.Home.SystemCOMChannel.SelectedItem = Program.ChargerPort
                            Program.Home.firmwareproupload.PerformClick()
                        End Sub)
            Dim wizard = Program.Run(Function() MyProject.Forms.Form5)
            Program.ChooseFile(Path.Combine(folder, "v14.hex"))
            Program.Run(Sub() wizard.hex_file.PerformClick())
            Program.ChooseFile(Path.Combine(folder, "wizard.pro"))
            Program.Run(Sub() wizard.pro_file.PerformClick())
            ' Choosing the hex file in the wizard fills Home's upload instruction, the same text
            ' that ProgramFirmware checks.
            Assert.Equal("Firmware File Checked" & Environment.NewLine & "8 Lines to Upload", Program.Run(Function() Program.Home.FirmwareFileUploadInstruction.Text))
            Assert.EndsWith("wizard.pro", Program.Run(Function() wizard.Label5.Text))
            Program.Run(Sub() wizard.start.PerformClick())
            Dim home = Program.Home
            ' The charger is off: the first line goes unanswered and is sent again.
            Threading.Thread.Sleep(500)
            Assert.True(Program.Run(Function() home.ISP.IsBusy AndAlso home.Progresstext.Text = "Turn On SNTL150P Now"))
            ' After the power cycle, the wait ends only when the wizard form is disposed,
            ' program_state is positive and Home is shown again, within a limit of 60.
            Program.PowerCycleCharger()
            Assert.True(Program.WaitFor(Function() wizard.IsDisposed AndAlso home.program_state > 0 AndAlso home.Visible, 60), "setup")
            Assert.Equal("Upload Completed", Program.Run(Function() home.Progresstext.Text))

            ' A fresh start and connect reads the profile back from the charger, so the check does
            ' not rest on what the wizard left on screen.
            Program.Start()
            Program.Connect()
            home = Program.Home
            Assert.Equal({"WIZ-24", "270"}, Program.Run(Function() New String() {home.connection_part.Text, home.HOLDING_REGISTERS(10, 0).ToString}))
        End Using
    End Sub
End Class
