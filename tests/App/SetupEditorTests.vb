''' <summary>
''' Drives the setup editor (Form4), reached through Home's Charger Profile panel, and checks what
''' ends up in the working folder's setups.pro and in Home's one-click list. Each test calls Start,
''' so setups.pro begins as the shipped copy, which these tests expect to hold one setup, Standard
''' 24V. Program.Answer queues results for the modal dialogs the editor raises, and its count shows
''' how many dialogs appeared. A setup is one @-separated line whose first field is its name.
''' </summary>
Public Class SetupEditorTests
    ''' <summary>Opens the setup editor as a manager does: Charger Profile panel, Edit Setup Profiles.</summary>
    Private Shared Function OpenEditor() As Form4
        Program.LogIn(settings.passkey2)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.oneclick_editor.PerformClick()
                    End Sub)
        ' The default instance is read on the forms' thread, because default instances belong to
        ' the thread that made them.
        Dim editor = Program.Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form4)
        ' No wait is needed: the click handler has finished by the time Run returns.
        Assert.True(Program.Run(Function() editor.Visible))
        Return editor
    End Function

    Private Shared Function Names(ByVal lines As IEnumerable(Of String)) As String()
        ' Keeps the text before the first @, so "Bench 12V@..." gives "Bench 12V". A line with no
        ' @ is returned whole.
        Return lines.Select(Function(l) l.Split("@"c)(0)).ToArray
    End Function

    Private Shared Function OneClickNames() As String()
        Return Program.Run(Function() Program.Home.oneclick_list.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
    End Function

    <Fact>
    Public Sub SetupEditor_SavesWithinTheRulesSorted_DeletesAndOneClickListFollows()
        ' Start returns the new working folder, so this path names the fresh copy of setups.pro.
        Dim setups = Path.Combine(Program.Start(), "setups.pro")
        Dim editor = OpenEditor()
        Dim answered = Program.Answer(DialogResult.OK)
        Program.Run(Sub()
                        editor.setuplist.Text = "Bench 12V"
                        editor.CustomProfileFloat.Value = 13.6D
                        editor.CustomProfileBoostInitiate.Value = 12.5D
                        editor.CustomProfileBoost.Value = 28.8D
                        editor.Save_setup.PerformClick()
                    End Sub)
        ' With boost 28.8, the save is refused without any dialog: nothing was answered, and the
        ' file still holds only Standard 24V.
        Assert.Equal(0, answered().Length)
        Assert.Equal({"Standard 24V"}, Names(File.ReadAllLines(setups)))

        Program.Run(Sub()
                        editor.CustomProfileBoost.Value = 14.4D
                        editor.Save_setup.PerformClick()
                    End Sub)
        ' Boost 14.4 is accepted, and the one queued OK answered the dialog the save raised.
        Assert.Equal(1, answered().Length)
        Dim lines = File.ReadAllLines(setups)
        ' The new setup is sorted ahead of Standard 24V rather than added at the end.
        Assert.Equal({"Bench 12V", "Standard 24V"}, Names(lines))
        Dim fields = lines(0).Split("@"c)
        Assert.Equal(26, fields.Length)
        ' Fields 3 to 5 hold float, boost and boost-initiate in tenths of a volt: 13.6 is stored
        ' as 136, 14.4 as 144 and 12.5 as 125.
        Assert.Equal({"136", "144", "125"}, fields.Skip(3).Take(3))
        ' Field 19 was not set by the test and is still expected to be written as 120.
        Assert.Equal("120", fields(19))
        ' Home's one-click list follows the save without the editor being closed.
        Assert.Equal({"Bench 12V", "Standard 24V"}, OneClickNames())

        Program.Run(Sub()
                        ' After the sort, index 0 is Bench 12V. Deleting it and leaving the editor
                        ' must rewrite both the file and the one-click list.
                        editor.setuplist.SelectedIndex = 0
                        editor.delete_Setup.PerformClick()
                        editor.exit_editor.PerformClick()
                    End Sub)
        Assert.Equal({"Standard 24V"}, Names(File.ReadAllLines(setups)))
        Assert.Equal({"Standard 24V"}, OneClickNames())
    End Sub

    <Fact>
    Public Sub SetupEditor_ExportedSetupImportsBackAfterDelete()
        Dim folder = Program.Start()
        Dim setups = Path.Combine(folder, "setups.pro")
        Dim exported = Path.Combine(folder, "bench.pro")
        ' Because a file already sits at the export path, the save dialog asks before it replaces
        ' the file.
        File.WriteAllText(exported, "Old 24V@an earlier export" & Environment.NewLine)
        Dim editor = OpenEditor()
        ' The save dialog asks before it replaces the file, and is answered Yes.
        Dim answered = Program.Answer(DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
        Program.Run(Sub()
                        editor.setuplist.Text = "Bench 24V"
                        editor.NewPLimit.Value = 150
                        editor.SaveFileDialog1.FileName = exported
                        editor.export_setup.PerformClick()
                    End Sub)
        ' All four queued results were used, including the Yes to the replace question.
        Assert.Equal(4, answered().Length)
        Dim line = File.ReadAllLines(exported).Single()
        ' Field 25 holds the value set through NewPLimit, 150.
        Assert.Equal({"Bench 24V", "150"}, {Names({line})(0), line.Split("@"c)(25)})
        ' Exporting also saved the same line into setups.pro.
        Assert.Contains(line, File.ReadAllLines(setups))

        ' This is a fresh queue, since the first one stopped after its four results.
        answered = Program.Answer(DialogResult.OK, DialogResult.OK)
        Dim filter = Program.Run(Function()
                                     editor.setuplist.SelectedIndex = 0
                                     editor.delete_Setup.PerformClick()
                                     editor.OpenFileDialog1.FileName = exported
                                     ' Gradiant_button1 is pressed while OpenFileDialog1 already
                                     ' names the exported file.
                                     editor.Gradiant_button1.PerformClick()
                                     editor.Save_setup.PerformClick()
                                     editor.exit_editor.PerformClick()
                                     Return editor.OpenFileDialog1.Filter
                                 End Function)
        Assert.Equal(2, answered().Length)
        ' The imported line, saved again, matches the exported one and sorts first again.
        Assert.Equal(line, File.ReadAllLines(setups)(0))
        Assert.Equal({"Bench 24V", "Standard 24V"}, OneClickNames())
        ' The filter's last pattern is *.*, so a file of any extension can be chosen.
        Assert.Equal("*.*", filter.Split("|"c).Last())
    End Sub

    <Fact>
    Public Sub SetupEditor_BatteryMissingVoltageLoadsAndAppliesAsSaved()
        Program.Start()
        Dim editor = OpenEditor()
        Program.Answer(DialogResult.OK)
        Dim loaded = Program.Run(Function()
                                     editor.setuplist.Text = "Bench 24V"
                                     editor.newbatterymissing_remainatfloat.Checked = False
                                     editor.NewBatteryMissingvdc.Value = 20D
                                     editor.Save_setup.PerformClick()
                                     editor.setuplist.SelectedIndex = 1
                                     ' Moving to Standard 24V and back to Bench 24V reloads the
                                     ' fields from the saved setup. The value read is therefore
                                     ' the saved one, not the typed one.
                                     editor.setuplist.SelectedIndex = 0
                                     Return editor.NewBatteryMissingvdc.Value
                                 End Function)
        Assert.Equal(20D, loaded)
        Program.Run(Sub()
                        editor.exit_editor.PerformClick()
                        Program.Home.Panel_Settings.PerformClick()
                    End Sub)

        ' KeepCharger reads the charger's registers and EEPROM before Connect. At End Using, after
        ' a fresh Start, it writes them back.
        Using Program.KeepCharger()
            Program.Connect()
            Program.Run(Sub()
                            Program.Home.Panel_ChargerProfile.PerformClick()
                            ' Index 0 is Bench 24V, which is sorted ahead of Standard 24V.
                            Program.Home.oneclick_list.SelectedIndex = 0
                            Program.Home.oneclick_download.PerformClick()
                        End Sub)
            ' The write counts as finished once Home is visible and the download button is enabled
            ' again.
            Assert.True(Program.WaitFor(Function() Program.Home.Visible AndAlso Program.Home.oneclick_download.Enabled), "the setup was not written")
            ' A new Home connects afresh, so the label shows what the charger now holds.
            Program.Start()
            Program.Connect()
            Assert.Equal("20.0", Program.Run(Function() Program.Home.CurrentBatteryMissing.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SetupEditor_ImportOfAFileHoldingNoSetupIsRefused()
        Dim folder = Program.Start()
        Dim notes = Path.Combine(folder, "notes.txt")
        File.WriteAllText(notes, "Bench charger, 24 V" & Environment.NewLine)
        Dim editor = OpenEditor()
        Dim before = Program.Run(Function() editor.setuplist.Text)
        ' Two OK results are queued for the dialogs the refused import raises.
        Dim answered = Program.Answer(DialogResult.OK, DialogResult.OK)
        Dim name = Program.Run(Function()
                                   editor.OpenFileDialog1.FileName = notes
                                   editor.Gradiant_button1.PerformClick()
                                   Return editor.setuplist.Text
                               End Function)
        ' The last dialog answered carries the program's custom-setup title.
        Assert.Equal("SNTL150P Interface Suite - Custom Setup", answered().Last())
        ' The shown setup name is unchanged, so nothing was loaded from the notes file.
        Assert.Equal(before, name)
    End Sub
End Class
