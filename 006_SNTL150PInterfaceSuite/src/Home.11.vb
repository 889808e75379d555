' Screen-side handling for a connected SNTL150P charger: it copies values read from the charger
' into the setup controls, keeps the connection, test-mode and progress screens in step with the
' charger state, and runs an in-system firmware upload of a colon-prefixed hex file line by line
' over the serial port. Environment_Update_150P is the central step: it finishes first-read,
' erase, stock-setup and remote-update sequences, derives program_state, and starts the ISP
' background worker once a pending upload may begin. The file-load and program clicks prepare
' programdata and total_line_numbers, which ISP_DoWork and SendLine then consume. The ZedGraph
' routines style the history charts and build and refresh a five-slice charge-state pie.
Imports System.IO
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Threading
Imports ZedGraph
Imports System.Drawing
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Partial Public Class Home
    Inherits System.Windows.Forms.Form


#Region "Comms Data"

    ''' <summary>
    ''' Runs once per connection, from Environment_Update_150P after the initial register read
    ''' completes. Raw charger values are scaled into display units, so a current limit of 125 shows
    ''' as 12.5 and an alarm hold-off of 5 shows as 3.
    ''' </summary>
    Private Sub refresh_from_first_read_150P()
        'Updates the setup options on screen when first read from a connected charger

        setnumericupdown_withinlimits(NewILimit, charger_active_currentlimit / 10)
        setnumericupdown_withinlimits(Newalarmholdoff, charger_active_alarmholdofftime - 2)
        setnumericupdown_withinlimits(NewBatteryCheck, charger_active_batterycheckminutes)
        setnumericupdown_withinlimits(NewBattDetectVoltage, charger_active_batterydetectvoltage / 10)
        setnumericupdown_withinlimits(newbatterycheckaction, charger_active_batterydetectaction)
        ' An action of 0, or of 31 and above, leaves the action box disabled and output-off
        ' unchecked; only 1 to 30 enable it with output-off ticked.
        If charger_active_batterydetectaction = 0 Then
            newbatterycheckaction.Enabled = False
            newbattcheck_outputoff.Checked = False
        ElseIf charger_active_batterydetectaction < 31 Then
            newbatterycheckaction.Enabled = True
            newbattcheck_outputoff.Checked = True
        Else
            newbatterycheckaction.Enabled = False
            newbattcheck_outputoff.Checked = False
        End If


        ' 255 and 0 are special settings (remain at float, output off) with no voltage to edit.
        ' Any other value is an offset above the supply minimum, so a raw 20 with a psumin of 240
        ' displays 2.0 + 24.0 = 26.0.
        If charger_active_batterymissingvoltage = 255 Then
            newbatterymissing_outputoff.Checked = False
            newbatterymissing_remainatfloat.Checked = True
            NewBatteryMissingVoltage.Value = NewBatteryMissingVoltage.Minimum
            NewBatteryMissingVoltage.Enabled = False
        ElseIf charger_active_batterymissingvoltage = 0 Then
            newbatterymissing_outputoff.Checked = True
            newbatterymissing_remainatfloat.Checked = False
            NewBatteryMissingVoltage.Value = NewBatteryMissingVoltage.Minimum
            NewBatteryMissingVoltage.Enabled = False
        Else
            newbatterymissing_outputoff.Checked = False
            newbatterymissing_remainatfloat.Checked = False
            NewBatteryMissingVoltage.Enabled = True
            NewBatteryMissingVoltage.Value = (charger_active_batterymissingvoltage / 10) + (charger_active_psumin / 10)
        End If
        ' Zero means disabled. A value whose tenth exceeds the control's Maximum is also shown as
        ' disabled rather than being clipped, so a raw 150 displays 15.0 only if 15.0 fits in the
        ' control.
        If charger_active_boostdropout = 0 Then
            newboostdropout_disable.Checked = True
            NewBoostDropOut.Value = NewBoostDropOut.Minimum
            NewBoostDropOut.Enabled = False
        Else
            If (charger_active_boostdropout / 10) <= NewBoostDropOut.Maximum Then
                newboostdropout_disable.Checked = False
                NewBoostDropOut.Value = charger_active_boostdropout / 10
                NewBoostDropOut.Enabled = True
            Else
                newboostdropout_disable.Checked = True
                NewBoostDropOut.Value = NewBoostDropOut.Minimum
                NewBoostDropOut.Enabled = False
            End If
        End If

        setnumericupdown_withinlimits(NewAutoBoost, charger_active_autoboost)
        setnumericupdown_withinlimits(NewCommissioningcharge, charger_active_commissioning)
        ' Register codes 3, 5, 6, 2, 9, 10, 13 and 88 map in that order to list indices 0 to 7;
        ' any other code leaves the current selection untouched.
        If HOLDING_REGISTERS(16, 2) = 3 Then NewInput1Action.SelectedIndex = 0
        If HOLDING_REGISTERS(16, 2) = 5 Then NewInput1Action.SelectedIndex = 1
        If HOLDING_REGISTERS(16, 2) = 6 Then NewInput1Action.SelectedIndex = 2
        If HOLDING_REGISTERS(16, 2) = 2 Then NewInput1Action.SelectedIndex = 3
        If HOLDING_REGISTERS(16, 2) = 9 Then NewInput1Action.SelectedIndex = 4
        If HOLDING_REGISTERS(16, 2) = 10 Then NewInput1Action.SelectedIndex = 5
        If HOLDING_REGISTERS(16, 2) = 13 Then NewInput1Action.SelectedIndex = 6

        If HOLDING_REGISTERS(16, 2) = 88 Then NewInput1Action.SelectedIndex = 7

        NewInput1Action.Refresh()



        ' The status entries read after the dec_bin call on the relay configuration drive the
        ' eight alarm checkboxes, each ticked only when its entry equals 1.
        _functions.dec_bin(charger_active_relay1configuration)
        If status(1) = 1 Then
            Alarm_Mainsfail.Checked = True
        Else
            Alarm_Mainsfail.Checked = False
        End If
        If status(2) = 1 Then
            Alarms_Short.Checked = True
        Else
            Alarms_Short.Checked = False
        End If
        If (status(3)) = 1 Then
            Alarms_BattMissing.Checked = True
        Else
            Alarms_BattMissing.Checked = False
        End If
        If (status(4)) = 1 Then
            Alarm_NTCShort.Checked = True
        Else
            Alarm_NTCShort.Checked = False
        End If
        If (status(5)) = 1 Then
            Alarms_High.Checked = True
        Else
            Alarms_High.Checked = False
        End If
        If (status(6)) = 1 Then
            Alarms_ChargeFail.Checked = True
        Else
            Alarms_ChargeFail.Checked = False
        End If
        If (status(7)) = 1 Then
            Alarms_low.Checked = True
        Else
            Alarms_low.Checked = False
        End If
        If (status(8)) = 1 Then
            Alarms_incorrect.Checked = True
        Else
            Alarms_incorrect.Checked = False
        End If
        newchargersplashscreen.Text = charger_active_splashscreen
        ' A zero in EEPROM byte 212 is shown as the master option being enabled.
        If EEPROM(212) = 0 Then enablemaster.Checked = True Else enablemaster.Checked = False

        ' These fields are overwritten only by non-empty values, so text already present survives
        ' a charger that reports a blank field. The serial number shown here carries the date code
        ' in front of it.
        If charger_active_splashscreen <> "" Then
            cclsetup_splashscreen.Text = charger_active_splashscreen
        End If
        If charger_active_serialnumber <> "" Then
            cclsetup_serialnumber.Text = charger_active_datecode & charger_active_serialnumber
        End If
        If charger_active_batchnumber <> "" Then
            cclsetup_batchnumber.Text = charger_active_batchnumber
        End If
        If charger_active_stockcode <> "" Then
            cclsetup_stockcode.Text = charger_active_stockcode
        End If

        If charger_active_batchnumber <> "" Then new_batch_number.Text = charger_active_batchnumber
        If charger_active_stockcode <> "" Then new_stock_code.Text = charger_active_stockcode
        If charger_active_serialnumber <> "" Then new_serial_number.Text = charger_active_serialnumber
        If charger_active_datecode <> "" Then new_date_code.Text = charger_active_datecode

        ' The power limit is held in hundredths, so a raw 1500 shows as 15.
        power_value.Value = charger_active_powerlimit / 100

    End Sub

    ''' <summary>
    ''' Adds one point to each of the four strip-chart channels (volts, amps, PWM, state), all
    ''' stamped with the same OLE Automation date, and only while chartdatawrite is set.
    ''' </summary>
    Private Sub refresh_chart_data()
        If chartdatawrite = True Then
            AxStrip1.AddXY(0, Now.ToOADate, charger_active_volts / 10)
            AxStrip1.AddXY(1, Now.ToOADate, charger_active_amps / 10)
            AxStrip1.AddXY(2, Now.ToOADate, charger_active_pwm)
            AxStrip1.AddXY(3, Now.ToOADate, charger_active_state)
        End If
    End Sub

    ''' <summary>
    ''' Called for each refresh while connected. Its blocks run in a fixed order: identity display,
    ''' logging, register views, completion checks for the long operations, program_state
    ''' derivation, test-panel visibility, and finally the firmware start. Each completion check
    ''' closes its progress form and clears its own flag, so it acts only once.
    ''' </summary>
    Private Sub Environment_Update_150P()
        If program_state = 0 Then Exit Sub  'disable when disconnected

        SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "Connected to Charger at " & slaveaddress.ToString)
        connection_address.Text = slaveaddress.ToString
        connection_splashscreen.Text = charger_active_splashscreen
        connection_datecode.Text = charger_active_datecode
        connection_part.Text = charger_active_stockcode
        connection_serialnumber.Text = charger_active_serialnumber

        ' A charger is added to the serial log only when both the manufacturing setting and login
        ' level 2 are on.
        If My.Settings.manufacturing_user = True And userloginlevel(2) = True Then    'manufacturing operations log for user mode
            Add_Charger_To_Serial_Log()
        End If

        UpdateRegisterOnScreen()
        UpdateEEPROMOnScreen()
        ' Initial connection is complete only once the read-status count reaches
        ' read_all_settings_connection; until then the setup screen is not filled and the
        ' normal-connection branch below is skipped.
        If initial_sdr_connections = True And _150P.SDR_150P_CheckInitialStatus() = read_all_settings_connection Then
            'connected to charger for the first time to update fault logs

            Form2.Close()
            initial_sdr_connections = False
            'enables next scan after all initial registers read and written.
            refresh_from_first_read_150P()

            If ccl_test_read = True Then
                Map_Charger()
            End If
        End If

        ' The erase progress form closes only when the progress count reaches its maximum.
        If erase_all_eeprom = True And erase_all_eeprom_progress = erase_all_eeprom_maximum Then
            Form2.Close()
            erase_all_eeprom = False
        End If

        ' When the full stock setup has written every setting, auto-calibration (if ticked) hands
        ' control to the PC by requesting charger state 8 and opens the calibration form.
        If ccl_stock_setup = True And _150P.SDR_150P_CheckFullSetupStatus() = write_all_settings_maximum Then
            Form2.Close()
            Form5.Close()
            ccl_stock_setup = False
            remote_pending = False
            remote_update = False

            If CCL_Autocalibrate.Checked = True Then
                pc_test_control = True
                ccl_calibration = True
                user_new_charger_state = 8
                _150P.SDR_150P_New_Charger_State()
                Form3.Show()
            End If
        End If

        ' A finished remote firmware update restores setup level 3 and reruns the full setup, but
        ' only after the initial connection reads have completed again.
        If remote_update = True And initial_sdr_connections = False And firmware_updated = True Then
            'remote upload of firmware finished via hinttext
            setup_level = 3 'reset back to max level
            remote_update = False
            full_charger_setup()
        End If

        ' The main form is shown only when none of the long-running operations is still in
        ' progress.
        If initial_sdr_connections = False And erase_all_eeprom = False And ccl_stock_setup = False And ccl_calibration = False And remote_pending = False Then
            Me.Show()
        End If

        ' State 8 maps to program_state 2 and state 11 to 3; any other charger state stays at 1.
        ' The test or remote mode call is made only if PC control for that mode is also enabled.
        If initial_sdr_connections = False Then
            'connected as normal
            program_state = 1
            If charger_active_state = 8 Then program_state = 2
            If charger_active_state = 11 Then program_state = 3
            If program_state > 0 Then _150P.SDR_150P_Connected()
            If program_state = 2 And pc_test_control = True Then _150P.SDR_150P_Test_Mode()
            If program_state = 3 And pc_voltage_control = True Then _150P.SDR_150P_Remote_Mode()
        End If

        'cycles interface into test mode form and charger state when pc_test_control is enabled and charger is in state 8 (Current control mode)
        If charger_active_state = 8 Then
            CSM_Enabled()
            VCM_Disabled()
            CSM_Start.Enabled = False
            CSM_Stop.Enabled = True
            program_state = 2
        Else
            CSM_Disabled()
            CSM_Start.Enabled = True
            CSM_Stop.Enabled = False
        End If

        'cycles interface into test mode form and charger state when pc_voltage_control is enabled and charger is in state 11 (Voltage control mode)
        If charger_active_state = 11 Then
            CSM_Disabled()
            VCM_Enabled()
            VCM_Start.Enabled = False
            VCM_Stop.Enabled = True
            program_state = 3
        Else
            VCM_Disabled()
            VCM_Start.Enabled = True
            VCM_Stop.Enabled = False
        End If

        'firmware upgrade data send start when firmware pending is true, remote update is enabled (hint register set)
        'and all other refresh/connection/disconnections have finished.
        If firmware_pending = True And SDR(99) = False Then
            program_state = 0
            port_close()
            _serialPort.PortName = SystemCOMChannelSelected.Text
            _serialPort.BaudRate = SystemBaudRateSelected.Text
            _serialPort.ReadTimeout = 50
            port_open()
            If port_error = False Then
                Progresstext.Text = "Reset Complete, Uploading Firmware"
                ISP.RunWorkerAsync()
            Else
                Progresstext.Text = "Error! Check Port Settings"
            End If
        End If

    End Sub

#End Region


#Region "Form Control"


    ''' <summary>
    ''' Counterpart of ccl_login_enabled. It greys the two panels with a slate gradient and blanks
    ''' their captions.
    ''' </summary>
    Private Sub ccl_login_disabled()
        'disables all control forms when charger is disconnected
        Panel_SerialData.FillColorDisabled = Color.Black
        Panel_SerialData.FillColorDisabled_Gradiant = Color.LightSlateGray
        Panel_ChargerSetup.FillColorDisabled = Color.Black
        Panel_ChargerSetup.FillColorDisabled_Gradiant = Color.LightSlateGray
        Panel_SerialData.Enabled = False
        Panel_ChargerSetup.Enabled = False
        Panel_SerialData.Text = ""
        Panel_ChargerSetup.Text = ""
        ChargerPWM.Visible = False
    End Sub

    ''' <summary>
    ''' Uses the same panel properties as ccl_login_disabled but with a steel-blue gradient and
    ''' restored captions, so the two must be kept in step.
    ''' </summary>
    Private Sub ccl_login_enabled()

        'enables all control forms when charger is connected
        Panel_SerialData.FillColorDisabled = Color.Black
        Panel_SerialData.FillColorDisabled_Gradiant = Color.LightSteelBlue
        Panel_ChargerSetup.FillColorDisabled = Color.Black
        Panel_ChargerSetup.FillColorDisabled_Gradiant = Color.LightSteelBlue
        Panel_SerialData.Enabled = True
        Panel_ChargerSetup.Enabled = True
        Panel_SerialData.Text = "Raw Data"
        Panel_ChargerSetup.Text = "CCL Setup"
        ChargerPWM.Visible = True
    End Sub

    ''' <summary>
    ''' VCM_Enabled and VCM_Disabled show or hide exactly the same set of controls.
    ''' </summary>
    Private Sub VCM_Enabled()
        'show voltage controlmode in test forms when charger is connected and in VCM mode
        VCM_Gauge.Show()
        VCM_Label1.Show()
        VCM_Label2.Show()
        VCM_Label3.Show()
        VCM_Label4.Show()
        VCM_OutputOn.Show()
        VCM_Value.Show()
    End Sub
    Private Sub VCM_Disabled()
        'hides voltage control mode in test forms when charger is disconnected
        VCM_Gauge.Hide()
        VCM_Label1.Hide()
        VCM_Label2.Hide()
        VCM_Label3.Hide()
        VCM_Label4.Hide()
        VCM_OutputOn.Hide()
        VCM_Value.Hide()
    End Sub
    ''' <summary>
    ''' Hides both setup panels so the current-control panel takes their place. CSM_Disabled later
    ''' brings back whichever one ccl_panel_level selects.
    ''' </summary>
    Private Sub CSM_Enabled()
        'shows current control mode in test forms when charger is connected and in CSM
        CCL_setupPanel.Visible = False
        CCLadvancedpanel.Visible = False
        CSM_Panel.Visible = True
        CSM_Label1.Show()
        CSM_Label2.Show()
        CSM_Label3.Show()
        CSM_Label4.Show()
        CSM_Label5.Show()
        CSM_Label6.Show()
        CSM_Label7.Show()
        CSM_Label8.Show()
        CSM_label9.Show()
        CSM_Label10.Show()
        MeasuredCurrent.Show()
        MeasuredVoltage.Show()
        RawIADC.Show()
        RawVADC.Show()
        CurrentCalFactorResult.Show()
        VoltageCalFactorResult.Show()

    End Sub
    ''' <summary>
    ''' Restores the basic setup panel when ccl_panel_level is 0, and the advanced panel for any
    ''' other level.
    ''' </summary>
    Private Sub CSM_Disabled()
        'hides current control mode in test forms when charger is disconnected
        CSM_Panel.Visible = False
        CSM_Label1.Hide()
        CSM_Label2.Hide()
        CSM_Label3.Hide()
        CSM_Label4.Hide()
        CSM_Label5.Hide()
        CSM_Label6.Hide()
        CSM_Label7.Hide()
        CSM_Label8.Hide()
        CSM_label9.Hide()
        CSM_Label10.Hide()
        MeasuredCurrent.Hide()
        MeasuredVoltage.Hide()
        RawIADC.Hide()
        RawVADC.Hide()
        CurrentCalFactorResult.Hide()
        VoltageCalFactorResult.Hide()
        If ccl_panel_level = 0 Then
            CCL_setupPanel.Visible = True
        Else
            CCLadvancedpanel.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Opens the firmware panel and saves program_state in old_program_state so the exit button can
    ''' return to the same state. The powered and unpowered indicators reflect whether a charger is
    ''' currently connected.
    ''' </summary>
    Private Sub FirmwareUpload_Charger_Click(sender As Object, e As EventArgs) Handles FirmwareUpload_Charger.Click
        Panel_FirmwareUpload.Show()
        Panel_ChargerConnected.Hide()
        Panel_ChargerDisconnected.Hide()
        ScanNetwork.Visible = False
        hint_status = 99
        Progresstext.Text = "No update in progress"
        ProgressBar1.Value = 0
        If program_state > 0 Then
            ChargerPowered.Checked = True
            ChargerPowered.ForeColor = Color.Lime
            ChargerUnpowered.ForeColor = Color.White
        Else
            Messagebox_ConnectionStatus.Text = "Network scan disabled during ISP"
            ChargerUnpowered.Checked = True
            ChargerPowered.ForeColor = Color.White
            ChargerUnpowered.ForeColor = Color.Lime
        End If
        old_program_state = program_state

    End Sub

    ''' <summary>
    ''' Validates a hex file before upload. It fills programdata and sets total_line_numbers, and it
    ''' enables programming only when an end-of-file record has been found.
    ''' </summary>
    Public Sub Firmware_Fileload_Click(sender As Object, e As EventArgs) Handles Firmware_Fileload.Click
        Dim filepath() As String
        Dim fileName As String
        Dim cf As Integer
        Dim line As String
        'choosing the file
        If firemware_byremote = False Then
            Dim fileRead As DialogResult
            fileRead = OpenFileDialog1.ShowDialog()
            If fileRead = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If

        firmwarefilelocation = OpenFileDialog1.FileName.ToString
        firemware_byremote = False
        ' Opening and immediately closing the file checks that it can be read before ReadAllLines
        ' is used.
        Try
            OpenFileDialog1.OpenFile().Close()
        Catch ex As Exception
            MsgBox("Error Opening File", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "File Error!")
            Exit Sub
        End Try
        ' The displayed name is the text after the last backslash of the full path.
        filepath = firmwarefilelocation.Split("\")
        fileName = "" 'user chooses files
        fileName = filepath(filepath.Length - 1)
        FirmwareFileUploadInstruction.Text = "Checking " & fileName
        FirmwareFileUploadInstruction.Refresh()
        FirmwareFileTitle.Text = fileName
        programdata = System.IO.File.ReadAllLines(firmwarefilelocation)
        total_line_numbers = 0

        ' cf is one ahead of the index being read, and programdata(1) only seeds the loop test.
        ' The scan ends at the first line not starting with ":". Reaching the end of the file
        ' first without an end-of-file record is reported as an invalid line count.
        cf = 1

        'File length check
        ProgressBar1.Maximum = programdata.Length
        ProgressBar1.Value = 0

        line = If(programdata.Length > cf, programdata(cf), "")
        While Microsoft.VisualBasic.Left(line, 1) = ":" 'Making sure file is in the correct format
            If cf > programdata.Length Then
                If total_line_numbers > 0 Then Exit While
                FirmwareFileUploadInstruction.Text = "Invalid number of lines"
                FirmwareFileUploadInstruction.Refresh()
                Firmware_Program.Enabled = False
                Exit Sub
            End If

            line = programdata(cf - 1) 'Reading contents of line before checking

            ' total_line_numbers becomes the 1-based position of the end-of-file record, so a
            ' record at index 9 gives 10 lines to send, and ISP_DoWork sends indices 0 to 9.
            If line = ":00000001FF" Then 'Determining amount of lines to upload
                total_line_numbers = cf
            End If
            cf = cf + 1

            ProgressBar1.Value = cf - 1
            ProgressBar1.Refresh()
        End While
        If total_line_numbers > 0 Then
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            FirmwareFileUploadInstruction.Text = "Firmware File Checked" & Environment.NewLine & total_line_numbers.ToString & " Lines to Upload"
            FirmwareFileUploadInstruction.Refresh()
            Firmware_Program.Enabled = True

            ' The changelog button is enabled only if some line equals the changelog marker
            ' exactly.
            firmwareinfo.Enabled = False
            For scan = 0 To programdata.Length - 1
                If (programdata(scan) = "*CHANGELOG:") Then
                    firmwareinfo.Enabled = True
                End If
            Next
        Else
            FirmwareFileUploadInstruction.Text = "Invalid File..."
            FirmwareFileUploadInstruction.Refresh()
            Firmware_Program.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' There are two start paths. With a charger connected, the upload is only flagged
    ''' (firmware_pending and SDR(99)) and is started later by Environment_Update_150P. With no
    ''' charger, the port is opened here, the worker starts at once, and the user is asked to power
    ''' the charger on.
    ''' </summary>
    Public Sub Firmware_Program_Click(sender As Object, e As EventArgs) Handles Firmware_Program.Click
        If FirmwareFileUploadInstruction.Text = "Invalid File..." Then Exit Sub
        panel_bringintoview(2)
        FirmwareUpload_Charger.Enabled = False
        Firmware_Program.Enabled = False
        Firmware_Fileload.Enabled = False

        If program_state > 0 Then
            If program_paused = True Then
                program_paused = False

            End If
            firmware_pending = True ' hint cleared in main program
            SDR(99) = True
            ChargerDashboard1.Hide()
            ChargerDashboard2.Hide()

        Else


            port_close()
            _serialPort.PortName = SystemCOMChannelSelected.Text
            _serialPort.BaudRate = SystemBaudRateSelected.Text
            _serialPort.ReadTimeout = 50
            port_open()
            ' On a port error the three buttons are enabled again, because no worker will run to
            ' re-enable them.
            If port_error = False Then
                Progresstext.Text = "Turn On SNTL150P Now"
                ISP.RunWorkerAsync()
                old_program_state = 0

                program_paused = False
            Else
                Progresstext.Text = "Error! Check Port Settings"
                FirmwareUpload_Charger.Enabled = True
                Firmware_Program.Enabled = True
                Firmware_Fileload.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' While the worker is busy, this requests cancellation, which ISP_DoWork checks before each
    ''' line, and disconnects. Otherwise it closes the panel and returns to the program_state saved
    ''' when the panel was opened.
    ''' </summary>
    Public Sub Firmware_ExitISP_Click(sender As Object, e As EventArgs) Handles Firmware_ExitISP.Click


        If ISP.IsBusy = True Then

            ISP.CancelAsync()
            Device_Disconnect()
            program_state = 0
            program_paused = False
        Else

            Panel_FirmwareUpload.Hide()

            program_state = old_program_state

            program_paused = False


            If program_state > 0 Then
                Panel_ChargerConnected.Show()

            Else
                Device_Disconnect()
            End If

        End If


        FirmwareUpload_Charger.Enabled = True
        Firmware_Program.Enabled = True
        Firmware_Fileload.Enabled = True

    End Sub


    ''' <summary>
    ''' Runs on the BackgroundWorker thread, so screen updates go only through the threadsafe
    ''' helpers. A line advances only when the reply's first byte is 120. Any other reply, or none
    ''' at all, causes the same line to be sent again on the next pass, so only cancellation or the
    ''' final acknowledgement ends the loop early.
    ''' </summary>
    Private Sub ISP_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ISP.DoWork
        firmware_uploading = True
        Dim i = 0
        While i < total_line_numbers
            If Me.ISP.CancellationPending Then
                SetLabelText_threadsafe(Progresstext, "Upload Aborted")
                Exit While
            End If
            ' rxpointer is reset before each send so the receive routine starts filling from the
            ' beginning for this reply.
            rxpointer = 0
            SendLine(i)
            port_messagerx()
            ' Raw traffic is shown only for local uploads, not during a remote update.
            If remote_update = False Then

                Dim rxtext As String = ""
                For j = 0 To MsgInLength - 1
                    rxtext = rxtext & MsgIn(j).ToString & " "
                Next
                SetTextboxText_threadsafe(RXIn, rxtext)
                SetTextboxText_threadsafe(ReceiveLength, MsgInLength.ToString)
            End If

            If MsgIn(0) = 120 Then
                ' When the final line is acknowledged, the port is closed and the worker waits 2.5
                ' s before finishing.
                If i + 1 = total_line_numbers Then
                    SetLabelText_threadsafe(Progresstext, "Upload Completed")
                    port_close()
                    System.Threading.Thread.Sleep(2500)
                    Exit While
                Else
                    i = i + 1
                End If
            End If

            If MsgInLength > 0 Then
                ' Progress uses lines acknowledged so far, so 50 of 200 shows "Completed 25.00%".
                SetLabelText_threadsafe(Progresstext, "Completed " & Microsoft.VisualBasic.Format(((i / total_line_numbers) * 100), "0.00") & "%")
                SetProgressBar_threadsafe(ProgressBar1, ((i / total_line_numbers) * 100))

            End If

        End While


    End Sub

    ''' <summary>
    ''' Runs after the worker finishes, whether by completion, cancellation or error. It restores
    ''' the normal read timeout, disconnects and rescans. firmware_updated is set whichever way the
    ''' worker ended, and Environment_Update_150P uses it to finish a remote update.
    ''' </summary>
    Private Sub ISP_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ISP.RunWorkerCompleted

        port_close()
        _serialPort.ReadTimeout = MessageBreakTime.Value
        Panel_FirmwareUpload.Hide()
        FirmwareUpload_Charger.Enabled = True
        Firmware_Program.Enabled = True
        Firmware_Fileload.Enabled = True
        Device_Disconnect()
        InitialConnections_Scan()
        firmware_updated = True
        firmware_uploading = False
        firmware_pending = False
    End Sub


#End Region

#Region "150-P Fancy Stuff"
    ''' <summary>
    ''' Sends one hex line as its character codes followed by CR LF, so ":00000001FF" (11
    ''' characters) goes out as 13 bytes.
    ''' </summary>
    Private Sub SendLine(ByVal LineNumber As Integer)
        Dim line As String = programdata(LineNumber)
        Dim message_length As Integer = Len(line) + 2
        Dim text As String = ""
        line = line & vbCrLf
        For i = 0 To message_length - 1
            MsgOut(i) = Asc(Mid$(line, i + 1, 1))
            text = text & MsgOut(i).ToString & " "
        Next

        If remote_update = False Then
            SetTextboxText_threadsafe(SendLength, message_length.ToString)
            SetTextboxText_threadsafe(TXOut, text)
        End If
        ' A failed write is not reported here. The reply check in ISP_DoWork then sends the line
        ' again.
        Try
            _serialPort.Write(MsgOut, 0, message_length)
        Catch ex As Exception

        End Try
        'reset message in variable
        For mcc = 0 To 255
            MsgIn(mcc) = 0
        Next

    End Sub

    Private Sub firmwareinfo_Click(sender As Object, e As EventArgs) Handles firmwareinfo.Click
        Dim CHANGELOGstart, CHANGELOGend As Integer
        Try
            For k = 0 To programdata.Length - 1
                If (programdata(k) = "*CHANGELOG:") Then
                    CHANGELOGstart = k + 1
                End If
                If (programdata(k) = "*END OF CHANGELOG") Then
                    CHANGELOGend = k - 1
                End If
            Next

            If CHANGELOGstart <= CHANGELOGend Then
                Dim CHANGELOGtext As String
                CHANGELOGtext = FirmwareFileTitle.Text & " Changelog" & Environment.NewLine
                For m = CHANGELOGstart To CHANGELOGend
                    CHANGELOGtext = CHANGELOGtext & programdata(m) & Environment.NewLine

                Next
                MsgBox(CHANGELOGtext, Microsoft.VisualBasic.MsgBoxStyle.Information, "SNTL150-P Firmware Changelog Information")
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Charger Test Charts"
    ''' <summary>
    ''' Applies only title, legend and fill styling to the pie pane; the slices are added by
    ''' draw_pi.
    ''' </summary>
    Private Sub Create_pi(zgc As ZedGraph.ZedGraphControl)
        Dim mypane As ZedGraph.GraphPane = zgc.GraphPane
        mypane.Title.Text = "Charge States (% Time) History"
        mypane.Title.FontSpec.Size = 30
        mypane.Title.FontSpec.FontColor = Color.White
        mypane.Title.IsVisible = True
        mypane.Legend.FontSpec.Size = 20
        mypane.Legend.Position = ZedGraph.LegendPos.BottomCenter

        mypane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.DarkSlateGray, 45)
        mypane.Fill = New ZedGraph.Fill(Color.Black, Color.DimGray, 45)
        ' Tell ZedGraph to refigure the axes
        ' since the data have changed
        zgc.AxisChange()
    End Sub
    ''' <summary>
    ''' Rebuilds the five slices (indices 1 to 5; index 0 is unused) with equal values of 1, so each
    ''' shows 20% until update_pi supplies real values. The curve list is cleared first so that
    ''' repeated calls do not stack pies.
    ''' </summary>
    Private Sub draw_pi()
        Dim mypane As ZedGraph.GraphPane = zg1.GraphPane
        piecolor(1) = Color.Blue
        piecolor(2) = Color.Red
        piecolor(3) = Color.Lime
        piecolor(4) = Color.Orange
        piecolor(5) = Color.Yellow

        pielabel(1) = "AC Failure"
        pielabel(2) = "Battery Missing"
        pielabel(3) = "Float Charging"
        pielabel(4) = "Ramping To Boost"
        pielabel(5) = "Boost Extension"

        For j = 1 To 5
            piedisplacement(j) = 0.05D
            pievalue(j) = 1
        Next
        ' The Float Charging slice is pulled out further than the others so that it stands out.
        piedisplacement(3) = 0.2D
        Me.zg1.GraphPane.CurveList.Clear() ' remove existing pies
        For loop_charger_state = 1 To 5
            pieslice(loop_charger_state) = mypane.AddPieSlice(pievalue(loop_charger_state), piecolor(loop_charger_state), piedisplacement(loop_charger_state), pielabel(loop_charger_state))
            pieslice(loop_charger_state).LabelType = ZedGraph.PieLabelType.Percent
            pieslice(loop_charger_state).LabelDetail.FontSpec.Size = 25
            pieslice(loop_charger_state).LabelDetail.FontSpec.FontColor = Color.White
            pieslice(loop_charger_state).LabelDetail.FontSpec.Border.IsVisible = False
            pieslice(loop_charger_state).LabelDetail.FontSpec.Fill = New ZedGraph.Fill(Color.Black, Color.DarkSlateGray, 45)
            pieslice(loop_charger_state).PercentDecimalDigits = 0
        Next

        zg1.AxisChange()

        ' Tell ZedGraph to refigure the axes
        ' since the data have changed
        zg1.Invalidate()
    End Sub
    ''' <summary>
    ''' Sets new values on the existing slice objects, so draw_pi must have run first to create
    ''' them. pievalue must be filled before this is called.
    ''' </summary>
    Private Sub update_pi()
        For loop_charger_state = 1 To 5
            pieslice(loop_charger_state).Value = pievalue(loop_charger_state)
        Next
        ' Tell ZedGraph to refigure the axes
        ' since the data have changed
        zg1.Invalidate()
    End Sub

    ''' <summary>
    ''' Styles the bulk charge-time history pane the same way as the pie pane, but with the legend
    ''' hidden.
    ''' </summary>
    Private Sub Create_charge_graph(zgc As ZedGraph.ZedGraphControl)

        'Create a reference to the graph pane
        Dim mypane As ZedGraph.GraphPane = zgc.GraphPane
        mypane.Title.Text = "Charge Time (Bulk) History"
        mypane.Title.FontSpec.Size = 30
        mypane.Title.FontSpec.FontColor = Color.White
        mypane.Title.IsVisible = True
        mypane.Legend.IsVisible = False

        mypane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.DarkSlateGray, 45)
        mypane.Fill = New ZedGraph.Fill(Color.Black, Color.DimGray, 45)
        ' Tell ZedGraph to refigure the axes
        ' since the data have changed
        zgc.AxisChange()
    End Sub
#End Region



End Class
