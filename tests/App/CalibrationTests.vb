''' <summary>
''' Calibration from the CCL Setup panel, by the Form3 wizard and by hand. The stand-in
''' charger turns its ADC counts into volts and amps with the factors it holds (R21, R22), so the
''' volts and amps Home shows after a calibration are the factors read back from the charger.
''' </summary>
Public Class CalibrationTests
    <Fact>
    Public Sub CalibrationWizard_WritesTheFactorsThatMakeTheChargerReadAsTheMeters()
        Program.Start()
        Using Program.KeepCharger()
            Program.LogIn(Settings.superuserpasscode)
            Program.Connect()
            Program.Run(Sub()
                            Program.Home.Panel_ChargerSetup.PerformClick()
                            Program.Home.ccl_calibrate.PerformClick()
                            MyProject.Forms.Form3.Start.PerformClick()
                        End Sub)
            Dim home = Program.Home
            Dim wizard = Program.Run(Function() MyProject.Forms.Form3)
            ' The ramp stops at PWM 400 (28.0 V into the test load, 824 counts); the meter reads 29.4 V.
            Assert.True(Program.WaitFor(Function() home.HOLDING_REGISTERS(6, 0) = 400 AndAlso home.voltageadcaverage = home.HOLDING_REGISTERS(7, 0), 40), "ramp")
            Program.Run(Sub()
                            wizard.CalVoltage.Text = "29.4"
                            wizard.Update_voltage.PerformClick()
                        End Sub)
            Assert.True(Program.WaitFor(Function() home.charger_active_volts = 294), "voltage factor 294 / 824 * 1000")
            ' 2.8 A is 19 counts; the meter reads 3.0 A.
            Assert.True(Program.WaitFor(Function() wizard.Update_current.Visible AndAlso home.RawIADC.Text = home.HOLDING_REGISTERS(8, 0).ToString), "current step")
            Program.Run(Sub()
                            wizard.CalCurrent.Text = "3.0"
                            wizard.Update_current.PerformClick()
                        End Sub)
            Assert.True(Program.WaitFor(Function() home.charger_active_amps = 30), "current factor 30 / 19 * 1000")
            Program.Run(Sub() wizard.Finish.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub ManualCalibration_SendsATypedFactorAsTypedAndWorksOutOneFromAMeasuredValue()
        Program.Start()
        Using Program.KeepCharger()
            Program.LogIn(Settings.superuserpasscode)
            Program.Connect()
            Dim home = Program.Home
            Program.Run(Sub()
                            home.Panel_ChargerSetup.PerformClick()
                            home.CSM_Start.PerformClick()
                        End Sub)
            Assert.True(Program.WaitFor(Function() home.CSM_Panel.Visible), "test mode")
            Program.Run(Sub()
                            home.CSM_HardwareBit0.Checked = True
                            home.CSM_HardwareBit3.Checked = False
                            For i = 1 To 10
                                home.PWM_plus10.PerformClick()
                            Next
                        End Sub)
            ' PWM 100 gives 7.0 V (206 counts) and 0.7 A (5 counts) into the test load.
            Assert.True(Program.WaitFor(Function() home.HOLDING_REGISTERS(6, 0) = 100 AndAlso home.voltageadcaverage = home.HOLDING_REGISTERS(7, 0), 40), "PWM 100")
            Program.Run(Sub()
                            home.CalVoltage.Text = "7.2"
                            home.CSM_UploadCalVoltage.Checked = True
                            home.CalCurrentFactor.Text = "2000"
                            home.CSM_UploadCalCurrent.Checked = True
                            home.CSM_Updatecalibration.PerformClick()
                        End Sub)
            ' 72 / 206 * 1000 = 350 makes 206 counts read 7.2 V; 2000 makes 5 counts read 1.0 A.
            Assert.True(Program.WaitFor(Function() home.charger_active_volts = 72 AndAlso home.charger_active_amps = 10), "factors 350 and 2000")
            Assert.Equal("350", Program.Run(Function() home.VoltageCalFactorResult.Text))
            Program.Run(Sub() home.CSM_Stop.PerformClick())
            Assert.True(Program.WaitFor(Function() home.charger_active_state <> 8), "test mode left")
        End Using
    End Sub
End Class
