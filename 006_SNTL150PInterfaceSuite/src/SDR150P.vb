Public Class SDR150P
    Private _functions As New functions
    Public Sub Set_150P()
        'Charger Status Messages
        Home.chargerstatus(0) = "Checking DC Connections"
        Home.chargerstatus(1) = "Voltage Decay Mode"
        Home.chargerstatus(2) = "Checking Battery..."
        Home.chargerstatus(3) = "Float Mode"
        Home.chargerstatus(4) = "Battery Missing"
        Home.chargerstatus(5) = "Ramping to Boost"
        Home.chargerstatus(6) = "Boost Extension"
        Home.chargerstatus(7) = "AC Check"
        Home.chargerstatus(8) = "Cal Mode"
        Home.chargerstatus(9) = "Output Reduced To Nominal"
        Home.chargerstatus(10) = "Output Off"
        Home.chargerstatus(11) = "PC Voltage Controlled"
        Home.chargerstatus(12) = "Reset Command Triggered"
        Home.chargerstatus(13) = "15V/30V Test Mode"
        ' Codes 14 to 255 get a fallback text, so any status byte finds an entry. This needs
        ' chargerstatus to hold at least 256 entries.
        For i = 14 To 255
            Home.chargerstatus(i) = "Unknown State!"
        Next
        'Fault Status Messages
        Home.faultstatus(0) = "Mains Failure"
        Home.faultstatus(1) = "DC Connection Error"
        Home.faultstatus(2) = "Battery Missing"
        Home.faultstatus(3) = "NTC Short"
        Home.faultstatus(4) = "High Voltage Alarm"
        Home.faultstatus(5) = "Charge Fail Alarm"
        Home.faultstatus(6) = "Low Voltage Alarm"
        Home.faultstatus(7) = "Excessive DC voltage"
        'Input1Actions
        Home.input1actionlist(2) = "Battery Check"
        Home.input1actionlist(3) = "Float Mode"
        Home.input1actionlist(5) = "Ramp To Boost"
        Home.input1actionlist(6) = "Boost (Extension)"
        Home.input1actionlist(9) = "Reduce To Nominal"
        Home.input1actionlist(10) = "Turn Output Off"
        Home.input1actionlist(13) = "Test Mode"
        Home.input1actionlist(88) = "Input Disabled"

        ' Maps combo box position 0 to 7 to an action code. The items are added in this order, so
        ' the selected index i stands for input1setaction(i).
        Home.input1setaction(0) = 3
        Home.input1setaction(1) = 5
        Home.input1setaction(2) = 6
        Home.input1setaction(3) = 2
        Home.input1setaction(4) = 9
        Home.input1setaction(5) = 10
        Home.input1setaction(6) = 13
        Home.input1setaction(7) = 88

        ' Clearing first stops repeated calls from adding duplicate items.
        Home.NewInput1Action.Items.Clear()
        For i = 0 To 7
            Home.NewInput1Action.Items.Add(Home.input1actionlist(Home.input1setaction(i)))
        Next

        ' Create Table in Connection Form For Register Data
        Home.registerdata.Rows.Clear()
        Home.eepromdata.Rows.Clear()

        ' Load Register Addresses
        Dim Index As Integer
        Dim RealAddress As Integer
        Dim C1, c2, C3, C4, C5 As String
        For Index = 0 To 28
            ' Indexes 0 to 28 give 29 rows, with addresses 40001 to 40029.
            RealAddress = 40001 + Index
            C1 = RealAddress.ToString
            C2 = ""
            C3 = ""
            C4 = ""
            C5 = "..."
            ' Adds five values per row, so the register grid needs at least five columns.
            Home.registerdata.Rows.Add(C1, C2, C3, C4, C5)
        Next
        ' Create Table in Connection Form for EEPROM data
        ' Load eeprom addresses
        For Index = 0 To 255
            C1 = Index.ToString
            C2 = ""
            C3 = "..."
            Home.eepromdata.Rows.Add(C1, C2, C3)
        Next
    End Sub
    Public Sub SDR_150P_Initial_Connections()
        Dim i As Integer
        For i = 0 To 20
            Home.SDR(i) = True
        Next
        ' Matches the 21 flags (0 to 20) set above. If that loop range changes, this value must
        ' change with it.
        Home.read_all_settings_connection = 21
    End Sub
    ''' <summary>
    ''' Counts how many of flags 0 to 20 have been cleared, meaning finished. Once all are done, it
    ''' returns 21, the same as read_all_settings_connection.
    ''' </summary>
    Public Function SDR_150P_CheckInitialStatus() As Integer
        Dim tally As Integer = 0
        For i = 0 To 20
            If Not Home.SDR(i) Then tally += 1
        Next
        Return tally
    End Function
    Public Sub SDR_150P_Connected()
        Home.SDR(0) = True ' Clear Comms
        Home.SDR(4) = True ' Check Safety Bytes
    End Sub
    Public Sub SDR_150P_Read_Profile_Settings()
        Home.SDR(1) = True ' Check Safety Bytes
    End Sub
    Public Sub SDR_150P_Read_Global_Settings()
        Home.SDR(1) = True ' Check Safety Bytes
        Home.SDR(2) = True ' Read Profile Settings
        Home.SDR(6) = True ' Read Global Settings
        Home.SDR(10) = True ' Nominal Details
        Home.SDR(12) = True ' Voltage Cal
        Home.SDR(15) = True ' Current Cal
        Home.SDR(18) = True ' Power Cal
    End Sub
    Public Sub SDR_150P_Read_History()
        Home.SDR(7) = True ' Read History
        Home.SDR(11) = True ' Soak Status
        Home.SDR(13) = True ' Charger ID
        Home.SDR(14) = True ' Read and update Bootloader lock bit
    End Sub
    Public Sub SDR_150P_Write_Profile_Settings()
        Home.SDR(50) = True ' Check Safety Bytes
    End Sub
    Public Sub SDR_150P_Write_Global_Settings()
        Home.SDR(50) = True ' Check Safety Bytes
        Home.SDR(51) = True ' Write Profile Settings
        Home.SDR(57) = True ' Write Global Settings
        Home.SDR(61) = True ' Write head amp and temp sensor settings
        Home.SDR(63) = True ' Write Initial Globals and Frequency
        Home.SDR(66) = True ' Write Initial Globals and Frequency
        Home.SDR(70) = True ' Write EQ Settings
    End Sub
    Public Sub SDR_150P_Write_Power_Limit()
        Home.SDR(55) = True ' Write Power Limit
    End Sub
    Public Sub SDR_150P_Write_Nominal_Details()
        Home.SDR(52) = True ' Write Nominal Details
    End Sub
    Public Sub SDR_150P_Write_Voltage_Cal()
        Home.SDR(53) = True ' Write Voltage Cal
    End Sub
    Public Sub SDR_150P_Write_Current_Cal()
        Home.SDR(54) = True ' Write Current Cal
    End Sub
    Public Sub SDR_150P_Erase_History()
        Home.SDR(58) = True ' Erase Power Pak History
        Home.SDR(62) = True ' Erase Charger History
        Home.SDR(64) = True ' Erase All Events History and Timers
        Home.SDR(65) = True ' Erase All Events History and Timers
    End Sub
    Public Sub SDR_150P_Erase_Timers()
        Home.SDR(59) = True ' Erase power pack run timers
    End Sub
    Public Sub SDR_150P_Write_Soak_Status()
        Home.SDR(67) = True
    End Sub
    Public Sub SDR_150P_Write_Charger_ID()
        Home.SDR(60) = True
        Home.SDR(68) = True
        Home.SDR(69) = True
        Home.SDR(71) = True
    End Sub
    Public Sub SDR_150P_New_Charger_State()
        Home.SDR(90) = True
    End Sub
    Public Sub SDR_150P_Test_Mode()
        ' The hardware control value is stored before flag 91 is set. That way it already holds
        ' the current checkbox states when the request is acted on.
        Home.user_hardware_control = _functions.return_decimal(Home.CSM_HardwareBit0.Checked, Home.CSM_HardwareBit1.Checked, Home.CSM_HardwareBit2.Checked, Home.CSM_HardwareBit3.Checked, False, False, False, False)
        Home.SDR(91) = True
    End Sub
    Public Sub SDR_150P_Remote_Mode()
        Home.user_hardware_control = _functions.return_decimal(Home.VCM_OutputOn.Checked, False, False, False, False, False, False, False)
        Home.SDR(92) = True
    End Sub
    Public Sub SDR_150P_Fullsetup()
        Home.SDR(50) = True ' Check Safety Bytes
        Home.SDR(51) = True ' Write Profile Settings
        Home.SDR(52) = True ' Write Nominal Details
        Home.SDR(55) = True ' Write Power Limit
        Home.SDR(57) = True ' Write Global Settings
        Home.SDR(60) = True ' Write Unit ID
        Home.SDR(61) = True ' Write head amp and cell temp sensor settings
        Home.SDR(63) = True ' Write Initial Globals
        Home.SDR(68) = True ' Write Extended Unit ID
        Home.SDR(69) = True ' Write Extended Unit ID
        Home.SDR(70) = True ' Write EQ Settings
        ' Must equal the number of flags set above (11). Otherwise the full-setup count from
        ' SDR_150P_CheckFullSetupStatus never reaches this maximum or goes past it.
        Home.write_all_settings_maximum = 11
    End Sub
    Public Sub SDR_150P_Erase_eeprom()
        Home.SDR(93) = True
        Home.erase_all_eeprom_maximum = 11
    End Sub
    Public Sub SDR_150P_Restart()
        Home.SDR(99) = True
    End Sub
    ''' <summary>
    ''' Counts finished full-setup steps. The tally starts at write_all_settings_maximum and drops
    ''' by one for each flag still set. With 11 queued and 3 still pending, it returns 8. The flag
    ''' list here must match SDR_150P_Fullsetup.
    ''' </summary>
    Public Function SDR_150P_CheckFullSetupStatus() As Integer
        Dim tally As Integer = Home.write_all_settings_maximum
        If Home.SDR(50) Then tally -= 1 ' Check Safety Bytes
        If Home.SDR(51) Then tally -= 1 ' Write Profile Settings
        If Home.SDR(52) Then tally -= 1 ' Write Nominal Details
        If Home.SDR(55) Then tally -= 1 ' Write Power Limit
        If Home.SDR(57) Then tally -= 1 ' Write Global Settings
        If Home.SDR(60) Then tally -= 1 ' Write Unit ID
        If Home.SDR(61) Then tally -= 1 ' Write head amp and cell temp sensor settings
        If Home.SDR(63) Then tally -= 1 ' Write Initial Globals
        If Home.SDR(68) Then tally -= 1 ' Write Extended Unit ID
        If Home.SDR(69) Then tally -= 1 ' Write Extended Unit ID
        If Home.SDR(70) Then tally -= 1 ' Write EQ Settings
        Return tally
    End Function
End Class
