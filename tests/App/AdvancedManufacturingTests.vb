''' <summary>
''' The advanced CCL Setup panel a super user reaches. What is written is read back by a
''' new start and connection, which reads everything from the charger again.
''' </summary>
Public Class AdvancedManufacturingTests
    ''' <summary>
    ''' Logs in with the super user passcode and connects before any click. It then opens the CCL
    ''' Setup panel, and from it the advanced view, in one Program.Run call. It returns the Home
    ''' read after Connect, which the tests use until their next Program.Start.
    ''' </summary>
    Private Shared Function OpenAdvancedPanel() As Home
        Program.LogIn(Settings.superuserpasscode)
        Program.Connect()
        Dim home = Program.Home
        Program.Run(Sub()
                        home.Panel_ChargerSetup.PerformClick()
                        home.CCL_returntoadvanced.PerformClick()
                    End Sub)
        Return home
    End Function

    ''' <summary>
    ''' Clicks every write of the advanced panel in one Program.Run and waits until they have all
    ''' been done. A second start and connection, still inside the KeepCharger scope, must then show
    ''' every written value again.
    ''' </summary>
    <Fact>
    Public Sub AdvancedSetup_WritesIdentitySoakNominalPowerLimitAndTimers()
        Program.Start()
        Using Program.KeepCharger()
            Dim home = OpenAdvancedPanel()
            Program.Run(Sub()
                            home.new_serial_number.Text = "000418"
                            home.new_batch_number.Text = "3000000000"
                            home.update_charger_id.PerformClick()
                            home.Soak_Reset.PerformClick()
                            home.Core_12V.PerformClick()
                            home.power_value.Value = 120
                            home.update_power_limit.PerformClick()
                            home.resetChargerTimers.PerformClick()
                        End Sub)
            ' The writes count as done only when indices 52, 55, 59, 60, 67, 68, 69 and 71 of SDR
            ' are all False at the same moment.
            Assert.True(Program.WaitFor(Function() {52, 55, 59, 60, 67, 68, 69, 71}.All(Function(i) Not home.SDR(i))), "writes")
            ' A batch above 2147483647 reads back whole, here and on the next connection.
            Assert.True(Program.WaitFor(Function() home.charger_active_batchnumber = "3000000000"), "batch")

            ' After the new start and connection, home is taken again from Program.Home, so the
            ' reads below come from the form that this connection filled.
            Program.Start()
            Program.Connect()
            ' The expected serial and batch are the typed values, and the soak state is False
            ' after Soak_Reset. The power limit of 120 must appear both as the active nominal and
            ' as the slider value. Power-on days plus hours must be 0.
            home = Program.Home
            ' The reset power-on timer has counted no whole hour yet; its minutes go on with the clock.
            Assert.Equal({"000418", "3000000000", "False", "120", "120", "0"}, Program.Run(Function() New String() {
                home.connection_serialnumber.Text, home.new_batch_number.Text, home.SoakTestState._Value.ToString, home.charger_active_nominal.ToString,
                home.power_value.Value.ToString, (home.poweron_days.Value + home.poweron_hours.Value).ToString}))
        End Using
    End Sub

    ''' <summary>
    ''' The progress window is Form2 as MyProject.Forms holds it right after the click. Its label
    ''' names the job, and its status text changes step by step.
    ''' </summary>
    <Fact>
    Public Sub EraseEeprom_ShowsItsProgressThenTheChargerHoldsNothing()
        Program.Start()
        Using Program.KeepCharger()
            Dim home = OpenAdvancedPanel()
            Program.Run(Sub() home.erase_eeprom.PerformClick())
            Dim progress = Program.Run(Function() MyProject.Forms.Form2)
            Assert.Equal("Erasing EEPROM", Program.Run(Function() progress.formlabel.Text))
            ' Status texts are collected on each poll, but only while the progress form is not
            ' disposed. The erase counts as done when erase_all_eeprom and SDR(93) are both False.
            Dim shown As New HashSet(Of String)
            Assert.True(Program.WaitFor(Function()
                                            If Not progress.IsDisposed Then shown.Add(progress.formstatus.Text)
                                            Return Not home.erase_all_eeprom AndAlso Not home.SDR(93)
                                        End Function, 40), "erase")
            ' Requiring the intermediate step 10 of 11 shows that progress was reported along the
            ' way, not only as a final text.
            Assert.Contains("Erasing EEPROM 10 of 11", shown)

            ' After a new start and connection, the serial number, part and splash screen texts
            ' must be empty and the soak state False.
            Program.Start()
            Program.Connect()
            home = Program.Home
            Assert.Equal({"", "", "", "False"}, Program.Run(Function() New String() {
                home.connection_serialnumber.Text, home.connection_part.Text, home.currentchargersplashscreen.Text, home.SoakTestState._Value.ToString}))
        End Using
    End Sub

    ''' <summary>
    ''' Runs without KeepCharger. The charger must first reach state 3, which the message calls
    ''' float. After CPU_reset it must fall to state 0 while the status line still reads connected
    ''' at 100, so the restart does not drop the connection.
    ''' </summary>
    <Fact>
    Public Sub Restart_ChargerStartsAgainWhileStayingConnected()
        Program.Start()
        Dim home = OpenAdvancedPanel()
        Assert.True(Program.WaitFor(Function() home.charger_active_state = 3), "float")
        Program.Run(Sub() home.CPU_reset.PerformClick())
        Assert.True(Program.WaitFor(Function() home.charger_active_state = 0), "checking DC connections after the restart")
        Assert.Equal("Connected to Charger at 100", Program.Run(Function() home.Messagebox_ConnectionStatus.Text))
    End Sub
End Class
