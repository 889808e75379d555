' Stand-in for the charger's firmware (the device at the far end of the program's serial line).
'
' It holds what the program reads and writes: holding registers R0-R28 and 256 EEPROM bytes,
' laid out as the program decodes them (the program's Home.10.vb, written by
' Home.13.vb). Behind them sits a small model of a 24 V charger on a battery with a standing load:
' the charge state (R2 high byte) moves between float, boost, battery check and the commanded
' states; the output volts and amps follow the state, the profile registers, the current and
' power limits and the battery; the measured values pass through ADC counts and the calibration
' factors R21/R22 the same way a calibration expects. Nothing here is a canned reply: every answer
' is read from this state. The serial framing and the bootloader are in Program.vb.
Public Class ChargerModel

    ' Charge states, numbered as the program names them in its state list.
    Public Const CheckingDc As Integer = 0
    Public Const VoltageDecay As Integer = 1
    Public Const BatteryCheck As Integer = 2
    Public Const FloatMode As Integer = 3
    Public Const BatteryMissing As Integer = 4
    Public Const RampToBoost As Integer = 5
    Public Const BoostExtension As Integer = 6
    Public Const AcCheck As Integer = 7
    Public Const Calibration As Integer = 8
    Public Const ReducedToNominal As Integer = 9
    Public Const OutputOff As Integer = 10
    Public Const PcVoltageControl As Integer = 11
    Public Const ResetCommand As Integer = 12
    Public Const TestMode15V30V As Integer = 13

    ' The hardware behind the registers.
    Private Const VoltsPerPwmCount As Double = 0.07       ' open-circuit output: PWM 400 gives 28 V
    Private Const MaxOutputVolts As Double = 40.0
    Private Const TrueVoltageFactor As Double = 340.0     ' the R21 that makes R0 read true volts
    Private Const TrueCurrentFactor As Double = 1479.0    ' the R22 that makes R1 read true amps
    Private Const BatteryOhms As Double = 0.3
    Private Const LoadAmps As Double = 0.6                ' standing load beside the battery
    Private Const TestLoadOhms As Double = 10.0           ' load on the output in calibration mode
    Private Const BatteryVoltsPerAmpSecond As Double = 0.0005
    Private Const SlewVoltsPerSecond As Double = 2.0
    Private Const FirmwareVersion As Integer = &H13       ' shown by the program as v1.3

    Public ReadOnly Registers(28) As Integer
    Public ReadOnly Eeprom(255) As Byte
    ''' <summary>Set when a reset (new state 12) was accepted; Program.vb then starts the bootloader.</summary>
    Public ResetRequested As Boolean

    Private state As Integer
    Private secondsInState As Double
    Private secondsSinceBoost As Double
    Private boostCycleSeconds As Double
    Private uptimeSecondsInMinute As Double
    Private boostInitiateSeconds As Double
    Private lowVoltSeconds As Double
    Private highVoltSeconds As Double
    Private faults As Integer
    Private outputOn As Boolean
    Private vout As Double
    Private iout As Double
    Private vset As Double
    Private pwm As Integer
    Private batteryVolts As Double = 26.8
    Private testPwm As Integer
    Private testHardware As Integer
    Private pcTarget As Double
    Private pcOutputOn As Boolean

    ''' <summary>A charger that has been running for a while: float, identity, history counters.</summary>
    Public Sub New()
        Registers(10) = 273                  ' float 27.3 V
        Registers(11) = 288                  ' boost 28.8 V
        Registers(12) = 250                  ' boost initiate 25.0 V
        Registers(13) = 240                  ' boost extension 240 min
        Registers(14) = 230                  ' low alarm 23.0 V
        Registers(15) = 300                  ' high alarm 30.0 V
        Registers(16) = (12 << 8) Or 88      ' 12 cells, input 1 disabled
        Registers(17) = (10 << 8) Or 55      ' boost drop-out 1.0 A, current limit 5.5 A
        Registers(18) = 240                  ' battery check every 240 min
        Registers(19) = (7 << 8) Or &H7F     ' auto-boost every 7 days, relay on all alarms but one
        Registers(20) = (240 << 8) Or 200    ' nominal 24.0 V, PSU minimum 20.0 V
        Registers(21) = 340                  ' voltage calibration factor
        Registers(22) = 1479                 ' current calibration factor
        Registers(23) = 15000                ' power limit 150 W

        For i = 0 To 255
            Eeprom(i) = &HFF                 ' erased
        Next
        Dim boosts = New Byte() {24, 22, 30, 24, 19, 24, 27, 24}
        Array.Copy(boosts, 0, Eeprom, 29, boosts.Length)   ' boost cycles, tens of minutes
        Eeprom(45) = 255                     ' battery missing: output stays at float
        SetCounter(46, 95)                   ' AC-fail minutes
        SetCounter(50, 131460)               ' power-on minutes
        SetCounter(54, 129870)               ' charging minutes
        Eeprom(58) = 1234 >> 8 : Eeprom(59) = 1234 And &HFF   ' batch number (210-211 stay FF)
        Eeprom(60) = 5 : Eeprom(61) = 20     ' battery detect: output off 5 s, 2.0 V
        SetCounter(70, 120510)               ' float minutes
        SetCounter(74, 0)                    ' battery-missing minutes
        SetCounter(78, 2950)                 ' ramp-to-boost minutes
        SetCounter(82, 5820)                 ' boost-extension minutes
        Eeprom(86) = 0 : Eeprom(87) = 240    ' commissioning time 240 min (high byte first)
        Eeprom(88) = 32                      ' alarm hold-off 30 s (stored + 2)
        SetCounter(90, 38)                   ' boost counter
        SetCounter(94, 3)                    ' AC-fail counter
        Eeprom(98) = 316 >> 8 : Eeprom(99) = 316 And &HFF      ' hottest NTC count seen (30 C)
        Eeprom(212) = 0                      ' master
        Eeprom(213) = 88                     ' soak test done
        PutText(215, "2506000417")           ' date code + serial number
        PutText(225, "STANDIN-24")           ' stock code
        PutText(235, "Stand-in 24V charger") ' splash text
        Eeprom(255) = 255                    ' bootloader version (255 reads as v1)

        state = FloatMode
        vset = Registers(10) / 10.0
        Advance(0.1)
    End Sub

    ''' <summary>Starts the application as at power-on: output off, checking DC connections.</summary>
    Public Sub PowerOn()
        ResetRequested = False
        EnterState(CheckingDc)
        vset = batteryVolts
    End Sub

    ''' <summary>
    ''' Answers one whole request frame addressed to this charger, or returns Nothing when the
    ''' request asks for something the charger does not have (the program then sees no reply).
    ''' </summary>
    Public Function Answer(frame As Byte()) As Byte()
        Dim fc As Integer = frame(1)
        Dim startHi As Integer = frame(2)
        Dim start As Integer = frame(3)
        Dim qty As Integer = frame(4) * 256 + frame(5)
        Dim header(5) As Byte
        Array.Copy(frame, header, 6)

        If fc = 3 Then
            ' Read: the header echoed, then 2 * qty data bytes, high byte first.
            Dim reply(6 + 2 * qty - 1) As Byte
            Array.Copy(frame, reply, 6)
            If startHi = 0 Then
                If qty < 1 OrElse start + qty > 29 Then Return Nothing
                UpdateLiveRegisters()
                For i = 0 To qty - 1
                    reply(6 + 2 * i) = CByte(Registers(start + i) >> 8)
                    reply(7 + 2 * i) = CByte(Registers(start + i) And &HFF)
                Next
            ElseIf startHi = &HA5 Then
                If qty < 1 OrElse start + 2 * qty > 256 Then Return Nothing
                Array.Copy(Eeprom, start, reply, 6, 2 * qty)
            Else
                Return Nothing
            End If
            Return reply
        End If

        If fc = &H10 Then
            ' Register write: store, act on the command registers, echo the header.
            If startHi <> 0 OrElse qty < 1 OrElse start + qty > 29 Then Return Nothing
            For i = 0 To qty - 1
                Registers(start + i) = frame(6 + 2 * i) * 256 + frame(7 + 2 * i)
            Next
            If start <= 24 AndAlso start + qty >= 26 Then Command(frame, 6 + 2 * (24 - start))
            Return header
        End If

        If fc > 28 Then
            ' EEPROM write: the function byte is the first address. Bytes past 255 are dropped
            ' (the program's erase runs to 268).
            For i = 0 To 2 * qty - 1
                If fc + i <= 255 Then Eeprom(fc + i) = frame(6 + i)
            Next
            Return header
        End If
        Return Nothing
    End Function

    ''' <summary>R24-R25: [0x55][0][0][state], [0][hardware bits][PWM], [0x9B][output on][target].</summary>
    Private Sub Command(frame As Byte(), at As Integer)
        Dim kind As Integer = frame(at)
        Dim value As Integer = frame(at + 2) * 256 + frame(at + 3)
        Select Case kind
            Case &H55
                Dim newState As Integer = frame(at + 3)
                If newState = ResetCommand Then
                    EnterState(ResetCommand)
                    ResetRequested = True
                ElseIf newState <= TestMode15V30V Then
                    EnterState(newState)
                End If
            Case 0
                If state = Calibration Then
                    testHardware = frame(at + 1)
                    testPwm = Math.Min(value, 1023)
                End If
            Case &H9B
                pcOutputOn = (frame(at + 1) And 1) <> 0
                pcTarget = value / 10.0
                If state <> PcVoltageControl Then EnterState(PcVoltageControl)
        End Select
    End Sub

    Private Sub EnterState(newState As Integer)
        Dim wasBoosting = state = RampToBoost OrElse state = BoostExtension
        Dim boosting = newState = RampToBoost OrElse newState = BoostExtension
        If wasBoosting AndAlso Not boosting Then RecordBoostCycle()
        If boosting AndAlso Not wasBoosting Then
            SetCounter(90, GetCounter(90) + 1)
            secondsSinceBoost = 0
            boostCycleSeconds = 0
        End If
        If newState = Calibration Then
            testPwm = 0
            testHardware = 0
        End If
        state = newState
        secondsInState = 0
        boostInitiateSeconds = 0
    End Sub

    ''' <summary>
    ''' Oldest boost cycle at 29, newest last, as the program's chart reads them (oldest on the
    ''' left): the first erased slot (FF) takes it; with all 15 full, the rest move down one.
    ''' </summary>
    Private Sub RecordBoostCycle()
        Dim slot = Array.IndexOf(Eeprom, CByte(&HFF), 29, 15)
        If slot < 0 Then
            Array.Copy(Eeprom, 30, Eeprom, 29, 14)
            slot = 43
        End If
        Eeprom(slot) = CByte(Math.Min(254, Math.Round(boostCycleSeconds / 600)))
    End Sub

    ''' <summary>Moves the charger on by some seconds of running time.</summary>
    Public Sub Advance(seconds As Double)
        Do While seconds > 0
            Dim dt = Math.Min(seconds, 0.1)
            seconds -= dt
            secondsInState += dt
            NextState(dt)
            Regulate(dt)
            CheckAlarms(dt)
            CountMinutes(dt)
        Loop
    End Sub

    Private Sub NextState(dt As Double)
        Select Case state
            Case CheckingDc
                If secondsInState >= 5 Then EnterState(FloatMode)
            Case VoltageDecay, BatteryCheck
                If secondsInState >= 30 Then EnterState(FloatMode)
            Case AcCheck
                If secondsInState >= 10 Then EnterState(FloatMode)
            Case FloatMode
                secondsSinceBoost += dt
                Dim boostOn = Registers(11) > 0
                Dim initiate = Registers(12) / 10.0
                boostInitiateSeconds = If(boostOn AndAlso initiate > 0 AndAlso vout < initiate, boostInitiateSeconds + dt, 0)
                Dim days = Registers(19) >> 8
                If Registers(18) > 0 AndAlso secondsInState >= Registers(18) * 60 Then
                    EnterState(BatteryCheck)
                ElseIf boostInitiateSeconds >= 60 OrElse (boostOn AndAlso days > 0 AndAlso secondsSinceBoost >= days * 86400.0) Then
                    EnterState(RampToBoost)
                End If
            Case RampToBoost
                boostCycleSeconds += dt
                If Registers(11) = 0 Then
                    EnterState(FloatMode)
                ElseIf vout >= Registers(11) / 10.0 - 0.05 OrElse secondsInState >= 1440 * 60 Then
                    EnterState(BoostExtension)
                End If
            Case BoostExtension
                boostCycleSeconds += dt
                Dim dropOut = (Registers(17) >> 8) / 10.0
                If secondsInState >= Registers(13) * 60 OrElse (dropOut > 0 AndAlso secondsInState >= 60 AndAlso iout < dropOut) Then
                    EnterState(FloatMode)
                End If
            Case TestMode15V30V
                If secondsInState >= 240 * 60 Then EnterState(FloatMode)
        End Select
    End Sub

    ''' <summary>The voltage the output regulates to in this state, and whether it is on.</summary>
    Private Function OutputTarget(ByRef isOn As Boolean) As Double
        isOn = True
        Dim nominal = (Registers(20) >> 8) / 10.0
        Select Case state
            Case FloatMode : Return Registers(10) / 10.0
            Case RampToBoost, BoostExtension : Return Registers(11) / 10.0
            Case ReducedToNominal : Return nominal
            Case TestMode15V30V : Return nominal * 1.25
            Case PcVoltageControl
                isOn = pcOutputOn
                Return pcTarget
            Case BatteryMissing
                If Eeprom(45) = 255 Then Return Registers(10) / 10.0
                isOn = Eeprom(45) <> 0
                Return (Eeprom(45) + (Registers(20) And &HFF)) / 10.0
        End Select
        isOn = False
        Return 0
    End Function

    Private Sub Regulate(dt As Double)
        If state = Calibration Then
            ' Open loop: the PC sets the PWM; the output feeds a test load, not the battery.
            pwm = testPwm
            outputOn = (testHardware And 1) <> 0 AndAlso (testHardware And 8) = 0
            vout = If(outputOn, Math.Min(testPwm * VoltsPerPwmCount, MaxOutputVolts), 0)
            iout = vout / TestLoadOhms
            vset = vout
            Return
        End If

        Dim target = OutputTarget(outputOn)
        Dim resting = batteryVolts - LoadAmps * BatteryOhms
        If Not outputOn Then
            vset = resting
            vout = resting
            iout = 0
            pwm = 0
        Else
            ' The set point slews from no lower than the battery: below it the output is idle anyway.
            vset = Math.Max(vset, resting)
            vset += Math.Max(-SlewVoltsPerSecond * dt, Math.Min(SlewVoltsPerSecond * dt, target - vset))
            Dim limit = Math.Min((Registers(17) And &HFF) / 10.0, Registers(23) / 100.0 / Math.Max(vset, 1.0))
            vout = vset
            iout = (vset - batteryVolts) / BatteryOhms + LoadAmps
            If iout > limit Then
                iout = limit
                vout = batteryVolts + (limit - LoadAmps) * BatteryOhms
            End If
            If iout < 0 Then
                iout = 0
                vout = resting
            End If
            pwm = If(iout > 0, CInt(vout / VoltsPerPwmCount), 0)
        End If
        batteryVolts += (iout - LoadAmps) * BatteryVoltsPerAmpSecond * dt
        batteryVolts = Math.Max(21.0, Math.Min(29.5, batteryVolts))
    End Sub

    ''' <summary>Low and high volt alarms after the hold-off time (EEPROM 88, stored + 2).</summary>
    Private Sub CheckAlarms(dt As Double)
        Dim watched = state = FloatMode OrElse state = RampToBoost OrElse state = BoostExtension OrElse state = ReducedToNominal
        Dim low = Registers(14) / 10.0
        Dim high = Registers(15) / 10.0
        lowVoltSeconds = If(watched AndAlso low > 0 AndAlso vout < low, lowVoltSeconds + dt, 0)
        highVoltSeconds = If(watched AndAlso high > 0 AndAlso vout > high, highVoltSeconds + dt, 0)
        faults = 0
        If highVoltSeconds > HoldOffSeconds() Then faults = faults Or &H10
        If lowVoltSeconds > HoldOffSeconds() Then faults = faults Or &H40
        Dim temperature = TemperatureAdc()
        If temperature < Eeprom(98) * 256 + Eeprom(99) Then
            Eeprom(98) = CByte(temperature >> 8)
            Eeprom(99) = CByte(temperature And &HFF)
        End If
    End Sub

    Private Function HoldOffSeconds() As Integer
        Return If(Eeprom(88) > 252, 120, Math.Max(2, CInt(Eeprom(88))) - 2)
    End Function

    ''' <summary>Seconds left before an alarm, 255 while its condition is absent.</summary>
    Private Function AlarmTimer(seconds As Double) As Integer
        If seconds <= 0 Then Return 255
        Return Math.Min(254, Math.Max(0, HoldOffSeconds() - CInt(Math.Floor(seconds))))
    End Function

    Private Sub CountMinutes(dt As Double)
        uptimeSecondsInMinute += dt
        If uptimeSecondsInMinute < 60 Then Return
        uptimeSecondsInMinute -= 60
        SetCounter(50, GetCounter(50) + 1)                          ' power-on
        If iout > 0 AndAlso state <> Calibration Then SetCounter(54, GetCounter(54) + 1) ' charging
        Select Case state
            Case FloatMode : SetCounter(70, GetCounter(70) + 1)
            Case BatteryMissing : SetCounter(74, GetCounter(74) + 1)
            Case RampToBoost : SetCounter(78, GetCounter(78) + 1)
            Case BoostExtension : SetCounter(82, GetCounter(82) + 1)
        End Select
    End Sub

    ''' <summary>NTC count: 366 is 20 C, 0.2 C a count, lower is hotter; warms with the current.</summary>
    Private Function TemperatureAdc() As Integer
        Return 346 - CInt(iout * 3)
    End Function

    ''' <summary>Fills R0-R9 and R26-R28 from the model, through the ADC and calibration factors.</summary>
    Private Sub UpdateLiveRegisters()
        Dim voltsAdc = Math.Min(1023, CInt(vout * 10 * 1000 / TrueVoltageFactor))
        Dim ampsAdc = Math.Min(1023, CInt(iout * 10 * 1000 / TrueCurrentFactor))
        Dim volts = Math.Min(65535, CInt(voltsAdc * Registers(21) / 1000.0))
        Dim amps = Math.Min(255, CInt(ampsAdc * Registers(22) / 1000.0))
        Dim relay = (faults And (Registers(19) And &HFF)) = 0
        Dim flags = If(outputOn, 1, 0) Or If(relay, 2, 0) Or If(Eeprom(212) = 0, &H80, 0)
        Dim minutes = CInt(Math.Floor(secondsInState / 60))

        Dim batteryCheckLeft = 0
        If state = FloatMode AndAlso Registers(18) > 0 Then batteryCheckLeft = Math.Max(0, Registers(18) - minutes)
        Dim timer5 = 0
        If state = CheckingDc Then timer5 = Math.Max(0, 5 - CInt(Math.Floor(secondsInState)))
        If boostInitiateSeconds > 0 Then timer5 = Math.Max(0, 60 - CInt(Math.Floor(boostInitiateSeconds)))

        Registers(0) = volts
        Registers(1) = (amps << 8) Or flags
        Registers(2) = (state << 8) Or faults
        Registers(3) = Math.Min(65535, minutes)
        Registers(4) = batteryCheckLeft
        Registers(5) = (timer5 << 8) Or FirmwareVersion
        Registers(6) = pwm
        Registers(7) = voltsAdc
        Registers(8) = ampsAdc
        Registers(9) = TemperatureAdc()
        Registers(26) = (255 << 8) Or AlarmTimer(lowVoltSeconds)
        Registers(27) = (AlarmTimer(highVoltSeconds) << 8) Or (CInt(Math.Floor(secondsInState)) Mod 60)
        Registers(28) = Registers(17) And &HFF
    End Sub

    ''' <summary>Three-byte EEPROM counters, low byte first.</summary>
    Private Function GetCounter(at As Integer) As Integer
        Return Eeprom(at) + Eeprom(at + 1) * 256 + Eeprom(at + 2) * 65536
    End Function

    Private Sub SetCounter(at As Integer, value As Integer)
        value = Math.Min(value, &HFFFFFF)
        Eeprom(at) = CByte(value And &HFF)
        Eeprom(at + 1) = CByte((value >> 8) And &HFF)
        Eeprom(at + 2) = CByte((value >> 16) And &HFF)
    End Sub

    Private Sub PutText(at As Integer, text As String)
        For i = 0 To text.Length - 1
            Eeprom(at + i) = CByte(AscW(text(i)))
        Next
    End Sub

    ''' <summary>One line for the log: state, volts, amps, PWM.</summary>
    Public Function Summary() As String
        Return String.Format("state {0}, {1:0.0} V, {2:0.0} A, PWM {3}, battery {4:0.00} V", state, vout, iout, pwm, batteryVolts)
    End Function
End Class
