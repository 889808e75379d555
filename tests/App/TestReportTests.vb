''' <summary>
''' Saves a test report from the Charger Setup panel. It then compares the file with what the
''' connected Home shows and holds: the date code, the serial number, a 64-row EEPROM dump, and the
''' closing line.
''' </summary>
Public Class TestReportTests
    <Fact>
    Public Sub TestReport_WritesIdentityChecksAndEepromDump()
        Dim folder = Program.Start()
        Settings.mtf_save_path = folder
        Program.LogIn(Settings.passkey3)
        Program.Connect()
        Dim answered = Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerSetup.PerformClick()
                        Program.Home.ccl_testreport.PerformClick()
                    End Sub)
        ' The saving dialog is the one queued result, so the first answer shows a report was
        ' saved.
        Assert.True(Program.WaitFor(Function() answered().Any, 60), "no report was saved")

        Dim datecode = Program.Run(Function() Program.Home.connection_datecode.Text)
        Dim serial = Program.Run(Function() Program.Home.connection_serialnumber.Text)
        Dim eeprom = Program.Run(Function() Program.Home.EEPROM.ToArray())
        ' Each row lists four addresses with their values, so row 1 covers EEPROM 4 to 7, and 64
        ' rows cover addresses 0 to 255.
        Dim rows = Enumerable.Range(0, 64).Select(Function(r) String.Concat(Enumerable.Range(4 * r, 4).Select(Function(a) a & ")" & vbTab & eeprom(a) & vbTab)))
        ' The report is filed under the working folder as datecode/Test
        ' Records/datecode-serial.txt.
        Dim report = File.ReadAllLines(Path.Combine(folder, datecode, "Test Records", datecode & "-" & serial & ".txt"))
        Assert.Contains("Date Code: " & datecode, report)
        Assert.Contains("Serial Number: " & serial, report)
        ' The dump starts two lines after the Device EEPROM Map heading.
        Assert.Equal(rows, report.SkipWhile(Function(l) l <> "Device EEPROM Map").Skip(2).Take(64))
        Assert.Equal("End of Test", report.Last())
    End Sub
End Class
