' Lets the user browse test report text files, build a dated save folder and work out the next
' serial number from a tab-separated log kept in that folder. My.Settings is the shared state:
' paths, date codes and serial numbers are read from it and saved back after each change. On load
' the month and year codes are filled before the folder is created. The folder step stores
' mtf_save_fullpath, which the serial lookup then reads, so that order must hold.
Imports System.IO
Public Class Form6
    'Object declarations
    Private _functions As New functions
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialise tab contents
        mtf_browser.SelectedPath = My.Settings.mtf_view_path
        ' The list is built from the saved mtf_view_path setting, so files show before the browse
        ' dialog is ever opened.
        mtf_list_files()
        mtf_root.SelectedPath = My.Settings.mtf_save_path
        ' If folder creation fails here, mtf_save_fullpath keeps its previous value, and the
        ' serial lookup below still reads the log from that older folder.
        mtf_auto_month__Click(Me, e)
        mtf_auto_year_Click(Me, e)
        mtf_create_directory_Click(Me, e)
        get_serial_number_Click(Me, e)
    End Sub

    Private Sub mtf_browse_root_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_browse_root.Click
        'This button is used to select the folder to view (original machine test reports)
        Dim x As DialogResult = mtf_browser.ShowDialog
        ' Cancelling leaves the saved view path and the current list unchanged.
        If x = DialogResult.Cancel Then
            Exit Sub
        End If
        My.Settings.mtf_view_path = mtf_browser.SelectedPath
        My.Settings.Save()
        mtf_list_files()
    End Sub

    Private Sub mtf_list_files()
        filelist.Items.Clear()
        filelist.Text = ""
        Try
            Dim filesNames As String()
            ' Only top-level .txt files are listed. A missing or invalid path makes GetFiles
            ' throw, and the catch leaves the list empty.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Settings.mtf_view_path, FileIO.SearchOption.SearchTopLevelOnly, "*.txt")
                ' Keeps the part after the last backslash, so "C:\reports\run1.txt" is listed as
                ' "run1.txt".
                filesNames = foundFile.Split("\"c)
                filelist.Items.Add(filesNames(filesNames.Length - 1))
            Next
        Catch ex As Exception
            filelist.Items.Clear()
        End Try

        Try
            ' Setting index 0 on an empty list throws, so this catch also handles the no-files
            ' case and shows "0 files found".
            filelist.SelectedIndex = 0
            filelist.Refresh()
            mtf_noff.Text = filelist.Items.Count.ToString & " files found"
        Catch ex As Exception
            filelist.Items.Clear()
            filelist.Text = ""
            mtf_noff.Text = "0 files found"
        End Try
    End Sub

    Private Sub mtf_openfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_openfile.Click
        'This button is used to open the file for viewing (original machine test reports)
        If filelist.SelectedIndex > -1 Then
            Dim Path As String
            ' Rebuilds the full path from the browser folder and the selected name. Process.Start
            ' then opens it with the program the shell associates with the file type.
            Path = mtf_browser.SelectedPath & "\" & filelist.Text
            Process.Start(Path)
        End If
    End Sub

    Public Sub mtf_auto_year_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_auto_year.Click
        'This Button is used to get the year code from settings
        year_code.Text = My.Settings.mtf_datecode_year
    End Sub

    Private Sub mtf_auto_month_from_settings()
        'Get the month code from settings and save it back
        month_code.Text = My.Settings.mtf_datecode_month
        My.Settings.mtf_datecode_month = month_code.Text
        My.Settings.Save()
    End Sub

    Public Sub mtf_auto_month__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_auto_month.Click
        'This Button is used to get the month from current date and save in settings
        month_code.Text = Mid("0" & Month(Now()).ToString, Len("0" & Month(Now()).ToString) - 1, 2)
        My.Settings.mtf_datecode_month = month_code.Text
        My.Settings.Save()
    End Sub

    Private Sub mtf_save_root_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_save_root.Click
        'This button is used to select the root saving directory
        Dim myresult As DialogResult = mtf_root.ShowDialog
        If myresult = DialogResult.Cancel Then
            Exit Sub
        End If
        My.Settings.mtf_save_path = mtf_root.SelectedPath
        My.Settings.Save()
    End Sub


    Public Sub mtf_create_directory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_create_directory.Click
        'This button is used to create the dated log directory and save the settings
        'Check root directory
        Try
            ' The root is reloaded from settings, so a folder chosen in mtf_save_root_Click is
            ' used even though that handler creates nothing.
            mtf_root.SelectedPath = My.Settings.mtf_save_path
            ' An empty root makes CreateDirectory throw, so an unset path normally ends in the
            ' catch with "No Path Selected".
            Directory.CreateDirectory(mtf_root.SelectedPath)
            If mtf_root.SelectedPath = "" Then
                TextBox2.Text = "No Path Selected"
                Exit Sub
            End If
        Catch ex As Exception
            TextBox2.Text = "No Path Selected"
            Exit Sub
        End Try

        'Check year code and month code values
        If year_code.Text = "" Then
            year_code.BackColor = Color.Red
        Else
            year_code.BackColor = Color.White
        End If

        If month_code.Text = "" Then
            month_code.BackColor = Color.Red
        Else
            month_code.BackColor = Color.White
        End If

        If year_code.Text = "" Or month_code.Text = "" Then
            TextBox2.Text = "Date/Month Code Error"
            Exit Sub
        End If

        'Create complete path
        'root\yc\mc
        Try
            ' The folder name joins the two codes with nothing between them. Year "24" and month
            ' "03" give root\2403\. An existing folder is not an error.
            Directory.CreateDirectory(mtf_root.SelectedPath & "\" & year_code.Text & month_code.Text & "\")
        Catch ex As Exception
            TextBox2.Text = "Cannot Create Directory Path"
            Exit Sub
        End Try

        TextBox2.Text = "Directory Created at " & mtf_root.SelectedPath & "\" & year_code.Text & month_code.Text & "\"
        ' Stored with a trailing backslash so get_serial_number_Click can append "USN Log.ccl"
        ' directly.
        My.Settings.mtf_save_fullpath = mtf_root.SelectedPath & "\" & year_code.Text & month_code.Text & "\"
        My.Settings.mtf_datecode_year = year_code.Text
        My.Settings.mtf_datecode_month = month_code.Text
        My.Settings.Save()
    End Sub

    Public Sub get_serial_number_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles get_serial_number.Click
        'button added to read from text file the last output and get the serial number for the new log file
        Dim no_file As Boolean
        Dim mylines() As String = Nothing
        Try
            ' Any read failure, such as a missing folder, a missing file or a locked file, is
            ' treated as no file.
            mylines = File.ReadAllLines(My.Settings.mtf_save_fullpath & "USN Log.ccl")
            no_file = False
        Catch ex As Exception
            no_file = True
        End Try

        If no_file = True Then
            Try
                ' When the log is missing, it is created holding the header text from the Home
                ' form and then read again below.
                _functions.write_to_file(My.Settings.mtf_save_fullpath, "USN Log.ccl", My.Forms.Home.usn_header)
                no_file = False
            Catch ex As Exception
                MessageBox.Show("Cannot Create Serial Entries File", "Serial Number File", MessageBoxButtons.OK, MessageBoxIcon.Information)
                no_file = True
                serial_number_start.Text = "None found"
                My.Settings.new_serial_number = 0
                My.Settings.Save()
                Exit Sub
            End Try
        End If

        Try
            mylines = File.ReadAllLines(My.Settings.mtf_save_fullpath & "USN Log.ccl")
            no_file = False

        Catch ex As Exception
            no_file = True
        End Try
        Dim mystr As String = ""
        Dim myser As Integer = 0
        Dim i As Integer = 0
        If no_file = False Then
            Dim j As Integer
            ' Only the first tab-separated field of each line is parsed, and each pass overwrites
            ' myser. The result therefore comes from the last line alone. Lines "header" then
            ' "105<tab>..." give 105, while a log that ends in the header line gives 0.
            For j = 0 To mylines.Length - 1
                Dim mysplit() As String = mylines(j).Split(ControlChars.Tab)
                Try
                    myser = Convert.ToInt32(mysplit(0))
                Catch ex As Exception
                    myser = 0
                End Try
            Next

            serial_number_start.Text = myser.ToString()
            If myser > 0 Then
                ' Continues numbering from the log: last serial 105 stores 106.
                My.Settings.new_serial_number = myser + 1
                My.Settings.Save()
                serial_number_start.Text = My.Settings.new_serial_number
            Else
                ' The manual value from reset_serial_number_Click is used only when the log gives
                ' no positive serial.
                If My.Settings.manual_new_serial_number > 0 Then
                    My.Settings.new_serial_number = My.Settings.manual_new_serial_number
                    My.Settings.Save()
                    serial_number_start.Text = My.Settings.new_serial_number
                Else
                    serial_number_start.Text = "None found"
                    My.Settings.new_serial_number = 0
                    My.Settings.Save()
                End If
            End If
        Else
            serial_number_start.Text = "None found"
            My.Settings.new_serial_number = 0
            My.Settings.Save()
        End If
    End Sub

    Private Sub reset_serial_number_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset_serial_number.Click
        'button added to force a new serial number
        Try
            Dim mynum As Integer = Convert.ToInt32(serial_number_new.Text)
            ' Six-digit limit. Text that is not numeric or overflows Int32 throws and is marked
            ' red by the catch. Zero and negatives pass this check, but get_serial_number_Click
            ' ignores any manual value that is not above 0.
            If mynum > 999999 Then
                serial_number_new.BackColor = Color.Red
                Exit Sub
            Else
                serial_number_new.BackColor = Color.White
            End If
            My.Settings.manual_new_serial_number = CInt(serial_number_new.Text)
            My.Settings.Save()
            ' Only the display changes here. new_serial_number is updated the next time
            ' get_serial_number_Click runs.
            serial_number_start.Text = serial_number_new.Text
        Catch ex As Exception
            serial_number_new.BackColor = Color.Red
        End Try
    End Sub

    Private Sub form_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles form_close.Click
        Me.Close()
        ' Home is shown again after this form closes.
        My.Forms.Home.Show()
    End Sub

    Private Sub mtf_openlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtf_openlog.Click
        Try
            ' The path is built from the current text boxes, not from mtf_save_fullpath, so edited
            ' codes whose folder was never created point to a missing file. Process.Start then
            ' throws, and the catch reports it.
            Dim mypath As String = mtf_root.SelectedPath & "\" & year_code.Text & month_code.Text & "\USN Log.ccl"
            Process.Start(mypath)
        Catch ex As Exception
            MessageBox.Show("Cannot Open Log File" & Environment.NewLine & "Or Log File Does not exist.", "Serial Number File", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
