' Drives a Sentinel 150P charger setup and test screen: it draws and refreshes a ZedGraph bar
' chart of boost cycle times, converts a temperature ADC reading, flashes the window, writes a
' text test report and a serial number log, and applies setup profiles to the charger. The button
' handlers only check that the program is running and not paused, choose a setup_level, and pass
' control to full_charger_setup. full_charger_setup reads one '@'-separated line from a profile
' file into the shared user_ variables and then hands off to _150P.SDR_150P_Fullsetup. The report
' and the log read charger_active_ fields, EEPROM and form controls that must be filled before
' they are called.
Imports System.IO.Ports
Imports ZedGraph
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'setup variabels
    'user input variables
    'general path variable
    'graphing variables

    Private Sub draw_charge_graph()
        ' Builds the chart's styling and axes once, with 15 zero-height placeholder bars;
        ' update_charge_graph later replaces only the bar data, so this must run first for the
        ' titles, fonts and fills to appear.
        Dim myPane As GraphPane = zg2.GraphPane
        Dim mylist As New PointPairList

        myPane.XAxis.Title.Text = "(Oldest)   <    Boost Record    >   (Newest)"
        myPane.YAxis.Title.Text = "Time In Mins"
        myPane.XAxis.Title.FontSpec.Size = 20
        myPane.YAxis.Title.FontSpec.Size = 20
        myPane.XAxis.Title.FontSpec.FontColor = Color.White
        myPane.YAxis.Title.FontSpec.FontColor = Color.White
        ' Fifteen slots at X = 1 to 15, matching the fifteen history entries that
        ' update_charge_graph plots.
        For i As Double = 1 To 15
            Dim time_value As Double = 0
            mylist.Add(i, time_value)
        Next
        Dim mybar As BarItem = myPane.AddBar("Data Records", mylist, Color.Coral)
        myPane.YAxis.Scale.FontSpec.Size = 20
        myPane.YAxis.Scale.FontSpec.FontColor = Color.White
        ' Slot numbers are hidden; the X axis title alone tells the reader that older records are
        ' on the left.
        myPane.XAxis.Scale.IsVisible = False
        myPane.XAxis.Scale.FontSpec.Size = 20
        myPane.XAxis.Scale.FontSpec.FontColor = Color.White
        ' Fill with two colours and an angle gives a 45 degree gradient for the plot area and for
        ' the pane behind it.
        myPane.Chart.Fill = New Fill(Color.White, Color.DarkSlateGray, 45)
        myPane.Fill = New Fill(Color.Black, Color.DimGray, 45)
        ' AxisChange recalculates the scale ranges from the new data, and Invalidate asks the
        ' control to repaint.
        zg2.AxisChange()
        zg2.Invalidate()
    End Sub

    Private Sub update_charge_graph()
        Dim myPane As GraphPane = zg2.GraphPane
        Dim mylist As New PointPairList
        ' Reads history_boostcycle_times entries 1 to 15, so that array must hold at least 16
        ' entries.
        For i As Double = 1 To 15
            Dim time_value As Double = history_boostcycle_times(i)
            ' Stored values count in units of 10 minutes; 255 and above are drawn as an empty bar.
            ' For example, 12 plots as 120 minutes, and 255 plots as 0.
            If time_value < 255 Then
                mylist.Add(i, time_value * 10)
            Else
                mylist.Add(i, 0)
            End If
        Next
        ' Removes the previous bar series so that the new bars replace the old ones instead of
        ' being added beside them on each refresh.
        myPane.CurveList.Clear()
        Dim mybar As BarItem = myPane.AddBar("Data Records", mylist, Color.Coral)
        'Calculate the Axis Scale Ranges
        zg2.AxisChange()
        zg2.Invalidate()
    End Sub

    ''' <summary>
    ''' Asks Windows, through FlashWindowEx, to flash the window to draw the user's attention.
    ''' </summary>
    Private Sub FlashForm()
        Dim fwi As New FLASHWINFO
        ' FlashWindowEx needs cbsize set to the structure's unmanaged size, or the call fails.
        fwi.cbsize = Marshal.SizeOf(fwi)
        fwi.hwnd = Me.Handle
        fwi.dwflags = 3 ' FLASHW_ALL
        ' Five flashes with a 1000 ms timeout between them.
        fwi.uCount = 5
        fwi.dwtimeout = 1000

        FlashWindowEx(fwi)
    End Sub

    ''' <summary>
    ''' Converts an ADC count to degrees and stores it in battery_temperature, returning nothing. A
    ''' count of 366 gives 20 degrees, and each count away from it moves the result by 0.0006 /
    ''' 0.003 = 0.2 degrees, with lower counts giving higher temperatures. For example, 300 gives 20
    ''' + 66 * 0.2 = 33.2, and 400 gives 20 - 34 * 0.2 = 13.2.
    ''' </summary>
    Private Sub temperature_from_adc(ByVal adc_value As Integer)

        Dim adc_delta As Integer
        If adc_value < 366 Then
            adc_delta = 366 - adc_value
            battery_temperature = 20 + ((adc_delta * 0.0006) / 0.003)
        Else
            adc_delta = adc_value - 366
            battery_temperature = 20 - ((adc_delta * 0.0006) / 0.003)
        End If
        ' These range checks run after the calculation and override it: counts above 487 store 99,
        ' and counts below 51 store -99.
        If adc_value > 487 Then
            battery_temperature = 99
        End If
        If adc_value < 51 Then
            battery_temperature = -99
        End If
    End Sub

    ''' <summary>
    ''' Writes a text test report named datecode-serial.txt under the save path, in a datecode\Test
    ''' Records folder. Sections that can fail are each wrapped in their own Try, so a failing
    ''' section writes a warning line, sets report_error and lets later sections still run.
    ''' </summary>
    Private Sub Map_Charger()
        ccl_test_read = False
        Dim i As Integer

        Dim report_error As Boolean = False
        ' Without both identity fields the folder and file name cannot be built, so no report is
        ' written.
        If charger_active_serialnumber = "" Then Exit Sub
        If charger_active_datecode = "" Then Exit Sub
        'define the folder path to house the records
        Dim data_folder_path As String = My.Settings.mtf_save_path & "\" & charger_active_datecode & "\Test Records\"
        Dim file_name As String = charger_active_datecode & "-" & charger_active_serialnumber & ".txt"

        Try
            Directory.CreateDirectory(data_folder_path)
            ' Removes any earlier report of the same name so that this run's lines are not mixed
            ' with an old report. Failing to create the folder or delete the file stops the whole
            ' report.
            File.Delete(data_folder_path & file_name)
        Catch ex As Exception
            MessageBox.Show("Cannot Create Data Record Path", "Data File", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try

        _functions.write_to_file(data_folder_path, file_name, "Sentinel 150P Test Report")
        _functions.write_to_file(data_folder_path, file_name, "")
        'basic identity and misc information
        Try
            _functions.write_to_file(data_folder_path, file_name, "Charger Identification")
            _functions.write_to_file(data_folder_path, file_name, "Date Code: " & (charger_active_datecode))
            _functions.write_to_file(data_folder_path, file_name, "Serial Number: " & charger_active_serialnumber)
            _functions.write_to_file(data_folder_path, file_name, "Batch Reference: " & charger_active_batchnumber)
            _functions.write_to_file(data_folder_path, file_name, "Stock Code Number: " & charger_active_stockcode)
            _functions.write_to_file(data_folder_path, file_name, "Charger ID: " & charger_active_splashscreen)
            _functions.write_to_file(data_folder_path, file_name, "")
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "Warning! Error in Charger Identity Details")
            report_error = True
        End Try
        _functions.write_to_file(data_folder_path, file_name, "Charger Firmware")
        Try
            _functions.write_to_file(data_folder_path, file_name, "SNTL150P Bootloader Version: " & charger_hardware_bootloader.Text)
            _functions.write_to_file(data_folder_path, file_name, "SNTL150P Firmware Version: " & charger_hardware_firmware.Text)
            _functions.write_to_file(data_folder_path, file_name, "")
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "Warning! Error in Charger Firmware Details")
            report_error = True
        End Try
        'charge profile
        Try
            _functions.write_to_file(data_folder_path, file_name, "Charger Profile Settings")
            _functions.write_to_file(data_folder_path, file_name, "Float (Vdc): " & ActiveFloat.Text)
            _functions.write_to_file(data_folder_path, file_name, "Boost (Vdc): " & ActiveBoost.Text)
            _functions.write_to_file(data_folder_path, file_name, "Boost Initiate (Vdc): " & ActiveBoostInitiate.Text)
            _functions.write_to_file(data_folder_path, file_name, "Boost Extension Timer (Min): " & ActiveBoostTimer.Text)
            _functions.write_to_file(data_folder_path, file_name, "Cell Count: " & ActiveCellCount.Text)
            _functions.write_to_file(data_folder_path, file_name, "Low Alarm (Vdc): " & ActiveLow.Text)
            _functions.write_to_file(data_folder_path, file_name, "High Alarm (Vdc): " & ActiveHigh.Text)
            _functions.write_to_file(data_folder_path, file_name, "")
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "WARNING! Errors in writing Charger Profile details")
            report_error = True
        End Try

        'charger settings
        Try
            _functions.write_to_file(data_folder_path, file_name, "Charger Global Settings")
            _functions.write_to_file(data_folder_path, file_name, "Node Address: " & slaveaddress.ToString)
            _functions.write_to_file(data_folder_path, file_name, "Current Limit (amps): " & CurrentILimit.Text)
            _functions.write_to_file(data_folder_path, file_name, "")

            _functions.write_to_file(data_folder_path, file_name, "Battery Check Settings")
            _functions.write_to_file(data_folder_path, file_name, "Battery Check Period (mins): " & CurrentBatteryCheck.Text)
            _functions.write_to_file(data_folder_path, file_name, "Battery Detect Voltage (Vdc): " & CurrentBattDetectVoltage.Text)
            _functions.write_to_file(data_folder_path, file_name, "Battery Detect Action: " & currentbatterydetectaction.Text)
            _functions.write_to_file(data_folder_path, file_name, "Battery Missing Action: " & CurrentBatteryMissing.Text)
            _functions.write_to_file(data_folder_path, file_name, "")

            _functions.write_to_file(data_folder_path, file_name, "Boost Settings")
            _functions.write_to_file(data_folder_path, file_name, "Boost Drop Out Current (amps): " & CurrentBoostDropOut.Text)
            _functions.write_to_file(data_folder_path, file_name, "Autoboost Cycle Every (days): " & CurrentAutoBoost.Text)
            _functions.write_to_file(data_folder_path, file_name, "Commissioning Charge Timer (mins): " & CurrentCommissioningcharge.Text)
            _functions.write_to_file(data_folder_path, file_name, "")

            _functions.write_to_file(data_folder_path, file_name, "Input Settings")
            _functions.write_to_file(data_folder_path, file_name, "Input Action: " & CurrentInput1Action.Text)
            _functions.write_to_file(data_folder_path, file_name, "")

            _functions.write_to_file(data_folder_path, file_name, "Alarm Settings")
            ' dec_bin is called with the relay configuration right before the loop reads status
            ' entries 1 to 7. Each status value is used as an index into option_outputs, so only 0
            ' and 1 are valid; any other value throws and is reported by this section's Catch.
            _functions.dec_bin(charger_active_relay1configuration)
            Dim option_outputs(1) As String
            option_outputs(0) = "Disabled"
            option_outputs(1) = "Enabled"
            For i = 0 To 6
                _functions.write_to_file(data_folder_path, file_name, faultstatus(i) & ":" & option_outputs(status(i + 1)))
            Next
            _functions.write_to_file(data_folder_path, file_name, "")

            _functions.write_to_file(data_folder_path, file_name, "Master/Slave Settings")
            _functions.write_to_file(data_folder_path, file_name, "Charger Mode: " & CurrentMasterSlave.Text)
            _functions.write_to_file(data_folder_path, file_name, "")
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "WARNING! Errors in writing Charger Settings details")
            report_error = True
        End Try

        Try
            _functions.write_to_file(data_folder_path, file_name, "Charger Core Setup Details")
            _functions.write_to_file(data_folder_path, file_name, "Nominal Voltage x10 (Vdc): " & charger_active_nominal.ToString)
            _functions.write_to_file(data_folder_path, file_name, "PSU Min x10 (Vdc): " & charger_active_psumin.ToString)
            _functions.write_to_file(data_folder_path, file_name, "")
            ' A nominal value other than 120 or 240 flags the report as failing but adds no line
            ' of text to it.
            If charger_active_nominal <> 120 And charger_active_nominal <> 240 Then
                report_error = True
            End If
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "WARNING! Errors in writing Charger Core Setup details")
            report_error = True
        End Try

        Try
            _functions.write_to_file(data_folder_path, file_name, "Charger Calibration Details")
            _functions.write_to_file(data_folder_path, file_name, "Voltage Calibration Factor: " & charger_active_voltagecal.ToString)
            _functions.write_to_file(data_folder_path, file_name, "Voltage Calibration Factor Range: 200 (Min) - 500 (Max)")
            ' These calibration bounds match the defaults that full_charger_setup writes for blank
            ' calibration, which are 340 for voltage and 1479 for current, so a freshly defaulted
            ' charger passes this check.
            If charger_active_voltagecal < 200 Or charger_active_voltagecal > 500 Then
                _functions.write_to_file(data_folder_path, file_name, "Voltage Calibration Factor Error")
                report_error = True
            End If
            _functions.write_to_file(data_folder_path, file_name, "Current Calibration Factor: " & charger_active_currentcal.ToString)
            _functions.write_to_file(data_folder_path, file_name, "Current Calibration Factor Range: 1200 (Min) - 1700 (Max)")
            If (charger_active_currentcal < 1200 Or charger_active_currentcal > 1700) Then
                _functions.write_to_file(data_folder_path, file_name, "Current Calibration Factor Error")
                report_error = True
            End If
            _functions.write_to_file(data_folder_path, file_name, "")
        Catch ex As Exception
            _functions.write_to_file(data_folder_path, file_name, "WARNING! Errors in writing Charger Calibration details")
            report_error = True
        End Try
        _functions.write_to_file(data_folder_path, file_name, "Charger Soak Test Details")
        ' Address 213 holding 88 is read as proof that the soak test finished; any other value
        ' marks the report as failing.
        If EEPROM(213) = 88 Then
            _functions.write_to_file(data_folder_path, file_name, "Charger Soak Test Completed")
        Else
            _functions.write_to_file(data_folder_path, file_name, "Warning! Charger Soak Test Not Completed")
            report_error = True
        End If
        _functions.write_to_file(data_folder_path, file_name, "")
        'Current EEPROM Content
        _functions.write_to_file(data_folder_path, file_name, "Device EEPROM Map")
        ' Four Address/Value header pairs on one line, matching the four columns in each row
        ' below.
        For i = 1 To 4
            _functions.write_to_file_nonewline(data_folder_path, file_name, "Address" & vbTab & "Value" & vbTab)
        Next
        _functions.write_to_file(data_folder_path, file_name, "")
        Dim address As Integer = 0
        ' 64 rows of 4 columns dump addresses 0 to 255 in order, so EEPROM must hold at least 256
        ' entries.
        For i2 As Integer = 1 To 64
            For i1 As Integer = 1 To 4
                _functions.write_to_file_nonewline(data_folder_path, file_name, address.ToString & ")" & vbTab & EEPROM(address).ToString & vbTab)
                address = address + 1
            Next
            _functions.write_to_file(data_folder_path, file_name, "")
        Next
        _functions.write_to_file(data_folder_path, file_name, "End of Test")

        ' On failure the report is also opened with the program that Windows associates with .txt
        ' files, so the operator can see the warnings.
        If report_error Then
            MessageBox.Show("Data File Saved" & Environment.NewLine & "Errors Found. Check Charger", "Data File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Process.Start(data_folder_path & file_name)
        Else
            MessageBox.Show("Data File Saved", "Data File", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Appends the active charger to the datecode folder's USN Log.ccl unless a line already starts
    ''' with its serial number. Each record is tab-separated: serial, date code, batch, stock code
    ''' and the current time.
    ''' </summary>
    Private Sub Add_Charger_To_Serial_Log()
        Dim serial_log_exists As Boolean
        Dim return_read As String = ""
        Dim file_read_error As Boolean
        Dim file_newline() As String
        Dim folder_path As String = My.Settings.mtf_save_path & "\" & charger_active_datecode & "\"
        serial_log_exists = False
        file_read_error = False
        Dim read_serial_number As String

        Try
            ' The serial must parse as a 32-bit integer, or nothing is logged; the parsed value
            ' itself is not used afterwards.
            Dim serial_value As Integer = Convert.ToInt32(charger_active_serialnumber)
        Catch ex As Exception
            Exit Sub
        End Try

        'check for serial log file
        Try
            ' If the log file cannot be read, including when it does not exist yet, the method
            ' returns without creating it.
            file_newline = IO.File.ReadAllLines(folder_path & "USN Log.ccl")
            file_read_error = False
        Catch ex As Exception
            file_read_error = True
            Exit Sub
        End Try
        'serial log exists, search for existing serial number
        If Not file_read_error Then
            For i As Integer = 0 To file_newline.Length - 1
                Try
                    return_read = file_newline(i)
                    Dim returndata() As String = file_newline(i).Split(vbTab)
                    read_serial_number = returndata(0)
                    ' The comparison is between strings, so "0042" and "42" count as different
                    ' serials even though both pass the integer check above. Lines that fail to
                    ' split are skipped silently by the empty Catch.
                    If charger_active_serialnumber = read_serial_number Then serial_log_exists = True
                Catch ex As Exception
                End Try
            Next
        End If
        'write if no existing serial number found
        If Not serial_log_exists Then
            _functions.write_to_file(folder_path, "USN Log.ccl", charger_active_serialnumber & vbTab & charger_active_datecode & vbTab & charger_active_batchnumber & vbTab & charger_active_stockcode & vbTab & Now.ToString)
            MessageBox.Show("New Charger Added to Log", "Serial Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub ResetToFactoryDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToFactoryDefault.Click
        ' Each setup button acts only when program_state is above 0 and the program is not paused.
        ' It then disables itself and picks the profile source by setup_level before calling
        ' full_charger_setup.
        If program_state > 0 And Not program_paused Then
            ResetToFactoryDefault.Enabled = False
            setup_level = 0
            full_charger_setup()
        End If
    End Sub
    ''' <summary>
    ''' Validates the stock code, serial and batch fields into the user_ variables before a level 1
    ''' setup. Every field is checked before the exit, so every bad field turns red, not just the
    ''' first one.
    ''' </summary>
    Private Sub ccl_setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccl_setup.Click
        If program_state > 0 And Not program_paused Then
            ccl_setup.Enabled = False
            Dim stock_error As Boolean = False
            'validate stock code
            Try
                user_stock_number = cclsetup_stockcode.Text
                If user_stock_number = "" Then
                    cclsetup_stockcode.BackColor = Color.Red
                    stock_error = True
                Else
                    cclsetup_stockcode.BackColor = Color.White
                End If
            Catch ex As Exception
                cclsetup_stockcode.BackColor = Color.Red
                stock_error = True
            End Try
            'validate serial number
            Try
                user_serial_number = cclsetup_serialnumber.Text
                If user_serial_number = "" Then
                    cclsetup_serialnumber.BackColor = Color.Red
                    stock_error = True
                Else
                    cclsetup_serialnumber.BackColor = Color.White
                End If
            Catch ex As Exception
                cclsetup_serialnumber.BackColor = Color.Red
                stock_error = True
            End Try
            'validate batch number
            Try
                Dim val As UInt32
                ' Convert.ToUInt32 throws on text, negative numbers or values above 4294967295,
                ' and zero is refused below, so only 1 to 4294967295 is accepted. For example, "0"
                ' and "-5" both turn the box red.
                val = Convert.ToUInt32(cclsetup_batchnumber.Text)
                If val > 0 And val < 4294967296 Then
                    user_batch_number = val
                    cclsetup_batchnumber.BackColor = Color.White
                Else
                    cclsetup_batchnumber.BackColor = Color.Red
                    stock_error = True
                End If
            Catch ex As Exception
                cclsetup_batchnumber.BackColor = Color.Red
                stock_error = True
            End Try

            If stock_error Then Exit Sub
            setup_level = 1
            full_charger_setup()
        End If
    End Sub
    Private Sub oneclick_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oneclick_download.Click
        If program_state > 0 And Not program_paused Then
            oneclick_download.Enabled = False
            setup_level = 2
            full_charger_setup()
        End If
    End Sub
    ''' <summary>
    ''' Applies one profile line to the charger. setup_level chooses the file (0 defaults.pro, 1
    ''' factory.pro, 2 setups.pro, 3 the file picked in Form5) and the line within it. The line is
    ''' split on '@' into the user_ variables, and then _150P.SDR_150P_Fullsetup writes them to the
    ''' charger.
    ''' </summary>
    Private Sub full_charger_setup()
        Dim nominal_value As Integer
        Dim currentreadfile3() As String
        Dim newlinenumber As Integer
        Dim stock_setup_line As String
        Dim currentstocksetuplist3() As String
        Dim setup_file_path As String = ""
        If setup_level = 0 Then setup_file_path = appPath & "\defaults.pro"
        If setup_level = 1 Then setup_file_path = appPath & "\factory.pro"
        If setup_level = 2 Then setup_file_path = appPath & "\setups.pro"
        If setup_level = 3 Then setup_file_path = Form5.openpro.FileName
        ' The charger's nominal value, read from holding register 20. Levels 0 and 2 accept only
        ' 120 or 240 and require the profile line to match it.
        nominal_value = HOLDING_REGISTERS(20, 1)

        If setup_level = 0 Or setup_level = 2 Then
            If nominal_value <> 120 And nominal_value <> 240 Then
                MsgBox("Invalid Nominal Data Present", MsgBoxStyle.Exclamation, "Sentinel Setup")
                Exit Sub
            End If
        End If

        'choose profile LINE for selected stock code based on setup level
        If setup_level = 0 Then
            If nominal_value = 120 Then newlinenumber = 0
            If nominal_value = 240 Then newlinenumber = 1
            CCL_Autocalibrate.Checked = False
            CCL_PreserveTimers.Checked = True
        End If
        ' Level 1 uses the stock code list's position as the line number, so the list order must
        ' match the lines of factory.pro.
        If setup_level = 1 Then newlinenumber = cclsetup_stockcode.SelectedIndex
        If setup_level = 2 Then
            newlinenumber = oneclick_list.SelectedIndex
            CCL_Autocalibrate.Checked = False
            CCL_PreserveTimers.Checked = True
        End If
        If setup_level = 3 Then
            newlinenumber = 0
            CCL_Autocalibrate.Checked = False
            CCL_PreserveTimers.Checked = True
        End If
        'open file and read specified line
        currentreadfile3 = IO.File.ReadAllLines(setup_file_path)
        'now try to break up the individual values into an array
        Try
            ' An index outside the file, such as -1 when nothing is selected in a list, is caught
            ' here and stops the setup with a message.
            stock_setup_line = currentreadfile3(newlinenumber)
            currentstocksetuplist3 = stock_setup_line.Split("@")
        Catch ex2 As Exception
            MsgBox("Invalid Profile File" & Environment.NewLine & "Cannot update Charger", MsgBoxStyle.Exclamation, "Sentinel Setup")
            Exit Sub
        End Try

        'check profile data for same nominal value ie 120v or 240v = NOMINAL VALUE - SELECTED INDEX SLOT20
        stock_setup_line = currentreadfile3(newlinenumber)
        currentstocksetuplist3 = stock_setup_line.Split("@")
        ' A valid line splits into exactly 26 fields, indexes 0 to 25; fields 20 to 22 are not
        ' copied into any user_ variable below.
        If currentstocksetuplist3.Length <> 26 Then
            MsgBox("Invalid Profile File" & Environment.NewLine & "Cannot update Charger", MsgBoxStyle.Exclamation, "Sentinel Setup")
            Exit Sub
        End If
        Dim nominal_from_profile As Integer = Convert.ToInt32(currentstocksetuplist3(19))
        If setup_level = 0 Or setup_level = 2 Then
            If nominal_from_profile <> nominal_value Then
                MsgBox("Charger Nominal Voltage does not match Setup Profile" & Environment.NewLine & "Cannot update Charger", MsgBoxStyle.Exclamation, "Sentinel Setup")
                Exit Sub
            End If
        End If

        ' Level 1 keeps the serial and batch entered and checked in ccl_setup_Click. Other levels
        ' rebuild them from the charger's own identity, so a date code "X1" and a serial "0042"
        ' give the serial "X10042".
        If setup_level <> 1 Then 'skip override this profile data if stock code setup is being called from a full setup
            'generate unique serial number based on date-code and serial number
            Try
                user_serial_number = charger_active_datecode & charger_active_serialnumber
            Catch ex2 As Exception
                user_serial_number = ""
            End Try
            'use active charger batch number
            Try
                user_batch_number = Convert.ToUInt32(charger_active_batchnumber)
            Catch ex2 As Exception
                ' A batch that does not convert to UInt32 falls back to the value that four_bytes
                ' builds from four 255 bytes.
                user_batch_number = _functions.four_bytes(255, 255, 255, 255)
            End Try
        End If

        'assign data from profile LINE/INDEX into the user_xxxx variables
        user_stock_number = currentstocksetuplist3(0)
        user_splashscreen = currentstocksetuplist3(1)
        user_profile_name = currentstocksetuplist3(2)
        user_profile_float = currentstocksetuplist3(3)
        user_profile_boost = currentstocksetuplist3(4)
        user_profile_boostinitiate = currentstocksetuplist3(5)
        user_profile_boostextension = currentstocksetuplist3(6)
        user_profile_low = currentstocksetuplist3(7)
        user_profile_high = currentstocksetuplist3(8)
        user_profile_cell = currentstocksetuplist3(9)

        user_current_limit = currentstocksetuplist3(10)
        user_battery_check_time = currentstocksetuplist3(11)
        user_battery_detect_voltage = currentstocksetuplist3(12)
        user_battery_detect_action = currentstocksetuplist3(13)
        user_battery_missing_output_voltage = currentstocksetuplist3(14)
        user_boost_drop_out_current = currentstocksetuplist3(15)
        user_autoboost_days = currentstocksetuplist3(16)
        user_input_setting = currentstocksetuplist3(17)
        user_relay_function = currentstocksetuplist3(18)
        user_nominal_voltage = currentstocksetuplist3(19)
        user_boost_commissioning_time = currentstocksetuplist3(23)
        user_alarm_holdoff_time = currentstocksetuplist3(24)
        user_power_limit = currentstocksetuplist3(25)

        'APPLY THE STOCK CODE SETUP profile
        Me.Hide()
        Form2.formfunction.Text = "Charger Setup"
        Form2.formlabel.Text = "Configuring Charger"
        Form2.formcancel.Enabled = True
        Form2.formprogress.Value = 0
        If setup_level <> 3 Then Form2.Show()

        ' ccl_stock_setup is set before SDR_150P_Fullsetup is called, so that it reads as True
        ' while the setup runs.
        ccl_stock_setup = True
        _150P.SDR_150P_Fullsetup()

        'if voltage and current cal is faulty set it to these values
        If HOLDING_REGISTERS(21, 0) = 65535 Or HOLDING_REGISTERS(21, 0) = 0 Then
            user_voltage_calibration_factor = 340
            _150P.SDR_150P_Write_Voltage_Cal()
        End If
        If HOLDING_REGISTERS(22, 0) = 65535 Or HOLDING_REGISTERS(22, 0) = 0 Then
            user_current_calibration_factor = 1479
            _150P.SDR_150P_Write_Current_Cal()
        End If

        'clear history and timers if applicable
        If Not CCL_PreserveTimers.Checked Then
            _150P.SDR_150P_Erase_History()
            _150P.SDR_150P_Erase_Timers()
        End If
    End Sub

End Class
