' Handles the charger interface form's buttons, timers and background workers. Command buttons act
' only while a device is connected and not paused (program_state > 0 and program_paused off). They
' put a value in a shared user_* field, call a _150P routine, and grey themselves out;
' environment_controls_update re-enables the listed ones once no SDR flag is pending. ScanTimer
' starts MainCommunications, which works through the pending SDR flags over the port. Its
' completion handler then refreshes the views on the UI thread. LoadChartWorker parses one saved
' line per run and restarts itself until every line is charted.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'variables used in gauge form

    'history form variables

#Region "Event Handlers"

    ''' <summary>
    ''' Writes soak status 255 through _150P. The button stays disabled until
    ''' environment_controls_update finds no SDR flag pending.
    ''' </summary>
    Private Sub Soak_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soak_Reset.Click
        If program_state > 0 And Not program_paused Then
            Soak_Reset.Enabled = False
            user_soak_test_status = 255
            _150P.SDR_150P_Write_Soak_Status()
        End If
    End Sub

    ''' <summary>
    ''' Same path as Soak_Reset but writes soak status 88.
    ''' </summary>
    Private Sub Soak_Complete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soak_Complete.Click
        If program_state > 0 And Not program_paused Then
            Soak_Complete.Enabled = False
            user_soak_test_status = 88
            _150P.SDR_150P_Write_Soak_Status()
        End If
    End Sub

    ''' <summary>
    ''' The stored value is ten times the figure in the button name (120 here, 240 for Core_24V),
    ''' the same tenths scaling used for the target voltage below. These two buttons are not in
    ''' environment_controls_update's re-enable list.
    ''' </summary>
    Private Sub Core_12V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Core_12V.Click
        If program_state > 0 And Not program_paused Then
            Core_12V.Enabled = False
            user_nominal_voltage = 120
            _150P.SDR_150P_Write_Nominal_Details()
        End If
    End Sub

    Private Sub Core_24V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Core_24V.Click
        If program_state > 0 And Not program_paused Then
            Core_24V.Enabled = False
            user_nominal_voltage = 240
            _150P.SDR_150P_Write_Nominal_Details()
        End If

    End Sub

    Private Sub Manufacturing_Editor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Manufacturing_Editor.Click
        Form6.Show()
    End Sub

    ''' <summary>
    ''' The calibration flags and pc_test_control are set before charger state 8 is requested, so
    ''' they are already in place when the request goes out. This form is hidden while Form3 is
    ''' shown.
    ''' </summary>
    Private Sub calibrate_charger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccl_calibrate.Click
        If program_state > 0 And Not program_paused Then
            Me.Hide()
            Form3.Show()
            ccl_calibration = True
            pc_test_control = True
            user_new_charger_state = 8
            _150P.SDR_150P_New_Charger_State()
        End If
    End Sub

    ''' <summary>
    ''' The erase flag and progress counter are reset before the erase request is issued. The
    ''' progress dialog opens with Cancel disabled, so the erase cannot be abandoned from there.
    ''' </summary>
    Private Sub erase_eeprom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles erase_eeprom.Click
        If program_state > 0 And Not program_paused Then
            erase_eeprom.Enabled = False
            erase_all_eeprom = True
            erase_all_eeprom_progress = 0
            _150P.SDR_150P_Erase_eeprom()

            'show progress dialog
            Form2.formfunction.Text = "Charger Setup"
            Form2.formlabel.Text = "Erasing EEPROM"
            Form2.formcancel.Enabled = False
            Form2.formprogress.Value = 0
            Form2.Show()
        End If

    End Sub

    Private Sub update_power_limit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles update_power_limit.Click
        If program_state > 0 And Not program_paused Then
            update_power_limit.Enabled = False
            ' Convert.ToInt32 rounds a fractional Decimal to the nearest even integer, so 2.5
            ' becomes 2 and 3.5 becomes 4.
            user_power_limit = Convert.ToInt32(power_value.Value)
            _150P.SDR_150P_Write_Power_Limit()
        End If
    End Sub

    ''' <summary>
    ''' The slider position is copied directly as the PWM value to send.
    ''' </summary>
    Private Sub CSM_PWMValue_Slide(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSM_PWMValue.Slide
        user_pwm_value = CInt(CSM_PWMValue.Value)
    End Sub

    ''' <summary>
    ''' The step buttons move the control first and then read it back, so user_pwm_value holds
    ''' whatever value the control actually took.
    ''' </summary>
    Private Sub PWM_plus10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_plus10.Click
        CSM_PWMValue.Value = CSM_PWMValue.Value + 10
        user_pwm_value = CInt(CSM_PWMValue.Value)
    End Sub

    Private Sub PWM_minus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_minus1.Click
        'update PWM value
        CSM_PWMValue.Value = CSM_PWMValue.Value - 1
        user_pwm_value = CInt(CSM_PWMValue.Value)

    End Sub


    Private Sub PWM_plus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_plus1.Click
        'update PWM value
        CSM_PWMValue.Value = CSM_PWMValue.Value + 1
        user_pwm_value = CInt(CSM_PWMValue.Value)

    End Sub


    Private Sub PWM_minus10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_minus10.Click
        'update PWM value
        CSM_PWMValue.Value = CSM_PWMValue.Value - 10
        user_pwm_value = CInt(CSM_PWMValue.Value)

    End Sub


    ''' <summary>
    ''' Each calibration entry pair works as either/or: editing one box turns it lime and empties
    ''' its partner. CSM_Updatecalibration reads the lime colour to decide whether a factor was
    ''' typed directly or must be derived from a measured value.
    ''' </summary>
    Private Sub CalCurrentFactor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CalCurrentFactor.TextChanged
        CalCurrentFactor.BackColor = Color.Lime
        CalCurrent.BackColor = Color.White
        CalCurrent.Text = ""
    End Sub

    Private Sub CalCurrent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalCurrent.TextChanged
        CalCurrent.BackColor = Color.Lime
        CalCurrentFactor.BackColor = Color.White
        CalCurrentFactor.Text = ""
    End Sub

    Private Sub CalVoltageFactor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CalVoltageFactor.TextChanged
        CalVoltageFactor.BackColor = Color.Lime
        CalVoltage.BackColor = Color.White
        CalVoltage.Text = ""
    End Sub

    Private Sub CalVoltage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalVoltage.TextChanged
        CalVoltage.BackColor = Color.Lime
        CalVoltageFactor.BackColor = Color.White
        CalVoltageFactor.Text = ""
    End Sub

    ''' <summary>
    ''' Voltage and current are handled one after the other and independently; each is written only
    ''' if its upload box is checked and its value parsed. The derived factor is the typed reading
    ''' times 10, divided by the matching ADC average, times 1000. For example, CalVoltage "12.5"
    ''' with voltageadcaverage 500 gives 125 / 500 * 1000 = 250.
    ''' </summary>
    Private Sub CSM_Updatecalibration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSM_Updatecalibration.Click
        If program_state > 0 And Not program_paused Then
            CSM_Updatecalibration.Enabled = False
            Dim updated As Boolean = False
            'voltage control
            If CSM_UploadCalVoltage.Checked Then
                ' A bad number, a typed factor outside Int16 range, or an ADC average of 0
                ' (Decimal division by zero) throws here. The catch then leaves updated False, so
                ' nothing is written for that quantity.
                Try
                    If CalVoltageFactor.BackColor = Color.Lime Then
                        user_voltage_calibration_factor = Convert.ToInt16(CalVoltageFactor.Text)
                        updated = True
                    Else
                        user_voltage_calibration_factor = Convert.ToInt32(((Convert.ToDecimal(CalVoltage.Text) * 10) / voltageadcaverage) * 1000)
                        SetTextboxText_threadsafe(VoltageCalFactorResult, user_voltage_calibration_factor.ToString)
                        updated = True
                    End If
                Catch ex As Exception
                    updated = False
                End Try
            End If
            ' updated is cleared again before the current section, so a successful voltage update
            ' cannot trigger a current write.
            If updated Then
                _150P.SDR_150P_Write_Voltage_Cal()
            End If

            'current control
            updated = False
            If CSM_UploadCalCurrent.Checked Then
                Try
                    If CalCurrentFactor.BackColor = Color.Lime Then
                        user_current_calibration_factor = Convert.ToInt16(CalCurrentFactor.Text)
                        updated = True
                    Else
                        user_current_calibration_factor = Convert.ToInt32(((Convert.ToDecimal(CalCurrent.Text) * 10) / currentadcaverage) * 1000)
                        SetTextboxText_threadsafe(CurrentCalFactorResult, user_current_calibration_factor.ToString)
                        updated = True
                    End If
                Catch ex As Exception
                    updated = False
                End Try
            End If
            If updated Then
                _150P.SDR_150P_Write_Current_Cal()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The target voltage is kept in tenths: a box value of 13.8 is stored as 138, and the needle
    ''' shows 13.8.
    ''' </summary>
    Private Sub TargetVoltageTarget_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCM_Value.ValueChanged
        user_targetvoltage = CInt(VCM_Value.Value * 10)
        VCM_Gauge.NeedleID = 0
        VCM_Gauge._NeedleValue = user_targetvoltage / 10
    End Sub

    ''' <summary>
    ''' The needle value is rounded to tenths before it is mirrored into VCM_Value, so 13.84 becomes
    ''' 138 and the box shows 13.8.
    ''' </summary>
    Private Sub TargetVoltageGauge_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCM_Gauge.Change
        VCM_Gauge.NeedleID = 0
        user_targetvoltage = CInt(VCM_Gauge._NeedleValue * 10)
        VCM_Value.Value = CDec(user_targetvoltage / 10)
    End Sub

    ''' <summary>
    ''' Each tick acts as a reply watchdog and as the polling pump. When the no-reply count passes
    ''' the configured limit the device is disconnected, unless the timeout is disabled.
    ''' program_state is read again afterwards before a poll is started.
    ''' </summary>
    Private Sub ScanTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanTimer.Tick

        If program_state = 0 Then
            charger_hardware_chargermode.Text = "No Device"
        Else
            If program_paused Then
                charger_hardware_chargermode.Text = "Connections Paused"
            Else
                'ensure we are receiving regular reply from charger
                If Msg_Noreply_Cnt > NoReplyTimeOut.Value And Not DisableTimeOut.Checked Then
                    Device_Disconnect()
                End If
                If program_state = 1 Then charger_hardware_chargermode.Text = "Charger Control"
                If program_state = 2 Then charger_hardware_chargermode.Text = "Device in Test/Calibration Mode"
                If program_state = 3 Then charger_hardware_chargermode.Text = "Device in Remote/Slave Mode"
                'ensure we update communications when timers fire
                If program_state > 0 Then
                    ' Polling never starts while a chart load is running or the previous poll is
                    ' still going. If starting the worker throws, the error is ignored and the
                    ' next tick tries again.
                    If Not MainCommunications.IsBusy And Not LoadChartWorker.IsBusy Then
                        Try
                            MainCommunications.RunWorkerAsync()
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Samples fill slots 1 to 20 of the two measurement arrays; slot 0 is never used. After the
    ''' first full set, slot 1 is seeded with the last average and only slots 2 to 20 are refilled.
    ''' Each later result therefore blends the old average as one sample with 19 new readings. For
    ''' example, old average 100 with nineteen readings of 120 gives (100 + 2280) / 20 = 119. These
    ''' averages are the divisors used by CSM_Updatecalibration.
    ''' </summary>
    Private Sub ADCAverageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADCAverageTimer.Tick
        Dim i As Integer
        voltage_measurement(CurrentSample) = HOLDING_REGISTERS(7, 0)
        current_measurement(CurrentSample) = HOLDING_REGISTERS(8, 0)
        CurrentSample = CurrentSample + 1
        If CurrentSample = 21 Then
            Dim current_adc As Integer = 0
            Dim Voltage_Adc As Integer = 0
            For i = 1 To 20
                current_adc = current_adc + current_measurement(i)
                Voltage_Adc = Voltage_Adc + voltage_measurement(i)
            Next
            currentadcaverage = CInt(current_adc / 20)
            voltageadcaverage = CInt(Voltage_Adc / 20)
            ' labels display average
            SetTextboxText_threadsafe(RawVADC, voltageadcaverage.ToString)
            SetTextboxText_threadsafe(RawIADC, currentadcaverage.ToString)
            ' loop data back round
            voltage_measurement(1) = voltageadcaverage
            current_measurement(1) = currentadcaverage
            CurrentSample = 2
        End If
    End Sub


    ''' <summary>
    ''' Masks the passkey boxes again and switches itself off, so it fires once per enabling.
    ''' </summary>
    Private Sub PasswordTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTimer.Tick
        Manager_Passkey.PasswordChar = "*"c
        CCL_Passkey.PasswordChar = "*"c
        Engineer_Passkey.PasswordChar = "*"c
        PasswordTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Probes every address from nar_start to nar_end inclusive on the worker thread. Each probe
    ''' sends 6 bytes: the address followed by the fixed bytes 3, 0, 0, 0, 1. Cancellation is
    ''' checked before each probe. Every address that replies is added to the list, so several
    ''' chargers can be found in one scan.
    ''' </summary>
    Private Sub InitialConnections_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles InitialConnections.DoWork
        SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "Scanning for Chargers")
        chargerfound = False
        For j As Integer = My.Settings.nar_start To My.Settings.nar_end
            SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "Searching Address at " & j.ToString)
            If InitialConnections.CancellationPending Then
                SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "Scan Aborted")
                chargerfound = False
                Exit Sub
            End If
            Thread.Sleep(sleep_between_messages)
            CompMsgOut(0) = j
            CompMsgOut(1) = 3
            CompMsgOut(2) = 0
            CompMsgOut(3) = 0
            CompMsgOut(4) = 0
            CompMsgOut(5) = 1
            MsgOutLength = 6
            port_communication()
            If messagereplystate Then
                chargerfound = True
                AddListItem_threadsafe(SelectDeviceList, j.ToString)
                SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "Found Charger at " & j.ToString)
            End If
        Next
        If Not chargerfound Then
            SetTextboxText_threadsafe(Messagebox_ConnectionStatus, "No Chargers Found")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the scan ends. With several chargers found, the port is closed
    ''' and the user picks one from the list. With exactly one, it is selected and its address text
    ''' becomes slaveaddress before connecting. With none, the selection panel is hidden and the
    ''' port closed.
    ''' </summary>
    Private Sub InitialConnections_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles InitialConnections.RunWorkerCompleted
        ScanNetwork.Enabled = True
        AbortScan.Visible = False
        If chargerfound Then
            If SelectDeviceList.Items.Count > 1 Then
                hint_status = 2
                DeviceSelectionShow()
                port_close()
            Else
                hint_status = 99
                DeviceSelectionShow()
                SelectDeviceList.SelectedIndex = 0
                SelectDeviceList.Refresh()
                slaveaddress = Convert.ToInt16(SelectDeviceList.Text)
                Device_Connect()
            End If

        Else
            hint_status = 0
            DeviceSelectionHide()
            port_close()
        End If
    End Sub

    ''' <summary>
    ''' Splits the current line on single spaces and skips the empty tokens left by repeated spaces.
    ''' Up to 30 tokens go into slots 0 to 29; slot 30 and any unfilled slots stay "No Data". A line
    ''' is valid only if token 2 is "(Rx)", tokens 4 to 8 match expectedmessage, and token 28
    ''' exists, which means at least 29 tokens.
    ''' </summary>
    Private Sub LoadChartWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles LoadChartWorker.DoWork

        For i As Integer = 0 To 30
            translateddata(i) = "No Data"
        Next

        datapointer = 0
        Dim data() As String
        data = Split(datalines(chartloadingline), " ")
        For j As Integer = 0 To data.Length - 1
            If (data(j) <> "") And datapointer < 30 Then
                translateddata(datapointer) = data(j)
                datapointer = datapointer + 1
            End If
        Next

        ' check if data is rx only idependant of time  and also that data is actually present
        chartvaliddata = False
        If translateddata(2) = "(Rx)" Then
            Dim wrongdata As Boolean = False
            For k As Integer = 4 To 8
                If translateddata(k) <> expectedmessage(k) Then wrongdata = True
            Next
            If Not wrongdata Then
                If translateddata(28) <> "No Data" Then
                    chartvaliddata = True
                End If
            End If
        End If

    End Sub

    Private Sub LoadChartWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles LoadChartWorker.RunWorkerCompleted

        loadingdatabar.Value = CInt((chartloadingline / numberoflines) * 100)
        loadingdatalabel.Text = "Loading.." & chartloadingline.ToString & " of " & numberoflines.ToString

        If chartvaliddata Then
            timeref = Convert.ToDouble(translateddata(1))
            Dim currentval As Decimal
            Dim voltageval As Integer
            Dim tempval As Decimal
            Dim ch5 As Integer
            ch5 = CInt(translateddata(13))
            ' Current is built from a high and a low token and scaled by a tenth: tokens 1 and 44
            ' give (256 + 44) / 10 = 30.0. Temperature is token 11 over 10. Voltage is the raw
            ' high*256+low of tokens 21 and 22, with no scaling.
            currentval = (Convert.ToInt32(CDbl(translateddata(9)) * 256) + Convert.ToInt32(translateddata(10))) / 10
            tempval = Convert.ToInt32(translateddata(11)) / 10
            voltageval = Convert.ToInt32(CDbl(translateddata(21)) * 256) + Convert.ToInt32(translateddata(22))
            AxStrip1.AddXY(0, timeref, Convert.ToDouble(currentval))
            AxStrip1.AddXY(1, timeref, Convert.ToDouble(tempval))
            AxStrip1.AddXY(2, timeref, CDbl(voltageval))
            AxStrip1.AddXY(3, timeref, CDbl(ch5))
            ' firsttime takes the first valid timestamp only while it is still 0. lasttime later
            ' reuses timeref from the last valid line, and the visible span is set to the
            ' difference between the two.
            If firsttime = 0 Then firsttime = timeref

        End If
        chartloadingline = chartloadingline + 1
        If chartloadingline = numberoflines Then
            loadingdatabar.Hide()
            loadingdatalabel.Hide()
            lasttime = timeref
            AxStrip1.XSpan = (lasttime - firsttime) / 1
            AxStrip1.Show()
            ChargeData_Clear.Enabled = False
            ChargeData_Load.Enabled = True
            ChargeData_Close.Enabled = True
            FlashForm()
        Else
            ' Chains the next line by restarting the worker until chartloadingline reaches
            ' numberoflines.
            LoadChartWorker.RunWorkerAsync()
        End If

    End Sub

    Private Sub MainCommunications_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles MainCommunications.DoWork
        '-----------------------------------------------SDR SETUP-------------------------------------
        For i As Integer = 0 To 99
            ' Each SDR flag marks one pending request. The flag is cleared when the reply is
            ' good, so an unanswered read or write is retried on the next run of this worker; a
            ' write counts as done once its 6-byte echo matches (registormultiplewrite_validate).
            If SDR(i) Then
                ' The pause paces back-to-back messages. In the scan above the outgoing buffer is
                ' filled before port_communication is called; here SDR_Set_150P(i) is called in
                ' that position for request i.
                Thread.Sleep(sleep_between_messages)
                SDR_Set_150P(i)
                port_communication()
                If messagereplystate Then
                    SDR(i) = False
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each poll: controls are re-enabled first, then the register,
    ''' EEPROM, chart and environment views are refreshed. Finally the device is dropped if
    ''' program_state fell to 0 during the run.
    ''' </summary>
    Private Sub MainCommunications_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles MainCommunications.RunWorkerCompleted

        environment_controls_update()
        refresh_from_REGISTERS_150P()
        refresh_from_EEPROM_150P()
        refresh_chart_data()
        Environment_Update_150P()
        If program_state = 0 Then Device_Disconnect()
    End Sub

    '---------------------------------------------------------------------------------------------
    Private Sub environment_controls_update()
        ' Buttons greyed out on click are re-enabled only when no SDR request is pending, or when
        ' no device is connected. While any flag is set, this method leaves the buttons unchanged.
        Dim sdr_ongoing As Boolean = False
        For i As Integer = 0 To 99
            If SDR(i) = True Then
                sdr_ongoing = True
            End If
        Next
        If program_state = 0 Then sdr_ongoing = False

        If Not sdr_ongoing Then
            ResetToFactoryDefault.Enabled = True
            GlobalSettingsUpload.Enabled = True
            Profile_NewChargerState.Enabled = True
            oneclick_download.Enabled = True
            CustomProfile_Upload.Enabled = True
            ChargeHistory_Reset.Enabled = True
            ChargeHistory_Refresh.Enabled = True
            ccl_setup.Enabled = True
            Soak_Complete.Enabled = True
            Soak_Reset.Enabled = True
            CSM_Updatecalibration.Enabled = True
            update_charger_id.Enabled = True
            erase_eeprom.Enabled = True
            CPU_reset.Enabled = True
            resetChargerTimers.Enabled = True
            update_power_limit.Enabled = True
        End If
    End Sub


#End Region


End Class
