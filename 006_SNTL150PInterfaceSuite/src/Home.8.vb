' Event handlers and helpers on the main form for a connected charger: uploading custom profiles
' and global settings, history, timer, restart and state commands, identity and serial-number
' assignment, loading a recorded chart file, and scrolling the register and EEPROM grids. The
' device handlers work only when program_state is above 0 and program_paused is False. They copy
' form values into shared user_* fields, scaling voltages and currents by 10, and then call a
' _150P routine that sends the staged fields. Profile lists are filled from '@'-separated text
' files into the shared standardprofile_* arrays. Chart loading sets up shared state, then hands
' the work to the LoadChartWorker background worker.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the profile against the charger's nominal value before anything is staged, so a
    ''' rejected profile leaves the user_profile_* fields as they were.
    ''' </summary>
    Private Sub CustomProfile_Upload_Click(sender As System.Object, e As System.EventArgs) Handles CustomProfile_Upload.Click
        If program_state > 0 And program_paused = False Then
            CustomProfile_Upload.Enabled = False
            ' A 120 nominal rejects float or boost above 17, so a float of 27.6 fails. A 240
            ' nominal rejects float below 20, or boost between 0 and 20; a boost of exactly 0, as
            ' set by the boost-disabled checkbox, passes. Any other nominal value aborts the
            ' upload.
            If charger_active_nominal = 120 Then
                If (CustomProfileFloat.Value > 17) Or (CustomProfileBoost.Value > 17) Then
                    MsgBox("Invalid Profile for Charger!" & Environment.NewLine & "Please select a suitable 12V Profile", MsgBoxStyle.Exclamation, "Failed to download")
                    Exit Sub
                End If
            ElseIf charger_active_nominal = 240 Then
                If (CustomProfileFloat.Value < 20) Or ((CustomProfileBoost.Value < 20) And (CustomProfileBoost.Value > 0)) Then
                    MsgBox("Invalid Profile for Charger!" & Environment.NewLine & "Please select a suitable 24V Profile", MsgBoxStyle.Exclamation, "Failed to download")
                    Exit Sub
                End If
            Else
                MsgBox("Missing Information in Charger" & Environment.NewLine & "Restore Charger to Factory Default", MsgBoxStyle.Exclamation, "Failed to download")
                Exit Sub
            End If
            ' Voltages are sent as integers times ten, so a float of 13.8 becomes 138. The boost
            ' timer and cell count are sent unscaled. The input setting is not taken from a form
            ' control; it is refilled from the last-read holding register row 16, column 2.
            user_profile_float = CustomProfileFloat.Value * 10
            user_profile_boost = CustomProfileBoost.Value * 10
            user_profile_boostinitiate = CustomProfileBoostInitiate.Value * 10
            user_profile_low = CustomProfileLow.Value * 10
            user_profile_high = CustomProfileHigh.Value * 10
            user_profile_boostextension = CustomProfileBoostTimer.Value
            user_profile_cell = CustomProfileCellCount.Value
            user_input_setting = HOLDING_REGISTERS(16, 2)
            _150P.SDR_150P_Write_Profile_Settings()
        End If
    End Sub

    Private Sub CustomProfileName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CustomProfileName.KeyPress
        CustomProfile_Save.Enabled = True
    End Sub

    Private Sub oneclick_editor_Click(sender As System.Object, e As System.EventArgs) Handles oneclick_editor.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Checking the box zeroes and locks all three boost fields, which gives the zero boost that
    ''' the 240 check in the profile upload accepts. Unchecking unlocks them only when
    ''' userloginlevel(1) or (2) is True; otherwise they stay locked at zero.
    ''' </summary>
    Private Sub boost_disable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CustomProfileBoostDisabled.CheckedChanged
        If CustomProfileBoostDisabled.Checked = True Then
            CustomProfileBoost.Value = 0
            CustomProfileBoostInitiate.Value = 0
            CustomProfileBoostTimer.Value = 0
            CustomProfileBoost.Enabled = False
            CustomProfileBoostInitiate.Enabled = False
            CustomProfileBoostTimer.Enabled = False
        Else
            If (userloginlevel(1) = True) Or (userloginlevel(2) = True) Then
                CustomProfileBoost.Enabled = True
                CustomProfileBoostInitiate.Enabled = True
                CustomProfileBoostTimer.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the profile list from Profiles.txt and then CustomProfiles.txt. Only lines that
    ''' split on '@' into exactly 9 fields are used. ReadAllLines throws if either file is missing,
    ''' and no handler here catches it. Numeric fields go through implicit string-to-Decimal
    ''' conversion, so a non-numeric field also throws.
    ''' </summary>
    Private Sub refresh_profile_list()
        Dim read_lines() As String
        Dim comma_separated() As String
        Dim decimal_holder As Decimal
        Dim holding_integer As Integer
        CustomProfileList.Items.Clear()
        read_lines = File.ReadAllLines(appPath & "\Profiles.txt")
        For Each l In read_lines
            comma_separated = l.Split("@")
            ' The fields are, in order: slot index, name, float, boost, boost initiate, boost
            ' extension, low, high and cell count. In this file, field 0 picks the array slot
            ' directly.
            If comma_separated.Length = 9 Then
                holding_integer = comma_separated(0)
                standardprofile_name(holding_integer) = comma_separated(1)
                decimal_holder = comma_separated(2)
                standardprofile_float(holding_integer) = decimal_holder
                decimal_holder = comma_separated(3)
                standardprofile_boost(holding_integer) = decimal_holder
                decimal_holder = comma_separated(4)
                standardprofile_boostinititate(holding_integer) = decimal_holder
                decimal_holder = comma_separated(5)
                standardprofile_boostextension(holding_integer) = decimal_holder
                decimal_holder = comma_separated(6)
                standardprofile_low(holding_integer) = decimal_holder
                decimal_holder = comma_separated(7)
                standardprofile_high(holding_integer) = decimal_holder
                decimal_holder = comma_separated(8)
                standardprofile_cellcount(holding_integer) = decimal_holder
                ' List items are added in file order, so a list position matches the array slot
                ' only when the standard file lists slots 0, 1, 2 and so on in order.
                CustomProfileList.Items.Add(standardprofile_name(holding_integer))
            End If
        Next l
        ' This stores the slot index of the last valid standard line, not a count of lines. If the
        ' file has lines for slots 0 to 5, the value is 5. With no valid line, holding_integer is
        ' still 0.
        fixed_profile_count = holding_integer

        read_lines = File.ReadAllLines(appPath & "\CustomProfiles.txt")
        For Each l In read_lines
            comma_separated = l.Split("@")
            If comma_separated.Length = 9 Then
                ' Custom lines ignore their field 0 and take the next slot after the last standard
                ' index. Following the example above, they fill slots 6, 7 and so on.
                holding_integer = holding_integer + 1
                standardprofile_name(holding_integer) = comma_separated(1)
                decimal_holder = comma_separated(2)
                standardprofile_float(holding_integer) = decimal_holder
                decimal_holder = comma_separated(3)
                standardprofile_boost(holding_integer) = decimal_holder
                decimal_holder = comma_separated(4)
                standardprofile_boostinititate(holding_integer) = decimal_holder
                decimal_holder = comma_separated(5)
                standardprofile_boostextension(holding_integer) = decimal_holder
                decimal_holder = comma_separated(6)
                standardprofile_low(holding_integer) = decimal_holder
                decimal_holder = comma_separated(7)
                standardprofile_high(holding_integer) = decimal_holder
                decimal_holder = comma_separated(8)
                standardprofile_cellcount(holding_integer) = decimal_holder
                CustomProfileList.Items.Add(standardprofile_name(holding_integer))
            End If
        Next l
        ' At least one valid line must exist across both files, because setting index 0 on an
        ' empty list throws.
        CustomProfileList.SelectedIndex = 0
        CustomProfileList.Refresh()
    End Sub

    ''' <summary>
    ''' Fills the one-click list with field 0 of each line in the setups file, which is named by
    ''' Form4.setups_file relative to appPath. Any exception, such as a missing file, leaves the
    ''' list empty and its text blank.
    ''' </summary>
    Public Sub refresh_oneclick_list()
        Dim read_lines() As String
        Dim comma_separated() As String
        oneclick_list.Items.Clear()
        Try
            read_lines = File.ReadAllLines(appPath & Form4.setups_file)
            If read_lines.Length > 0 Then
                For Each l In read_lines
                    comma_separated = l.Split("@")
                    oneclick_list.Items.Add(comma_separated(0))
                Next
                oneclick_list.SelectedIndex = 0
            Else
                oneclick_list.Text = ""
            End If
        Catch ex As Exception
            oneclick_list.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Sends the global settings. The profile values are not read from the profile controls; they
    ''' are copied from the last-read holding registers, rows 10 to 16.
    ''' </summary>
    Private Sub GlobalSettingsUpload_Click(sender As System.Object, e As System.EventArgs) Handles GlobalSettingsUpload.Click
        If program_state > 0 And program_paused = False Then
            GlobalSettingsUpload.Enabled = False
            ' If reading the splash text throws, a fixed default text is staged instead.
            Try
                user_splashscreen = newchargersplashscreen.Text
            Catch ex As Exception
                user_splashscreen = "NORTHWIND POWER"
            End Try
            user_profile_float = HOLDING_REGISTERS(10, 0)
            user_profile_boost = HOLDING_REGISTERS(11, 0)
            user_profile_boostinitiate = HOLDING_REGISTERS(12, 0)
            user_profile_boostextension = HOLDING_REGISTERS(13, 0)
            user_profile_low = HOLDING_REGISTERS(14, 0)
            user_profile_high = HOLDING_REGISTERS(15, 0)
            user_profile_cell = HOLDING_REGISTERS(16, 1)
            ' The current limit and detect voltage are scaled by ten, in the same way as the
            ' profile voltages. The alarm hold-off and battery check times are sent as entered.
            user_current_limit = NewILimit.Value * 10
            user_alarm_holdoff_time = Newalarmholdoff.Value
            user_battery_check_time = NewBatteryCheck.Value
            user_battery_detect_voltage = NewBattDetectVoltage.Value * 10
            ' The detect action is sent as 0 unless output-off is checked. This matches the
            ' handler that enables the action selector only while that box is checked.
            If newbattcheck_outputoff.Checked = False Then
                user_battery_detect_action = 0
            Else
                user_battery_detect_action = newbatterycheckaction.Value
            End If
            ' The missing-battery output is encoded as 255 for remaining at float, 0 for output
            ' off, and otherwise as the voltage times ten minus charger_active_psumin. For
            ' example, 12.0 V with a psumin of 100 gives 120 - 100 = 20.
            If newbatterymissing_remainatfloat.Checked = True Then
                user_battery_missing_output_voltage = 255
            ElseIf newbatterymissing_outputoff.Checked = True Then
                user_battery_missing_output_voltage = 0
            Else
                user_battery_missing_output_voltage = (NewBatteryMissingVoltage.Value * 10) - charger_active_psumin
            End If
            ' A disabled boost dropout is sent as the fixed value 88 in place of a current times
            ' ten.
            If newboostdropout_disable.Checked = True Then
                user_boost_drop_out_current = 88
            Else
                user_boost_drop_out_current = NewBoostDropOut.Value * 10
            End If

            user_autoboost_days = NewAutoBoost.Value
            user_boost_commissioning_time = NewCommissioningcharge.Value
            ' With no action selected, the value mapped to the last item in the list is used, so
            ' index -1 never reaches input1setaction.
            If NewInput1Action.SelectedIndex > -1 Then
                user_input_setting = input1setaction(NewInput1Action.SelectedIndex)
            Else
                user_input_setting = input1setaction(NewInput1Action.Items.Count - 1)
            End If
            ' The eight alarm checkboxes are combined into one relay function value by
            ' _functions.return_decimal, in this argument order.
            user_relay_function = _functions.return_decimal(Alarm_Mainsfail.Checked, Alarms_Short.Checked, Alarms_BattMissing.Checked, Alarm_NTCShort.Checked, Alarms_High.Checked, Alarms_ChargeFail.Checked, Alarms_low.Checked, Alarms_incorrect.Checked)
            ' Master is sent as 0, and anything else as 88.
            If enablemaster.Checked = True Then
                user_master_slave_status = 0
            Else
                user_master_slave_status = 88
            End If
            _150P.SDR_150P_Write_Global_Settings()
        End If
    End Sub

    ''' <summary>
    ''' The dropout current box is editable only while the disable option is unchecked. The upload
    ''' sends 88 instead while it is checked.
    ''' </summary>
    Private Sub newboostdropout_disable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles newboostdropout_disable.CheckedChanged
        If newboostdropout_disable.Checked = True Then
            NewBoostDropOut.Enabled = False
        Else
            NewBoostDropOut.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This box and remain-at-float exclude each other. Clearing the other box first fires that
    ''' box's handler, which enables the voltage box; the line after then disables it again. The
    ''' result is that the voltage box ends up disabled whenever either option is checked.
    ''' </summary>
    Private Sub newbatterymissing_outputoff_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles newbatterymissing_outputoff.CheckedChanged
        If newbatterymissing_outputoff.Checked = True Then
            newbatterymissing_remainatfloat.Checked = False
            NewBatteryMissingVoltage.Enabled = False
        Else
            NewBatteryMissingVoltage.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the output-off handler. With both boxes unchecked, the voltage box is enabled
    ''' and its value is used in the offset formula of the global upload.
    ''' </summary>
    Private Sub newbatterymissing_remainatfloat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles newbatterymissing_remainatfloat.CheckedChanged
        If newbatterymissing_remainatfloat.Checked = True Then
            newbatterymissing_outputoff.Checked = False
            NewBatteryMissingVoltage.Enabled = False
        Else
            NewBatteryMissingVoltage.Enabled = True
        End If
    End Sub

    Private Sub newbattcheck_outputoff_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles newbattcheck_outputoff.CheckedChanged
        If newbattcheck_outputoff.Checked = True Then
            newbatterycheckaction.Enabled = True
        Else
            newbatterycheckaction.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Requests the charge history from the charger. The button is disabled before the request and
    ''' is not enabled again in this method.
    ''' </summary>
    Private Sub ChargeHistory_Refresh_Click(sender As System.Object, e As System.EventArgs) Handles ChargeHistory_Refresh.Click
        If program_state > 0 And program_paused = False Then
            ChargeHistory_Refresh.Enabled = False
            _150P.SDR_150P_Read_History()
        End If
    End Sub

    ''' <summary>
    ''' Asks the charger to erase its history, under the same guard and button handling as the
    ''' history refresh.
    ''' </summary>
    Private Sub ChargeHistory_Reset_Click_1(sender As System.Object, e As System.EventArgs) Handles ChargeHistory_Reset.Click
        If program_state > 0 And program_paused = False Then
            ChargeHistory_Reset.Enabled = False
            _150P.SDR_150P_Erase_History()
        End If
    End Sub

    ''' <summary>
    ''' Switches between the two charts, zg1 and zg2. Each button is disabled while its own chart is
    ''' showing, so only the other view can be chosen.
    ''' </summary>
    Private Sub charge_times_chart_Click(sender As System.Object, e As System.EventArgs) Handles charge_times_chart.Click
        charge_times_chart.Enabled = False
        charge_states_charge.Enabled = True
        zg2.Visible = True
        zg1.Visible = False
    End Sub

    Private Sub charge_states_charge_Click(sender As System.Object, e As System.EventArgs) Handles charge_states_charge.Click
        charge_times_chart.Enabled = True
        charge_states_charge.Enabled = False
        zg1.Visible = True
        zg2.Visible = False
    End Sub

    ''' <summary>
    ''' Stretches the panel from the dashboard's top to a fixed fraction of the form height. At a
    ''' form height of 766, the height becomes 565.
    ''' </summary>
    Private Sub ChargeData_Expand_Click(sender As System.Object, e As System.EventArgs) Handles ChargeData_Expand.Click
        ChargeDataPanel.Top = ChargerDashboard1.Location.Y
        ChargeDataPanel.Height = Size.Height * 0.737597911227154
        ChargeData_Expand.Enabled = False
        ChargeData_Restore.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the panel back at fractions of the form height. At a height of 766, this gives a top of
    ''' 320 and a height of 351. Converting to Integer rounds the products.
    ''' </summary>
    Private Sub ChargeData_Restore_Click(sender As System.Object, e As System.EventArgs) Handles ChargeData_Restore.Click
        ChargeDataPanel.Top = Size.Height * 0.4177545691906005
        ChargeDataPanel.Height = Size.Height * 0.45822454308093996
        ChargeData_Expand.Enabled = True
        ChargeData_Restore.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears the strip chart and hides the cursor readout, which would otherwise show values from
    ''' data that is no longer plotted.
    ''' </summary>
    Private Sub ChargeData_Clear_Click(sender As System.Object, e As System.EventArgs) Handles ChargeData_Clear.Click
        AxStrip1.ClearAll()
        ChargeDataDetails.Visible = False
    End Sub

    ''' <summary>
    ''' Returns the chart to its default buffer of 100000 points and an X span of 1. It sets
    ''' chartdatawrite back to True, as the load error path does, undoing the False set during a
    ''' file load.
    ''' </summary>
    Private Sub ChargeData_Close_Click(sender As System.Object, e As System.EventArgs) Handles ChargeData_Close.Click
        AxStrip1.ClearAll()
        AxStrip1.MaxBufferSize = 100000
        AxStrip1.XSpan = 1
        chartdatawrite = True
        ChargeData_Clear.Enabled = True
        ChargeData_Load.Enabled = True
        ChargeData_Close.Enabled = False
        ChargeDataDetails.Visible = False
    End Sub

    ''' <summary>
    ''' Loads a recorded chart file. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub ChargeData_Load_Click(sender As System.Object, e As System.EventArgs) Handles ChargeData_Load.Click
        Dim result As System.Windows.Forms.DialogResult
        result = OpenFileDialog2.ShowDialog
        If result = Windows.Forms.DialogResult.Cancel Then Exit Sub
        chartfile = OpenFileDialog2.FileName
        ChargeData_Clear.Enabled = False
        ChargeData_Load.Enabled = False
        ChargeData_Close.Enabled = False
        Try
            ' Opening and closing the chosen file checks that it can be read before any chart
            ' state changes. On failure, the buttons and chartdatawrite are put back to the state
            ' that Close leaves them in.
            OpenFileDialog2.OpenFile().Close()
        Catch ex As Exception
            MsgBox("Error Opening File", MsgBoxStyle.Exclamation, "File Error!")
            AxStrip1.ClearAll()
            ChargeData_Clear.Enabled = True
            ChargeData_Load.Enabled = True
            ChargeData_Close.Enabled = False
            chartdatawrite = True
            Exit Sub
        End Try

        chartdatawrite = False
        AxStrip1.ClearAll()
        ' The whole file is read at once, and the chart buffer is sized to its line count, so
        ' every line can be held as one point.
        datalines = File.ReadAllLines(chartfile)
        numberoflines = datalines.Length
        AxStrip1.MaxBufferSize = numberoflines
        loadingdatalabel.Show()
        firsttime = 0
        lasttime = 0

        ' Slots 3 to 8 of expectedmessage are set to these fixed values before the worker starts.
        expectedmessage(3) = "100"
        expectedmessage(4) = "3"
        expectedmessage(5) = "0"
        expectedmessage(6) = "0"
        expectedmessage(7) = "0"
        expectedmessage(8) = "10"
        AxStrip1.Hide()
        loadingdatabar.Show()
        loadingdatalabel.Show()
        chartloadingline = 0
        ChargeDataDetails.Visible = False
        ' The chart is hidden, the progress bar is shown and chartloadingline starts at 0 before
        ' the worker runs. RunWorkerAsync throws if the worker is still busy; the three disabled
        ' buttons above stop a second load from being started through this handler.
        LoadChartWorker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Shows a readout box beside the mouse when the chart cursor moves. It lists the cursor X
    ''' position, the status text looked up from channel 3, voltage and current from channels 0 and
    ''' 1 to one decimal place, and channel 2 as an integer.
    ''' </summary>
    Private Sub AxStrip1_CursorChange(sender As System.Object, e As AxSTRIPLib._DStripEvents_CursorChangeEvent) Handles AxStrip1.CursorChange
        Dim ChartLocationX As Integer
        Dim ChartLocationY As Integer
        Dim ChartDataLocationX As Integer
        Dim ChartDataLocationY As Integer
        Dim MouseX As Integer
        Dim MouseY As Integer
        Dim DataWidth As Double
        Dim PointHolder As New Point
        Dim displacement As Integer
        Dim SingleFigureBoxWidth As Integer
        Dim DataX As Decimal
        Dim DataV As Decimal
        Dim DataI As Decimal
        Dim DataState As Integer
        ' The box is hidden while its text and position change, and shown again only at the end.
        ChargeDataDetails.Visible = False
        DataX = AxStrip1.CursorX
        DataV = AxStrip1.CursorValue(0)
        DataI = AxStrip1.CursorValue(1)
        DataState = AxStrip1.CursorValue(2)
        Label321.Text = DataX.ToString & Environment.NewLine
        Label321.Text = Label321.Text & chargerstatus(AxStrip1.CursorValue(3)) & Environment.NewLine
        Label321.Text = Label321.Text & Format(DataV, "0.0").ToString & Environment.NewLine
        Label321.Text = Label321.Text & Format(DataI, "0.0").ToString & Environment.NewLine
        Label321.Text = Label321.Text & DataState.ToString
        ' Parenting the box to the panel makes its Location relative to the panel. That is why the
        ' form and panel offsets are subtracted from the screen mouse position below.
        ChargeDataDetails.Parent = ChargeDataPanel
        PointHolder = MousePosition
        MouseX = PointHolder.X
        MouseY = PointHolder.Y
        PointHolder = Location
        ChartLocationX = PointHolder.X
        ChartLocationY = PointHolder.Y
        PointHolder = ChargeDataPanel.Location
        ChartDataLocationX = PointHolder.X
        ChartDataLocationY = PointHolder.Y
        MouseX = MouseX - (ChartLocationX + ChartDataLocationX)
        MouseY = MouseY - (ChartLocationY + ChartDataLocationY)
        ' The box is centred vertically on the cursor and then raised another 16 pixels.
        displacement = ChargeDataDetails.Height / 2
        MouseY = MouseY - (displacement + 16)
        DataWidth = ChargeDataPanel.Width / 2
        ' In the right half of the panel, the box is moved to the cursor's left so it does not run
        ' past the edge. With a panel 800 wide, a mouse X of 500 and a box 150 wide, the box
        ' starts at 350.
        If MouseX > DataWidth Then
            SingleFigureBoxWidth = ChargeDataDetails.Width
            MouseX = MouseX - SingleFigureBoxWidth
        End If
        ChargeDataDetails.BringToFront()
        ChargeDataDetails.Location = New Point(MouseX, MouseY)
        ChargeDataDetails.Visible = True
    End Sub

    Private Sub Gradiant_button14_Click(sender As System.Object, e As System.EventArgs) Handles Gradiant_button14.Click
        ChargeDataDetails.Visible = False
    End Sub

    ''' <summary>
    ''' Setting FirstDisplayedScrollingRowIndex outside the valid rows throws. The empty Catch turns
    ''' a click past the top or bottom into no action, and the other scroll buttons below work the
    ''' same way.
    ''' </summary>
    Private Sub register_view_to_bottom_Click(sender As System.Object, e As System.EventArgs) Handles register_view_to_bottom.Click
        Try
            registerdata.FirstDisplayedScrollingRowIndex = registerdata.Rows.Count - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub register_view_scroll_up_Click(sender As System.Object, e As System.EventArgs) Handles register_view_scroll_up.Click
        Try
            registerdata.FirstDisplayedScrollingRowIndex = registerdata.FirstDisplayedScrollingRowIndex - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub register_view_scroll_down_Click(sender As System.Object, e As System.EventArgs) Handles register_view_scroll_down.Click
        Try
            registerdata.FirstDisplayedScrollingRowIndex = registerdata.FirstDisplayedScrollingRowIndex + 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub register_view_to_top_Click(sender As System.Object, e As System.EventArgs) Handles register_view_to_top.Click
        Try
            registerdata.FirstDisplayedScrollingRowIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Scrolls the EEPROM grid in the same way as the register grid buttons, catching the exception
    ''' at either end.
    ''' </summary>
    Private Sub EEPROM_Scroll_Up_Click(sender As System.Object, e As System.EventArgs) Handles EEPROM_Scroll_Up.Click
        Try
            eepromdata.FirstDisplayedScrollingRowIndex = eepromdata.FirstDisplayedScrollingRowIndex - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EEPROM_Scroll_Down_Click(sender As System.Object, e As System.EventArgs) Handles EEPROM_Scroll_Down.Click
        Try
            eepromdata.FirstDisplayedScrollingRowIndex = eepromdata.FirstDisplayedScrollingRowIndex + 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EEPROM_To_Bottom_Click(sender As System.Object, e As System.EventArgs) Handles EEPROM_To_Bottom.Click
        Try
            eepromdata.FirstDisplayedScrollingRowIndex = eepromdata.Rows.Count - 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EEPROM_To_Top_Click(sender As System.Object, e As System.EventArgs) Handles EEPROM_To_Top.Click
        Try
            eepromdata.FirstDisplayedScrollingRowIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies holding registers rows 0 to 28, columns 0 to 2, into grid columns 1 to 3, leaving
    ''' grid column 0 untouched. The grid needs at least 29 rows and 4 columns.
    ''' </summary>
    Private Sub UpdateRegisterOnScreen()
        Dim cell As DataGridViewCell
        Dim r, c As Integer
        For r = 0 To 28
            For c = 0 To 2
                cell = registerdata.Item(c + 1, r)
                cell.Value = HOLDING_REGISTERS(r, c).ToString
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes all 256 EEPROM values into column 1, so the grid needs at least 256 rows.
    ''' </summary>
    Private Sub UpdateEEPROMOnScreen()
        Dim cell As DataGridViewCell
        Dim r As Integer
        For r = 0 To 255
            cell = eepromdata.Item(1, r)
            cell.Value = EEPROM(r).ToString
        Next
    End Sub

    ''' <summary>
    ''' Asks the charger to erase its timers, with the same guard and button handling as the history
    ''' commands.
    ''' </summary>
    Private Sub resetChargerTimers_Click_1(sender As System.Object, e As System.EventArgs) Handles resetChargerTimers.Click
        If program_state > 0 And program_paused = False Then
            resetChargerTimers.Enabled = False
            _150P.SDR_150P_Erase_Timers()
        End If
    End Sub

    ''' <summary>
    ''' Asks the charger to restart. The button is disabled before the call and is not enabled again
    ''' here.
    ''' </summary>
    Private Sub CPU_reset_Click(sender As System.Object, e As System.EventArgs) Handles CPU_reset.Click
        If program_state > 0 And program_paused = False Then
            CPU_reset.Enabled = False
            _150P.SDR_150P_Restart()
        End If
    End Sub

    ''' <summary>
    ''' Sets pc_test_control before requesting charger state 8, so the flag is already True when the
    ''' state command is issued.
    ''' </summary>
    Private Sub CSM_Start_Click(sender As System.Object, e As System.EventArgs) Handles CSM_Start.Click
        If program_state > 0 And program_paused = False Then
            pc_test_control = True
            user_new_charger_state = 8
            _150P.SDR_150P_New_Charger_State()
        End If
    End Sub

    ''' <summary>
    ''' Requests state 0 and clears pc_test_control, reversing what the start handler set.
    ''' </summary>
    Private Sub CSM_Stop_Click(sender As System.Object, e As System.EventArgs) Handles CSM_Stop.Click
        If program_state > 0 And program_paused = False Then
            pc_test_control = False
            user_new_charger_state = 0
            _150P.SDR_150P_New_Charger_State()
        End If
    End Sub

    ''' <summary>
    ''' Sets pc_voltage_control before sending the remote mode command.
    ''' </summary>
    Private Sub VCM_Start_Click(sender As System.Object, e As System.EventArgs) Handles VCM_Start.Click
        If program_state > 0 And program_paused = False Then
            pc_voltage_control = True
            _150P.SDR_150P_Remote_Mode()
        End If
    End Sub

    Private Sub VCM_Stop_Click(sender As System.Object, e As System.EventArgs) Handles VCM_Stop.Click
        If program_state > 0 And program_paused = False Then

            ' The remote-mode write still queued from the last update is dropped: sent after the
            ' state-0 command it would put the charger back under PC voltage control.
            user_new_charger_state = 0
            _150P.SDR_150P_New_Charger_State()
            SDR(92) = False
            ' pc_voltage_control is cleared only after the state-0 command has been issued.
            pc_voltage_control = False
        End If
    End Sub

    ''' <summary>
    ''' ccl_panel_level follows which panel is showing: 0 for the standard setup panel and 1 for the
    ''' advanced panel.
    ''' </summary>
    Private Sub CCL_returntostandard_Click(sender As System.Object, e As System.EventArgs) Handles CCL_returntostandard.Click
        CCLadvancedpanel.Hide()
        CCL_setupPanel.Show()
        ccl_panel_level = 0
    End Sub

    Private Sub CCL_returntoadvanced_Click(sender As System.Object, e As System.EventArgs) Handles CCL_returntoadvanced.Click
        CCLadvancedpanel.Show()
        CCL_setupPanel.Hide()
        ccl_panel_level = 1
    End Sub

    ''' <summary>
    ''' Each identity field is checked in its own Try, so every bad field turns red in a single
    ''' pass. The write is sent only when none of them failed. Boxes that pass are set back to
    ''' white.
    ''' </summary>
    Private Sub update_charger_id_Click(sender As System.Object, e As System.EventArgs) Handles update_charger_id.Click
        Dim findinvaliddetails As Boolean
        If program_state > 0 And program_paused = False Then
            update_charger_id.Enabled = False
            findinvaliddetails = False
            Try
                user_stock_number = new_stock_code.Text
                new_stock_code.BackColor = Color.White
            Catch ex As Exception
                new_stock_code.BackColor = Color.Red
                findinvaliddetails = True
            End Try
            Try
                user_serial_number = new_date_code.Text & new_serial_number.Text
                new_date_code.BackColor = Color.White
                new_serial_number.BackColor = Color.White
            Catch ex As Exception
                new_date_code.BackColor = Color.Red
                new_serial_number.BackColor = Color.Red
                findinvaliddetails = True
            End Try
            Try
                Dim batch_temp As UInt32
                ' Convert.ToUInt32 throws on text that is not a number, on a negative number and
                ' on anything above 4294967295. For a UInt32, the range test that follows
                ' therefore rejects only 0.
                batch_temp = Convert.ToUInt32(new_batch_number.Text)
                If batch_temp > 0 And batch_temp < 4294967296 Then
                    user_batch_number = batch_temp
                    new_batch_number.BackColor = Color.White
                Else
                    new_batch_number.BackColor = Color.Red
                    findinvaliddetails = True
                End If
            Catch ex As Exception
                new_batch_number.BackColor = Color.Red
                findinvaliddetails = True
            End Try

            If findinvaliddetails Then
                MsgBox("Invalid details. Cannot Update", MsgBoxStyle.Information, "Sentinel Interface Suite")
            Else
                _150P.SDR_150P_Write_Charger_ID()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a serial number for the charger and puts it in the setup box. It does not write
    ''' anything to the charger.
    ''' </summary>
    Private Sub Get_Serial_Number_Click(sender As System.Object, e As System.EventArgs) Handles Get_Serial_Number.Click
        Dim error1 As String
        Dim error2 As String
        Dim error3 As String
        Dim holder As Integer
        Dim serial_number_text_holder As String
        If program_state > 0 And program_paused = False Then
            Try
                ' A current serial from 1 to 999999 counts as assigned. Ordinary users stop here,
                ' while super users see a warning and continue. A serial that cannot be converted
                ' throws, is ignored and is treated as unassigned.
                holder = Convert.ToInt32(charger_active_serialnumber)
                If holder > 0 And holder < 1000000 Then
                    If super_user = False Then
                        MsgBox("Serial number already assigned", MsgBoxStyle.Exclamation, "Serial Number")
                        Exit Sub
                    End If
                    MsgBox("Warning! This will override existing serial number", MsgBoxStyle.Exclamation, "Serial Number")
                End If
            Catch ex As Exception

            End Try

            ' The Form6 year, month and directory handlers run in this order. Their result is read
            ' back from Form6.TextBox2, which is compared below against three known error texts.
            Form6.mtf_auto_year_Click(Me, e)
            Form6.mtf_auto_month__Click(Me, e)
            Form6.mtf_create_directory_Click(Me, e)
            error1 = "No Path Selected"
            error2 = "Cannot Create Directory Path"
            error3 = "Date/Month Code Error"
            If (Form6.TextBox2.Text = error1) Or (Form6.TextBox2.Text = error2) Or (Form6.TextBox2.Text = error3) Then
                MsgBox("Serial Number Creation Error" & Environment.NewLine & Form6.TextBox2.Text, MsgBoxStyle.Exclamation, "Serial Number Error")
            Else
                ' A manual serial number stored in the settings is used once: it is reset to 0 and
                ' saved, so the next call goes back to the Form6 lookup.
                If My.Settings.manual_new_serial_number > 0 Then
                    holder = My.Settings.manual_new_serial_number
                    My.Settings.manual_new_serial_number = 0
                    My.Settings.Save()
                Else
                    Form6.get_serial_number_Click(Me, e)
                    holder = My.Settings.new_serial_number
                    ' If Form6 finds no earlier entries for the current month, the serial box is
                    ' cleared and shown red, and nothing is assembled.
                    If Form6.serial_number_start.Text = "None found" Then
                        MsgBox("No Previous Serial Number Entries in current month", MsgBoxStyle.Exclamation, "Serial Number")
                        cclsetup_serialnumber.Text = ""
                        cclsetup_serialnumber.BackColor = Color.Red
                        Exit Sub
                    End If
                End If

                serial_number_text_holder = ""
                ' Pads the number to six digits, so 42 becomes 000042, while 100000 and above are
                ' used as they are. The year and month codes go in front of it.
                If holder < 10 Then
                    serial_number_text_holder = "00000" & holder.ToString
                ElseIf holder < 100 Then
                    serial_number_text_holder = "0000" & holder.ToString
                ElseIf holder < 1000 Then
                    serial_number_text_holder = "000" & holder.ToString
                ElseIf holder < 10000 Then
                    serial_number_text_holder = "00" & holder.ToString
                ElseIf holder < 100000 Then
                    serial_number_text_holder = "0" & holder.ToString
                Else
                    serial_number_text_holder = holder.ToString
                End If
                cclsetup_serialnumber.Text = My.Settings.mtf_datecode_year & My.Settings.mtf_datecode_month & serial_number_text_holder
            End If
        End If
    End Sub

    ''' <summary>
    ''' Connects to the device and then sets ccl_test_read. The flag is set only after
    ''' Device_Connect returns.
    ''' </summary>
    Private Sub read_eeprom_Click(sender As System.Object, e As System.EventArgs) Handles ccl_testreport.Click
        If program_state > 0 And program_paused = False Then
            Device_Connect()
            ccl_test_read = True
        End If
    End Sub

End Class
