Public Class SetupEditorTests
    ''' <summary>Opens the setup editor as a manager does: Charger Profile panel, Edit Setup Profiles.</summary>
    Private Shared Function OpenEditor() As Form4
        Program.LogIn(settings.passkey2)
        Program.Run(Sub()
                        Program.Home.Panel_ChargerProfile.PerformClick()
                        Program.Home.oneclick_editor.PerformClick()
                    End Sub)
        Dim editor = Program.Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form4)
        Assert.True(Program.Run(Function() editor.Visible))
        Return editor
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs in turn. OK presses the dialog's default button, as a user
    ''' does: under Mono a file dialog returns OK only through its Open/Save button, taking the file
    ''' name already set. Returns how many were answered.
    ''' </summary>
    Private Shared Function AnswerEach(ByVal ParamArray results As DialogResult()) As Func(Of Integer)
        Dim answered As New List(Of Form)
        Dim watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso Not answered.Contains(open) Then
                                           Dim result = results(answered.Count)
                                           answered.Add(open)
                                           If answered.Count = results.Length Then watch.Stop()
                                           If result = DialogResult.OK AndAlso open.AcceptButton IsNot Nothing Then
                                               open.AcceptButton.PerformClick()
                                           Else
                                               open.DialogResult = result
                                           End If
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Program.Run(Sub() watch.Start())
        Return Function() Program.Run(Function() answered.Count)
    End Function

    Private Shared Function Names(ByVal lines As IEnumerable(Of String)) As String()
        Return lines.Select(Function(l) l.Split("@"c)(0)).ToArray
    End Function

    Private Shared Function OneClickNames() As String()
        Return Program.Run(Function() Program.Home.oneclick_list.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
    End Function

    <Fact>
    Public Sub SetupEditor_SavesWithinTheRulesSorted_DeletesAndOneClickListFollows()
        Dim setups = Path.Combine(Program.Start(), "setups.pro")
        Dim editor = OpenEditor()
        Dim answered = AnswerEach(DialogResult.OK)
        Program.Run(Sub()
                        editor.setuplist.Text = "Bench 12V"
                        editor.CustomProfileFloat.Value = 13.6D
                        editor.CustomProfileBoostInitiate.Value = 12.5D
                        editor.CustomProfileBoost.Value = 28.8D
                        editor.Save_setup.PerformClick()
                    End Sub)
        Assert.Equal(0, answered())
        Assert.Equal({"Standard 24V"}, Names(File.ReadAllLines(setups)))

        Program.Run(Sub()
                        editor.CustomProfileBoost.Value = 14.4D
                        editor.Save_setup.PerformClick()
                    End Sub)
        Assert.Equal(1, answered())
        Dim lines = File.ReadAllLines(setups)
        Assert.Equal({"Bench 12V", "Standard 24V"}, Names(lines))
        Dim fields = lines(0).Split("@"c)
        Assert.Equal(26, fields.Length)
        Assert.Equal({"136", "144", "125"}, fields.Skip(3).Take(3))
        Assert.Equal("120", fields(19))
        Assert.Equal({"Bench 12V", "Standard 24V"}, OneClickNames())

        Program.Run(Sub()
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
        Dim editor = OpenEditor()
        Dim answered = AnswerEach(DialogResult.OK, DialogResult.OK, DialogResult.OK)
        Program.Run(Sub()
                        editor.setuplist.Text = "Bench 24V"
                        editor.NewPLimit.Value = 150
                        editor.SaveFileDialog1.FileName = exported
                        editor.export_setup.PerformClick()
                    End Sub)
        Assert.Equal(3, answered())
        Dim line = File.ReadAllLines(exported).Single()
        Assert.Equal({"Bench 24V", "150"}, {Names({line})(0), line.Split("@"c)(25)})
        Assert.Contains(line, File.ReadAllLines(setups))

        answered = AnswerEach(DialogResult.OK, DialogResult.OK)
        Dim filter = Program.Run(Function()
                                     editor.setuplist.SelectedIndex = 0
                                     editor.delete_Setup.PerformClick()
                                     editor.OpenFileDialog1.FileName = exported
                                     editor.Gradiant_button1.PerformClick()
                                     editor.Save_setup.PerformClick()
                                     editor.exit_editor.PerformClick()
                                     Return editor.OpenFileDialog1.Filter
                                 End Function)
        Assert.Equal(2, answered())
        Assert.Equal(line, File.ReadAllLines(setups)(0))
        Assert.Equal({"Bench 24V", "Standard 24V"}, OneClickNames())
        Assert.Equal("*.*", filter.Split("|"c).Last())
    End Sub
End Class
