' Loads charger setups into the form's controls and writes them out. Choosing a standard profile
' copies that profile's tenths-scaled array values into the custom profile controls, and resets
' the battery-detect defaults when the float voltage moves into a different class. Choosing a
' saved setup, or importing a file, parses one '@'-separated line into every setup control; both
' parsers use the same field layout and decoding. Both rely on dec_bin, which turns the numeric
' alarm field into the shared status array that the alarm checkboxes read. Export runs the save
' handler first and writes exported_profile only when setup_error stays clear.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flags the input action combo when no item is selected (SelectedIndex -1). This happens after
    ''' a setup whose action code is missing from the import mapping, since that mapping then leaves
    ''' the selection untouched.
    ''' </summary>
    Private Sub input_action_check()
        If NewInput1Action.SelectedIndex < 0 Then
            Label136.ForeColor = Color.Lime
            Label136.Text = "Check Input Action!"
            NewInput1Action.BackColor = Color.Red
        Else
            Label136.ForeColor = Color.White
            Label136.Text = "Input Action"
            NewInput1Action.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Before the new profile's values are written, records the voltage class of the float value
    ''' still on screen, so the battery-detect defaults below are reset only when the class changes.
    ''' </summary>
    Private Sub ProfileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileList.SelectedIndexChanged
        Dim old_core As Integer
        If CustomProfileFloat.Value = 0 Then
            old_core = 0
        End If
        ' A float of exactly 17.05 satisfies both this test and the next one; the later assignment
        ' wins, so it is classed as 24. A float of 13.8 gives 12, and 27.6 gives 24.
        If CustomProfileFloat.Value > 0 And CustomProfileFloat.Value < 17.1 Then
            old_core = 12
        End If
        If CustomProfileFloat.Value > 17 Then
            old_core = 24
        End If

        Dim setup_num As Integer
        ' SelectedIndex is -1 when nothing is selected; the arrays are then not read, but
        ' battery_missing_rule still runs at the end.
        setup_num = ProfileList.SelectedIndex
        If setup_num > -1 Then
            ' The standard profile arrays hold tenths, so a stored 138 shows as 13.8. The boost
            ' timer and cell count are whole numbers and are copied unscaled.
            CustomProfileFloat.Value = standardprofile_float(setup_num) / 10
            CustomProfileBoost.Value = standardprofile_boost(setup_num) / 10
            CustomProfileBoostInitiate.Value = standardprofile_boostinititate(setup_num) / 10
            CustomProfileBoostTimer.Value = standardprofile_boostextension(setup_num)
            CustomProfileLow.Value = standardprofile_low(setup_num) / 10
            CustomProfileHigh.Value = standardprofile_high(setup_num) / 10
            CustomProfileCellCount.Value = standardprofile_cellcount(setup_num)

            ' Switching from a 24 class float such as 27.6 to a profile stored as 138 (13.8) lands
            ' here. The 12 V defaults are loaded: detect and missing voltages of 12, "remain at
            ' float" chosen, and a limit of 80. A change within the same class keeps the user's
            ' current battery settings.
            If standardprofile_float(setup_num) / 10 < 17.1 And old_core <> 12 Then
                NewBattDetectVoltage.Value = 12
                Newbattchecktime.Enabled = False
                newbattcheck_outputoff.Checked = False
                newbatterymissing_outputoff.Checked = False
                newbatterymissing_remainatfloat.Checked = True
                NewBatteryMissingvdc.Enabled = False
                NewBatteryMissingvdc.Value = 12
                NewPLimit.Value = 80
            Else
                ' The mirror case for a float above 17, such as a stored 276 after a 12 class
                ' float. It loads the 24 V defaults, which use 24 for both voltages and a limit of
                ' 160.
                If standardprofile_float(setup_num) / 10 > 17 And old_core <> 24 Then
                    NewBattDetectVoltage.Value = 24
                    Newbattchecktime.Enabled = False
                    newbattcheck_outputoff.Checked = False
                    newbatterymissing_outputoff.Checked = False
                    newbatterymissing_remainatfloat.Checked = True
                    NewBatteryMissingvdc.Enabled = False
                    NewBatteryMissingvdc.Value = 24
                    NewPLimit.Value = 160
                Else
                    If old_core = 0 Then
                        NewBattDetectVoltage.Value = 12
                        Newbattchecktime.Enabled = False
                        newbattcheck_outputoff.Checked = False
                        newbatterymissing_outputoff.Checked = False
                        newbatterymissing_remainatfloat.Checked = True
                        NewBatteryMissingvdc.Enabled = False
                        NewBatteryMissingvdc.Value = 12
                        NewPLimit.Value = 80
                    End If
                End If
            End If
        End If
        ' Runs after every selection, including an empty one, so the battery-missing controls are
        ' brought into line with whatever the branches above set.
        battery_missing_rule()
    End Sub

    ''' <summary>
    ''' Rereads the setups file on each selection and takes the line at the selected index. The list
    ''' order must therefore match the file's line order.
    ''' </summary>
    Private Sub setuplist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setuplist.SelectedIndexChanged
        If setuplist.SelectedIndex > -1 Then
            Dim standardprofile As String = Nothing
            Dim profilestring As Integer

            Dim profilefile() As String = IO.File.ReadAllLines(My.Forms.Home.appPath & setups_file)
            standardprofile = profilefile(setuplist.SelectedIndex)
            ' Field layout: 1 splash text, 2 profile name, 3–9 profile values, 10 current limit,
            ' 11 battery check, 12 detect voltage, 13 check time, 14 battery-missing mode, 15
            ' boost drop-out, 16 auto boost period, 17 input action code, 18 alarm bits, 19 core
            ' value, 20 missing-voltage offset, 23–25 optional extras. Fields up to 20 are read
            ' without guards; a non-numeric one makes Convert.ToInt32 throw.
            Dim article = standardprofile.Split("@")
            newsplashscreen.Text = article(1)            'splash text

            ' The list is refreshed before its Text is set. If setting Text selects a matching
            ' item, ProfileList_SelectedIndexChanged loads the standard values first, and the
            ' saved values assigned next replace them.
            refresh_profile_list()
            ProfileList.Text = article(2)               'Custom Profile name

            CustomProfileFloat.Value = Convert.ToInt32(article(3)) / 10            'Float Voltage
            CustomProfileBoost.Value = Convert.ToInt32(article(4)) / 10           'Boost
            CustomProfileBoostInitiate.Value = Convert.ToInt32(article(5)) / 10 'boostinititaevoltage
            CustomProfileBoostTimer.Value = Convert.ToInt32(article(6))           'boostextension
            CustomProfileLow.Value = Convert.ToInt32(article(7)) / 10            'CellLow
            CustomProfileHigh.Value = Convert.ToInt32(article(8)) / 10          'cellHigh
            CustomProfileCellCount.Value = Convert.ToInt32(article(9))          'cellcount

            NewILimit.Value = Convert.ToInt32(article(10)) / 10
            NewBatteryCheck.Value = Convert.ToInt32(article(11))
            NewBattDetectVoltage.Value = Convert.ToInt32(article(12)) / 10

            ' A check time of 0 means the output-off option is off, and the time control is then
            ' left as it was. Any other value turns the option on and becomes the time.
            profilestring = Convert.ToInt32(article(13))
            If profilestring = 0 Then
                newbattcheck_outputoff.Checked = False
            Else
                newbattcheck_outputoff.Checked = True
                Newbattchecktime.Value = profilestring
            End If

            profilestring = Convert.ToInt32(article(14))
            ' In field 14, 255 selects "remain at float" and 0 selects "output off". Any other
            ' value is added to field 20 to form the voltage: 100 and 38 give (100+38)/10 = 13.8.
            If profilestring = 255 Then
                newbatterymissing_outputoff.Checked = False
                newbatterymissing_remainatfloat.Checked = True
            ElseIf profilestring = 0 Then
                newbatterymissing_remainatfloat.Checked = False
                newbatterymissing_outputoff.Checked = True
            Else
                newbatterymissing_outputoff.Checked = False
                newbatterymissing_remainatfloat.Checked = False
                NewBatteryMissingvdc.Value = (profilestring + Convert.ToInt32(article(20))) / 10
            End If

            profilestring = Convert.ToInt32(article(15))
            ' The value 88 marks boost drop-out as disabled and greys out its control. Any other
            ' value is tenths, so 135 shows as 13.5.
            If profilestring = 88 Then
                Profile_BoostDropOutDisabled.Checked = True
                BoostDropOut.Enabled = False
            Else
                BoostDropOut.Value = profilestring / 10
                Profile_BoostDropOutDisabled.Checked = False
                BoostDropOut.Enabled = True
            End If

            profilestring = Convert.ToInt32(article(16))
            AutoBoostPeriod.Value = profilestring

            profilestring = Convert.ToInt32(article(17))
            ' Maps device action codes to combo positions: 3, 5, 6, 2, 9, 10, 13 and 88 become
            ' items 0 through 7. Any other code leaves the current selection unchanged.
            If profilestring = 3 Then NewInput1Action.SelectedIndex = 0
            If profilestring = 5 Then NewInput1Action.SelectedIndex = 1
            If profilestring = 6 Then NewInput1Action.SelectedIndex = 2
            If profilestring = 2 Then NewInput1Action.SelectedIndex = 3
            If profilestring = 9 Then NewInput1Action.SelectedIndex = 4
            If profilestring = 10 Then NewInput1Action.SelectedIndex = 5
            If profilestring = 13 Then NewInput1Action.SelectedIndex = 6
            If profilestring = 88 Then NewInput1Action.SelectedIndex = 7

            ' dec_bin reads the shared number field and fills status, with status(1) as the lowest
            ' bit. A value of 5 checks only the mains-fail and battery-missing alarms.
            number = Convert.ToInt32(article(18))
            dec_bin()

            If status(1) = 1 Then Alarm_Mainsfail.Checked = True Else Alarm_Mainsfail.Checked = False
            If status(2) = 1 Then Alarms_Short.Checked = True Else Alarms_Short.Checked = False
            If status(3) = 1 Then Alarms_BattMissing.Checked = True Else Alarms_BattMissing.Checked = False
            If status(4) = 1 Then Alarm_NTCShort.Checked = True Else Alarm_NTCShort.Checked = False
            If status(5) = 1 Then Alarms_High.Checked = True Else Alarms_High.Checked = False
            If status(6) = 1 Then Alarms_ChargeFail.Checked = True Else Alarms_ChargeFail.Checked = False
            If status(7) = 1 Then Alarms_low.Checked = True Else Alarms_low.Checked = False
            If status(8) = 1 Then Alarms_incorrect.Checked = True Else Alarms_incorrect.Checked = False

            profilestring = Convert.ToInt32(article(19))
            ' A core value of 120 disables the Core_12V control and enables Core_24V. Every other
            ' value, 240 included, does the opposite.
            If profilestring = 120 Then                     'Coretype
                Core_12V.Enabled = False
                Core_24V.Enabled = True
            Else
                Core_12V.Enabled = True
                Core_24V.Enabled = False
            End If

            Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
                CommissioningChargePeriod.Value = Convert.ToInt32(article(23))
            Catch ex As Exception
                CommissioningChargePeriod.Value = 360
            End Try

            Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
                Newholdoff.Value = Convert.ToInt32(article(24))
            Catch ex As Exception
                Newholdoff.Value = 120
            End Try

            Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
                NewPLimit.Value = Convert.ToInt32(article(25))
            Catch ex As Exception
                ' When field 25 is absent, the power limit falls back by core value: 120 gives 80
                ' and 240 gives 160. Any other core value leaves the current limit in place.
                profilestring = Convert.ToInt32(article(19))
                If profilestring = 120 Then
                    NewPLimit.Value = 80
                End If
                If profilestring = 240 Then
                    NewPLimit.Value = 160
                End If
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Converts number into bits by successive subtraction. Each weight from 128 down to 1 is
    ''' tested against what remains, and the bit is stored at status(9 - position), so status(1)
    ''' holds the weight 1 bit. For example, 5 gives status(3)=1 and status(1)=1. The result is the
    ''' binary form for numbers 0 to 255.
    ''' </summary>
    Sub dec_bin()
        Dim remainder As Decimal
        Dim blank As Object
        Dim weighting() As Decimal
        Dim bitstring As Integer
        ' Clears all 16 entries, so bits from an earlier call cannot survive into entries 9–16,
        ' which this routine never sets.
        For bitstring = 1 To 16
            status(bitstring) = 0
        Next
        blank = 0
        ReDim weighting(8)
        weighting(1) = 128
        weighting(2) = 64
        weighting(3) = 32
        weighting(4) = 16
        weighting(5) = 8
        weighting(6) = 4
        weighting(7) = 2
        weighting(8) = 1
        For bitstring = 1 To 8
            ' blank holds the sum of the weights already set. With number 5 at weight 4, the
            ' division gives 1.25, so the bit is set and blank becomes 4. At weight 2 the division
            ' gives 0.5, so that bit stays 0.
            remainder = (number - blank) / weighting(bitstring)
            If remainder < 1 Then
                status((9 - bitstring)) = 0
            Else
                status((9 - bitstring)) = 1
            End If
            blank = blank + (status((9 - bitstring)) * weighting(bitstring))
        Next
    End Sub


    Private Sub export_setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles export_setup.Click
        ' The save handler runs first. The export then depends on setup_error and exported_profile
        ' exactly as that call leaves them, and a failed save stops before any dialog is shown.
        Save_setup_Click(Me, e)
        If setup_error = True Then
            Exit Sub
        End If

        Dim file_name As String
        Dim result As DialogResult
        result = SaveFileDialog1.ShowDialog()                    'Shows the save as location
        If result = DialogResult.Cancel Then Exit Sub    'Dont save if user cancels the save screen
        file_name = SaveFileDialog1.FileName
        Try
            ' WriteAllText replaces an existing file, so import reads back this setup from the
            ' first line.
            IO.File.WriteAllText(file_name, exported_profile)
            MsgBox("Custom Setup Data Exported Complete", MsgBoxStyle.Information, "SNTL150P Interface Suite - Custom Setup")
        Catch ex As Exception
            MsgBox("Custom Setup Data Export Failed", MsgBoxStyle.Information, "SNTL150P Interface Suite - Custom Setup")
        End Try
    End Sub

    Private Sub Gradiant_button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gradiant_button1.Click
        Dim file_name As String
        Dim result As DialogResult
        Dim newprofile_article() As String
        Dim profilestring As Integer

        ' Cancel leaves every control untouched. Any other result reads the whole chosen file,
        ' although only its first line is used.
        result = OpenFileDialog1.ShowDialog()
        If result = DialogResult.Cancel Then Exit Sub
        file_name = OpenFileDialog1.FileName
        Dim newprofile_file() As String = IO.File.ReadAllLines(file_name)
        ' An empty file, or one whose first line holds fewer than the 21 fields read below
        ' unguarded, is no setup export: refused before any field is set.
        If newprofile_file.Length = 0 OrElse newprofile_file(0).Split("@").Length < 21 Then
            MsgBox("Custom Setup Data Import Failed", MsgBoxStyle.Information, "SNTL150P Interface Suite - Custom Setup")
            Exit Sub
        End If
        Dim newprofile As String = newprofile_file(0)
        newprofile_article = newprofile.Split("@")

        ' Unlike the setups-file handler, an import also sets the setup name from field 0. If that
        ' text selects an item in setuplist, that handler reloads from the setups file first, and
        ' the imported values assigned below then replace what it loaded.
        setuplist.Text = newprofile_article(0)        'setup name

        newsplashscreen.Text = newprofile_article(1)

        refresh_profile_list()
        ProfileList.Text = newprofile_article(2)           'Custom Profile name

        CustomProfileFloat.Value = Convert.ToInt32(newprofile_article(3)) / 10            'Float Voltage
        CustomProfileBoost.Value = Convert.ToInt32(newprofile_article(4)) / 10           'Boost
        CustomProfileBoostInitiate.Value = Convert.ToInt32(newprofile_article(5)) / 10 'boostinititaevoltage
        CustomProfileBoostTimer.Value = Convert.ToInt32(newprofile_article(6))           'boostextension
        CustomProfileLow.Value = Convert.ToInt32(newprofile_article(7)) / 10            'CellLow
        CustomProfileHigh.Value = Convert.ToInt32(newprofile_article(8)) / 10          'cellHigh
        CustomProfileCellCount.Value = Convert.ToInt32(newprofile_article(9))          'cellcount

        NewILimit.Value = Convert.ToInt32(newprofile_article(10)) / 10
        NewBatteryCheck.Value = Convert.ToInt32(newprofile_article(11))
        NewBattDetectVoltage.Value = Convert.ToInt32(newprofile_article(12)) / 10

        profilestring = Convert.ToInt32(newprofile_article(13))
        If profilestring = 0 Then
            newbattcheck_outputoff.Checked = False
        Else
            newbattcheck_outputoff.Checked = True
            Newbattchecktime.Value = profilestring
        End If

        profilestring = Convert.ToInt32(newprofile_article(14))
        If profilestring = 255 Then
            newbatterymissing_outputoff.Checked = False
            newbatterymissing_remainatfloat.Checked = True
        ElseIf profilestring = 0 Then
            newbatterymissing_remainatfloat.Checked = False
            newbatterymissing_outputoff.Checked = True
        Else
            newbatterymissing_outputoff.Checked = False
            newbatterymissing_remainatfloat.Checked = False
            ' The length guard above ensures field 20 exists. The voltage uses the same sum rule
            ' as the setups-file parser, so 100 and 38 give 13.8.
            NewBatteryMissingvdc.Value = (profilestring + Convert.ToInt32(newprofile_article(20))) / 10
        End If

        profilestring = Convert.ToInt32(newprofile_article(15))
        If profilestring = 88 Then
            Profile_BoostDropOutDisabled.Checked = True
            BoostDropOut.Enabled = False
        Else
            BoostDropOut.Value = profilestring / 10
            Profile_BoostDropOutDisabled.Checked = False
            BoostDropOut.Enabled = True
        End If

        profilestring = Convert.ToInt32(newprofile_article(16))
        AutoBoostPeriod.Value = profilestring

        ' Uses the same code-to-index table as the setups-file parser. Both must be kept in step
        ' with the order of the items in NewInput1Action.
        profilestring = Convert.ToInt32(newprofile_article(17))
        If profilestring = 3 Then NewInput1Action.SelectedIndex = 0
        If profilestring = 5 Then NewInput1Action.SelectedIndex = 1
        If profilestring = 6 Then NewInput1Action.SelectedIndex = 2
        If profilestring = 2 Then NewInput1Action.SelectedIndex = 3
        If profilestring = 9 Then NewInput1Action.SelectedIndex = 4
        If profilestring = 10 Then NewInput1Action.SelectedIndex = 5
        If profilestring = 13 Then NewInput1Action.SelectedIndex = 6
        If profilestring = 88 Then NewInput1Action.SelectedIndex = 7

        number = Convert.ToInt32(newprofile_article(18))
        ' dec_bin overwrites the shared status array, so the alarm checkboxes must be read right
        ' after this call, before anything else converts a number.
        dec_bin()
        If status(1) = 1 Then Alarm_Mainsfail.Checked = True Else Alarm_Mainsfail.Checked = False
        If status(2) = 1 Then Alarms_Short.Checked = True Else Alarms_Short.Checked = False
        If status(3) = 1 Then Alarms_BattMissing.Checked = True Else Alarms_BattMissing.Checked = False
        If status(4) = 1 Then Alarm_NTCShort.Checked = True Else Alarm_NTCShort.Checked = False
        If status(5) = 1 Then Alarms_High.Checked = True Else Alarms_High.Checked = False
        If status(6) = 1 Then Alarms_ChargeFail.Checked = True Else Alarms_ChargeFail.Checked = False
        If status(7) = 1 Then Alarms_low.Checked = True Else Alarms_low.Checked = False
        If status(8) = 1 Then Alarms_incorrect.Checked = True Else Alarms_incorrect.Checked = False

        profilestring = Convert.ToInt32(newprofile_article(19))
        If profilestring = 120 Then                     'Coretype
            Core_12V.Enabled = False
            Core_24V.Enabled = True
        Else
            Core_12V.Enabled = True
            Core_24V.Enabled = False
        End If

        ' Fields 23–25 lie beyond the 21 fields the guard requires. A shorter line makes the index
        ' throw here, and each control then falls back to its default.
        Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
            CommissioningChargePeriod.Value = Convert.ToInt32(newprofile_article(23))
        Catch ex As Exception
            CommissioningChargePeriod.Value = 360
        End Try

        Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
            Newholdoff.Value = Convert.ToInt32(newprofile_article(24))
        Catch ex As Exception
            Newholdoff.Value = 120
        End Try

        Try         'Version 106 does not have cummisoning & propbreak vars, so to stop the program crashing!
            NewPLimit.Value = Convert.ToInt32(newprofile_article(25))
        Catch ex As Exception
            ' The fallback uses the same core-based limits as the setups-file parser. Any core
            ' value other than 120 or 240 keeps the current power limit.
            profilestring = Convert.ToInt32(newprofile_article(19))
            If profilestring = 120 Then
                NewPLimit.Value = 80
            End If
            If profilestring = 240 Then
                NewPLimit.Value = 160
            End If
        End Try

    End Sub

End Class
