''' <summary>
''' Runs a remote firmware update from a separate window. A timer copies the Home form's connection
''' and setup flags into three status labels. Two file pickers choose the processor file and the hex
''' file. The start button passes programming to Home once the charger is off and both files are
''' chosen. Loading the form sets Home's remote-pending flag; closing it clears that flag and the
''' remote-update flag, exits ISP and shows Home again.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' The three inner checks never overlap; when none of them matches, the labels keep their
    ''' previous text.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Home.program_state > 0 Then
            firmware_update_label.Text = "Charger powered"
            If Home.remote_update = True And Home.initial_sdr_connections Then
                read_settings_label.Text = Form2.formstatus.Text
                update_settings_label.Text = "Waiting..."
            End If
            If Home.initial_sdr_connections = False And Home.ccl_stock_setup Then
                read_settings_label.Text = "Read Complete"
                update_settings_label.Text = Form2.formstatus.Text
            End If
            If Home.remote_update = False And Home.ccl_stock_setup = False Then
                read_settings_label.Text = "Waiting..."
                update_settings_label.Text = "Waiting..."
            End If
        Else
            firmware_update_label.Text = Home.Progresstext.Text
            read_settings_label.Text = "No device connected"
            update_settings_label.Text = "No device connected"
        End If
    End Sub

    Private Sub pro_file_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pro_file.Click
        Dim res As DialogResult
        res = openpro.ShowDialog    'open file dialog
        If res = Windows.Forms.DialogResult.Cancel Then Exit Sub 'if user pressed cancel from within open processor dialog
        Dim pro_name = openpro.FileName.ToString
        Dim words() As String = pro_name.Split(New Char() {"\"c})
        Dim fileonly As String = words(words.Length - 1)
        Label5.Text = fileonly
    End Sub

    Private Sub hex_file_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hex_file.Click
        Dim res As DialogResult
        res = openhex.ShowDialog    'open file dialog
        If res = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' The flag and the dialog file name are set before Home's load handler runs so that it
        ' uses the file picked here. Label4 then shows the title Home set.
        Home.firemware_byremote = True
        Home.OpenFileDialog1.FileName = openhex.FileName
        Home.Firmware_Fileload_Click(Me, e)
        Label4.Text = Home.FirmwareFileTitle.Text
    End Sub

    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        ' Either the timer's label text or a program_state above zero blocks programming.
        If firmware_update_label.Text = "Charger powered" Or Home.program_state > 0 Then
            MsgBox("Disconnect from charger" & Environment.NewLine & "and turn charger off to proceed", MsgBoxStyle.Exclamation, "Sentinel Charger Update")
            Exit Sub
        End If
        ' These texts mean no file has been chosen, since the pickers replace them only after a
        ' dialog that was not cancelled.
        If Label4.Text = "select hex file" Or Label5.Text = "select pro file" Then
            MsgBox("Ensure valid hex file" & Environment.NewLine & "and valid .pro file are selected", MsgBoxStyle.Exclamation, "Sentinel Charger Update")
            Exit Sub
        End If

        Home.setup_level = 3
        Home.remote_update = True
        ' Start stays disabled until the form loads again.
        start.Enabled = False
        Home.firmware_updated = False
        Home.Firmware_Program_Click(Me, e)
    End Sub

    Public Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        Home.remote_pending = False
        Home.remote_update = False
        Home.Firmware_ExitISP_Click(Me, e)
        Home.Show()
        Close()
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Home.remote_pending = True
        start.Enabled = True
    End Sub

End Class
