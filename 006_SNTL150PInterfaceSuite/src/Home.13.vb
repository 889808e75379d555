Imports ZedGraph
Imports System.Threading
Imports SoftGroup.NetResize.Vb
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sequential layout keeps the fields in declared order, as the Win32 FLASHWINFO layout
    ''' requires when passed to native code. cbsize must hold Marshal.SizeOf of this structure
    ''' before such a call.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
Public Structure FLASHWINFO

        ' The size of the structure in bytes.
        Public cbsize As Integer
        ' A Handle to the Window to be Flashed. The window can be either opened or minimized.
        Public hwnd As IntPtr
        ' The Flash Status.
        Public dwflags As Integer
        ' The number of times to Flash the window.
        Public uCount As Integer
        ' The rate at which the Window is to be flashed, in milliseconds. If Zero,
        ' the function uses the default cursor blink rate.
        Public dwtimeout As Integer

    End Structure

    ''' <summary>
    ''' An sdr with no matching block leaves byte 1 onward and MsgOutLength as the previous call set
    ''' them, so the previous message is rebuilt with the current slave address. Bytes beyond
    ''' MsgOutLength from an earlier, longer message stay in place. The highest index written is 25
    ''' (sdr 93), so CompMsgOut needs at least 26 elements.
    ''' </summary>
    Public Sub SDR_Set_150P(ByVal sdr As Integer)
        ' function creates serial messages for the 150P 
        '
        ' called by main serial comms routine which calls each SDR in turn to
        ' check whether SDR needs to be sent, whether it needs to be actioned
        ' i.e. if it is a SDR control message (button press) or a response to 
        ' A data request message
        '
        ' called to send SDR and it is a control message, called directly from
        ' the SDR control button press
        '
        ' sdr is the set of values for the SDR, as defined in the function
        CompMsgOut(0) = slaveaddress     ' slave address
        ' refresh data
        If sdr = 0 Then             ' refresh values 1-10  
            ' Blocks 0 to 4 read registers 0-9, 10-16, 16-19, 20-23 and 26-28. Register 16 is read
            ' by both sdr 1 and sdr 2.
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &H0             ' starting address high byte
            CompMsgOut(3) = &H0             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = 10             ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 1 Then             ' refresh values 11-17 
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &H0             ' starting address high byte
            CompMsgOut(3) = 10             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = 7              ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 2 Then             ' refresh values 17b-19b 
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &H0             ' starting address high byte
            CompMsgOut(3) = 16             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = 4              ' quantity low byte
            MsgOutLength = 6
        End If
        If sdr = 3 Then             ' refresh values 17c-19c
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &H0             ' starting address high byte
            CompMsgOut(3) = 20             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H4             ' quantity low byte
            MsgOutLength = 6
        End If
        If sdr = 4 Then             ' refresh values 23-25
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &H0             ' starting address high byte
            CompMsgOut(3) = 26             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H3             ' quantity low byte
            MsgOutLength = 6
        End If
        If sdr = 5 Then             ' refresh values 37-44
            CompMsgOut(1) = &H3
            ' From here the start address high byte is &HA5, so sdr 5 starts at &HA51D (42269).
            ' Only the low byte changes between the blocks that follow.
            CompMsgOut(2) = &HA5            ' starting address high byte
            CompMsgOut(3) = 29             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H8             ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 6 Then                ' refresh battery type
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &HA5         ' starting address high byte
            CompMsgOut(3) = 44             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1             ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 7 Then                ' refresh battery detect voltage low
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &HA5         ' starting address high byte
            CompMsgOut(3) = 46             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H2             ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 8 Then                ' refresh batch number
            CompMsgOut(1) = &H3
            CompMsgOut(2) = &HA5         ' starting address high byte
            CompMsgOut(3) = 50             ' starting address low byte
            CompMsgOut(4) = &H0             ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H4             ' quantity low byte
            MsgOutLength = 6

        End If
        If sdr = 9 Then        ' refresh master/slave status
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5    ' starting address high
            CompMsgOut(3) = 58      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 10 Then        ' refresh soak test status
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5    ' starting address high
            CompMsgOut(3) = 60      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 11 Then        ' refresh Serial number
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 70      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H8     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 12 Then        ' refresh Stock number
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 86      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H2     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 13 Then        ' refresh splashscreen data
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 90      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H4     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 14 Then        ' refresh new batch number
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 98      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 15 Then        ' refresh boost commission time
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 212      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 16 Then        ' refresh battery monitoring data
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 215      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H5     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 17 Then        ' refresh system state and setup values
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 225      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H5     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 18 Then        ' refresh main status values
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 235      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &HA     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 19 Then        ' refresh new charger state
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 254      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        If sdr = 20 Then        ' refresh batch number
            CompMsgOut(1) = &H3     ' function code
            CompMsgOut(2) = &HA5     ' starting address high
            CompMsgOut(3) = 210      ' starting address low
            CompMsgOut(4) = &H0     ' quantity high
            CompMsgOut(5) = &H1     ' quantity low
            MsgOutLength = 6        ' command length
        End If
        'write to the device
        If sdr = 50 Then      ' write sdr
            ' Start &H000A with 7 registers writes registers 10 to 16, the same range sdr 1 reads
            ' back.
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &HA
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H7
            ' The length is six header bytes (address, function, start high and low, quantity high
            ' and low) plus two data bytes per register. Here 7 registers give 7 * 2 + 6 = 20
            ' bytes, indexes 0 to 19. The quantity byte, this length and the last data index must
            ' stay in step.
            MsgOutLength = 7 * 2 + 6

            CompMsgOut(6) = _functions.return_high_byte(user_profile_float)
            CompMsgOut(7) = _functions.return_low_byte(user_profile_float)
            CompMsgOut(8) = _functions.return_high_byte(user_profile_boost)
            CompMsgOut(9) = _functions.return_low_byte(user_profile_boost)
            CompMsgOut(10) = _functions.return_high_byte(user_profile_boostinitiate)
            CompMsgOut(11) = _functions.return_low_byte(user_profile_boostinitiate)
            CompMsgOut(12) = _functions.return_high_byte(user_profile_boostextension)
            CompMsgOut(13) = _functions.return_low_byte(user_profile_boostextension)
            CompMsgOut(14) = _functions.return_high_byte(user_profile_low)
            CompMsgOut(15) = _functions.return_low_byte(user_profile_low)
            CompMsgOut(16) = _functions.return_high_byte(user_profile_high)
            CompMsgOut(17) = _functions.return_low_byte(user_profile_high)
            CompMsgOut(18) = user_profile_cell
            ' Register 16 is split between this write and sdr 51. Here its high byte carries
            ' user_profile_cell and its low byte is copied from HOLDING_REGISTERS(16, 2). sdr 51
            ' does the reverse: it sends user_input_setting in the low byte and copies the high
            ' byte back. Each write keeps the other half as last read, so row 16 must be current
            ' before either message is built, or a stale half is written back.
            CompMsgOut(19) = HOLDING_REGISTERS(16, 2)
        End If
        If sdr = 51 Then      ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            ' Writes registers 16 to 19, the same range sdr 2 reads.
            CompMsgOut(3) = &H10
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H4
            MsgOutLength = 4 * 2 + 6

            ' load read only parameters so values of these param unchanged
            CompMsgOut(6) = HOLDING_REGISTERS(16, 1)

            CompMsgOut(7) = user_input_setting
            CompMsgOut(8) = user_boost_drop_out_current
            CompMsgOut(9) = user_current_limit
            CompMsgOut(10) = _functions.return_high_byte(user_battery_check_time)
            CompMsgOut(11) = _functions.return_low_byte(user_battery_check_time)
            CompMsgOut(12) = user_autoboost_days
            CompMsgOut(13) = user_relay_function

        End If
        If sdr = 52 Then      ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            ' sdr 52 to 55 each write one register, 20, 21, 22 and 23 in turn, which are the four
            ' registers sdr 3 reads. The low byte of register 20 is always sent as &H4B, whatever
            ' was read.
            CompMsgOut(3) = &H14
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H1
            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = user_nominal_voltage
            CompMsgOut(7) = &H4B

        End If

        If sdr = 53 Then      ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H15
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H1
            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = _functions.return_high_byte(user_voltage_calibration_factor)
            CompMsgOut(7) = _functions.return_low_byte(user_voltage_calibration_factor)

        End If
        If sdr = 54 Then      ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H16
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H1
            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = _functions.return_high_byte(user_current_calibration_factor)
            CompMsgOut(7) = _functions.return_low_byte(user_current_calibration_factor)

        End If
        If sdr = 55 Then      ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H17
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H1
            MsgOutLength = 1 * 2 + 6

            ' The limit is sent scaled by 100: 150 goes out as 15000 = &H3A98, high byte &H3A and
            ' low byte &H98. Limits above 655 exceed 65535 and no longer fit one register.
            CompMsgOut(6) = _functions.return_high_byte(user_power_limit * 100)
            CompMsgOut(7) = _functions.return_low_byte(user_power_limit * 100)

        End If
        If sdr = 56 Then        ' write sdr
            ' &H1D (29) equals the start address low byte read by sdr 5. The write blocks below
            ' pair the same way, for example &H2C (44) with sdr 6 and &H3A (58) with sdr 9.
            CompMsgOut(1) = &H1D    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H8     ' quantity low byte

            MsgOutLength = 8 * 2 + 6

            ' The loop covers exactly the 16 data bytes of 8 registers (indexes 6 to 21). Changing
            ' the quantity byte means changing this bound and MsgOutLength with it.
            For i = 6 To 21
                CompMsgOut(i) = &H0
            Next
        End If
        If sdr = 57 Then        ' write battery missing output voltage
            CompMsgOut(1) = &H2C    ' function code  
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = &HFF    ' first part of 2 byte spare
            CompMsgOut(7) = user_battery_missing_output_voltage

        End If

        If sdr = 58 Then        ' write boost timer reset
            CompMsgOut(1) = &H2E    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H2     ' quantity low byte

            MsgOutLength = 2 * 2 + 6

            For i = 6 To 9
                CompMsgOut(i) = &H0
            Next
        End If

        If sdr = 59 Then        ' write batch number 
            CompMsgOut(1) = &H32    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H4     ' quantity low byte

            MsgOutLength = 4 * 2 + 6

            For i = 6 To 13
                CompMsgOut(i) = &H0
            Next
        End If
        If sdr = 60 Then        ' write batch number upper
            CompMsgOut(1) = &H3A    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            ' A UInt32 batch number needs two registers. This message carries parts 3 and 4 and
            ' sdr 71 carries parts 1 and 2, so a full change of the number takes both messages.
            CompMsgOut(6) = _functions.return_4byte(user_batch_number, 3)       ' Batch number
            CompMsgOut(7) = _functions.return_4byte(user_batch_number, 4)       ' Batch number

        End If
        If sdr = 61 Then        ' write battery detect action and voltage
            CompMsgOut(1) = &H3C    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = user_battery_detect_action
            CompMsgOut(7) = user_battery_detect_voltage

        End If
        If sdr = 62 Then        ' write sdr
            CompMsgOut(1) = &H46    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H8     ' quantity low byte

            MsgOutLength = 8 * 2 + 6

            For i = 6 To 21
                CompMsgOut(i) = &H0
            Next
        End If
        If sdr = 63 Then        ' write Boost commission timer
            CompMsgOut(1) = &H56    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H2     ' quantity low byte

            MsgOutLength = 2 * 2 + 6

            CompMsgOut(6) = _functions.return_high_byte(user_boost_commissioning_time)
            CompMsgOut(7) = _functions.return_low_byte(user_boost_commissioning_time)
            ' The holdoff time goes out 2 higher than the stored setting, so 5 is sent as 7.
            ' Settings above 253 no longer fit one byte.
            CompMsgOut(8) = user_alarm_holdoff_time + 2
            CompMsgOut(9) = &HFF    ' second part of 2 byte spare

        End If
        If sdr = 64 Then        ' write soak test status
            CompMsgOut(1) = &H5A    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H4     ' quantity low byte

            MsgOutLength = 4 * 2 + 6

            For i = 6 To 13
                CompMsgOut(i) = &H0
            Next
        End If
        If sdr = 65 Then        ' write master slave status
            CompMsgOut(1) = &H62    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = &HFF
            CompMsgOut(7) = &HFF
        End If
        If sdr = 66 Then        ' write master/slave state 
            CompMsgOut(1) = &HD3    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = EEPROM(211)    ' batch number part 2 (sdr 71), sent back as read
            CompMsgOut(7) = user_master_slave_status

        End If
        If sdr = 67 Then        ' write soak test status
            CompMsgOut(1) = &HD5    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = user_soak_test_status
            CompMsgOut(7) = &HFF           ' spare
        End If
        If sdr = 68 Then        ' write serial number
            CompMsgOut(1) = &HD7    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H5     ' quantity low byte

            MsgOutLength = 5 * 2 + 6

            ' Ten characters fill five registers, two per register, in indexes 6 to 15. Characters
            ' past the tenth are never sent. sdr 70 does the same with 20 characters in ten
            ' registers.
            For i = 1 To 10
                CompMsgOut(5 + i) = _functions.return_ascii_code(i, user_serial_number)
            Next
        End If

        If sdr = 69 Then        ' write Stock number
            CompMsgOut(1) = &HE1    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H5     ' quantity low byte

            MsgOutLength = 5 * 2 + 6

            For i = 1 To 10
                CompMsgOut(5 + i) = _functions.return_ascii_code(i, user_stock_number)
            Next
        End If
        If sdr = 70 Then        ' write splashscreen
            CompMsgOut(1) = &HEB    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &HA     ' quantity low byte

            MsgOutLength = 10 * 2 + 6

            For i = 1 To 20
                CompMsgOut(5 + i) = _functions.return_ascii_code(i, user_splashscreen)
            Next
        End If
        If sdr = 71 Then        ' write batch number lower
            CompMsgOut(1) = &HD2    ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &H1     ' quantity low byte

            MsgOutLength = 1 * 2 + 6

            CompMsgOut(6) = _functions.return_4byte(user_batch_number, 1)       ' Batch number
            CompMsgOut(7) = _functions.return_4byte(user_batch_number, 2)       ' Batch number

        End If
        'Charge state screen controls
        If sdr = 90 Then        ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H18
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H2
            MsgOutLength = 2 * 2 + 6

            ' sdr 90, 91, 92 and 99 all write registers 24 and 25 and differ in the first data
            ' byte: 85 here and in sdr 99, 0 in sdr 91 and &H9B in sdr 92. sdr 99 is this message
            ' with the state fixed at &HC.
            CompMsgOut(6) = 85
            CompMsgOut(7) = 0
            CompMsgOut(8) = 0
            ' The new state sits in the low byte of register 25; its high byte is always 0.
            CompMsgOut(9) = user_new_charger_state
        End If
        If sdr = 91 Then        ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H18
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H2
            MsgOutLength = 2 * 2 + 6

            CompMsgOut(6) = 0
            CompMsgOut(7) = user_hardware_control
            CompMsgOut(8) = _functions.return_high_byte(user_pwm_value)
            CompMsgOut(9) = _functions.return_low_byte(user_pwm_value)

        End If
        If sdr = 92 Then        ' write sdr
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H18
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H2
            MsgOutLength = 2 * 2 + 6

            CompMsgOut(6) = &H9B
            CompMsgOut(7) = user_hardware_control
            CompMsgOut(8) = _functions.return_high_byte(user_targetvoltage)
            CompMsgOut(9) = _functions.return_low_byte(user_targetvoltage)

        End If
        If sdr = 93 Then        ' write eeprom erase
            ' The function byte moves in steps of 20 with erase_all_eeprom_progress: 0 gives &H1D
            ' (29), 1 gives 49, 2 gives 69. A progress of 12 or more gives 269 or more, which no
            ' longer fits one byte.
            CompMsgOut(1) = &H1D + erase_all_eeprom_progress * 20  ' function code
            CompMsgOut(2) = &H0     ' data start address high byte
            CompMsgOut(3) = &H0     ' data start address low byte
            CompMsgOut(4) = &H0     ' quantity high bytes always 0 in these messages
            CompMsgOut(5) = &HA     ' quantity low byte

            MsgOutLength = 10 * 2 + 6

            ' Ten registers of &HFF fill indexes 6 to 25, the highest index this routine writes.
            For i = 6 To 25
                CompMsgOut(i) = &HFF
            Next
        End If

        If sdr = 99 Then        ' write sdr to hold user in maintained state
            CompMsgOut(1) = &H10
            CompMsgOut(2) = &H0
            CompMsgOut(3) = &H18
            CompMsgOut(4) = &H0
            CompMsgOut(5) = &H2
            MsgOutLength = 2 * 2 + 6

            CompMsgOut(6) = 85
            CompMsgOut(7) = 0
            CompMsgOut(8) = 0
            CompMsgOut(9) = &HC ' set charger to maintained state
        End If
    End Sub
    ''' <summary>
    ''' Off the UI thread the method calls itself again through Invoke, where InvokeRequired is then
    ''' False. Invoke blocks the caller until the UI thread has run the update, so a caller holding
    ''' something the UI thread waits for will hang. The other _threadsafe helpers work the same
    ''' way.
    ''' </summary>
    Public Sub AddListItem_threadsafe(ByVal Label As ComboBox, ByVal text As String)
        If Label.InvokeRequired Then
            Dim x As New AddListItem_Delegate(AddressOf AddListItem_threadsafe)
            Me.Invoke(x, New Object() {Label, text})
        Else
            Label.Items.Add(text)
            Label.Refresh()
        End If
    End Sub
    Public Sub SetTextboxText_threadsafe(ByVal Label As TextBox, ByVal text As String)
        If Label.InvokeRequired Then
            Dim x As New SetTextboxText_Delegate(AddressOf SetTextboxText_threadsafe)
            Me.Invoke(x, New Object() {Label, text})
        Else
            Label.Text = text
            Label.Refresh()
        End If
    End Sub
    Public Delegate Sub AddListItem_Delegate(ByVal Label As ComboBox, ByVal text As String)
    Public Delegate Sub SetTextboxText_Delegate(ByVal Label As TextBox, ByVal text As String)
    Public Sub SetLabelText_threadsafe(ByVal Label As Windows.Forms.Label, ByVal text As String)
        ' SetLabelText is thread safe, so is called by comms thread
        If Label.InvokeRequired Then
            Dim x As New SetLabelText_Delegate(AddressOf SetLabelText_threadsafe)
            Me.Invoke(x, New Object() {Label, text})
        Else
            Label.Text = text
            Label.Refresh()

        End If
    End Sub
    Public Sub SetMaskedTextboxText_threadsafe(ByVal Label As MaskedTextBox, ByVal text As String)
        ' SetMaskedTextboxText is thread safe, so is called by comms thread
        If Label.InvokeRequired Then
            Dim x As New SetMaskedTextboxText_Delegate(AddressOf SetMaskedTextboxText_threadsafe)
            Me.Invoke(x, New Object() {Label, text})
        Else
            Label.Text = text
            Label.Refresh()

        End If
    End Sub
    ''' <summary>
    ''' ProgressBar.Value throws ArgumentOutOfRangeException outside Minimum to Maximum. Nothing
    ''' here clamps it, so callers must keep the value in range.
    ''' </summary>
    Public Sub SetProgressBar_threadsafe(ByVal Label As ProgressBar, ByVal value As Integer)
        If Label.InvokeRequired Then
            Dim x As New SetProgressBar_Delegate(AddressOf SetProgressBar_threadsafe)
            Me.Invoke(x, New Object() {Label, value})

        Else
            Label.Value = value
            Label.Refresh()

        End If
    End Sub
    ''' <summary>
    ''' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum to Maximum, so the
    ''' value is clamped first: with a maximum of 100, 250 sets 100. This does no Invoke, unlike the
    ''' helpers above, so call it on the UI thread.
    ''' </summary>
    Public Sub setnumericupdown_withinlimits(ByVal control As NumericUpDown, ByVal value As Decimal)
        ' sets a numeric up-down box to the specified value
        ' if it is within the limits of the control
        If value > control.Maximum Then
            control.Value = control.Maximum
        ElseIf value < control.Minimum Then
            control.Value = control.Minimum
        Else
            control.Value = value

        End If

    End Sub
    Public Delegate Sub SetProgressBar_Delegate(ByVal Label As ProgressBar, ByVal value As Integer)
    Public Delegate Sub SetLabelText_Delegate(ByVal Label As Windows.Forms.Label, ByVal text As String)
    Public Delegate Sub SetMaskedTextboxText_Delegate(ByVal Label As MaskedTextBox, ByVal text As String)

    Private Sub superuser_code_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles superuser_code_change.Click
        Dim first_entry As String
        Dim second_entry As String
        ' InputBox returns an empty string when cancelled, so cancelling either prompt is treated
        ' as a blank entry.
        first_entry = InputBox("Enter New Super User Access Code", "Super User Access")
        second_entry = InputBox("Confirm New Super User Access Code", "Super User Access")
        If first_entry.Length > 0 And second_entry.Length > 0 Then
            If first_entry = second_entry Then
                ' A new code equal to any of the first three programpasskey entries is refused, so
                ' the array must hold at least three elements.
                If programpasskey(0) = first_entry Or programpasskey(1) = first_entry Or programpasskey(2) = first_entry Then
                    MsgBox("Entered Access Code already in use" & Environment.NewLine & "Access code not changed", MsgBoxStyle.Exclamation, "Super User Access")
                Else
                    MsgBox("Super User Access Code Changed", MsgBoxStyle.Information, "Super User Access")
                    ' Only the saved setting changes; programpasskey keeps its old entries here.
                    My.Settings.superuserpasscode = first_entry
                    My.Settings.Save()
                End If
            Else
                MsgBox("Super User Access Codes Do Not Match" & Environment.NewLine & "Access code not changed", MsgBoxStyle.Exclamation, "Super User Access")
            End If
        Else
            MsgBox("Super User Access Codes Are Blank" & Environment.NewLine & "Access code not changed", MsgBoxStyle.Exclamation, "Super User Access")
        End If
    End Sub

    Private Sub Gradiant_button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gradiant_button10.Click
        ' GroupBox11 alone decides the direction, so all four boxes end up with the same
        ' visibility even if they had differed.
        If GroupBox11.Visible = True Then
            GroupBox11.Visible = False
            GroupBox14.Visible = False
            GroupBox18.Visible = False
            GroupBox19.Visible = False
        Else
            GroupBox11.Visible = True
            GroupBox14.Visible = True
            GroupBox18.Visible = True
            GroupBox19.Visible = True
        End If
    End Sub
End Class
