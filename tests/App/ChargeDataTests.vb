''' <summary>
''' Writes a serial log of a live connection and then replays it. The file log is switched on before
''' Connect, and the connection runs until RECEIVE passes 30. After Disconnect, the same file is
''' loaded in the Charge Data panel. The strip chart's cursor values for channels 0 and 3 are
''' compared with the first matching Rx line, and Close must leave channel 0 empty.
''' </summary>
Public Class ChargeDataTests
    <Fact>
    Public Sub LoadFile_ReplaysTheProgramsOwnSerialLog_CloseClearsIt()
        Dim folder = Program.Start()
        Dim home = Program.Home
        ' The log file is named from SLG_Name's text plus ".txt" in the start folder, and
        ' LogFilePath is pointed at that folder.
        Dim log = Path.Combine(folder, Program.Run(Function() home.SLG_Name.Text) & ".txt")
        Program.Run(Sub() home.LogFilePath.SelectedPath = folder)
        Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        home.Panel_Communication.PerformClick()
                        home.Communication_SetFileLog.PerformClick()
                        home.SLG_Enabled.Checked = True
                        home.Panel_Settings.PerformClick()
                    End Sub)
        ' Only received frames beginning 100 3 0 0 0 10 are kept, and the two spaces after (Rx)
        ' are part of the match.
        Dim reads As Func(Of String()) = Function() File.ReadAllLines(log).Where(Function(l) l.Contains(" (Rx)  100 3 0 0 0 10 ")).ToArray
        Try
            Program.Connect()
            Assert.True(Program.WaitFor(Function() Val(home.RECEIVE.Text) > 30))
        Finally
            Program.Disconnect()
            Program.Run(Sub() home.SLG_Enabled.Checked = False)
        End Try
        ' Splitting drops empty entries, so the indexes count words. Fields 9 and 10 are a high
        ' and a low byte: for example, 1 and 44 give (256 + 44) / 10 = 30.0.
        Dim first = reads()(0).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Program.Run(Sub()
                        home.Panel_ChargeData.PerformClick()
                        home.OpenFileDialog2.FileName = log
                    End Sub)
        Program.Answer(DialogResult.OK)
        Program.Run(Sub() home.ChargeData_Load.PerformClick())
        Assert.True(Program.WaitFor(Function() home.ChargeData_Close.Enabled))
        ' Volts (channel 0) and state (channel 3) of the first point are those of the first read.
        Assert.Equal((CInt(first(9)) * 256 + CInt(first(10))) / 10, Program.Run(Function() home.AxStrip1.CursorValue(0)))
        Assert.Equal(CDbl(first(13)), Program.Run(Function() home.AxStrip1.CursorValue(3)))
        Program.Run(Sub() home.ChargeData_Close.PerformClick())
        ' Once the data is closed, channel 0 holds no points, and CursorValue gives 0 for a
        ' channel without points.
        Assert.Equal(0.0, Program.Run(Function() home.AxStrip1.CursorValue(0)))
    End Sub
End Class
