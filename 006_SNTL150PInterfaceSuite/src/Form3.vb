''' <summary>
''' Runs a two-step calibration of the charger's voltage and current readings, driving the charger
''' through controls and fields on the Home form. Start turns the output on, and Timer1_Tick then
''' steps Home.user_pwm_value up while the Update buttons stay disabled. The user enters a measured
''' voltage, then a measured current, or skips either one; each entry becomes a calibration factor
''' on Home and raises a flag in Home.SDR. The tick handler reads the private flags to move between
''' steps and to switch the output off once both are done. Restore defaults writes fixed factors and
''' keeps Finish, Start and itself disabled until Home.SDR(53) and Home.SDR(54) both read False.
''' </summary>
Public Class Form3
    Private _150P As SDR150P
    ''' <summary>
    ''' Set by Start and cleared by Timer1_Tick once the PWM ramp reaches its limit; while True,
    ''' each tick may raise the PWM setpoint.
    ''' </summary>
    Dim voltage_ramp As Boolean = False
    ''' <summary>
    ''' These two flags mean the voltage step or the current step is finished, whether updated or
    ''' skipped, and Timer1_Tick uses them to choose which panel to show.
    ''' </summary>
    Dim updated_voltage As Boolean = False
    Dim updated_current As Boolean = False
    ''' <summary>
    ''' Stays True from a Restore defaults click until Timer1_Tick sees both SDR flags cleared.
    ''' screen_reset does not clear it, so a restore in progress outlives a reset.
    ''' </summary>
    Dim restore_default_calibration As Boolean = False
    ''' <summary>
    ''' Setting the saved texts fires the TextChanged handlers, which save the same values again.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call screen_reset()
        CalVoltage.Text = My.Settings.last_cal_voltage
        CalCurrent.Text = My.Settings.last_cal_current
    End Sub

    ''' <summary>
    ''' Output on is bits 0 to 2 checked with bit 3 clear. Output_Off_Click, screen_reset and
    ''' Timer1_Tick all write the opposite pattern to turn it off.
    ''' </summary>
    Public Sub Output_On_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output_On.Click
        Home.CSM_HardwareBit0.Checked = True
        Home.CSM_HardwareBit1.Checked = True
        Home.CSM_HardwareBit2.Checked = True
        Home.CSM_HardwareBit3.Checked = False
        Output_On.Enabled = False
        Output_Off.Enabled = True
    End Sub
    Public Sub Output_Off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output_Off.Click
        Home.CSM_HardwareBit0.Checked = False
        Home.CSM_HardwareBit1.Checked = False
        Home.CSM_HardwareBit2.Checked = False
        Home.CSM_HardwareBit3.Checked = True
        Output_On.Enabled = True
        Output_Off.Enabled = False
    End Sub
    ''' <summary>
    ''' screen_reset writes the off pattern first, so Output_On_Click always starts from a known
    ''' state. Disabling Start is what lets Timer1_Tick treat a calibration as running.
    ''' </summary>
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        Call screen_reset()
        Start.Enabled = False
        Call Output_On_Click(Me, e)
        CSM_PWMValue.Visible = True
        PWM_minus1.Visible = True
        PWM_minus10.Visible = True
        PWM_plus1.Visible = True
        PWM_plus10.Visible = True
        ChargerVolts.Visible = True
        ChargerAmps.Visible = False
        Voltage_Info_Label.Visible = True
        Enter_Voltage_Label.Visible = True
        Enter_Voltage_Vdc.Visible = True
        CalVoltage.Visible = True
        Skip_Voltage.Visible = True
        Update_voltage.Visible = True
        ' Zeroing both sliders and Home.user_pwm_value gives the ramp in Timer1_Tick a start point
        ' of 0.
        CSM_PWMValue._Value() = 0
        Home.CSM_PWMValue._Value() = 0
        Home.user_pwm_value = 0
        voltage_ramp = True
        updated_voltage = False
        updated_current = False

    End Sub
    ''' <summary>
    ''' Returns the form and Home's output bits to the idle state. It hides every calibration
    ''' control, restores the instruction texts that the Skip and Update handlers overwrite, and
    ''' clears the ramp and step flags.
    ''' </summary>
    Sub screen_reset()
        Start.Enabled = True
        Home.CSM_HardwareBit0.Checked = False
        Home.CSM_HardwareBit1.Checked = False
        Home.CSM_HardwareBit2.Checked = False
        Home.CSM_HardwareBit3.Checked = True
        Output_On.Enabled = True
        Output_Off.Enabled = False


        Enter_Voltage_Label.Visible = False
        Enter_Voltage_Vdc.Visible = False
        CalVoltage.Visible = False
        Skip_Voltage.Visible = False
        Skip_current.Visible = False
        Voltage_Info_Label.Visible = False
        Current_Info_Label.Visible = False
        Enter_current_Label.Visible = False
        Enter_current_Adc.Visible = False
        CalCurrent.Visible = False
        Update_voltage.Visible = False
        Update_current.Visible = False
        ChargerVolts.Visible = False
        ChargerAmps.Visible = False
        CSM_PWMValue.Visible = False
        CSM_PWMValue._Value() = 0
        PWM_minus1.Visible = False
        PWM_minus10.Visible = False
        PWM_plus1.Visible = False
        PWM_plus10.Visible = False
        Home.user_pwm_value = 0

        Voltage_Info_Label.Text = "Software Suite will now ramp" & System.Environment.NewLine & "output to optimum level." & System.Environment.NewLine & "When indicated enter" & System.Environment.NewLine & "recorded voltage"

        Current_Info_Label.Text = "Apply known load to charger." & System.Environment.NewLine & "When indicated enter recorded" & System.Environment.NewLine & "current"
        updated_current = False
        updated_voltage = False
        voltage_ramp = False
    End Sub

    Private Sub Skip_Voltage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skip_Voltage.Click
        Voltage_Info_Label.Text = "Skipping Calibration"
        updated_voltage = True
    End Sub

    Private Sub Update_voltage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update_voltage.Click
        Try
            ' Factor = entered value × 10 ÷ ADC average × 1000. For example, 12.5 V with an
            ' average of 500 gives 125 ÷ 500 × 1000 = 250. CInt rounds to the nearest integer,
            ' with halves going to the even number.
            Home.user_voltage_calibration_factor = CInt(Convert.ToDecimal(CalVoltage.Text) * 10 / CDec(Home.voltageadcaverage) * 1000)
            Voltage_Info_Label.Text = "Voltage Calibration" & Environment.NewLine & "Cal Factor: " & Home.user_voltage_calibration_factor.ToString
            Home.SDR(53) = True
            updated_voltage = True
            CalVoltage.BackColor = System.Drawing.Color.White
        Catch ex As Exception
            CalVoltage.BackColor = System.Drawing.Color.Red
        End Try

    End Sub

    Private Sub Update_current_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update_current.Click
        Dim error_current_cal As Boolean = False
        Try
            ' Uses the same formula as the voltage factor, but the divisor is parsed from the text
            ' of Home.RawIADC, so a blank or non-numeric reading there also ends in the Catch.
            Home.user_current_calibration_factor = CInt(Convert.ToDecimal(CalCurrent.Text) * 10 / Convert.ToDecimal(Home.RawIADC.Text) * 1000)
            Current_Info_Label.Text = "Current Calibration" & Environment.NewLine & "Cal Factor: " & Home.user_current_calibration_factor.ToString
            Home.SDR(54) = True
            updated_current = True
            CalCurrent.BackColor = System.Drawing.Color.White
        Catch ex As Exception
            CalCurrent.BackColor = System.Drawing.Color.Red
        End Try
    End Sub

    Private Sub Skip_current_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skip_current.Click
        Current_Info_Label.Text = "Skipping Calibration"
        updated_current = True
    End Sub

    ''' <summary>
    ''' Setting both step flags lets Timer1_Tick's completion branch turn the output off. Start is
    ''' held disabled there while restore_default_calibration is True.
    ''' </summary>
    Private Sub Restore_defaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Restore_defaults.Click
        Call screen_reset()

        Voltage_Info_Label.Visible = True
        Current_Info_Label.Visible = True

        Voltage_Info_Label.Text = "Updating Charger." & Environment.NewLine & "Please wait"
        Current_Info_Label.Text = "Updating Charger." & Environment.NewLine & "Please wait"
        updated_voltage = True
        updated_current = True

        ' These fixed factors are sent the same way as user-computed ones, by setting the SDR
        ' flags that Timer1_Tick then watches.
        Home.user_voltage_calibration_factor = 340
        Home.user_current_calibration_factor = 1479
        Home.SDR(53) = True
        Home.SDR(54) = True
        restore_default_calibration = True
        Restore_defaults.Enabled = False
        Finish.Enabled = False
        Start.Enabled = False


    End Sub
    
    ''' <summary>
    ''' The slider, the step buttons and the ramp all write Home.user_pwm_value, so the latest of
    ''' them sets the requested PWM.
    ''' </summary>
    Private Sub CSM_PWMValue_Slide(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSM_PWMValue.Slide
        Home.CSM_PWMValue._Value() = CSM_PWMValue._Value()
        Home.user_pwm_value = CInt(CSM_PWMValue._Value())
    End Sub

    ''' <summary>
    ''' The two sliders are stepped separately, and Home.user_pwm_value is then taken from this
    ''' form's slider.
    ''' </summary>
    Private Sub PWM_plus10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_plus10.Click
        CSM_PWMValue._Value() = CSM_PWMValue._Value() + 10
        Home.CSM_PWMValue._Value() += 10
        Home.user_pwm_value = CInt(CSM_PWMValue._Value())
    End Sub

    Private Sub PWM_plus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_plus1.Click
        CSM_PWMValue._Value() = CSM_PWMValue._Value() + 1
        Home.CSM_PWMValue._Value() += 1
        Home.user_pwm_value = CInt(CSM_PWMValue._Value())
    End Sub

    Private Sub PWM_minus10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_minus10.Click
        CSM_PWMValue._Value() = CSM_PWMValue._Value() - 10
        Home.CSM_PWMValue._Value() -= 10  'Decrement Home's PWM value
        Home.user_pwm_value = CInt(CSM_PWMValue._Value())
    End Sub

    Private Sub PWM_minus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM_minus1.Click
        CSM_PWMValue._Value() = CSM_PWMValue._Value() - 1
        Home.CSM_PWMValue._Value() -= 1
        Home.user_pwm_value = CInt(CSM_PWMValue._Value())
    End Sub

    ''' <summary>
    ''' Home.SDR(90) is raised after Home is shown and its charger state is set to 0.
    ''' </summary>
    Private Sub Finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Finish.Click
        Call screen_reset()
        Home.ccl_calibration = False
        Home.pc_test_control = False
        Close()
        Home.Show()
        Home.user_new_charger_state = 0
        Home.SDR(90) = True

    End Sub

    ''' <summary>
    ''' Runs three checks in order on each tick: the PWM ramp, the step panels while Start is
    ''' disabled, and the wait for a restore to finish.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (voltage_ramp) Then

            ' A new step is taken only after Home.charger_active_pwm matches the requested value.
            ' From 0 the setpoint goes to 100, 200, 300 and 400, and the ramp stops on the tick
            ' that sees 400 applied.
            If Home.charger_active_pwm = Home.user_pwm_value Then

                ' The Update buttons stay disabled while stepping, so no factor can be computed
                ' before the ramp ends.
                If Home.charger_active_pwm < 400 Then
                    Home.user_pwm_value += 100
                    CSM_PWMValue._Value() = Home.user_pwm_value
                    Home.CSM_PWMValue.Value = Home.user_pwm_value
                    Update_voltage.Enabled = False
                    Update_current.Enabled = False
                Else
                    Update_voltage.Enabled = True
                    Update_current.Enabled = True
                    voltage_ramp = False
                End If

            End If
        End If
        ' A disabled Start marks a calibration or restore in progress. The voltage panel closes
        ' first, and the current panel opens only if that step is still pending.
        If Start.Enabled = False Then
            If updated_voltage = True Then
                Enter_Voltage_Label.Visible = False
                Enter_Voltage_Vdc.Visible = False
                CalVoltage.Visible = False
                ChargerVolts.Visible = False

                Update_voltage.Visible = False
                Skip_Voltage.Visible = False

                If updated_current = False Then
                    Current_Info_Label.Visible = True
                    Enter_current_Label.Visible = True
                    Enter_current_Adc.Visible = True
                    CalCurrent.Visible = True
                    Skip_current.Visible = True
                    Update_current.Visible = True
                    ChargerAmps.Visible = True
                End If

            End If

            If updated_current = True Then
                Enter_current_Label.Visible = False
                Enter_current_Adc.Visible = False
                CalCurrent.Visible = False
                ChargerAmps.Visible = False
                Update_current.Visible = False
                Skip_current.Visible = False
            End If

            ' Both steps are done, either updated or skipped. The output is switched off using the
            ' same bit pattern as Output_Off_Click, and Start becomes usable again unless a restore
            ' is still waiting for the charger.
            If Not (updated_current = False Or updated_voltage = False) Then
                Start.Enabled = Not restore_default_calibration
                CSM_PWMValue.Visible = False
                PWM_minus1.Visible = False
                PWM_minus10.Visible = False
                PWM_plus1.Visible = False
                PWM_plus10.Visible = False
                Home.CSM_HardwareBit0.Checked = False
                Home.CSM_HardwareBit1.Checked = False
                Home.CSM_HardwareBit2.Checked = False
                Home.CSM_HardwareBit3.Checked = True

                Output_On.Enabled = True
                Output_Off.Enabled = False

            End If

        End If

        ' Each label shows the charger's active factor once its SDR flag reads False. The buttons
        ' unlock only when both flags are False.
        If restore_default_calibration = True Then

            If Home.SDR(53) = False Then
                Voltage_Info_Label.Text = "Voltage Calibration" & Environment.NewLine & "Cal Factor: " & Home.charger_active_voltagecal.ToString
            End If

            If Home.SDR(54) = False Then
                Current_Info_Label.Text = "Current Calibration" & Environment.NewLine & "Cal Factor: " & Home.charger_active_currentcal.ToString
            End If

            If Home.SDR(53) = False And Home.SDR(54) = False Then
                Restore_defaults.Enabled = True
                Finish.Enabled = True
                Start.Enabled = True
                restore_default_calibration = False
            End If

        End If


    End Sub

    ''' <summary>
    ''' Every keystroke is saved, so the next Form3_Load fills in the last value typed even if it
    ''' was never used.
    ''' </summary>
    Private Sub CalVoltage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalVoltage.TextChanged
        My.Settings.last_cal_voltage = CalVoltage.Text
        My.Settings.Save()
    End Sub


    Private Sub CalCurrent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalCurrent.TextChanged
        My.Settings.last_cal_current = CalCurrent.Text
        My.Settings.Save()
    End Sub
End Class
