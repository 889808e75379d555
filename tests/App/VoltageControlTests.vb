Imports System.Reflection

''' <summary>PC voltage control from the CCL Setup panel.</summary>
Public Class VoltageControlTests
    ''' <summary>
    ''' Voltage control is reached only after the superuser login and Connect, and the gauge
    ''' becoming visible shows the mode was entered.
    ''' </summary>
    <Fact>
    Public Sub PcVoltageControl_ChargerRegulatesToTheTargetSetOnTheGaugeAndLeavesOnExit()
        Program.Start()
        Program.LogIn(Settings.superuserpasscode)
        Program.Connect()
        Dim home = Program.Home
        Program.Run(Sub()
                        home.Panel_ChargerSetup.PerformClick()
                        home.VCM_Start.PerformClick()
                    End Sub)
        Assert.True(Program.WaitFor(Function() home.VCM_Gauge.Visible), "voltage control mode")
        Program.Run(Sub()
                        home.VCM_OutputOn.Checked = True
                        ' A click on the dial where 27.5 V is (the scale runs 0-50 V over 270 degrees from 135).
                        Dim gauge = home.VCM_Gauge
                        ' For 27.5 V, 27.5/50 × 270 + 135 gives 283.5 degrees, converted here to
                        ' radians.
                        Dim angle = (135 + 270 * 27.5 / 50) * Math.PI / 180
                        ' A third of the gauge's smaller side keeps the click well inside the
                        ' dial.
                        Dim radius = Math.Min(gauge.Width, gauge.Height) / 3
                        Dim x = CInt(gauge.Width / 2 + Math.Cos(angle) * radius)
                        Dim y = CInt(gauge.Height / 2 + Math.Sin(angle) * radius)
                        ' OnMouseDown is protected, so it is called through reflection with a
                        ' left-button press at the computed point.
                        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(gauge, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
                    End Sub)
        ' The range allows for the rounding of the click to whole pixels.
        Assert.InRange(Program.Run(Function() home.VCM_Value.Value), 27.3D, 27.7D)
        ' The charger reports volts in tenths, so 27.5 is expected as 275, while in state 11.
        Assert.True(Program.WaitFor(Function() home.charger_active_state = 11 AndAlso home.charger_active_volts = CInt(home.VCM_Value.Value * 10)), "charger at the target")
        Program.Run(Sub() home.VCM_Stop.PerformClick())
        Assert.True(Program.WaitFor(Function() home.charger_active_state <> 11 AndAlso Not home.VCM_Gauge.Visible), "voltage control left")
    End Sub
End Class
