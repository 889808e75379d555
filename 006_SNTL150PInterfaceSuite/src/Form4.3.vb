' Edits SNTL150P setup profiles that are kept as '@'-separated lines in a setups text file, one
' line per setup, with the setup name as the first field. On load, the factory and custom profile
' files are read into parallel arrays and the profile list, and then the setup names are listed.
' Edits to voltages and to the battery-missing choices run rule checks that colour warning labels
' Lime when a rule fails. Save reads those colours, builds a 26-field line, replaces any line with
' the same name, appends it, sorts the file and reloads the list. Delete removes the file line
' whose index matches the selected list item.
Imports System.IO
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 7 is the entry that save_setupdetails encodes as 88, so a new setup starts with
        ' that input action. Profiles are loaded before setups because the fallback in
        ' refresh_setup selects ProfileList index 0, which needs the list to be filled.
        NewInput1Action.SelectedIndex = 7
        refresh_profile_list()
        refresh_setup()
    End Sub

    'load setup files from drive
    Private Sub refresh_setup()
        Dim lines() As String
        Dim itemdetails() As String
        Dim counter As Integer
        ' Only the first '@' field, the setup name, is shown, with one item per file line in file
        ' order, so a list index equals a file line index; delete_Setup_Click relies on this.
        setuplist.Items.Clear()
        Try
            lines = File.ReadAllLines(Home.appPath & setups_file)
            If lines.Length > 0 Then
                For counter = 0 To lines.Length - 1
                    itemdetails = lines(counter).Split(New Char() {"@"c})
                    setuplist.Items.Add(itemdetails(0))
                Next
                ' After every reload, including those that follow a save or delete, the first
                ' setup in the file is selected.
                setuplist.SelectedIndex = 0
            Else
                'no setups found
                setuplist.Text = ""
                newsplashscreen.Text = ""
                ProfileList.SelectedIndex = 0
                ProfileList.Refresh()
            End If
        Catch ex As Exception
            ' A read failure, such as a missing file, gets the same reset as an empty file: the
            ' name and splash boxes are cleared and the profile list goes back to its first entry.
            setuplist.Text = ""
            newsplashscreen.Text = ""
            ProfileList.SelectedIndex = 0
            ProfileList.Refresh()
        End Try
        ' Runs on every path, including the failure path, after the list has been rebuilt.
        Home.refresh_oneclick_list()
    End Sub
    Private Sub refresh_profile_list()
        Dim counter As Integer
        Dim itemdetails() As String
        Dim lines() As String
        Dim value As Decimal
        Dim tempcount As Integer
        ProfileList.Items.Clear()
        ' Nothing here catches exceptions, so a read or conversion error passes to the caller.
        lines = File.ReadAllLines(Home.appPath & "\Profiles.txt")
        'display profile names from text file
        For counter = 0 To lines.Length - 1
            itemdetails = lines(counter).Split(New Char() {"@"c})
            ' Only lines with exactly nine fields are used, and others are skipped. Field 0 of a
            ' factory line is its own slot number and chooses the array index for all of its
            ' values.
            If itemdetails.Length = 9 Then
                tempcount = CInt(itemdetails(0))

                standardprofile_name(tempcount) = itemdetails(1)

                ' Fields 2 to 8 are float, boost, boost initiate, boost extension, low, high and
                ' cell count, each stored as Decimal in the array for that slot.
                value = CDec(itemdetails(2))
                standardprofile_float(tempcount) = value

                value = CDec(itemdetails(3))
                standardprofile_boost(tempcount) = value

                value = CDec(itemdetails(4))
                standardprofile_boostinititate(tempcount) = value

                value = CDec(itemdetails(5))
                standardprofile_boostextension(tempcount) = value

                value = CDec(itemdetails(6))
                standardprofile_low(tempcount) = value

                value = CDec(itemdetails(7))
                standardprofile_high(tempcount) = value

                value = CDec(itemdetails(8))
                standardprofile_cellcount(tempcount) = value

                ProfileList.Items.Add(standardprofile_name(tempcount))
            End If
        Next
        ' factoryprofilecount takes the slot number of the last valid factory line, not a count of
        ' lines. With factory slots 0 to 5 it becomes 5, and the first custom profile goes into
        ' slot 6. If no line is valid it stays 0.
        factoryprofilecount = tempcount
        lines = File.ReadAllLines(Home.appPath & "\CustomProfiles.txt")
        'display custom profile names from text file
        For counter = 0 To lines.Length - 1
            itemdetails = lines(counter).Split(New Char() {"@"c})
            If itemdetails.Length = 9 Then
                ' Field 0 of a custom line is ignored. Each valid custom line takes the slot after
                ' the previous one, so custom profiles follow the factory ones in the arrays and
                ' in ProfileList.
                tempcount = tempcount + 1
                standardprofile_name(tempcount) = itemdetails(1)

                value = CDec(itemdetails(2))
                standardprofile_float(tempcount) = value

                value = CDec(itemdetails(3))
                standardprofile_boost(tempcount) = value

                value = CDec(itemdetails(4))
                standardprofile_boostinititate(tempcount) = value

                value = CDec(itemdetails(5))
                standardprofile_boostextension(tempcount) = value

                value = CDec(itemdetails(6))
                standardprofile_low(tempcount) = value

                value = CDec(itemdetails(7))
                standardprofile_high(tempcount) = value

                value = CDec(itemdetails(8))
                standardprofile_cellcount(tempcount) = value

                ProfileList.Items.Add(standardprofile_name(tempcount))
            End If
        Next
        ProfileList.SelectedIndex = 0
        ProfileList.Refresh()
    End Sub

    Private Sub setuplist_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setuplist_refresh.Click
        refresh_setup()
    End Sub

    Private Sub exit_editor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exit_editor.Click
        Me.Close()
    End Sub

    Private Sub delete_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_Setup.Click
        Dim rowIndex As Integer
        Dim lines As New List(Of String)
        rowIndex = setuplist.SelectedIndex
        ' A value of -1 means nothing is selected, so nothing is removed. The selected index is
        ' used as the file line index, which matches the one-item-per-line order from
        ' refresh_setup.
        If rowIndex > -1 Then
            lines.AddRange(File.ReadAllLines(Home.appPath & setups_file))
            lines.RemoveAt(rowIndex)
            File.WriteAllLines(Home.appPath & setups_file, lines.ToArray())
            refresh_setup()
        End If
    End Sub

    Private Sub Save_setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_setup.Click
        Dim errorcount As Boolean
        setup_error = False
        'check entries to make sure they are within rules
        If newsplashscreen.Text = "" Or newsplashscreen.Text.Contains("@") Then
            newsplashscreen.BackColor = Color.Red
            setup_error = True
        Else
            newsplashscreen.BackColor = Color.Black
        End If
        If setuplist.Text = "" Or setuplist.Text.Contains("@") Then
            setuplist.BackColor = Color.Red
            setup_error = True
        Else
            setuplist.BackColor = Color.White
        End If


        ' Runs before the warning labels are read, so any colour it sets takes part in the check
        ' below.
        input_action_check()
        errorcount = False
        ' Lime text is the shared error signal: the rule checks colour these labels Lime on
        ' failure and White on success, and one Lime label is enough to block saving. Label18,
        ' which turns Lime when boost is zero, is not read, so a zero boost does not block a save.
        If Label_warning_Float_higher_boost_initiate.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If Label_warning_Float_lower_Boost.ForeColor = Color.Lime Then
            errorcount = True
        End If

        If label_warning_nominal_band.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If Label5.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If Label6.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If Label315.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If Label136.ForeColor = Color.Lime Then
            errorcount = True
        End If
        If errorcount = True Then
            setup_error = True
        End If
        If setup_error = False Then
            save_setupdetails()
        End If
    End Sub
    ''' <summary>
    ''' Builds the line in a fixed field order, which refresh_setup and later reads depend on, and
    ''' then replaces, appends, sorts and reloads.
    ''' </summary>
    Private Sub save_setupdetails()
        Dim tempstring As String
        Dim tempvalue, tempmin As Integer
        'the PSU minimum, which this line carries in field 20
        tempmin = 75
        tempstring = ""
        tempstring = setuplist.Text
        tempstring = tempstring & "@" & newsplashscreen.Text
        tempstring = tempstring & "@" & "SNTL150P Setup Profile"
        ' Voltages are stored as tenths, rounded by Convert.ToInt32, which rounds halves to even.
        ' For example, 13.8 gives 138, and 13.65 gives 136.5, which becomes 136.
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileFloat.Value * 10).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileBoost.Value * 10).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileBoostInitiate.Value * 10).ToString
        ' The boost timer, cell count, battery check and period values are written as whole
        ' numbers without scaling.
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileBoostTimer.Value).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileLow.Value * 10).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(CustomProfileHigh.Value * 10).ToString
        tempstring = tempstring & "@" & CustomProfileCellCount.Value.ToString
        tempstring = tempstring & "@" & Convert.ToInt32(NewILimit.Value * 10).ToString
        tempstring = tempstring & "@" & NewBatteryCheck.Value.ToString
        tempstring = tempstring & "@" & Convert.ToInt32(NewBattDetectVoltage.Value * 10).ToString
        ' This field holds the check time only when output-off is ticked; otherwise it is 0.
        If newbattcheck_outputoff.Checked = True Then
            tempstring = tempstring & "@" & Newbattchecktime.Value.ToString
        Else
            tempstring = tempstring & "@" & "0"
        End If
        If newbatterymissing_remainatfloat.Checked = True Then
            tempstring = tempstring & "@" & "255"
        ElseIf newbatterymissing_outputoff.Checked = True Then
            tempstring = tempstring & "@" & "0"

        Else
            ' The threshold is rounded to whole volts, scaled by ten, then offset by the PSU
            ' minimum (field 20, 75). For example, 10 V gives 100 - 75 = 25, and 20 V gives
            ' 200 - 75 = 125. The values 255 and 0 are taken by the two checkbox choices.
            tempstring = tempstring & "@" & ((Convert.ToInt32(NewBatteryMissingvdc.Value) * 10) - tempmin).ToString
        End If
        ' When drop-out is disabled, the fixed value 88 is written in place of the scaled drop-out
        ' voltage.
        If Profile_BoostDropOutDisabled.Checked = True Then
            tempstring = tempstring & "@" & "88"
        Else
            tempstring = tempstring & "@" & Convert.ToInt32(BoostDropOut.Value * 10).ToString
        End If
        tempstring = tempstring & "@" & AutoBoostPeriod.Value.ToString
        ' The combo index maps to the codes below; for example, index 3 writes 2. Any index
        ' outside 0 to 7, including -1 when nothing is selected, keeps the default 88, the same as
        ' index 7.
        tempvalue = 88
        If NewInput1Action.SelectedIndex = 0 Then
            tempvalue = 3
        End If
        If NewInput1Action.SelectedIndex = 1 Then
            tempvalue = 5
        End If
        If NewInput1Action.SelectedIndex = 2 Then
            tempvalue = 6
        End If
        If NewInput1Action.SelectedIndex = 3 Then
            tempvalue = 2
        End If
        If NewInput1Action.SelectedIndex = 4 Then
            tempvalue = 9
        End If
        If NewInput1Action.SelectedIndex = 5 Then
            tempvalue = 10
        End If
        If NewInput1Action.SelectedIndex = 6 Then
            tempvalue = 13
        End If
        If NewInput1Action.SelectedIndex = 7 Then
            tempvalue = 88
        End If
        tempstring = tempstring & "@" & tempvalue.ToString
        ' Each alarm checkbox sets its own bit, so the field is their sum. Mains fail, battery
        ' missing and low give 1 + 4 + 64 = 69, and all eight give 255.
        tempvalue = 0
        If Alarm_Mainsfail.Checked = True Then
            tempvalue = tempvalue + 1
        End If
        If Alarms_Short.Checked = True Then
            tempvalue = tempvalue + 2
        End If
        If Alarms_BattMissing.Checked = True Then
            tempvalue = tempvalue + 4
        End If
        If Alarm_NTCShort.Checked = True Then
            tempvalue = tempvalue + 8
        End If
        If Alarms_High.Checked = True Then
            tempvalue = tempvalue + 16
        End If
        If Alarms_ChargeFail.Checked = True Then
            tempvalue = tempvalue + 32
        End If
        If Alarms_low.Checked = True Then
            tempvalue = tempvalue + 64
        End If
        If Alarms_incorrect.Checked = True Then
            tempvalue = tempvalue + 128
        End If
        tempstring = tempstring & "@" & tempvalue.ToString
        ' nominal_band_check disables Core_12V when the 12 V band is chosen, so this writes 120
        ' for that band and 240 otherwise, each followed by the fixed 75.
        If Core_12V.Enabled = False Then
            tempstring = tempstring & "@" & "120" & "@" & "75"
        Else
            tempstring = tempstring & "@" & "240" & "@" & "75"
        End If
        ' These two fields are written as fixed values whatever the form holds.
        tempstring = tempstring & "@" & "2" & "@" & "1"
        tempstring = tempstring & "@" & Convert.ToInt32(Me.CommissioningChargePeriod.Value).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(Me.Newholdoff.Value).ToString
        tempstring = tempstring & "@" & Convert.ToInt32(Me.NewPLimit.Value).ToString
        ' The trailing newline makes the append below form its own line. exported_profile keeps
        ' this same text, newline included.
        tempstring = tempstring & Environment.NewLine
        exported_profile = tempstring
        'write changes to the file
        Dim lines() As String
        Dim itemdetails() As String
        Dim counter As Integer
        Dim rowint As List(Of String)
        ' Any line whose first field equals the setup name is removed first, so saving under an
        ' existing name replaces that entry instead of adding a second one. Errors in this step
        ' are swallowed, and the append still runs.
        Try
            lines = File.ReadAllLines(Home.appPath & setups_file)
            For counter = 0 To lines.Length - 1
                itemdetails = lines(counter).Split(New Char() {"@"c})
                If itemdetails(0) = setuplist.Text Then
                    'found
                    rowint = New List(Of String)
                    rowint.AddRange(File.ReadAllLines(Home.appPath & setups_file))
                    rowint.RemoveAt(counter)
                    File.WriteAllLines(Home.appPath & setups_file, rowint.ToArray)

                End If
            Next
        Catch ex As Exception
        End Try
        Try
            ' If the append fails, a message is shown and the list is reloaded, and the sort is
            ' skipped.
            File.AppendAllText(Home.appPath & setups_file, tempstring)
        Catch ex As Exception
            MsgBox("Custom Setup Data Save Failed", vbInformation, "SNTL150P Interface Suite - Custom Setup")
            refresh_setup()
            Exit Sub
        End Try
        ' The file is sorted before the reload, so the list shows the new order.
        sort_setup_data()
        refresh_setup()
        MsgBox("Custom Setup Data Save Complete", vbInformation, "SNTL150P Interface Suite - Custom Setup")
    End Sub
    Private Sub sort_setup_data()
        'sort data in setup file
        Dim lines() As String
        Dim itemdetails() As String
        Dim counter As Integer
        Dim rowint As List(Of String)
        Try
            lines = File.ReadAllLines(Home.appPath & setups_file)
            For counter = 0 To lines.Length - 1
                itemdetails = lines(counter).Split(New Char() {"@"c})
                If itemdetails(0) = setuplist.Text Then
                    'found
                    rowint = New List(Of String)
                    rowint.AddRange(File.ReadAllLines(Home.appPath & setups_file))
                    ' Sorting whole lines orders them by name, because the name is the first
                    ' field; List(Of String).Sort uses the default culture-aware comparer. The
                    ' sort runs only when a line matching the current name is found, which after a
                    ' successful append is the new line.
                    rowint.Sort()
                    File.WriteAllLines(Home.appPath & setups_file, rowint.ToArray)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub newbatterymissing_outputoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newbatterymissing_outputoff.CheckedChanged
        ' The two battery-missing checkboxes act as exclusive choices, and the voltage box is
        ' enabled only when neither is ticked. Clearing the other box here fires its own handler,
        ' which sees this box still ticked and leaves the voltage box disabled.
        If newbatterymissing_outputoff.Checked = True Then
            NewBatteryMissingvdc.Enabled = False
            newbatterymissing_remainatfloat.Checked = False
        Else
            If newbatterymissing_remainatfloat.Checked = False Then
                NewBatteryMissingvdc.Enabled = True
            End If

        End If
        battery_missing_rule()
    End Sub

    Private Sub newbatterymissing_remainatfloat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newbatterymissing_remainatfloat.CheckedChanged
        If newbatterymissing_remainatfloat.Checked = True Then
            newbatterymissing_outputoff.Checked = False
            NewBatteryMissingvdc.Enabled = False
        Else
            If newbatterymissing_outputoff.Checked = False Then
                NewBatteryMissingvdc.Enabled = True
            End If

        End If
        battery_missing_rule()
    End Sub

    Private Sub newbattcheck_outputoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newbattcheck_outputoff.CheckedChanged
        ' The check time can be edited only when output-off is chosen, matching the save, which
        ' writes 0 otherwise.
        If newbattcheck_outputoff.Checked = True Then
            Newbattchecktime.Enabled = True
        Else
            Newbattchecktime.Enabled = False
        End If
    End Sub

    Private Sub Profile_BoostDropOutDisabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Profile_BoostDropOutDisabled.CheckedChanged
        If Profile_BoostDropOutDisabled.Checked = True Then
            BoostDropOut.Enabled = False
        Else
            BoostDropOut.Enabled = True
        End If
    End Sub

    Private Sub CustomProfileBoostInitiate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfileBoostInitiate.ValueChanged
        ' The order matters: float_rule_check may force boost initiate to 0, and
        ' nominal_band_check sets Core_12V, which battery_missing_rule then reads to pick its
        ' upper limit.
        float_rule_check()
        nominal_band_check()
        battery_missing_rule()
    End Sub

    Private Sub CustomProfileBoost_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfileBoost.ValueChanged
        float_rule_check()
        nominal_band_check()
        battery_missing_rule()
    End Sub

    Private Sub CustomProfileFloat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfileFloat.ValueChanged
        float_rule_check()
        nominal_band_check()
        battery_missing_rule()
    End Sub
    Private Sub NewBatteryMissingvdc_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBatteryMissingvdc.ValueChanged
        battery_missing_rule()
    End Sub
    Private Sub nominal_band_check()
        Dim result As Boolean
        Dim highvoltage As Integer

        ' With boost 0 the band comes from float alone: below 17.1 gives 12, and above 17 gives
        ' 24. A value between 17 and 17.1 passes both tests and ends at 24 because the second test
        ' runs last. All three band warnings are cleared.
        If CustomProfileBoost.Value = 0 Then
            If CustomProfileFloat.Value < 17.1 Then
                highvoltage = 12
            End If
            If CustomProfileFloat.Value > 17 Then
                highvoltage = 24
            End If
            result = False
            label_warning_nominal_band.ForeColor = Color.White
            Label5.ForeColor = Color.White
            Label6.ForeColor = Color.White

            If highvoltage = 12 Then
                Core_12V.Enabled = False
                Core_24V.Enabled = True
            Else
                Core_12V.Enabled = True
                Core_24V.Enabled = False
            End If
            Exit Sub
        End If

        ' Otherwise boost initiate picks the band; for example, 12.5 gives 12 and 27 gives 24. The
        ' first warning turns Lime if float or boost lies on the other side of that split.
        If CustomProfileBoostInitiate.Value < 17.1 Then
            highvoltage = 12
        Else
            highvoltage = 24
        End If
        If highvoltage = 12 Then
            If CustomProfileFloat.Value > 17 Then
                result = True
            End If
            If CustomProfileBoost.Value > 17 Then
                result = True
            End If
        Else
            If CustomProfileFloat.Value < 17.1 Then
                result = True
            End If
            If CustomProfileBoost.Value < 17.1 Then
                result = True
            End If
        End If
        If result = True Then
            label_warning_nominal_band.ForeColor = Color.Lime
        Else
            label_warning_nominal_band.ForeColor = Color.White
        End If
        ' This second check needs all three values inside the band's range: 9 to 17 for the 12 V
        ' band and 17 to 32 for the 24 V band. Initiate 12.5, float 13.8 and boost 14.4 pass,
        ' while float 8.5 turns Label5 Lime. Only the active band's label can be Lime.
        result = False
        If highvoltage = 12 Then
            If CustomProfileFloat.Value < 9 Then result = True
            If CustomProfileFloat.Value > 17 Then result = True
            If CustomProfileBoostInitiate.Value < 9 Then result = True
            If CustomProfileBoostInitiate.Value > 17 Then result = True
            If CustomProfileBoost.Value < 9 Then result = True
            If CustomProfileBoost.Value > 17 Then result = True
            If result = True Then
                Label5.ForeColor = Color.Lime
            Else
                Label5.ForeColor = Color.White
            End If
            Label6.ForeColor = Color.White
        Else
            If CustomProfileFloat.Value < 17 Then result = True
            If CustomProfileFloat.Value > 32 Then result = True
            If CustomProfileBoostInitiate.Value < 17 Then result = True
            If CustomProfileBoostInitiate.Value > 32 Then result = True
            If CustomProfileBoost.Value < 17 Then result = True
            If CustomProfileBoost.Value > 32 Then result = True
            If result = True Then
                Label6.ForeColor = Color.Lime
            Else
                Label6.ForeColor = Color.White
            End If
            Label5.ForeColor = Color.White
        End If

        ' The button of the band in use is disabled. battery_missing_rule and save_setupdetails
        ' read Core_12V.Enabled = False as meaning the 12 V band.
        If highvoltage = 12 Then
            Core_12V.Enabled = False
            Core_24V.Enabled = True
        Else
            Core_12V.Enabled = True
            Core_24V.Enabled = False
        End If
    End Sub
    Private Sub float_rule_check()
        ' A zero boost forces initiate to 0. This fires its ValueChanged handler, which runs this
        ' method once more with the same result. Label18 turns Lime as a notice only.
        If CustomProfileBoost.Value = 0 Then
            CustomProfileBoostInitiate.Value = 0
            Label18.ForeColor = Color.Lime
            Label_warning_Float_higher_boost_initiate.ForeColor = Color.White
            Label_warning_Float_lower_Boost.ForeColor = Color.White
        Else
            Label18.ForeColor = Color.White
            'check our initiate boost is not higher than our float
            If CustomProfileBoostInitiate.Value > CustomProfileFloat.Value Then
                Label_warning_Float_higher_boost_initiate.ForeColor = Color.Lime
            Else
                Label_warning_Float_higher_boost_initiate.ForeColor = Color.White
            End If
            If CustomProfileBoost.Value < CustomProfileFloat.Value Then
                Label_warning_Float_lower_Boost.ForeColor = Color.Lime
            Else
                Label_warning_Float_lower_Boost.ForeColor = Color.White
            End If
        End If
    End Sub
    Private Sub battery_missing_rule()
        'madatory profile entries
        If Core_12V.Enabled = False Then
            If newbatterymissing_outputoff.Checked = False And newbatterymissing_remainatfloat.Checked = False Then
                If NewBatteryMissingvdc.Value < 8 Or NewBatteryMissingvdc.Value > 17 Then
                    Label315.ForeColor = Color.Lime
                    Label315.Text = "Check Battery Missing Action!"
                Else
                    Label315.ForeColor = Color.White
                    Label315.Text = "Battery Missing Action"
                End If
            Else
                Label315.ForeColor = Color.White
                Label315.Text = "Battery Missing Action"
            End If
        Else
            If newbatterymissing_outputoff.Checked = False And newbatterymissing_remainatfloat.Checked = False Then
                If NewBatteryMissingvdc.Value < 8 Or NewBatteryMissingvdc.Value > 32 Then
                    Label315.ForeColor = Color.Lime
                    Label315.Text = "Check Battery Missing Action!"
                Else
                    Label315.ForeColor = Color.White
                    Label315.Text = "Battery Missing Action"
                End If
            Else
                Label315.ForeColor = Color.White
                Label315.Text = "Battery Missing Action"
            End If
        End If
    End Sub

End Class
