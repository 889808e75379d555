''' <summary>
''' Drives the manufacturing form as a super user, with settings.mtf_save_path pointing at the test
''' folder. One test cancels the save folder dialog and expects the saved path to be unchanged. The
''' other creates a dated folder and checks that the next serial number is taken from the USN log
''' inside it.
''' </summary>
Public Class ManufacturingTests
    ''' <summary>
    ''' Opens Form6 as a super user does: CCL Setup panel, Switch to Advanced, Manufacturing. The
    ''' button only answers a click while it is shown.
    ''' </summary>
    Private Shared Function OpenManufacturing() As Form6
        Program.LogIn(settings.superuserpasscode)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerSetup.PerformClick()
                        Program.Home.CCL_returntoadvanced.PerformClick()
                        Program.Home.Manufacturing_Editor.PerformClick()
                    End Sub)
        Dim manufacturing = Program.Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form6)
        ' Visible is asserted here so that a failed route through the panels shows up at once, not
        ' as a later click that does nothing.
        Assert.True(Program.Run(Function() manufacturing.Visible))
        Return manufacturing
    End Function

    <Fact>
    Public Sub SaveFolderDialogCancelled_KeepsTheSavedFolder()
        Dim folder = Program.Start()
        settings.mtf_save_path = folder
        Dim manufacturing = OpenManufacturing()
        ' Answer returns a function that is read after the clicks; Assert.Single requires exactly
        ' one dialog to have taken the Cancel answer.
        Dim answered = Program.Answer(DialogResult.Cancel)
        Program.Run(Sub()
                        ' A different SelectedPath is set so that a cancelled dialog which still
                        ' used it would change mtf_save_path.
                        manufacturing.mtf_root.SelectedPath = Path.GetTempPath()
                        manufacturing.mtf_save_root.PerformClick()
                        manufacturing.form_close.PerformClick()
                    End Sub)
        Assert.Single(answered())
        Assert.Equal(folder, settings.mtf_save_path)
    End Sub

    <Fact>
    Public Sub DatedFolderCreated_NextSerialFollowsUsnLog()
        Dim folder = Program.Start()
        settings.mtf_save_path = folder
        Dim manufacturing = OpenManufacturing()
        Dim serial = Program.Run(Function()
                                     manufacturing.year_code.Text = "AB"
                                     manufacturing.month_code.Text = "07"
                                     manufacturing.mtf_create_directory.PerformClick()
                                     manufacturing.get_serial_number.PerformClick()
                                     Return manufacturing.serial_number_start.Text
                                 End Function)
        ' The folder name is the year code followed by the month code, so AB and 07 give AB07; its
        ' new USN log holds only the header, so no serial is found.
        Dim log = Path.Combine(folder, "AB07", "USN Log.ccl")
        Assert.Equal({Program.Home.usn_header}, File.ReadAllLines(log))
        Assert.Equal("None found", serial)

        ' Once a tab-separated entry with serial 1041 is appended, the next serial is 1042, and
        ' settings hold it and both date codes after the form is closed.
        File.AppendAllText(log, "1041" & vbTab & "AB07" & vbTab & "7" & vbTab & "150P-24V" & vbTab & Now.ToString & Environment.NewLine)
        serial = Program.Run(Function()
                                 manufacturing.get_serial_number.PerformClick()
                                 Dim shown = manufacturing.serial_number_start.Text
                                 manufacturing.form_close.PerformClick()
                                 Return shown
                             End Function)
        Assert.Equal("1042", serial)
        Assert.Equal(1042, settings.new_serial_number)
        Assert.Equal({"AB", "07"}, {settings.mtf_datecode_year, settings.mtf_datecode_month})
    End Sub
End Class
