Imports NetResize
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading
Imports ZedGraph


Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the latest register read into gauges, labels and charger_active_* fields. Some fields
    ''' set here are read earlier in this method, so those parts show the previous refresh's values.
    ''' </summary>
    Public Sub refresh_from_REGISTERS_150P()

        ' Voltage and current registers hold tenths, so 276 is shown as 27.6.
        charger_active_volts = HOLDING_REGISTERS(0, 0)
        ' The register is converted to Decimal before dividing so Format gets a decimal value and
        ' always shows one place, for example 27.6 or 27.0. The same reading then goes to two
        ' gauges on this form and one on Form3.
        SetTextboxText_threadsafe(MeasuredVoltage, Format((Convert.ToDecimal(HOLDING_REGISTERS(0, 0)) / 10), "0.0"))
        ' In Visual Basic the / operator always divides as floating point, so converting to Int32
        ' first does not truncate: 276 still gives 27.6 on the needle.
        ChargerVolts.NeedleValue = Convert.ToInt32(HOLDING_REGISTERS(0, 0)) / 10
        ' NeedleID is set before NeedleValue so that the value on the next line applies to the
        ' needle with that ID.
        VCM_Gauge.NeedleID = 1
        VCM_Gauge.NeedleValue = HOLDING_REGISTERS(0, 0) / 10
        ' Form3 gets the same scaled value, so both forms show the same voltage after each
        ' refresh.
        Form3.ChargerVolts.NeedleValue = (HOLDING_REGISTERS(0, 0) / 10)

        ' Current is taken from column 1 of row 1, not column 0 as for voltage. It is stored in
        ' charger_active_amps and scaled by ten only for display.
        charger_active_amps = HOLDING_REGISTERS(1, 1)
        SetTextboxText_threadsafe(MeasuredCurrent, Format((Convert.ToDecimal(HOLDING_REGISTERS(1, 1)) / 10), "0.0"))
        ChargerAmps.NeedleValue = (HOLDING_REGISTERS(1, 1) / 10)
        Form3.ChargerAmps.NeedleValue = (HOLDING_REGISTERS(1, 1) / 10)
        ' Power is volts times amps after scaling. For example, 276 and 50 give 27.6 × 5.0 = 138.
        ChargerPower.Value = ((HOLDING_REGISTERS(0, 0)) / 10 * (HOLDING_REGISTERS(1, 1) / 10))
        ' dec_bin fills Status(1..8) from the given value. Every later Status test reads whichever
        ' dec_bin call ran last.
        _functions.dec_bin(HOLDING_REGISTERS(1, 2))

        ' These Status bits come from register (1,2). Bits 3 and 4 drive no indicator in this
        ' block.
        If Status(1) = 1 Then
            ActiveOutputOnState._Value = True
        Else
            ActiveOutputOnState._Value = False
        End If

        If Status(2) = 1 Then
            ActiveRelayState._Value = True
        Else
            ActiveRelayState._Value = False
        End If

        If Status(5) = 1 Then
            ActivePowerOnBoostState._Value = True
        Else
            ActivePowerOnBoostState._Value = False
        End If

        If Status(6) = 1 Then
            ActiveInput1State._Value = True
        Else
            ActiveInput1State._Value = False
        End If

        If Status(7) = 1 Then
            ActiveCommissioningChargeState._Value = True
        Else
            ActiveCommissioningChargeState._Value = False
        End If

        If Status(8) = 1 Then
            ActiveMasterState._Value = True
        Else
            ActiveMasterState._Value = False
        End If

        ' chargerstatus(6) is rewritten before ActiveState is set below. The state-6 text
        ' therefore follows the commissioning bit from this same read.
        If Status(7) = 1 Then
            chargerstatus(6) = "Commissioning Charge"
        Else
            chargerstatus(6) = "Boost (Extension)"
        End If


        ' The charger state is read once here. Every later state test in this method uses this
        ' value, including the label text, the countdown total and the battery-check display.
        charger_active_state = HOLDING_REGISTERS(2, 1)
        ' The state value is used directly as the chargerstatus index. A state outside the array
        ' bounds throws here.
        SetTextboxText_threadsafe(ActiveState, chargerstatus(charger_active_state))

        ' States 12 and above 13 match none of these branches, so the label keeps its text from
        ' the last refresh.
        If charger_active_state = 0 Or charger_active_state = 1 Or charger_active_state = 2 Then
            ' States 9 and 10 share the same timer caption.
            ChargerStateForTime.Text = "Timer Inactive"
        End If
        If charger_active_state = 3 Or charger_active_state = 4 Then
            ChargerStateForTime.Text = "Time Until Next Boost:"
        End If
        If charger_active_state = 5 Then
            ChargerStateForTime.Text = "Max Time Ramping To Boost:"
        End If
        If charger_active_state = 6 Then
            ChargerStateForTime.Text = "Boost Extension Remaining:"
        End If
        If charger_active_state = 7 Then
            ChargerStateForTime.Text = "Charger Check - Please wait.."
        End If
        If charger_active_state = 8 Then
            ChargerStateForTime.Text = "Calibration Mode! - Timer Inactive"
        End If
        If charger_active_state = 9 Then
            ChargerStateForTime.Text = "Input #1 Active! - Timer Inactive"
        End If
        If charger_active_state = 10 Then
            ChargerStateForTime.Text = "Input #1 Active! - Timer Inactive"
        End If
        If charger_active_state = 11 Then
            ChargerStateForTime.Text = "PC Voltage Control - Timer Inactive"
        End If
        If charger_active_state = 13 Then
            ChargerStateForTime.Text = "15V/30V Test Mode Remaining"
        End If

        ' From here on Status holds the fault bits of register (2,2). All the alarm colours and
        ' indicators down to chargerstatus(7) test these bits, not the earlier ones.
        _functions.dec_bin(HOLDING_REGISTERS(2, 2))


        ' MOSfet stays empty unless a Status bit is set in the loop. An empty string is then
        ' written to the fault box, which stays red.
        Dim MOSfet As String = ""

        If HOLDING_REGISTERS(2, 2) > 0 Then
            ' In this branch the colour is set directly and the text goes through the helper. In
            ' the other branch both are set directly.
            ChgrFaultStatus.BackColor = Color.Red
            ' The loop runs from 8 down to 1 and the last match wins, so the lowest set bit picks
            ' the text. Status(i) maps to faultstatus(i - 1).
            For i = 8 To 1 Step -1
                If Status(i) = 1 Then
                    MOSfet = faultstatus(i - 1)
                End If
            Next
            SetTextboxText_threadsafe(ChgrFaultStatus, MOSfet)
        Else
            ChgrFaultStatus.BackColor = Color.White
            ChgrFaultStatus.Text = ""
        End If

        ' Each of the eight fault bits lights one alarm label lime when set and returns it to
        ' white when clear. Because every refresh sets both colours, a cleared bit never leaves a
        ' label lit.
        If Status(1) = 1 Then
            Alarm_Mainsfail.ForeColor = Color.Lime
        Else
            Alarm_Mainsfail.ForeColor = Color.White
        End If

        If Status(2) = 1 Then
            Alarms_Short.ForeColor = Color.Lime
        Else
            Alarms_Short.ForeColor = Color.White
        End If

        If Status(3) = 1 Then
            Alarms_BattMissing.ForeColor = Color.Lime
        Else
            Alarms_BattMissing.ForeColor = Color.White
        End If

        If Status(4) = 1 Then
            Alarm_NTCShort.ForeColor = Color.Lime
        Else
            Alarm_NTCShort.ForeColor = Color.White
        End If

        If Status(5) = 1 Then
            Alarms_High.ForeColor = Color.Lime
        Else
            Alarms_High.ForeColor = Color.White
        End If

        If Status(6) = 1 Then
            Alarms_ChargeFail.ForeColor = Color.Lime
        Else
            Alarms_ChargeFail.ForeColor = Color.White
        End If

        If Status(7) = 1 Then
            Alarms_low.ForeColor = Color.Lime
        Else
            Alarms_low.ForeColor = Color.White
        End If

        If Status(8) = 1 Then
            Alarms_incorrect.ForeColor = Color.Lime
        Else
            Alarms_incorrect.ForeColor = Color.White
        End If

        ' Bits 1, 5, 6 and 7 also drive indicator controls, so the same fault shows both as a lit
        ' label and as an indicator.
        If Status(1) = 1 Then
            mainsfailindicator._Value = True
        Else
            mainsfailindicator._Value = False
        End If

        If Status(5) = 1 Then
            HighIndicator._Value = True
        Else
            HighIndicator._Value = False
        End If

        If Status(6) = 1 Then
            ChargeFailIndicator._Value = True
        Else
            ChargeFailIndicator._Value = False
        End If

        If Status(7) = 1 Then
            LowIndicator._Value = True
        Else
            LowIndicator._Value = False
        End If

        ' This is written after ActiveState has already been set from chargerstatus. When the
        ' state is 7, the text shown is the one chosen on the previous refresh.
        If Status(1) = 1 Then
            chargerstatus(7) = "AC Fail! Working from Battery"
        Else
            chargerstatus(7) = "Battery Above Charger Output"
        End If

        ' Elapsed minutes in the current state. This value is subtracted from totaltime below to
        ' get the countdown.
        charger_active_minutes = HOLDING_REGISTERS(3, 0)

        Dim totaltime As Integer = 0
        ' The total is in minutes. Auto-boost is in days, so 7 days gives 10080.
        If charger_active_state = 3 Then
            ' charger_active_autoboost is assigned further down in this method, so this uses the
            ' value from the previous refresh. On the first refresh it holds whatever the field
            ' started with.
            totaltime = (charger_active_autoboost * 1440)
        End If

        If charger_active_state = 5 Then
            ' State 5 always counts down from one day, 1440 minutes.
            totaltime = (1440)
        End If

        If charger_active_state = 6 Then
            ' Register (13,0) is the boost timer, which is also shown unscaled in ActiveBoostTimer
            ' further down, so it is in minutes.
            totaltime = HOLDING_REGISTERS(13, 0)
        End If

        If ActiveCommissioningChargeState._Value = True And charger_active_state = 6 Then
            ' This test runs after the plain state-6 case, so a set commissioning bit overrides
            ' the boost timer. The EEPROM image supplies the total, high byte first: bytes 1 and
            ' 44 give 256 + 44 = 300 minutes. It uses whatever image was last loaded.
            totaltime = (EEPROM(86) * 256) + EEPROM(87)
        End If

        If charger_active_state = 13 Then
            ' State 13 counts down from a fixed 240 minutes.
            totaltime = 240
        End If

        ' Minutes are split into days, hours and minutes. For example, 10080 - 100 = 9980 gives 6
        ' days, 22 hours and 20 minutes. Int rounds down, so a negative remainder shows -1 days
        ' with positive hours and minutes.
        If totaltime > 0 Then
            Dim remaining As Integer = totaltime - (charger_active_minutes)
            days._Value = Int(remaining / 1440)
            ' Subtracting whole days leaves the minutes within the day. The hours step then works
            ' on that remainder in the same way.
            remaining -= (Int(remaining / 1440) * 1440)
            Hours._Value = Int(remaining / 60)
            remaining -= (Int(remaining / 60) * 60)
            Minutes._Value = remaining
        Else
            days._Value = 0
            Hours._Value = 0
            Minutes._Value = 0
        End If

        ' The battery-check countdown in minutes. It is read before the display block below uses
        ' it.
        charger_active_batterycheckcountdowntimer = HOLDING_REGISTERS(4, 0)

        If charger_active_state = 2 Then
            BatteryCheckLabel.Text = "Performing Battery Check"
            BatteryCheckTimer.AlphaNumeric = "---"
            Label144.Text = "min(s)"
        ElseIf charger_active_state = 3 Or charger_active_state = 4 Then
            Try
                ' charger_active_batterycheckminutes is set near the end of this method, so this
                ' tests the previous refresh's value. Any exception in this block, including one
                ' from this comparison, falls to the Catch and shows the waiting text.
                If charger_active_batterycheckminutes = "0" Then
                    BatteryCheckLabel.Text = "Battery Checking Disabled"
                    BatteryCheckTimer.AlphaNumeric = "---"
                    Label144.Text = "min(s)"
                Else
                    BatteryCheckLabel.Text = "Time Until Battery Check"

                    ' In the last minute the display switches to seconds, taken from the previous
                    ' refresh's seconds register. For example, 20 gives 59 - 20 = 39 sec(s).
                    If charger_active_batterycheckcountdowntimer = 1 Then
                        BatteryCheckTimer.AlphaNumeric = 59 - charger_active_seconds
                        Label144.Text = "sec(s)"
                    Else
                        BatteryCheckTimer.AlphaNumeric = charger_active_batterycheckcountdowntimer.ToString
                        Label144.Text = "min(s)"
                    End If

                End If
            Catch ex As Exception
                BatteryCheckLabel.Text = "Waiting for Information"
                BatteryCheckTimer.AlphaNumeric = "---"
                Label144.Text = "min(s)"
            End Try

        Else

            ' Every state other than 2, 3 and 4 shows the paused text with dashes.
            BatteryCheckLabel.Text = "Battery Checking Paused"
            BatteryCheckTimer.AlphaNumeric = "---"
            Label144.Text = "min(s)"

        End If

        ' Only the caption changes with state. The timer value below always comes from register
        ' (5,1).
        If charger_active_state = 0 Then
            ' P.O.S.T Timer
            SetLabelText_threadsafe(LowVoltageTimerLabel, "P.O.S.T. Timer")
        Else
            SetLabelText_threadsafe(LowVoltageTimerLabel, "Boost Initiate Timer")
        End If

        ' The display mode is set to numeric before _Value is written, because other code paths
        ' can leave this control in another mode.
        BoostInitiateTimer.DisplayMode = NUMLEDLib.enumDisplayMode.NUMERIC_MODE
        BoostInitiateTimer._Value = HOLDING_REGISTERS(5, 1)

        ' get_nibble sets low_nibble and high_nibble, which are shown as "low.high".
        _functions.get_nibble(HOLDING_REGISTERS(5, 2))
        SetLabelText_threadsafe(charger_hardware_firmware, "SNTL150P v" + low_nibble.ToString + "." + high_nibble.ToString)

        ' The same PWM value drives the pointer and is kept in charger_active_pwm.
        ChargerPWM.PointerValue = HOLDING_REGISTERS(6, 0)
        charger_active_pwm = HOLDING_REGISTERS(6, 0)


        ' The raw register 9 value is passed in, and battery_temperature is tested right after the
        ' call.
        temperature_from_adc(HOLDING_REGISTERS(9, 0))

        ' 99 is treated as no sensor (compensation inactive) and -99 as a shorted sensor. Any
        ' other value is drawn as the reading.
        If battery_temperature = 99 Then
            ' In both non-reading cases, band 1 is drawn from -12 to 0 and the pointer sits at 0.
            ' In the reading case the band stops at the temperature, so its length tracks the
            ' reading.
            BattTemp.CaptionID = 0
            BattTemp.Caption = "N/A"
            BattTemp.PointerID = 1
            BattTemp.PointerValue = 0
            BattTemp.PointerDigital = False
            BattTemp.BandID = 1
            BattTemp.BandStart = -12
            BattTemp.BandStop = 0
            ActiveTemperatureCompensationStatus.ForeColor = Color.Lime
            SetLabelText_threadsafe(ActiveTemperatureCompensationStatus, "In-Active")
            ' batterytemp_info holds the same status as text, with the reading appended in the
            ' active case.
            batterytemp_info = "In-Active"
        ElseIf battery_temperature = -99 Then
            BattTemp.CaptionID = 0
            BattTemp.Caption = "Fault"
            BattTemp.PointerID = 1
            BattTemp.PointerValue = 0
            BattTemp.PointerDigital = False
            BattTemp.BandID = 1
            BattTemp.BandStart = -12
            BattTemp.BandStop = 0
            ActiveTemperatureCompensationStatus.ForeColor = Color.Red
            SetLabelText_threadsafe(ActiveTemperatureCompensationStatus, "Short Detected")
            batterytemp_info = "Fault - Short Detected"
        Else
            BattTemp.CaptionID = 0
            BattTemp.Caption = ""
            BattTemp.PointerDigital = True
            BattTemp.PointerID = 1
            BattTemp.PointerValue = battery_temperature
            BattTemp.BandID = 1
            BattTemp.BandStart = -12
            BattTemp.BandStop = battery_temperature
            ActiveTemperatureCompensationStatus.ForeColor = Color.Turquoise
            SetLabelText_threadsafe(ActiveTemperatureCompensationStatus, "Active")
            batterytemp_info = "Active - " + battery_temperature.ToString
        End If

        ' active_value receives the floating results of / and is reused for each setting in turn.
        ' The Format calls give one decimal place, for example 138 gives 13.8.
        Dim active_value As Decimal
        Dim active_setting As Integer

        active_value = (HOLDING_REGISTERS(10, 0) / 10)
        SetLabelText_threadsafe(ActiveFloat, Format(active_value, "0.0"))
        active_value = (HOLDING_REGISTERS(11, 0) / 10)
        SetLabelText_threadsafe(ActiveBoost, Format(active_value, "0.0"))
        active_value = (HOLDING_REGISTERS(12, 0) / 10)
        SetLabelText_threadsafe(ActiveBoostInitiate, Format(active_value, "0.0"))
        ' The boost timer is not divided by ten. It is the same minute count used as the state-6
        ' total above.
        active_value = (HOLDING_REGISTERS(13, 0))
        SetLabelText_threadsafe(ActiveBoostTimer, active_value)
        active_value = (HOLDING_REGISTERS(14, 0) / 10)
        SetLabelText_threadsafe(ActiveLow, Format(active_value, "0.0"))
        active_value = (HOLDING_REGISTERS(15, 0) / 10)
        SetLabelText_threadsafe(ActiveHigh, Format(active_value, "0.0"))
        ' The cell count is shown as the raw value.
        active_setting = (HOLDING_REGISTERS(16, 1))
        SetLabelText_threadsafe(ActiveCellCount, active_setting)
        ' As with chargerstatus, the register value is used directly as an index into
        ' input1actionlist, so a value outside its bounds throws.
        active_setting = (HOLDING_REGISTERS(16, 2))
        SetLabelText_threadsafe(CurrentInput1Action, input1actionlist(active_setting))

        charger_active_boostdropout = HOLDING_REGISTERS(17, 1)
        active_value = (charger_active_boostdropout / 10)
        ' Values 0 to 60 are 0.0 to 6.0 A, and anything above 60 shows "Disabled". For example, 45
        ' gives "4.5 Amps".
        If charger_active_boostdropout < 61 Then
            SetLabelText_threadsafe(CurrentBoostDropOut, Format(active_value, "0.0") + " Amps")
        End If
        If charger_active_boostdropout > 60 Then
            SetLabelText_threadsafe(CurrentBoostDropOut, "Disabled")
        End If

        ' The current limit is in tenths of an amp. For example, 150 gives "15.0 Amps".
        charger_active_currentlimit = HOLDING_REGISTERS(17, 2)
        active_value = (charger_active_currentlimit) / 10
        SetLabelText_threadsafe(CurrentILimit, Format(active_value, "0.0") + " Amps")

        ' This is read by the battery-check display above on the next refresh.
        charger_active_batterycheckminutes = HOLDING_REGISTERS(18, 0)
        SetLabelText_threadsafe(CurrentBatteryCheck, (charger_active_batterycheckminutes.ToString) + " Mins")

        ' This is the day count that the countdown above multiplies by 1440 on the next refresh.
        charger_active_autoboost = HOLDING_REGISTERS(19, 1)
        SetLabelText_threadsafe(CurrentAutoBoost, (HOLDING_REGISTERS(19, 1).ToString + " Day(s)"))

        charger_active_relay1configuration = HOLDING_REGISTERS(19, 2)
        ' Status now holds the relay configuration bits, and only bits 1 to 7 are shown.
        _functions.dec_bin(HOLDING_REGISTERS(19, 2))

        If Status(1) = 1 Then
            ab1.BackColor = Color.Lime
        Else
            ab1.BackColor = Color.Black
        End If
        If Status(2) = 1 Then
            ab2.BackColor = Color.Lime
        Else
            ab2.BackColor = Color.Black
        End If
        If Status(3) = 1 Then
            ab3.BackColor = Color.Lime
        Else
            ab3.BackColor = Color.Black
        End If
        If Status(4) = 1 Then
            ab4.BackColor = Color.Lime
        Else
            ab4.BackColor = Color.Black
        End If
        If Status(5) = 1 Then
            ab5.BackColor = Color.Lime
        Else
            ab5.BackColor = Color.Black
        End If
        If Status(6) = 1 Then
            ab6.BackColor = Color.Lime
        Else
            ab6.BackColor = Color.Black
        End If
        If Status(7) = 1 Then
            ab7.BackColor = Color.Lime
        Else
            ab7.BackColor = Color.Black
        End If

        ' The nominal value also sets the range of NewBattDetectVoltage: 0 to 24 for 240 and 0 to
        ' 12 otherwise.
        charger_active_nominal = HOLDING_REGISTERS(20, 1)

        ' Nominal voltage is in tenths. The button for the current setting is disabled, and any
        ' value other than 120 or 240 leaves both enabled.
        If charger_active_nominal = 120 Then
            Core_12V.Enabled = False
            Core_24V.Enabled = True
            NewBattDetectVoltage.Minimum = 0
            NewBattDetectVoltage.Maximum = 12
        ElseIf charger_active_nominal = 240 Then
            Core_12V.Enabled = True
            Core_24V.Enabled = False
            NewBattDetectVoltage.Minimum = 0
            NewBattDetectVoltage.Maximum = 24
        Else
            Core_12V.Enabled = True
            Core_24V.Enabled = True
            NewBattDetectVoltage.Minimum = 0
            NewBattDetectVoltage.Maximum = 12
        End If

        ' charger_active_psumin is added to the battery-missing offset in the EEPROM refresh. That
        ' text is only correct once this method has run at least once.
        charger_active_psumin = HOLDING_REGISTERS(20, 2)

        ' The calibration factors are shown raw and also kept in fields.
        SetTextboxText_threadsafe(VoltageCalFactorResult, (HOLDING_REGISTERS(21, 0).ToString))
        charger_active_voltagecal = HOLDING_REGISTERS(21, 0)
        SetTextboxText_threadsafe(CurrentCalFactorResult, (HOLDING_REGISTERS(22, 0).ToString))
        charger_active_currentcal = HOLDING_REGISTERS(22, 0)

        charger_active_powerlimit = HOLDING_REGISTERS(23, 0)

        ' Alarms and delay timers
        charger_active_chargefailtimer = HOLDING_REGISTERS(26, 1)
        charger_active_lowvolttimer = HOLDING_REGISTERS(26, 2)
        charger_active_highvolttimer = HOLDING_REGISTERS(27, 1)
        ' The hold-off is lowered by 2 so the comparisons use the same seconds that the EEPROM
        ' refresh shows as value - 2. For example, a stored 32 shows as 30 sec, a timer of 31
        ' shows dashes and a timer of 30 shows "30".
        charger_active_alarmholdofftime = charger_active_alarmholdofftime - 2

        ' A timer above the hold-off shows dashes. A timer at or below it shows its number.
        If charger_active_chargefailtimer > charger_active_alarmholdofftime Then
            ChargeFailHoldOff.AlphaNumeric = "---"
        Else
            ChargeFailHoldOff.AlphaNumeric = charger_active_chargefailtimer.ToString
        End If
        If charger_active_lowvolttimer > charger_active_alarmholdofftime Then
            LowHoldOff.AlphaNumeric = "---"
        Else
            LowHoldOff.AlphaNumeric = charger_active_lowvolttimer.ToString
        End If
        If charger_active_highvolttimer > charger_active_alarmholdofftime Then
            HighHoldOff.AlphaNumeric = "---"
        Else
            HighHoldOff.AlphaNumeric = charger_active_highvolttimer.ToString
        End If

        ' This restores the stored value. Without it, each refresh would lower the hold-off by
        ' another 2.
        charger_active_alarmholdofftime = charger_active_alarmholdofftime + 2

        ' This is used by the seconds countdown on the next refresh.
        charger_active_seconds = HOLDING_REGISTERS(27, 2)
        ' AnnularID 0 is selected before its start value is set, as with NeedleID above. Register
        ' 28 is in tenths, like the other current values.
        ChargerAmps.AnnularID = 0
        ChargerAmps.AnnularStartValue = HOLDING_REGISTERS(28, 0) / 10

    End Sub

    ''' <summary>
    ''' Decodes the stored memory image into history, settings and identity fields. It also sets
    ''' chargerstatus(4), which the register refresh uses as the state-4 text.
    ''' </summary>
    Private Sub refresh_from_EEPROM_150P()

        ' max_temperature is always assigned, because the two range tests below cover every
        ' temp_result.
        Dim max_temperature As Decimal
        Dim x As Integer
        Dim temp_result As Integer

        ' Boost Cycle History
        For i = 1 To 15
            ' Bytes 29 to 43 fill history_boostcycle_times(1) to (15). Index 0 is not written.
            history_boostcycle_times(i) = EEPROM(28 + i)
        Next

        ' Battery Voltage Missing
        charger_active_batterymissingvoltage = EEPROM(45)
        Dim tempvalue As Double
        ' 255 means float, 0 means output off, and anything else is an offset above the PSU
        ' minimum from the register refresh. For example, 20 with a minimum of 100 gives 12.0 V.
        If charger_active_batterymissingvoltage = (255) Then
            SetLabelText_threadsafe(CurrentBatteryMissing, "Float")
            ' chargerstatus(4) is the text ActiveState shows when the register refresh reads state
            ' 4.
            chargerstatus(4) = "Battery Missing! Output at Float"
        ElseIf charger_active_batterymissingvoltage = (0) Then
            SetLabelText_threadsafe(CurrentBatteryMissing, "Output Off")
            chargerstatus(4) = "Battery Missing! Output Off"
        Else
            tempvalue = (Convert.ToInt32(charger_active_batterymissingvoltage) / 10) + (charger_active_psumin / 10)
            SetLabelText_threadsafe(CurrentBatteryMissing, Format(tempvalue, "0.0"))
            chargerstatus(4) = "Battery Missing! Output at " + Format(tempvalue, "0.0").ToString + "V"
        End If

        ' pievalue(1) to (5) are kept as raw totals because update_pi reads them after this method
        ' has filled all five.
        pievalue(1) = _functions.three_bytes(EEPROM(46), EEPROM(47), EEPROM(48))
        ' usage_result_to_time sets the shared usage_days/hours/mins fields, so they must be read
        ' right after each call. The Try blocks ignore values the controls reject.
        _functions.usage_result_to_time(pievalue(1))
        Try
            history_ac_days.Value = usage_days
            history_ac_hours.Value = usage_hours
            history_ac_mins.Value = usage_mins
        Catch ex As Exception
        End Try

        ' The power-on total is not kept in pievalue. Only the decoding is outside the Try, so an
        ' exception there leaves this method.
        _functions.usage_result_to_time(_functions.three_bytes(EEPROM(50), EEPROM(51), EEPROM(52)))
        Try
            poweron_mins.Value = usage_mins
            poweron_hours.Value = usage_hours
            poweron_days.Value = usage_days
        Catch ex As Exception
        End Try

        ' Here the decoding call is inside the Try as well, so a failure there also skips these
        ' three controls.
        Try
            _functions.usage_result_to_time(_functions.three_bytes(EEPROM(54), EEPROM(55), EEPROM(56)))
            history_charging_days.Value = usage_days
            history_charging_hours.Value = usage_hours
            history_charging_mins.Value = usage_mins
        Catch ex As Exception
        End Try

        charger_active_batchnumber = _functions.two_bytes(EEPROM(59), EEPROM(58)).ToString

        ' When both bytes 210 and 211 read 255, the batch number keeps its two-byte form;
        ' otherwise it uses four bytes.
        If (EEPROM(210) = (255)) And (EEPROM(211) = (255)) Then
            charger_active_batchnumber = _functions.two_bytes(EEPROM(59), EEPROM(58)).ToString
        Else
            ' In the four-byte form, bytes 211 and 210 are passed after the two low-numbered bytes
            ' used by the two-byte form.
            charger_active_batchnumber = _functions.four_bytes(EEPROM(59), EEPROM(58), EEPROM(211), EEPROM(210)).ToString
        End If

        charger_active_batterydetectaction = EEPROM(60)
        ' 0 keeps the output on, 1 to 59 turns it off for that many seconds, and 60 or more is
        ' shown as an error.
        If charger_active_batterydetectaction = (0) Then
            SetLabelText_threadsafe(currentbatterydetectaction, "Output On")
        ElseIf charger_active_batterydetectaction < (60) Then
            SetLabelText_threadsafe(currentbatterydetectaction, "Off " + charger_active_batterydetectaction.ToString + "s")
        Else : SetLabelText_threadsafe(currentbatterydetectaction, "Error!")
        End If

        ' The detect voltage is in tenths. For example, 105 gives 10.5.
        charger_active_batterydetectvoltage = EEPROM(61)
        SetLabelText_threadsafe(CurrentBattDetectVoltage, Format((charger_active_batterydetectvoltage / 10), "0.0"))


        ' Float time goes to pievalue(3) and battery-missing time to pievalue(2), so the pievalue
        ' index does not follow the byte order.
        pievalue(3) = _functions.three_bytes(EEPROM(70), EEPROM(71), EEPROM(72))
        _functions.usage_result_to_time(pievalue(3))
        Try
            history_float_days.Value = usage_days
            history_float_hours.Value = usage_hours
            history_float_mins.Value = usage_mins
        Catch ex As Exception
        End Try

        pievalue(2) = _functions.three_bytes(EEPROM(74), EEPROM(75), EEPROM(76))
        _functions.usage_result_to_time(pievalue(2))
        Try
            history_battmissing_days.Value = usage_days
            history_battmissing_hours.Value = usage_hours
            history_battmissing_mins.Value = usage_mins
        Catch ex As Exception
        End Try

        ' These two conversions are overwritten by the summed call below before any control reads
        ' usage_days, usage_hours or usage_mins.
        pievalue(4) = _functions.three_bytes(EEPROM(78), EEPROM(79), EEPROM(80))
        Try
            _functions.usage_result_to_time(pievalue(4))
        Catch ex As Exception
        End Try

        pievalue(5) = _functions.three_bytes(EEPROM(82), EEPROM(83), EEPROM(84))
        Try
            _functions.usage_result_to_time(pievalue(5))
        Catch ex As Exception
        End Try

        ' Boost time shown is the sum of the two boost counters.
        _functions.usage_result_to_time(pievalue(4) + pievalue(5))
        Try
            history_boost_days.Value = usage_days
            history_boost_hours.Value = usage_hours
            history_boost_mins.Value = usage_mins
        Catch ex As Exception
        End Try

        ' This is the same byte pair that the register refresh combines as EEPROM(86) * 256 +
        ' EEPROM(87) for the state-6 total.
        charger_active_commissioning = _functions.two_bytes(EEPROM(87), EEPROM(86))
        SetLabelText_threadsafe(CurrentCommissioningcharge, charger_active_commissioning.ToString)

        ' The hold-off is a raw byte. Values above 252 show the 120 sec default text but are
        ' stored unchanged, so the register refresh compares against that raw value minus 2.
        charger_active_alarmholdofftime = EEPROM(88)

        If charger_active_alarmholdofftime > 252 Then SetLabelText_threadsafe(CurrentAlarmHoldoff, "(d) 120 sec")
        ' Values below 2 are raised to 2, so the label shows "0 sec" and the register refresh's
        ' subtract-and-restore never goes below zero.
        If charger_active_alarmholdofftime < 2 Then charger_active_alarmholdofftime = 2

        If charger_active_alarmholdofftime < 253 Then SetLabelText_threadsafe(CurrentAlarmHoldoff, ((charger_active_alarmholdofftime - 2).ToString + " sec"))

        Try
            ' Each counter assignment has its own Try, so a value the control rejects only skips
            ' that one counter.
            history_boostcounter.Value = _functions.three_bytes(EEPROM(90), EEPROM(91), EEPROM(92))
        Catch ex As Exception
        End Try

        Try
            history_acfailurescounter.Value = _functions.three_bytes(EEPROM(94), EEPROM(95), EEPROM(96))
        Catch ex As Exception
        End Try

        ' Update PIE Chart Data, Boost Cycle History etc with 150P data
        update_pi()
        ' This runs after pievalue(1..5) are filled above, which update_pi reads.
        update_charge_graph()

        ' Perform Temperature Conversion from EEPROM

        temp_result = (EEPROM(98) * 256) + EEPROM(99)

        ' Each count away from 366 moves the result by 0.0006 / 0.003 = 0.2 degrees, with 366
        ' giving 20. Lower counts give higher temperatures: 316 gives x = 50 and 20 + 10 = 30.
        If temp_result < (366) Then
            x = 366 - temp_result
            max_temperature = (20 + (x * 0.0006 / 0.003))
        End If

        ' Higher counts give lower temperatures: 416 gives x = 50 and 20 - 10 = 10.
        If temp_result > (365) Then
            x = temp_result - 366
            max_temperature = (20 - (x * 0.0006 / 0.003))
        End If


        ' Values 51 to 160 and exactly 487 match no branch, so the display keeps its previous
        ' contents.
        If temp_result > (487) Then
            ' Each branch sets the display mode before writing, so a numeric reading after a dash
            ' display, or the reverse, shows correctly.
            history_maxtemp.DisplayMode = NUMLEDLib.enumDisplayMode.ALPHANUMERIC_MODE
            history_maxtemp.AlphaNumeric = "---.-"
            SetLabelText_threadsafe(history_maxtemplabel, "Inactive (never used)")

        ElseIf (temp_result > (160)) And (temp_result < (487)) Then
            ' Only values from 161 to 486 show the converted temperature, for example 316 shows
            ' 30.0.
            history_maxtemp.DisplayMode = NUMLEDLib.enumDisplayMode.NUMERIC_MODE
            history_maxtemp.Value = max_temperature
            SetLabelText_threadsafe(history_maxtemplabel, "degrees C")

        ElseIf (temp_result < (51)) Then
            history_maxtemp.DisplayMode = NUMLEDLib.enumDisplayMode.ALPHANUMERIC_MODE
            history_maxtemp.AlphaNumeric = "---.-"
            SetLabelText_threadsafe(history_maxtemplabel, "Short Detected")
        End If


        ' 0 means master and any other value means slave.
        If EEPROM(212) = (0) Then
            SetLabelText_threadsafe(CurrentMasterSlave, "Master")
        Else
            SetLabelText_threadsafe(CurrentMasterSlave, "Slave")
        End If

        ' Only 88 turns the soak-test indicators on.
        If EEPROM(213) = 88 Then
            SoakTestState._Value = True
            soakteststatus2._Value = True
        Else
            SoakTestState._Value = False
            soakteststatus2._Value = False
        End If

        ' Identity text is built one byte at a time: date code from 215–218, serial from 219–224,
        ' part from 225–234, and splash text from 235–254.
        charger_active_datecode = ""
        ' Each field is reset to empty before its loop, so repeated refreshes do not append to the
        ' previous text. return_string converts one byte per step.
        For i = 215 To 218
            charger_active_datecode = charger_active_datecode + _functions.return_string(EEPROM(i))
        Next
        SetLabelText_threadsafe(connection_datecode, charger_active_datecode)

        charger_active_serialnumber = ""
        For i = 219 To 224
            charger_active_serialnumber = charger_active_serialnumber + _functions.return_string(EEPROM(i))
        Next
        SetLabelText_threadsafe(connection_serialnumber, charger_active_serialnumber)

        charger_active_stockcode = ""
        For i = 225 To 234
            charger_active_stockcode = charger_active_stockcode + _functions.return_string(EEPROM(i))
        Next
        SetLabelText_threadsafe(connection_part, charger_active_stockcode)

        charger_active_splashscreen = ""
        For i = 235 To 254
            charger_active_splashscreen = charger_active_splashscreen + _functions.return_string(EEPROM(i))
        Next
        SetLabelText_threadsafe(currentchargersplashscreen, charger_active_splashscreen)

        ' 255 is shown as loader version 1, and other values are shown as the raw byte.
        If EEPROM(255) = 255 Then
            SetLabelText_threadsafe(charger_hardware_bootloader, "Loader v1")
        Else
            ' Any other byte is shown as its decimal number after "Loader v".
            SetLabelText_threadsafe(charger_hardware_bootloader, "Loader v" + EEPROM(255).ToString)
        End If

    End Sub

End Class
