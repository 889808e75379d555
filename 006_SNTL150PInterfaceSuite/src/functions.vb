''' <summary>
''' Shared helpers that split integers into bytes and nibbles and rebuild them, convert between
''' characters and codes, reset arrays held on Home, and append or delete lines in text files.
''' dec_bin writes one bit per element into Home.status. get_nibble calls it first and then reads
''' those same elements into Home.high_nibble and Home.low_nibble. The byte-building functions take
''' their first argument as the least significant byte. return_4byte instead numbers positions from
''' the most significant byte. The clear routines fill Home.EEPROM, Home.HOLDING_REGISTERS and
''' Home.SDR with fixed reset values.
''' </summary>
Public Class functions

    'general stuff

    Public Sub dec_bin(ByVal number As Integer)

        'dimentions
        Dim temp_variable_as_decimal As Decimal

        'clear out status array
        For loop_1 = 1 To 8
            ' Only indices 1 to 8 are cleared and later written; index 0 is left untouched.
            Home.status(loop_1) = 0
        Next loop_1

        'remainder
        Dim remainder As Object = 0
        ' Index 0 is unused; indices 1 to 8 hold the bit weights from 128 down to 1.
        Dim byte_array(8) As Decimal

        'settup dimentions
        byte_array(1) = 128
        byte_array(2) = 64
        byte_array(3) = 32
        byte_array(4) = 16
        byte_array(5) = 8
        byte_array(6) = 4
        byte_array(7) = 2
        byte_array(8) = 1

        'main loop
        For loop_1 = 1 To 8
            ' Greedy subtraction sets a bit when the still-unassigned part covers its weight, and
            ' status(9 - loop_1) puts the 1s bit in status(1) and the 128s bit in status(8). For
            ' 163, the bits for 128, 32, 2 and 1 are set. Any value above 255 sets all eight (300
            ' gives all ones), and a negative value sets none.
            temp_variable_as_decimal = (number - remainder) / byte_array(loop_1)
            If temp_variable_as_decimal < 1 Then
                Home.status(9 - loop_1) = 0
            Else
                Home.status(9 - loop_1) = 1
            End If
            remainder = remainder + (Home.status(9 - loop_1) * byte_array(loop_1))
        Next loop_1

    End Sub

    Public Sub get_nibble(ByVal value As Integer)

        ' convert to binary
        dec_bin(value)

        ' clear out inital value
        Home.low_nibble = 0
        ' Because status(1) is the 1s bit, high_nibble receives bits 0 to 3 (value Mod 16) and
        ' low_nibble bits 4 to 7; 163 gives high_nibble 3 and low_nibble 10.
        Home.high_nibble = 0

        ' work out high nibble
        If Home.status(1) = 1 Then Home.high_nibble = Home.high_nibble + 1
        If Home.status(2) = 1 Then Home.high_nibble = Home.high_nibble + 2
        If Home.status(3) = 1 Then Home.high_nibble = Home.high_nibble + 4
        If Home.status(4) = 1 Then Home.high_nibble = Home.high_nibble + 8

        'work out low nibble
        If Home.status(5) = 1 Then Home.low_nibble = Home.low_nibble + 1
        If Home.status(6) = 1 Then Home.low_nibble = Home.low_nibble + 2
        If Home.status(7) = 1 Then Home.low_nibble = Home.low_nibble + 4
        If Home.status(8) = 1 Then Home.low_nibble = Home.low_nibble + 8

    End Sub

    Public Function return_high_byte(ByVal number As Integer) As Integer
        ' Int floors, so 4660 gives 18, and negatives round downward, so -1 gives -1.
        Return Int(number / 256)
    End Function

    Public Function return_low_byte(ByVal number As Integer) As Integer
        ' What is left after removing whole 256s: 4660 gives 52 and -1 gives 255; two_bytes(52,
        ' 18) rebuilds 4660.
        Return number - Int(number / 256) * 256
    End Function

    ''' <summary>
    ''' Position 1 is the most significant byte and 4 the least; 16909060 returns 1, 2, 3, 4 for
    ''' positions 1 to 4, position 0 returns 0 and anything above 4 is outside the array.
    ''' </summary>
    Public Function return_4byte(ByVal number As UInteger, ByVal position As Integer) As Integer

        Dim dimension(4) As UInteger

        'work out dimentions
        dimension(1) = Int(number / 16777216)
        dimension(2) = Int((number - dimension(1) * 16777216) / 65536)
        dimension(3) = Int((number - (dimension(1) * 16777216 + dimension(2) * 65536)) / 256)

        'work out solution
        dimension(4) = number - (dimension(1) * 16777216 + dimension(2) * 65536 + dimension(3) * 256)

        Return dimension(position)

    End Function

    Public Function return_ascii_code(ByVal position As Integer, ByRef text As String) As Integer

        ' Position is 1-based as Mid requires; a position past the end, including any position on
        ' an empty string, returns 255 as a filler code.
        If Microsoft.VisualBasic.Len(text) < position Then
            Return 255
        Else
            Return Asc(Mid(text, position, 1))
        End If

    End Function

    Public Function return_string(ByVal value As Integer) As String

        ' Only codes 32 to 127 become a character; control codes and values above 127 yield an
        ' empty string.
        If (value > 31 And value < 128) Then
            Return Chr(value)
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' bit0 is the least significant weight, so all eight True gives 255, matching the
    ''' status(1)-is-1s order of dec_bin.
    ''' </summary>
    Public Function return_decimal(ByVal bit0 As Boolean, ByVal bit1 As Boolean, ByVal bit2 As Boolean, ByVal bit3 As Boolean, ByVal bit4 As Boolean, ByVal bit5 As Boolean, ByVal bit6 As Boolean, ByVal bit7 As Boolean) As Integer

        Dim working_integer As Integer
        working_integer = 0
        If bit0 = True Then working_integer = working_integer + 1
        If bit1 = True Then working_integer = working_integer + 2
        If bit2 = True Then working_integer = working_integer + 4
        If bit3 = True Then working_integer = working_integer + 8
        If bit4 = True Then working_integer = working_integer + 16
        If bit5 = True Then working_integer = working_integer + 32
        If bit6 = True Then working_integer = working_integer + 64
        If bit7 = True Then working_integer = working_integer + 128
        Return working_integer

    End Function

    Public Sub clear_saved_eeprom()

        For loop_1 = 0 To 255
            Home.EEPROM(loop_1) = 255
        Next loop_1

    End Sub
    Public Sub clear_saved_registers()

        For loop_1 = 0 To 255
            ' Each of the 256 rows gets 65535 in column 0 and 255 in columns 1 and 2.
            Home.HOLDING_REGISTERS(loop_1, 0) = 65535
            Home.HOLDING_REGISTERS(loop_1, 1) = 255
            Home.HOLDING_REGISTERS(loop_1, 2) = 255
        Next loop_1

    End Sub

    ''' <summary>
    ''' val1 is least significant, the reverse of return_4byte's numbering, so four_bytes(4, 3, 2,
    ''' 1) returns 16909060; the Long totals hold the partial sums before the final conversion to
    ''' UInteger.
    ''' </summary>
    Public Function four_bytes(ByVal val1 As Object, ByVal val2 As Object, ByVal val3 As Object, ByVal val4 As Object) As UInteger

        Dim total_1 As Long
        Dim total_2 As Long
        Dim total_3 As Long
        Dim total_4 As Long
        total_4 = val4 * 16777216
        total_3 = val3 * 65536
        total_2 = val2 * 256
        total_1 = val1
        Return total_1 + total_2 + total_3 + total_4

    End Function

    Public Function three_bytes(ByVal val1 As Object, ByVal val2 As Object, ByVal val3 As Object) As Integer

        Dim total_1 As Integer
        Dim total_2 As Integer
        Dim total_3 As Integer
        ' val3 is the most significant byte: three_bytes(1, 2, 3) returns 1 + 512 + 196608 =
        ' 197121.
        total_3 = val3 * 65536
        total_2 = val2 * 256
        total_1 = val1
        Return total_1 + total_2 + total_3

    End Function

    Public Function two_bytes(ByVal val1 As Object, ByVal val2 As Object) As Integer

        Dim total_1 As Integer
        Dim total_2 As Integer
        total_2 = val2 * 256
        total_1 = val1
        Return total_1 + total_2

    End Function

    Public Sub usage_result_to_time(ByVal full_value As Integer)

        ' full_value is a count of minutes: 1565 gives 1 day (1440), leaving 125, which gives 2
        ' hours and 5 minutes.
        Home.usage_days = Int(full_value / (60 * 24))
        full_value = full_value - (Home.usage_days * 60 * 24)
        Home.usage_hours = Int(full_value / (60))
        full_value = full_value - (Home.usage_hours * 60)
        Home.usage_mins = full_value

    End Sub

    Public Sub Clear_Serial_Data_Requests()

        ' Resets all 100 request flags, indices 0 to 99.
        For loop_1 = 0 To 99
            Home.SDR(loop_1) = False
        Next loop_1

    End Sub

    Public Sub DeleteLine(ByRef FileAddress As String, ByRef line As Integer)
        'This is used to delete a line from a file.
        'requires import of system.collections.generic

        Dim FileLinesList As New List(Of String)
        ' The whole file is read into memory and written back; line is a zero-based index, and any
        ' index outside 0 to Count - 1 returns without rewriting the file.
        FileLinesList.AddRange(System.IO.File.ReadAllLines(FileAddress))

        '--- Check line bounds ---
        If line >= FileLinesList.Count Then Exit Sub
        If line < 0 Then Exit Sub

        FileLinesList.RemoveAt(line)
        System.IO.File.WriteAllLines(FileAddress, FileLinesList.ToArray)

    End Sub

    Public Sub write_to_file(ByVal file_location As String, ByVal file_name As String, ByVal line As String)
        ' The path is plain concatenation, so file_location must end with a directory separator;
        ' AppendAllText creates the file when it does not exist.
        System.IO.File.AppendAllText(file_location + file_name, line + System.Environment.NewLine)
    End Sub
    Public Sub write_to_file_nonewline(ByVal file_location As String, ByVal file_name As String, ByVal line As String)
        ' Adds no line ending, so consecutive calls continue on the same line.
        System.IO.File.AppendAllText(file_location + file_name, line)
    End Sub

End Class
