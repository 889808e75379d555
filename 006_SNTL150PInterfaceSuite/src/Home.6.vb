' Drives a serial master link to a charger from the Home form and keeps the form in step with it.
' Each exchange in port_communication runs in a fixed order. First port_write copies the composed
' request CompMsgOut into MsgOut and sends it. Then port_messagerx collects the reply into MsgIn
' until a read times out, and the reply is shown, logged and validated by function code. Only a
' validated reply updates the cached HOLDING_REGISTERS or EEPROM arrays. The steps pass data
' through shared fields (MsgOut, MsgIn, their lengths, rxpointer, port_error, Msg_End,
' messagereplystate), and the rest of the code handles scanning, connecting, disconnecting, saved
' settings, the blinking status icon and panel navigation.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO
Imports System
Imports System.IO.Ports
Imports System.Runtime

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the login, port, logging and timing choices from the form's controls into My.Settings
    ''' and persists them with Save. Nothing is written while firstprogramrun is True, and port and
    ''' baud are stored as list indices, not names.
    ''' </summary>
    Private Sub save_user_settings()

        'only save if the program has not been started for the first time
        If firstprogramrun = False Then
            ' Only the first three entries of programpasskey are kept.
            My.Settings.passkey1 = programpasskey(0)
            My.Settings.passkey2 = programpasskey(1)
            My.Settings.passkey3 = programpasskey(2)
            My.Settings.rememberlogin = remember_logon.Checked
            My.Settings.manufacturing_user = manufacturing_user_enabled.Checked
            My.Settings.port_id = SystemCOMChannel.SelectedIndex
            My.Settings.baud_id = SystemBaudRate.SelectedIndex
            My.Settings.logname = logname
            My.Settings.logpath = logpath
            My.Settings.customlogname = customlogname
            My.Settings.customelogenabled = CustomLog_enabled.Checked
            My.Settings.cl_datetime = custom_datetime.Checked
            My.Settings.cl_pwm = custom_pwm.Checked
            My.Settings.cl_temp = custom_temp.Checked
            My.Settings.cl_faults = custom_faultstate.Checked
            My.Settings.cl_chargestate = custom_chargerstate.Checked
            My.Settings.cl_adc = custom_adc.Checked
            My.Settings.cl_vdc = custom_vdc.Checked
            My.Settings.cl_firmware = custom_firmware.Checked
            My.Settings.cl_dutid = custom_identification.Checked
            My.Settings.logenabled = SLG_Enabled.Checked
            ' InitialConnections_Scan reads msg_break_value back from My.Settings as the serial
            ' read timeout, so a change to MessageBreakTime reaches the port only after this save.
            My.Settings.scan_timer_value = ScanRateTime.Value
            My.Settings.msg_break_value = MessageBreakTime.Value
            My.Settings.nar_end = node_address_max.Value
            My.Settings.nar_start = node_address_min.Value
            My.Settings.no_reply_value = NoReplyTimeOut.Value
            My.Settings.disabletimeout = DisableTimeOut.Checked
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the reply must be received before it is displayed and logged, and validation
    ''' must run before the cache updates, because each update below is gated on messagereplystate.
    ''' </summary>
    Private Sub port_communication()
        '''''''' MASTER MODE ''''''''
        '' This routine performs the transmission and receiving of data.  It should be used as part of the backgroundworker1
        port_write()
        port_messagerx()
        port_messagedisplay()
        port_logging()
        ' Cleared here so that a function code other than 3, 16 or above 28 leaves it False and no
        ' cached data is touched; the validators below set it afresh.
        messagereplystate = False
        ' MsgOut(1) holds the function code. Code 3 is a register read, checked against the
        ' expected reply length, while 16 and codes above 28 are writes whose reply must echo the
        ' request.
        If MsgOut(1) = 3 Then
            registorread_validate()
        End If
        If MsgOut(1) = 16 Then
            registormultiplewrite_validate()
        End If
        If MsgOut(1) > 28 Then
            registormultiplewrite_validate()
        End If
        ' Register reads (start address high byte 0) refresh HOLDING_REGISTERS; EEPROM reads
        ' (high byte &HA5) go to EEPROM below.
        If MsgOut(1) = 3 And MsgOut(2) = 0 And messagereplystate Then
            UpdateRegisterRawDataOnRead_150P()
        End If
        '''''''READ FROM CHARGER MANAGED HERE''''
        'register full charger read at start up or page change as determined by ReadFromEEPROM()

        '''''''BOTH READ AND WRITE'''''''
        If MsgOut(1) = 3 And MsgOut(2) = 165 And messagereplystate Then
            UpdateEEPROMRawDataOnRead_150P()
        End If
        '''''''WRITE FROM EEPROM MANAGED HERE'''''
        If MsgOut(1) = 16 And messagereplystate Then
            ' A write reply carries no register data, so once the echo is confirmed the cache is
            ' updated from the outgoing MsgOut instead.
            UpdateRegisterRawDataOnWrite_150P()
        End If
        If MsgOut(1) > 28 And messagereplystate Then
            UpdateEEPROMRawDataOnWrite_150P()
        End If
    End Sub

    ''' <summary>
    ''' Leaves port_error True if either the IsOpen check or Open throws. An already open port is
    ''' left as it is, so this can be called before every read and write.
    ''' </summary>
    Private Sub port_open()
        Dim x As Boolean
        port_error = False
        Try
            x = _serialPort.IsOpen
        Catch ex As Exception
            port_error = True
        End Try

        If x = False And port_error = False Then
            Try
                _serialPort.Open()
            Catch ex As Exception
                port_error = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Any error from Close is swallowed, so calling this on a closed or never-opened port does not
    ''' reach the caller.
    ''' </summary>
    Private Sub port_close()
        Try
            _serialPort.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub port_write()
        '''''''' MASTER MODE ''''''''
        ''Port Open and Write Message
        For i As Integer = 0 To MsgOutLength - 1 'This loop takes the message being sent and places it in MsgOut
            ' Later steps (display, logging, cache updates) read the request from MsgOut, so the
            ' copy must cover all MsgOutLength bytes.
            MsgOut(i) = CompMsgOut(i)
        Next


        ' If the port cannot be opened nothing is sent and txmessage keeps its old text; the
        ' receive loop that follows then stops at once on port_error.
        port_open()
        If port_error = False Then   'If Serial Port is open then
            Try
                ' A failed or timed-out write (WriteTimeout is set to 100 in
                ' InitialConnections_Scan) is ignored and the exchange carries on.
                _serialPort.Write(MsgOut, 0, MsgOutLength)
            Catch ex As Exception
            End Try

            ' Builds the space-separated decimal text of the request for TXOut; for example, bytes
            ' 1,3,0,0 give " 1 3 0 0" with a leading space.
            txmessage = ""
            For i As Integer = 0 To MsgOutLength - 1
                txmessage = txmessage & " " & MsgOut(i).ToString
            Next

            ' In RS-485 mode one byte is read and thrown away for each byte sent, so the
            ' transmitted bytes seen back on the line are not taken as the start of the reply.
            ' port_messagerx then clears MsgIn and restarts at index 0.
            If Comms_485.Checked Then
                rxpointer = 0
                For i As Integer = 1 To MsgOutLength
                    port_read()
                    rxpointer = rxpointer + 1
                Next
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads one byte into MsgIn(rxpointer), and the caller advances rxpointer. A TimeoutException
    ''' from the port's ReadTimeout marks the end of the message and leaves that slot unchanged. The
    ''' other listed exceptions set port_error, which stops the receive loop, and exceptions of any
    ''' other type are not caught here.
    ''' </summary>
    Private Sub port_read()
        port_open()
        If port_error = False Then
            Msg_End = False
            Try
                MsgIn(rxpointer) = _serialPort.ReadByte()
            Catch ex As TimeoutException
                Msg_End = True
            Catch ex As InvalidOperationException
                port_error = True
            Catch ex As IO.IOException
                port_error = True
            Catch ex As AccessViolationException
                port_error = True
            Catch ex As ArgumentException
                port_error = True
            Catch ex As UnauthorizedAccessException
                port_error = True
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reads bytes until a read times out or the port fails. The read that times out still advances
    ''' rxpointer, so the length is one less: 8 bytes then a timeout leave rxpointer at 9 and
    ''' MsgInLength at 8, while an immediate timeout leaves rxpointer at 1 and MsgInLength at 0.
    ''' </summary>
    Private Sub port_messagerx()
        rxpointer = 0
        Msg_End = False
        ' Clearing all 256 slots keeps bytes from a longer earlier reply from showing through, so
        ' MsgIn needs at least 256 elements.
        For i As Integer = 0 To 255
            MsgIn(i) = 0
        Next
        While Msg_End = False And port_error = False
            port_read()
            rxpointer = rxpointer + 1
        End While
        If rxpointer > 1 Then   'The data increments the counter by 1 at the beginning so 2+ represents a true read.  if read only increments once that represents the initial increased value.
            MsgInLength = rxpointer - 1
        Else
            MsgInLength = 0
        End If
    End Sub

    ''' <summary>
    ''' Appends the request and reply text to the .txt log and, after a register read, a
    ''' comma-separated row of the chosen values to the .csv log. Any file error is swallowed, so
    ''' logging never interrupts the exchange.
    ''' </summary>
    Private Sub port_logging()

        Dim tx As String
        tx = TimeValue(Now).ToString
        Dim adc As String
        ' Keeps TimeValue(Now).ToString without its first 11 characters, so a 22-character string
        ' leaves its last 11. This is used as the time column in both logs.
        adc = Microsoft.VisualBasic.Right(tx, Len(TimeValue(Now).ToString) - 11)

        '''''''' MASTER MODE ''''''''
        'This defines the logging mechanism in Master Mode
        'Log to file used when
        If SLG_Enabled.Checked And program_state < 4 Or SLG_Enabled.Checked And MsgInLength > 0 Then
            ' And binds tighter than Or, so this runs when logging is on and either program_state
            ' is below 4 or a reply arrived. From state 4 on, exchanges with no reply are not
            ' logged.
            Try
                Dim file As String = logpath & "\" & logname & ".txt"
                ' TXOut and RXIn are read here, so port_messagedisplay must have filled them for
                ' this exchange first.
                System.IO.File.AppendAllText(file, adc & "    " & Now.ToOADate.ToString & " (Tx) " & TXOut.Text + Environment.NewLine)
            Catch ex As Exception
            End Try

            Try
                Dim file As String = logpath & "\" & logname & ".txt"
                System.IO.File.AppendAllText(file, adc & "    " & Now.ToOADate.ToString & " (Rx) " & RXIn.Text + Environment.NewLine)
            Catch ex As Exception
            End Try
        End If

        'SEND DATA ONLY ON A GOOD READ/WRITE FROM THE CHARGER
        If CustomLog_enabled.Checked = True AndAlso (MsgInLength > 0 And messagereplystate = True) AndAlso (MsgOut(1) = 3 And MsgOut(2) = 0) Then
            ' Rows are written only for a code-3 read whose start address high byte is 0, not an
            ' EEPROM read. Each ticked field adds a value and a trailing comma in a fixed column
            ' order, so changing the ticks changes the column layout of later rows.
            Dim commalog As String = ""

            Try  'write data to custom log
                If custom_datetime.Checked = True Then
                    commalog = commalog & adc & "," & Now.ToOADate.ToString & ","
                End If

                'write data to csv file

                If custom_firmware.Checked = True Then
                    commalog = commalog & charger_hardware_firmware.Text & ","
                End If
                If custom_identification.Checked = True Then
                    commalog = commalog & charger_active_splashscreen & "," & charger_active_stockcode & "," & charger_active_datecode & "," & charger_active_batchnumber & "/" & charger_active_serialnumber & ","
                End If
                If custom_chargerstate.Checked = True Then
                    ' chargerstatus is indexed by the high byte of register 2.
                    commalog = commalog & chargerstatus(HOLDING_REGISTERS(2, 1)) & ","
                End If
                If custom_faultstate.Checked = True Then
                    commalog = commalog & ChgrFaultStatus.Text & ","
                End If
                If custom_vdc.Checked = True Then
                    ' Register 0's whole value, register 1's high byte and register 6's whole
                    ' value are logged raw, with no scaling.
                    commalog = commalog & HOLDING_REGISTERS(0, 0).ToString & ","
                End If
                If custom_adc.Checked = True Then
                    commalog = commalog & HOLDING_REGISTERS(1, 1).ToString & ","
                End If
                If custom_temp.Checked = True Then
                    commalog = commalog & batterytemp_info & ","
                End If
                If custom_pwm.Checked = True Then
                    commalog = commalog & HOLDING_REGISTERS(6, 0).ToString & ","
                End If

                ' With no field ticked nothing is written, not even an empty line.
                If commalog <> "" Then
                    Dim file As String = logpath & "\" & customlogname & ".csv"
                    System.IO.File.AppendAllText(file, commalog & Environment.NewLine)
                End If
            Catch ex As Exception

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Counts and shows every request sent. Any reply longer than zero counts as received and
    ''' resets the run of no-replies, whether or not it later passes validation.
    ''' </summary>
    Private Sub port_messagedisplay()
        '''''''' MASTER MODE ''''''''
        MsgOut_Cnt = MsgOut_Cnt + 1 'Add 1 to the message Out counter

        SetTextboxText_threadsafe(SEND, MsgOut_Cnt.ToString)
        SetTextboxText_threadsafe(TXOut, txmessage)
        SetTextboxText_threadsafe(SendLength, Str(MsgOutLength))
        SetTextboxText_threadsafe(ReceiveLength, (MsgInLength).ToString)

        ' RXIn is cleared and then rebuilt one byte at a time by appending to its own text, giving
        ' the same " b0 b1 ..." form as TXOut.
        SetTextboxText_threadsafe(RXIn, "")
        If MsgInLength > 0 Then
            MsgIn_Cnt = MsgIn_Cnt + 1
            Msg_Noreply_Cnt = 0
            SetTextboxText_threadsafe(RECEIVE, MsgIn_Cnt.ToString)
            For i As Integer = 0 To MsgInLength - 1
                rxmessage = MsgIn(i).ToString
                SetTextboxText_threadsafe(RXIn, RXIn.Text & " " & rxmessage)
            Next
        Else
            ' Counts consecutive no-replies; only a non-empty reply resets it.
            Msg_Noreply_Cnt = Msg_Noreply_Cnt + 1
        End If
        SetTextboxText_threadsafe(NoreplyCounter, Msg_Noreply_Cnt.ToString)
        SetLabelText_threadsafe(MsgInTime, CStr(Date.Now))
    End Sub

    ''' <summary>
    ''' The start register is MsgOut(2)*256+MsgOut(3), and data pairs begin at MsgIn(6). Each
    ''' high-byte-first pair is stored as the value in column 0, the high byte in column 1 and the
    ''' low byte in column 2. For example, start 0x0002 with MsgInLength 10 fills register 2 at i=6
    ''' and register 3 at i=8.
    ''' </summary>
    Private Sub UpdateRegisterRawDataOnRead_150P() 'this subroutine takes the received value and stores it in the holding register file

        Dim reg_cnt As Integer

        reg_cnt = MsgOut(2) * 256 + MsgOut(3)

        For i As Integer = 6 To MsgInLength - 1 Step 2
            ' Incremented before use, so on the first pass reg_cnt - 1 is the start address
            ' itself.
            reg_cnt = reg_cnt + 1
            Dim raw_data As Integer
            raw_data = MsgIn(i) * 256 + MsgIn(i + 1)
            HOLDING_REGISTERS(reg_cnt - 1, 0) = raw_data
            HOLDING_REGISTERS(reg_cnt - 1, 1) = MsgIn(i)
            HOLDING_REGISTERS(reg_cnt - 1, 2) = MsgIn(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Same layout as the read case, but the data come from the request starting at MsgOut(6),
    ''' since the reply only echoes. For example, start 5 with MsgOutLength 10 stores registers 5
    ''' and 6.
    ''' </summary>
    Private Sub UpdateRegisterRawDataOnWrite_150P() 'this subroutine takes the received value and stores it in the holding register file
        Dim reg_cnt As Integer

        reg_cnt = MsgOut(2) * 256 + MsgOut(3)

        For i As Integer = 6 To MsgOutLength - 1 Step 2
            reg_cnt = reg_cnt + 1
            Dim raw_data As Integer
            raw_data = MsgOut(i) * 256 + MsgOut(i + 1)

            HOLDING_REGISTERS(reg_cnt - 1, 0) = raw_data
            HOLDING_REGISTERS(reg_cnt - 1, 1) = MsgOut(i)
            HOLDING_REGISTERS(reg_cnt - 1, 2) = MsgOut(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Copies MsgOut(5)*2 bytes one by one from MsgIn(6) onward into EEPROM, starting at the index
    ''' in MsgOut(3), the low byte of the start address. For example, MsgOut(3)=16 and MsgOut(5)=4
    ''' fill EEPROM(16) to EEPROM(23) from MsgIn(6) to MsgIn(13).
    ''' </summary>
    Private Sub UpdateEEPROMRawDataOnRead_150P() 'this subroutine takes the received value and stores it in the holding register file
        Dim eepromcounter As Integer
        eepromcounter = 0

        For i As Integer = MsgOut(3) To MsgOut(3) + MsgOut(5) * 2 - 1
            ' A failed store, such as an index past the end of EEPROM, is skipped without
            ' advancing eepromcounter, so the next slot takes the same source byte.
            Try
                EEPROM(i) = MsgIn(6 + eepromcounter)
                eepromcounter = eepromcounter + 1
            Catch ex As Exception
            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Copies MsgOut(5)*2 request bytes, from MsgOut(6) on, into consecutive EEPROM slots beginning
    ''' at the index given by MsgOut(1). Failed stores are skipped as in the read version.
    ''' </summary>
    Private Sub UpdateEEPROMRawDataOnWrite_150P() 'this subroutine takes the received value and stores it in the holding register file
        Dim eepromcounter As Integer
        eepromcounter = 0
        For i As Integer = MsgOut(1) To MsgOut(1) + MsgOut(5) * 2 - 1
            Try
                EEPROM(i) = MsgOut(6 + eepromcounter)
                eepromcounter = eepromcounter + 1
            Catch ex As Exception
            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Good only if the reply is exactly 6 bytes and matches the request byte for byte. No reply,
    ''' or a reply of any other length, is bad.
    ''' </summary>
    Sub registormultiplewrite_validate()
        '''''''' MASTER MODE ''''''''
        'Purpose is to take the incoming data for Function Code 6 (single register write) and confirm the data is sent without error

        'http://www.cis.uab.edu/info/ModbusProtocol.htm

        messagereplystate = MsgInLength = 6

        ' The six reply bytes are compared with the first six bytes of the request. For example, a
        ' request starting 1,16,0,5,0,2 is good only if the reply is exactly 1,16,0,5,0,2.
        If MsgInLength = 6 Then
            For i As Integer = 0 To 5
                If MsgIn(i) <> MsgOut(i) Then
                    messagereplystate = False
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Good when the reply's first four bytes match the composed request and its length is six plus
    ''' two bytes per requested register, the count taken from CompMsgOut(4) and (5). A request for
    ''' 10 registers needs a 26-byte reply, so 25 or 27 bytes fail. It compares against CompMsgOut,
    ''' not MsgOut, so CompMsgOut must still hold the request that port_write copied.
    ''' </summary>
    Sub registorread_validate()
        '''''''' MASTER MODE ''''''''
        'Purpose is to take the incoming data for Function Code 3 (read register) and process it moving the data to the holding registor.  Additional processing needed to map the data bytes to mathematical results

        'http://www.cis.uab.edu/info/ModbusProtocol.htm

        messagereplystate = False

        If MsgIn(0) = CompMsgOut(0) And MsgIn(1) = CompMsgOut(1) Then
            If MsgIn(2) = CompMsgOut(2) And MsgIn(3) = CompMsgOut(3) Then
                Dim reg_request As Integer
                reg_request = (CompMsgOut(4) * 256 + CompMsgOut(5))
                If MsgInLength = reg_request * 2 + 6 Then
                    messagereplystate = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reconfigures and opens the port, then starts the InitialConnections background worker to
    ''' scan. The port is closed first because SerialPort does not allow PortName to change while
    ''' open, and BaudRate is set from the combo text by implicit conversion.
    ''' </summary>
    Private Sub InitialConnections_Scan()

        port_close()
        _serialPort.PortName = SystemCOMChannelSelected.Text
        _serialPort.BaudRate = SystemBaudRateSelected.Text
        ' This timeout also decides when port_messagerx treats a reply as finished, so it bounds
        ' both the wait for a reply and the gap that ends one.
        _serialPort.ReadTimeout = My.Settings.msg_break_value
        _serialPort.WriteTimeout = 100

        port_open()
        If port_error = False Then
            SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "COM port opened successfully")
            SystemCOMChannel.BackColor = Color.White
            AbortScan.Visible = True
            ' ScanNetwork is disabled while the worker runs, since RunWorkerAsync throws on a busy
            ' worker; hint_status 99 freezes the hint toggle in HintTimer.
            ScanNetwork.Enabled = False
            DeviceSelectionHide()
            SelectDeviceList.Items.Clear()
            hint_status = 99
            InitialConnections.RunWorkerAsync()
        Else
            SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "COM port failed to open")
            SystemCOMChannel.BackColor = Color.Red
            DeviceSelectionHide()
            SelectDeviceList.Items.Clear()
            hint_status = 0
            ' program_state 0 makes HintTimer show the stop icon.
            program_state = 0
        End If

    End Sub

    ''' <summary>
    ''' Clears cached requests, EEPROM and registers before _150P queues its start-up requests, so
    ''' nothing from a previous charger is reused. Hides Home and shows Form2's progress unless
    ''' setup_level is 3, and program_state 1 marks the link as running.
    ''' </summary>
    Private Sub Device_Connect()
        'REMOVES ANY OLD MEMORY IN RAM
        _functions.Clear_Serial_Data_Requests()
        _functions.clear_saved_eeprom()
        _functions.clear_saved_registers()
        Msg_Noreply_Cnt = 0

        _150P.Set_150P()
        _150P.SDR_150P_Initial_Connections()

        initial_sdr_connections = True
        Me.Hide()
        Form2.formfunction.Text = "Charger Read"
        Form2.formlabel.Text = "Reading Charger Settings"
        Form2.formcancel.Enabled = False
        Form2.formprogress.Value = 0
        If setup_level <> 3 Then
            Form2.Show()
        End If

        ScanNetwork.Visible = False
        DeviceSelectionHide()
        hint_status = 99
        Communication_Pause.Text = "Pause"
        program_state = 1

        ChargerDashboard1.Show()
        ChargerDashboard2.Show()
        Panel_ChargerDisconnected.Hide()
        Panel_ChargerConnected.Show()
        Panel_FirmwareUpload.Hide()
        FirmwareUpload_Charger.Enabled = True
        firmwareproupload.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns the form to its not-connected state: stops the link (program_state 0, not paused),
    ''' closes the port, drops queued requests and cached data, and resets the display controls to
    ''' placeholder values.
    ''' </summary>
    Private Sub Device_Disconnect()
        program_state = 0
        program_paused = False
        port_close()
        _functions.Clear_Serial_Data_Requests()

        ChargerDashboard1.Hide()
        ChargerDashboard2.Hide()
        Panel_ChargerConnected.Hide()
        Panel_ChargerDisconnected.Show()
        Panel_FirmwareUpload.Hide()
        MsgInTime.Text = "Not Connected"
        connection_address.Text = "No Device"
        connection_splashscreen.Text = "No Device"
        connection_datecode.Text = "No Device"
        connection_part.Text = "No Device"
        connection_serialnumber.Text = "No Device"
        hint_status = 0
        ScanNetwork.Visible = True
        Messagebox_ConnectionStatus.Text = "Disconnected"
        Communication_Pause.Text = "Pause"
        Communication_Pause.Enabled = True

        ActiveBoost.Text = "No Device"
        ActiveBoostInitiate.Text = "No Device"
        ActiveBoostTimer.Text = "No Device"
        ActiveCellCount.Text = "No Device"
        ActiveFloat.Text = "No Device"
        ActiveHigh.Text = "No Device"
        ActiveLow.Text = "No Device"
        charger_hardware_chargermode.Text = "No Device"
        ActiveTemperatureCompensationStatus.Text = "No Device"
        charger_hardware_bootloader.Text = "No Device"
        charger_hardware_firmware.Text = "No Device"
        CurrentSlaveAddress.Text = "No Device"
        CurrentILimit.Text = "No Device"
        CurrentAlarmHoldoff.Text = "No Device"
        CurrentBatteryCheck.Text = "No Device"
        CurrentBattDetectVoltage.Text = "No Device"
        currentbatterydetectaction.Text = "No Device"
        CurrentBatteryMissing.Text = "No Device"
        CurrentBoostDropOut.Text = "No Device"
        CurrentAutoBoost.Text = "No Device"
        CurrentCommissioningcharge.Text = "No Device"
        CurrentInput1Action.Text = "No Device"
        CurrentAlarmHoldoff.Text = "No Device"
        currentchargersplashscreen.Text = "No Device"
        CurrentMasterSlave.Text = "No Device"

        Alarm_Mainsfail.Checked = False
        Alarms_Short.Checked = False
        Alarms_BattMissing.Checked = False
        Alarm_NTCShort.Checked = False
        Alarms_High.Checked = False
        Alarms_ChargeFail.Checked = False
        Alarms_low.Checked = False
        Alarms_incorrect.Checked = False

        Alarm_Mainsfail.ForeColor = Color.White
        Alarms_Short.ForeColor = Color.White
        Alarms_BattMissing.ForeColor = Color.White
        Alarm_NTCShort.ForeColor = Color.White
        Alarms_High.ForeColor = Color.White
        Alarms_ChargeFail.ForeColor = Color.White
        Alarms_low.ForeColor = Color.White
        Alarms_incorrect.ForeColor = Color.White

        Dim e As System.EventArgs
        ChargeData_Clear_Click(Me, e)
        ' All five pie entries, indexed from 1, are set to the same value before the chart is
        ' redrawn.
        For i As Integer = 1 To 5
            pievalue(i) = 1
        Next
        update_pi()
        update_charge_graph()

        history_ac_days.Value = 0
        history_ac_hours.Value = 0
        history_ac_mins.Value = 0

        history_float_days.Value = 0
        history_float_hours.Value = 0
        history_float_mins.Value = 0

        history_battmissing_days.Value = 0
        history_battmissing_hours.Value = 0
        history_battmissing_mins.Value = 0

        history_boostcounter.Value = 0

        history_charging_days.Value = 0
        history_charging_hours.Value = 0
        history_charging_mins.Value = 0

        history_boost_days.Value = 0
        history_boost_hours.Value = 0
        history_boost_mins.Value = 0

        history_maxtemp.DisplayMode = 0
        history_maxtemp.Value = 0

        history_maxtemplabel.Text = "degrees C"

        _functions.clear_saved_eeprom()
        _functions.clear_saved_registers()
        VCM_Disabled()
        CSM_Disabled()
        CCL_setupPanel.Visible = True
        CCLadvancedpanel.Visible = False
        pc_voltage_control = False

        Form2.Close()
        Form3.Close()

        'clear the firmware upload page
        If remote_update = False Then
            ' When remote_update is True, Form5 stays open and Home stays hidden.
            Form5.Close()
            Me.Show()
            panel_bringintoview(1)
        End If

    End Sub

    Private Sub ScanNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanNetwork.Click
        ' setup_level 0 means Device_Connect will later show Form2, since only level 3 suppresses
        ' it.
        setup_level = 0
        InitialConnections_Scan()
    End Sub

    Private Sub AbortScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortScan.Click
        ' Only requests cancellation; the worker has to check CancellationPending itself to stop.
        InitialConnections.CancelAsync()
    End Sub

    Private Sub SelectDeviceList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDeviceList.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, as after Items.Clear, so that change does
        ' not start a connection. The entry's text is parsed as the slave address, and
        ' Convert.ToInt16 throws on non-numeric text.
        If SelectDeviceList.SelectedIndex > -1 Then
            slaveaddress = Convert.ToInt16(SelectDeviceList.Text)

            hint_status = 99
            Device_Connect()
        End If
    End Sub

    Private Sub DeviceSelectionHide()
        SelectChargerLabel.Hide()
        SelectDeviceList.Hide()
    End Sub

    Private Sub DeviceSelectionShow()
        SelectChargerLabel.Show()
        SelectDeviceList.Show()
        SelectDeviceList.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick toggles hint_status between 0 and 1 or between 2 and 3, leaving 99 and any other
    ''' value unchanged. It also alternates the status icon with a blank one, so the icon blinks at
    ''' half the tick rate.
    ''' </summary>
    Private Sub HintTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HintTimer.Tick
        If hint_status = 0 Then
            hint_status = 1
        ElseIf hint_status = 1 Then
            hint_status = 0
        ElseIf hint_status = 2 Then
            hint_status = 3
        ElseIf hint_status = 3 Then
            hint_status = 2
        ElseIf hint_status = 99 Then
            'do nothing
        End If

        ''This is the section for flashing the communication status circle
        If flipflop = True Then
            flipflop = False

            circle_pause.Hide()
            circle_stop.Hide()
            circle_play.Hide()
            circle_blank.Show()

        Else
            flipflop = True
            circle_blank.Hide()
            ' Picks the icon: stop when program_state is 0, pause when paused, play when running
            ' and not paused.
            If program_state = 0 Then
                circle_stop.Show()
            End If
            If program_paused = True Then
                circle_pause.Show()
            End If
            If program_state > 0 And program_paused = False Then
                circle_play.Show()
            End If
        End If

    End Sub


    Private Sub Panel_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_Settings.Click
        ' Panel buttons open pages 1 to 8 of panel_bringintoview.
        panel_bringintoview(1)
    End Sub

    Private Sub Panel_Communication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_Communication.Click
        panel_bringintoview(2)
    End Sub

    Private Sub Panel_ChargerProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_ChargerProfile.Click
        panel_bringintoview(3)
    End Sub

    Private Sub Panel_ChargerSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_ChargerSettings.Click
        panel_bringintoview(4)
    End Sub

    Private Sub Panel_ChargeData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_ChargeData.Click
        panel_bringintoview(5)
    End Sub

    Private Sub Panel_SerialData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_SerialData.Click
        panel_bringintoview(6)
    End Sub

    Private Sub Panel_ChargerSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_ChargerSetup.Click
        panel_bringintoview(7)
    End Sub

    Private Sub Panel_chargehistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_chargehistory.Click
        panel_bringintoview(8)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Menu items 1 to 5 open the same pages as the first five panel buttons.
        panel_bringintoview(1)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        panel_bringintoview(2)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        panel_bringintoview(3)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        panel_bringintoview(4)
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        panel_bringintoview(5)
    End Sub
End Class
