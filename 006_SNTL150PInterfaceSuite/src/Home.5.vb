Imports System.IO.Ports
Imports System.IO
Imports System.Math
Imports fwc = SNTL150P_Interface_Suite.BRIVIVIASentinelFunctions

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup order matters: the baud list is filled before load_user_settings restores the saved
    ''' baud index, and the serial port exists before its timeouts are set.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "BRIVIVIA Sentinel Interface Suite (Build " & buildrevision & ")" 'set main form title
        Softgroup.NetResize.License.LicenseName = "Sample Licensee"
        Softgroup.NetResize.License.LicenseUser = "licensee@mail.example"
        Softgroup.NetResize.License.LicenseKey = "YOUR_NETRESIZE_LICENSE_KEY"
        CompanyLogoPicture.Parent = CompanyNameButton
        CompanyLogoPicture.BackColor = Color.Transparent
        circle_blank.Parent = righthandbutton
        circle_blank.BackColor = Color.Transparent
        circle_pause.Parent = righthandbutton
        circle_pause.BackColor = Color.Transparent
        circle_play.Parent = righthandbutton
        circle_play.BackColor = Color.Transparent
        circle_stop.Parent = righthandbutton
        circle_stop.BackColor = Color.Transparent
        circle_blank.Hide()
        circle_pause.Hide()
        circle_play.Hide()
        circle_stop.Hide()
        Create_pi(zg1) 'create graph control for pie chart pwm
        draw_pi()
        ' Mono puts a control whose window is made before its panel's into the panel's window only
        ' if the control is visible when the panel's window is made. zg2 starts hidden, so it is
        ' joined to its panel again here; otherwise the boost bars never show.
        zg2.Parent = Nothing
        zg2.Parent = ChargeHistoryPanel
        Create_charge_graph(zg2) 'create graph control for elapsed graph
        draw_charge_graph() 'redraw elapsed graph
        ChargerDashboard1.SendToBack()
        Panel2.SendToBack()
        refresh_profile_list() 'refresh user list in power supply setup
        refresh_oneclick_list() 'refresh user list in environmental scripted
        ' Row 1 of settings_coms holds the baud rates in the same order as the SystemBaudRate
        ' items, so a saved baud_id works as an index into both. For example, baud_id 3 gives
        ' 9600.
        settings_coms(1, 0) = 1200
        settings_coms(1, 1) = 2400
        settings_coms(1, 2) = 4800
        settings_coms(1, 3) = 9600
        settings_coms(1, 4) = 19200
        settings_coms(1, 5) = 38400
        settings_coms(1, 6) = 57600
        settings_coms(1, 7) = 115200
        settings_coms(1, 8) = 128000

        'load baud rate numbers into system settings drop down
        For i = 0 To 8
            SystemBaudRate.Items.Add(settings_coms(1, i))
        Next

        _serialPort = New SerialPort
        ' SerialPort timeouts are in milliseconds, so the message break value is the read gap in
        ' ms. Writes give up after 100 ms.
        _serialPort.ReadTimeout = My.Settings.msg_break_value 'set timer values for interpacket timing
        _serialPort.WriteTimeout = 100
        ScanTimer.Interval = My.Settings.scan_timer_value
        port_refresh_Click(Me, e)
        load_user_settings()  'load previous values saved for this user
        Communication_CountersReset_Click(Me, e) 'clear counters data
        panel_bringintoview(1) 'open dashboard
        DeviceSelectionHide() 'hide device menu on start up
        VCM_Disabled() 'set vcm to 0
        CSM_Disabled() 'set csm to 0
        _functions.Clear_Serial_Data_Requests() 'clear buffers for changes
        environment_login() 'logon to environmental chamber
        cclsetup_stockcode.Items.Clear() 'empty drop down list
        ' Each line of factory.pro is split on "@" and only the first field is listed as a stock
        ' code. A line without "@" is listed whole. A missing or unreadable file leaves the list
        ' empty without any message.
        Try  'if factory.pro file exists try to load in combo box.
            Dim lines As String() = File.ReadAllLines(appPath & "\factory.pro")
            Dim data() As String
            If lines.Length > 0 Then
                For i = 0 To lines.Length - 1
                    data = lines(i).Split("@")
                    cclsetup_stockcode.Items.Add(data(0))
                Next
                ' This is only reached when the file has at least one line, so selecting index 0
                ' cannot fail on an empty list.
                cclsetup_stockcode.SelectedIndex = 0
            End If
        Catch ex As Exception
        End Try
        ' The manual serial number is reset and saved on every start, so it never carries over
        ' from a previous run.
        My.Settings.manual_new_serial_number = 0 'clear manual serial and unit id entry
        My.Settings.Save()
        _functions.clear_saved_eeprom()
        _functions.clear_saved_registers()
        _functions.Clear_Serial_Data_Requests()
        program_state = 0


    End Sub

    Private Sub load_user_settings()

        programpasskey(0) = My.Settings.passkey1 'collect passkeys to check if software can be used or not
        programpasskey(1) = My.Settings.passkey2
        programpasskey(2) = My.Settings.passkey3
        remember_logon.Checked = My.Settings.rememberlogin
        If My.Settings.rememberlogin = True Then 'if user has a saved login name then load it in, default is no one.
            ' Login level 1, 2 or 3 sets userloginlevel(0), (1) or (2) respectively, and at most
            ' one is True. A saved level outside 0 to 3 leaves the array as it was.
            If My.Settings.loginlevel = 0 Then 'user level 0 is no logon, level 1 is normal user, 2 is superviser, 3 is engineer
                userloginlevel(0) = False
                userloginlevel(1) = False
                userloginlevel(2) = False
            ElseIf My.Settings.loginlevel = 1 Then
                userloginlevel(0) = True
                userloginlevel(1) = False
                userloginlevel(2) = False
            ElseIf My.Settings.loginlevel = 2 Then
                userloginlevel(0) = False
                userloginlevel(1) = True
                userloginlevel(2) = False
            ElseIf My.Settings.loginlevel = 3 Then
                userloginlevel(0) = False
                userloginlevel(1) = False
                userloginlevel(2) = True
            End If

        Else
            userloginlevel(0) = False
            userloginlevel(1) = False
            userloginlevel(2) = False
        End If
        manufacturing_user_enabled.Checked = My.Settings.manufacturing_user
        ' CheckedChanged only fires when the value actually changes. Each handler below is
        ' therefore called directly on the unchecked branch, so the unchecked state is applied
        ' even if the box was already unchecked. These calls pass Nothing as the event args.
        Dim e As System.EventArgs = Nothing

        ' If the saved port index is out of range, the exception is swallowed. The selection and
        ' its label are then left as they were.
        Try
            SystemCOMChannel.SelectedIndex = My.Settings.port_id  'get com port from last time software was closed
            SystemCOMChannel.Refresh()
            ' Row 0 of settings_coms is read with the same index as the port list.
            SystemCOMChannelSelected.Text = settings_coms(0, SystemCOMChannel.SelectedIndex)
        Catch ex As Exception

        End Try

        Try
            ' The saved baud index must be 0 to 8 to match the list filled in Form1_Load. Anything
            ' else is ignored by the Catch.
            SystemBaudRate.SelectedIndex = My.Settings.baud_id  'get pc baud rate from last time software was closed
            SystemBaudRate.Refresh()
            SystemBaudRateSelected.Text = settings_coms(1, SystemBaudRate.SelectedIndex)
        Catch ex As Exception

        End Try


        logpath = My.Settings.logpath 'get logfile path
        ' An empty saved log path falls back to the application folder.
        If logpath = "" Then
            logpath = appPath
        End If
        logname = My.Settings.logname 'get logfile name
        customlogname = My.Settings.customlogname
        SLG_Name.Text = logname
        LogFilePathSelected.Text = logpath
        CustomLogFileName.Text = customlogname

        If My.Settings.customelogenabled = True Then 'enable logfile
            CustomLog_enabled.Checked = True
            customlog_state.Text = "csv file will be generated in directory above"
        Else
            CustomLog_enabled.Checked = False
            customlog_state.Text = "csv file will not be generated"
        End If


        If My.Settings.cl_datetime = True Then
            custom_datetime.Checked = True
        Else
            custom_datetime.Checked = False
            custom_datetime_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_pwm = True Then
            custom_pwm.Checked = True
        Else
            custom_pwm.Checked = False
            custom_pwm_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_temp = True Then
            custom_temp.Checked = True
        Else
            custom_temp.Checked = False
            custom_temp_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_faults = True Then
            custom_faultstate.Checked = True
        Else
            custom_faultstate.Checked = False
            custom_faultstate_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_chargestate = True Then
            custom_chargerstate.Checked = True
        Else
            custom_chargerstate.Checked = False
            custom_chargerstate_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_adc = True Then
            custom_adc.Checked = True
        Else
            custom_adc.Checked = False
            custom_adc_CheckedChanged(Me, e)
        End If

        If My.Settings.cl_vdc = True Then
            custom_vdc.Checked = True
        Else
            custom_vdc.Checked = False
            custom_vdc_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_firmware = True Then
            custom_firmware.Checked = True
        Else
            custom_firmware.Checked = False
            custom_firmware_CheckedChanged(Me, e)
        End If


        If My.Settings.cl_dutid = True Then
            custom_identification.Checked = True
        Else
            custom_identification.Checked = False
            custom_identification_CheckedChanged(Me, e)
        End If
        SLG_Enabled.Checked = My.Settings.logenabled 'enable or disable logfile from setings extern from home forn
        If My.Settings.logenabled Then
            SLG_Enabled.ForeColor = Color.Lime
        Else
            SLG_Enabled.ForeColor = Color.White
        End If

        ' NumericUpDown rejects a value outside its Minimum and Maximum with an exception. These
        ' assignments are not in a Try, so one bad saved value skips every setting after it.
        ScanRateTime.Value = My.Settings.scan_timer_value 'get save rate from previous run
        MessageBreakTime.Value = My.Settings.msg_break_value 'get message break time from previous run
        node_address_max.Value = My.Settings.nar_end 'get maximum registator value from last settings
        node_address_min.Value = My.Settings.nar_start 'get minimum registator value from last settings
        NoReplyTimeOut.Value = My.Settings.no_reply_value
        DisableTimeOut.Checked = My.Settings.disabletimeout
    End Sub

End Class
