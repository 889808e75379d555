' Handles the Home form's panel switching, serial port choice, communication and logging settings,
' passkey login with access levels, and custom charging profiles. Moving between panels goes
' through panel_bringintoview, which leaves one panel shown and its navigation control disabled. A
' login attempt sets the userloginlevel flags and super_user and saves the level to My.Settings.
' environment_login then shows, hides, enables or locks controls to match that level and clears
' firstprogramrun. Most settings controls call save_user_settings on every change. Custom profiles
' are stored as @-separated lines in CustomProfiles.txt under appPath, with voltages held in
' tenths, and list selections are read back through the standardprofile_ arrays by list position.
Partial Public Class Home
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides every visible panel other than the requested one and re-enables that panel's
    ''' navigation control. It then shows the requested panel and disables its control, so the open
    ''' panel cannot be chosen again. For example, passing 3 hides any other open panel and leaves
    ''' ChargerProfilePanel shown with Panel_ChargerProfile disabled. A value outside 1 to 8 hides
    ''' all eight panels and shows none. The argument is only read, never changed.
    ''' </summary>
    Private Sub panel_bringintoview(ByRef panel As Integer)
        'this subroutine will auto toggle the chosen panel and invisible
        'if 2 is sent for instance, then panel 2 will be visible and all others invisible
        'keeps overlap to a minimum
        'selects 1 to 8 regardless of numerical order or size

        'if this item is invisible and doesnt need to be involved

        If panel <> 1 And Me.ApplicationSettingsPanel.Visible = True Then
            ' Only panels that are currently visible are touched, so a navigation control is
            ' re-enabled only when its panel is the one being closed.
            Me.ApplicationSettingsPanel.Visible = False
            Me.Panel_Settings.Enabled = True
        End If

        If panel <> 2 And Me.CommunicationStatusPanel.Visible = True Then
            Me.CommunicationStatusPanel.Visible = False
            Me.Panel_Communication.Enabled = True
        End If

        If panel <> 3 And Me.ChargerProfilePanel.Visible = True Then
            Me.ChargerProfilePanel.Visible = False
            Me.Panel_ChargerProfile.Enabled = True
        End If

        If panel <> 4 And Me.ChargerSettingsPanel.Visible = True Then
            Me.ChargerSettingsPanel.Visible = False
            Me.Panel_ChargerSettings.Enabled = True
        End If

        If panel <> 5 And Me.ChargeDataPanel.Visible = True Then
            Me.ChargeDataPanel.Visible = False
            Me.Panel_ChargeData.Enabled = True
        End If

        If panel <> 6 And Me.SerialPanel.Visible = True Then
            Me.SerialPanel.Visible = False
            Me.Panel_SerialData.Enabled = True
        End If

        If panel <> 7 And Me.ChargerCalibrationPanel.Visible = True Then
            Me.ChargerCalibrationPanel.Visible = False
            Me.Panel_ChargerSetup.Enabled = True
        End If

        If panel <> 8 And Me.ChargeHistoryPanel.Visible = True Then
            Me.ChargeHistoryPanel.Visible = False
            Me.Panel_chargehistory.Enabled = True
        End If
        ' this method brings the panel passed in to the foreground and disables the button
        If panel = 1 Then
            ' The hide pass above has already closed every other panel, so after this call at most
            ' one of the eight panels is visible.
            Me.ApplicationSettingsPanel.Show()
            Me.Panel_Settings.Enabled = False
        End If
        If panel = 2 Then
            Me.CommunicationStatusPanel.Show()
            Me.Panel_Communication.Enabled = False
        End If
        If panel = 3 Then
            Me.ChargerProfilePanel.Show()
            Me.Panel_ChargerProfile.Enabled = False
        End If
        If panel = 4 Then
            Me.ChargerSettingsPanel.Show()
            Me.Panel_ChargerSettings.Enabled = False
        End If
        If panel = 5 Then
            Me.ChargeDataPanel.Show()
            Me.Panel_ChargeData.Enabled = False
        End If
        If panel = 6 Then
            Me.SerialPanel.Show()
            Me.Panel_SerialData.Enabled = False
        End If
        If panel = 7 Then
            Me.ChargerCalibrationPanel.Show()
            Me.Panel_ChargerSetup.Enabled = False
        End If
        If panel = 8 Then
            Me.ChargeHistoryPanel.Show()
            Me.Panel_chargehistory.Enabled = False
        End If
    End Sub


    Private Sub UpdateFirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateFirmwareToolStripMenuItem.Click
        ' Reuses the firmware upload button's handler and passes the form itself as the sender.
        Call FirmwareUpload_Charger_Click(Me, e)
    End Sub

    Private Sub UpdateFirmwareAndProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateFirmwareAndProfileToolStripMenuItem.Click
        ' Form5 is opened and Home is only hidden, not closed, so Home and its fields stay in
        ' memory. Unlike firmwareproupload_Click, this path leaves remote_pending unchanged.
        Form5.Show()
        Me.Hide()
    End Sub


    Private Sub MessageBreakTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageBreakTime.ValueChanged
        ' Each numeric setting here is persisted on every value change event, not when the panel
        ' is closed.
        save_user_settings()
    End Sub

    Private Sub ScanRateTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanRateTime.ValueChanged
        save_user_settings()
    End Sub

    Private Sub node_address_max_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles node_address_max.ValueChanged
        save_user_settings()
    End Sub

    Private Sub node_address_min_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles node_address_min.ValueChanged
        save_user_settings()
    End Sub

    Private Sub NoReplyTimeOut_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoReplyTimeOut.ValueChanged
        save_user_settings()
    End Sub

    Private Sub port_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles port_refresh.Click
        Dim i

        ' Clearing the list first keeps the combobox positions in step with row 0 of
        ' settings_coms, which is refilled from column 0 below.
        Me.SystemCOMChannel.Items.Clear()

        i = 0

        For Each s As String In System.IO.Ports.SerialPort.GetPortNames()
            ' COM1 is never listed. For example, ports COM1, COM3 and COM4 give COM3 at index 0
            ' and COM4 at index 1, stored in settings_coms(0,0) and settings_coms(0,1). Columns
            ' beyond the new count keep whatever they held before.
            If s <> "COM1" Then
                settings_coms(0, i) = s
                Me.SystemCOMChannel.Items.Add(settings_coms(0, i))
                i = i + 1
            End If
        Next
    End Sub

    Private Sub SystemCOMChannel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemCOMChannel.SelectedIndexChanged
        ' The combobox index is used directly as the column into settings_coms row 0, so this only
        ' holds while the list was filled by port_refresh_Click. In the example above, index 1
        ' yields COM4.
        Me.SystemCOMChannelSelected.Text = settings_coms(0, Me.SystemCOMChannel.SelectedIndex) 'combobox index
        save_user_settings()
    End Sub

    Private Sub SystemBaudRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemBaudRate.SelectedIndexChanged
        ' Baud rates come from row 1 of settings_coms at the same position as the selected item,
        ' so the SystemBaudRate items must be in the same order as that row.
        Me.SystemBaudRateSelected.Text = settings_coms(1, Me.SystemBaudRate.SelectedIndex)
        save_user_settings()
    End Sub

    Private Sub firmwareproupload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firmwareproupload.Click

        'check for firmware update required, if update required bring up this firmware download section 
        '-from here allow the checking of the firmware update
        '- if update required then present it along with the release date in the date time standard ** original has the date as a developer reference
        '- upon confirmation initiate the download and load into ram charger folder
        'decide whether this firmware is higher than that which exists or not
        'upon confirmation upload the firmware

        remote_pending = True
        ' Setting remote_pending before Form5 opens is the only difference from
        ' UpdateFirmwareAndProfileToolStripMenuItem_Click.
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub DisableTimeOut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableTimeOut.CheckedChanged
        save_user_settings()

    End Sub

    Private Sub Label76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label76.Click
        ' Launches the Windows System Properties applet through the control command; Shell returns
        ' without waiting for it to close.
        Call Shell("control sysdm.cpl", AppWinStyle.Hide)
    End Sub


    Private Sub Application_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Application_login.Click
        'check each of the log in attempt against the individual passkeys
        ' naturally the BRIVIVIA super user gained from the setting will over ride all other passkeys

        'clear user log in status if nothing is received

        If loginattemptcode.Text = programpasskey(0) Then
            ' Each stored passkey is compared on its own, so every flag is worked out again on
            ' each attempt and a wrong entry clears all three. If two passkeys are equal, one
            ' entry sets both flags.
            userloginlevel(0) = True
        Else
            userloginlevel(0) = False
        End If
        If loginattemptcode.Text = programpasskey(1) Then
            userloginlevel(1) = True
        Else
            userloginlevel(1) = False
        End If
        If loginattemptcode.Text = programpasskey(2) Then
            userloginlevel(2) = True
        Else
            userloginlevel(2) = False
        End If

        ' super_user is cleared on every attempt and set only by an exact match with the stored
        ' superuserpasscode. A match raises level 2 but leaves levels 0 and 1 as the passkey
        ' comparisons set them.
        super_user = False
        If loginattemptcode.Text = My.Settings.superuserpasscode Then
            userloginlevel(2) = True 'gain full access over ready all other passkeys
            super_user = True
        End If

        'save current login level entered

        My.Settings.loginlevel = 0
        ' Later lines overwrite earlier ones, so the saved level reflects the highest flag set.
        ' For example, flags 0 and 1 both true give loginlevel 2, and no flags give 0.
        If userloginlevel(0) Then My.Settings.loginlevel = 1
        If userloginlevel(1) Then My.Settings.loginlevel = 2
        If userloginlevel(2) Then My.Settings.loginlevel = 3


        ' The level is written out before environment_login changes any controls.
        My.Settings.Save()

        'use the logged on user status to enable disable functions

        environment_login()

    End Sub

    Private Sub Application_restorepasskeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Application_restorepasskeys.Click
        'restore all passkeys and the super user passcode to the factory defaults

        programpasskey(0) = "1234"
        programpasskey(1) = "5678"

        programpasskey(2) = "4146"

        ' The three passkeys are held in the programpasskey array, while the super user passcode
        ' is written straight into My.Settings.
        My.Settings.superuserpasscode = "100178"

        MsgBox("All Passkeys Restored To Factory Defaults", MsgBoxStyle.Information, "Application Access Settings")

        ' MsgBox blocks, so settings are saved only after the message is closed.
        save_user_settings()
    End Sub

    ''' <summary>
    ''' The engineer passkey is always revealed. The manager passkey is revealed only for level 1 or
    ''' 2 without level 0, and the BRIVIVIA passkey only for level 2 alone.
    ''' </summary>
    Private Sub view_passkeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_passkeys.Click
        'only reveal the passkeys for the access levels the current login can already manage
        Engineer_Passkey.Text = programpasskey(0)
        ' An empty PasswordChar shows the box text in plain characters.
        Engineer_Passkey.PasswordChar = ""

        If userloginlevel(0) = False And (userloginlevel(1) = True Or userloginlevel(2) = True) Then
            Manager_Passkey.Text = programpasskey(1)
            Manager_Passkey.PasswordChar = ""
        End If

        If userloginlevel(0) = False And userloginlevel(1) = False And userloginlevel(2) = True Then
            CCL_Passkey.Text = programpasskey(2)
            CCL_Passkey.PasswordChar = ""
        End If

        ' Every path in this form that unmasks a passkey box also enables PasswordTimer.
        PasswordTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Whatever the box holds becomes the BRIVIVIA passkey and is persisted straight away.
    ''' </summary>
    Private Sub Gradiant_button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gradiant_button17.Click
        programpasskey(2) = CCL_Passkey.Text
        CCL_Passkey.PasswordChar = ""

        PasswordTimer.Enabled = True

        save_user_settings()
    End Sub

    Private Sub Gradiant_button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gradiant_button15.Click
        ' As with the level 2 button, the box text becomes passkey 1 without any check and is
        ' persisted at once.
        programpasskey(1) = Manager_Passkey.Text
        Manager_Passkey.PasswordChar = ""

        PasswordTimer.Enabled = True

        save_user_settings()
    End Sub

    Private Sub Gradiant_button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gradiant_button13.Click
        ' Passkey 0 is replaced the same way; this is the passkey that view_passkeys_Click reveals
        ' for every login.
        programpasskey(0) = Engineer_Passkey.Text
        Engineer_Passkey.PasswordChar = ""

        PasswordTimer.Enabled = True

        save_user_settings()
    End Sub


    Private Sub remember_logon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remember_logon.CheckedChanged
        save_user_settings()
    End Sub


    Private Sub manufacturing_user_enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles manufacturing_user_enabled.CheckedChanged
        save_user_settings()
    End Sub


    Private Sub environment_login()
        'change the labels indicating to the user of the login level entered

        Me.SuspendLayout()

        'disable all controls on the main set

        If userloginlevel(0) = False And userloginlevel(1) = False And userloginlevel(2) = False Then
            ' With no flag set, every editing area is hidden or locked and only viewing remains.
            ' The chain below then finds no flag and leaves these settings in place.
            applicationaccesslevel.Text = "View Level Only"
            Panel_SerialData.Enabled = False

            ccl_login_disabled()

            view_passkeys.Visible = False

            Panel_ccl.Visible = False
            Panel_engineer.Visible = False
            Panel_manager.Visible = False
            Application_restorepasskeys.Visible = False

            Panel_CustomProfile.Visible = False

            CustomProfile_Delete.Enabled = False
            CustomProfile_Save.Enabled = False
            CustomProfile_Addactive.Enabled = False
            CustomProfile_Upload.Enabled = False

            CustomProfileName.Enabled = False
            CustomProfileFloat.Enabled = False
            CustomProfileBoost.Enabled = False
            CustomProfileBoostInitiate.Enabled = False
            CustomProfileBoostTimer.Enabled = False
            CustomProfileLow.Enabled = False
            CustomProfileHigh.Enabled = False
            CustomProfileCellCount.Enabled = False
            CustomProfileBoostDisabled.Enabled = False

            Panel_oneclick.Visible = False
            oneclick_editor.Enabled = False
            oneclick_download.Enabled = False

            Panel_chargerstate.Visible = False
            enablemaster.Enabled = False

            GlobalSettingsLabel.Visible = False
            NewInput1Action.Enabled = False

            newchargersplashscreen.ReadOnly = True

            ResetToFactoryDefault.Visible = False


            ChargeHistory_Reset.Visible = False

        End If

        ' The If/ElseIf chain tests level 0 first and runs only one branch. When several flags are
        ' set, the engineer settings win here, even though Application_login_Click saved the
        ' highest level.
        If userloginlevel(0) = True Then
            applicationaccesslevel.Text = "Engineer Log In"
            Panel_SerialData.Enabled = False

            ccl_login_disabled()

            view_passkeys.Visible = True

            Panel_ccl.Visible = False
            Panel_engineer.Visible = True
            Panel_manager.Visible = False
            Application_restorepasskeys.Visible = False

            Panel_CustomProfile.Visible = True

            ' Engineers may upload a profile and use one-click download, but cannot edit, save,
            ' delete or add profiles.
            CustomProfile_Delete.Enabled = False
            CustomProfile_Save.Enabled = False
            CustomProfile_Addactive.Enabled = False
            CustomProfile_Upload.Enabled = True

            CustomProfileName.Enabled = False
            CustomProfileFloat.Enabled = False
            CustomProfileBoost.Enabled = False
            CustomProfileBoostInitiate.Enabled = False
            CustomProfileBoostTimer.Enabled = False
            CustomProfileLow.Enabled = False
            CustomProfileHigh.Enabled = False
            CustomProfileCellCount.Enabled = False
            CustomProfileBoostDisabled.Enabled = False

            Panel_oneclick.Visible = True
            oneclick_editor.Enabled = False
            oneclick_download.Enabled = True

            Panel_chargerstate.Visible = True
            enablemaster.Enabled = False

            GlobalSettingsLabel.Visible = False
            NewInput1Action.Enabled = False
            newchargersplashscreen.ReadOnly = True

            ResetToFactoryDefault.Visible = False


            ChargeHistory_Reset.Visible = False
        ElseIf userloginlevel(1) = True Then
            ' Manager access unlocks profile editing, the one-click editor, the master enable,
            ' global settings, splash screen text, factory reset and history reset. Serial data
            ' and the ccl panel stay off.
            applicationaccesslevel.Text = "Manager Log In"
            Panel_SerialData.Enabled = False

            ccl_login_disabled()

            view_passkeys.Visible = True

            Panel_ccl.Visible = False
            Panel_engineer.Visible = True
            Panel_manager.Visible = True
            Application_restorepasskeys.Visible = True

            Panel_CustomProfile.Visible = True

            CustomProfile_Delete.Enabled = True
            CustomProfile_Save.Enabled = True
            CustomProfile_Addactive.Enabled = True
            CustomProfile_Upload.Enabled = True

            CustomProfileName.Enabled = True
            CustomProfileFloat.Enabled = True
            CustomProfileBoost.Enabled = True
            CustomProfileBoostInitiate.Enabled = True
            CustomProfileBoostTimer.Enabled = True
            CustomProfileLow.Enabled = True
            CustomProfileHigh.Enabled = True
            CustomProfileCellCount.Enabled = True
            CustomProfileBoostDisabled.Enabled = True

            Panel_oneclick.Visible = True
            oneclick_editor.Enabled = True
            oneclick_download.Enabled = True

            Panel_chargerstate.Visible = True
            enablemaster.Enabled = True

            GlobalSettingsLabel.Visible = True
            NewInput1Action.Enabled = True
            newchargersplashscreen.ReadOnly = False

            ResetToFactoryDefault.Visible = True


            ChargeHistory_Reset.Visible = True
        ElseIf userloginlevel(2) = True Then
            ' This is the only branch that enables Panel_SerialData, calls ccl_login_enabled and
            ' shows Panel_ccl.
            applicationaccesslevel.Text = "BRIVIVIA Log In"
            Panel_SerialData.Enabled = True

            ccl_login_enabled()

            view_passkeys.Visible = True

            Panel_ccl.Visible = True
            Panel_engineer.Visible = True
            Panel_manager.Visible = True
            Application_restorepasskeys.Visible = True

            Panel_CustomProfile.Visible = True

            CustomProfile_Delete.Enabled = True
            CustomProfile_Save.Enabled = True
            CustomProfile_Addactive.Enabled = True
            CustomProfile_Upload.Enabled = True

            CustomProfileName.Enabled = True
            CustomProfileFloat.Enabled = True
            CustomProfileBoost.Enabled = True
            CustomProfileBoostInitiate.Enabled = True
            CustomProfileBoostTimer.Enabled = True
            CustomProfileLow.Enabled = True
            CustomProfileHigh.Enabled = True
            CustomProfileCellCount.Enabled = True
            CustomProfileBoostDisabled.Enabled = True

            Panel_oneclick.Visible = True
            oneclick_editor.Enabled = True
            oneclick_download.Enabled = True

            Panel_chargerstate.Visible = True
            enablemaster.Enabled = True

            GlobalSettingsLabel.Visible = True
            NewInput1Action.Enabled = True
            newchargersplashscreen.ReadOnly = False

            ResetToFactoryDefault.Visible = True

            ChargeHistory_Reset.Visible = True

        End If

        ' The super user settings are applied after the level chain, whichever branch ran.
        If super_user = True Then
            Label61.Text = "Super User Access"
            cclsetup_serialnumber.ReadOnly = False

            CCL_returntoadvanced.Visible = True
            Me.superuser_label.Visible = True
        Else
            Label61.Text = "Full Access"
            ' The serial number field can be edited only with super user access.
            cclsetup_serialnumber.ReadOnly = True

            CCL_returntoadvanced.Visible = False
            ' Without super user, the BRIVIVIA panel level is returned to 0 on every login.
            ccl_panel_level = 0

            Me.superuser_label.Visible = False
        End If


        ' Clearing firstprogramrun here lets custom_firmware_CheckedChanged start saving. Changes
        ' to that box before the first call of this method are not saved.
        firstprogramrun = False
        Me.ResumeLayout()

    End Sub


    Private Sub Communication_CountersReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Communication_CountersReset.Click
        'reset all command counters on the application except the debug time out
        Msg_Noreply_Cnt = 0
        ' The no-reply count has no label reset here; only the in and out counters have their
        ' labels set back to 0.
        MsgIn_Cnt = 0
        RECEIVE.Text = "0"
        MsgOut_Cnt = 0
        SEND.Text = "0"
    End Sub
    Private Sub Communication_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Communication_Pause.Click
        'pause and resume when connected only to the charger
        If program_state = 0 Then
            ' When program_state is 0, the paused flag is cleared and the button returns to Pause,
            ' so a click while in that state undoes any leftover pause.
            program_paused = False
            Communication_Pause.Text = "Pause"
            Exit Sub
        End If

        ' In other states each click toggles program_paused, and the button text names the action
        ' the next click will take.
        If program_paused = True Then
            program_paused = False
            Communication_Pause.Text = "Pause"
        ElseIf program_paused = False Then
            program_paused = True
            Communication_Pause.Text = "Continue"
        End If

    End Sub

    Private Sub Communication_Disconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Communication_Disconnect.Click
        'immediate disconnect from charger
        Device_Disconnect()

    End Sub


    Private Sub LogFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SLG_Name.TextChanged
        ' logname follows every keystroke, and settings are saved on each one.
        logname = SLG_Name.Text

        save_user_settings()
    End Sub

    Private Sub CustomLogFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomLogFileName.TextChanged
        customlogname = CustomLogFileName.Text
        save_user_settings()
    End Sub

    Private Sub Communication_SetFileLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Communication_SetFileLog.Click
        ' The dialog result is not checked, so cancelling keeps whatever SelectedPath already
        ' held, and that value is stored again.
        LogFilePath.ShowDialog()
        logpath = LogFilePath.SelectedPath.ToString
        LogFilePathSelected.Text = logpath

        save_user_settings()
    End Sub

    Private Sub Communication_ClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SLG_ClearLog.Click

        Try
            ' The path is logpath, a backslash, logname and .txt. File.Delete does not throw when
            ' the file is absent, so the success message also appears when no log existed. Errors
            ' such as a bad path or denied access go to the catch.
            System.IO.File.Delete(logpath & "\" & logname & ".txt")
            MessageBox.Show("Log File Cleared", "Log File", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            'an error has occurred
            MessageBox.Show("Failed To Clear Log File", "Log File", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub Communications_ClearCustomLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Communications_ClearCustomLog.Click
        Try
            ' The custom log is handled the same way, using customlogname with a .csv extension in
            ' the same folder.
            System.IO.File.Delete(logpath & "\" & customlogname & ".csv")
            MessageBox.Show("Custom Log File Cleared", "Log File", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            'an error has occurred
            MessageBox.Show("Failed To Clear Custom Log File", "Log File", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub custom_datetime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_datetime.CheckedChanged
        If custom_datetime.Checked = True Then
            ' Lime marks a checked logging option and White an unchecked one. Each such box saves
            ' settings on every change.
            custom_datetime.ForeColor = Color.Lime
        Else
            custom_datetime.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_pwm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_pwm.CheckedChanged
        If custom_pwm.Checked = True Then
            custom_pwm.ForeColor = Color.Lime
        Else
            custom_pwm.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_temp.CheckedChanged
        If custom_temp.Checked = True Then
            custom_temp.ForeColor = Color.Lime
        Else
            custom_temp.ForeColor = Color.White
        End If
        save_user_settings()
    End Sub

    Private Sub custom_faultstate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_faultstate.CheckedChanged
        If custom_faultstate.Checked = True Then
            custom_faultstate.ForeColor = Color.Lime
        Else
            custom_faultstate.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_chargerstate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_chargerstate.CheckedChanged
        If custom_chargerstate.Checked = True Then
            custom_chargerstate.ForeColor = Color.Lime
        Else
            custom_chargerstate.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_adc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_adc.CheckedChanged
        If custom_adc.Checked = True Then
            custom_adc.ForeColor = Color.Lime
        Else
            custom_adc.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_vdc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_vdc.CheckedChanged
        If custom_vdc.Checked = True Then
            custom_vdc.ForeColor = Color.Lime
        Else
            custom_vdc.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub custom_firmware_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_firmware.CheckedChanged
        If custom_firmware.Checked = True Then
            custom_firmware.ForeColor = Color.Lime
        Else
            custom_firmware.ForeColor = Color.White
        End If

        ' Only this box waits until environment_login has cleared firstprogramrun before saving,
        ' so setting it during start-up writes no settings.
        If firstprogramrun = False Then
            save_user_settings()
        End If

    End Sub

    Private Sub custom_identification_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custom_identification.CheckedChanged
        If custom_identification.Checked = True Then
            custom_identification.ForeColor = Color.Lime
        Else
            custom_identification.ForeColor = Color.White
        End If

        save_user_settings()
    End Sub

    Private Sub AutoLogging_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SLG_Enabled.CheckedChanged
        If SLG_Enabled.Checked = False Then
            SLG_Enabled.ForeColor = Color.White
        Else
            SLG_Enabled.ForeColor = Color.Lime
        End If

        save_user_settings()
    End Sub

    Private Sub Profile_NewChargerState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Profile_NewChargerState.Click
        'send the new state to the charger
        If program_state > 0 And program_paused = False Then

            'critical check conditions for this are to the charged as its changing states immediately

            'no password check  is required at this point as its dealt with in the set state function
            Profile_NewChargerState.Enabled = False
            ' A change is sent only while program_state is above 0 and not paused. The button is
            ' disabled before the request whether or not a state is sent. The field starts at 0 so
            ' that an unmatched selection sends nothing.
            user_new_charger_state = 0
            ' Combobox positions map to charger state codes: index 0 sends 3, 1 sends 5, 2 sends 6
            ' and 3 sends 2. Any other index, including -1, leaves 0 and skips the send.
            If Profile_SetNewChargerState.SelectedIndex = 0 Then
                user_new_charger_state = 3
            End If
            If Profile_SetNewChargerState.SelectedIndex = 1 Then
                user_new_charger_state = 5
            End If
            If Profile_SetNewChargerState.SelectedIndex = 2 Then
                user_new_charger_state = 6
            End If

            If Profile_SetNewChargerState.SelectedIndex = 3 Then
                user_new_charger_state = 2
            End If

            If user_new_charger_state > 0 Then
                ' The chosen code reaches _150P.SDR_150P_New_Charger_State through the shared
                ' user_new_charger_state field rather than an argument, so it must be set before
                ' this call.
                _150P.SDR_150P_New_Charger_State()
            End If
        End If
    End Sub

    Private Sub CustomProfile_Addactive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfile_Addactive.Click
        'use the active proile to read into the lower half of the custom profiles

        Dim profiletoinclude As String

        'add item to profile list

        Try
            'pull directly from the holding registers to save time

            CustomProfileFloat.Value = HOLDING_REGISTERS(10, 0) / 10
            ' Voltages arrive in tenths of a volt, so a register holding 138 shows as 13.8. The
            ' boost timer is copied unscaled, and the cell count comes from column 1 of register
            ' 16 rather than column 0. A value outside a control's range throws; the catch reports
            ' it and stops before anything is written.
            CustomProfileBoost.Value = HOLDING_REGISTERS(11, 0) / 10
            CustomProfileBoostInitiate.Value = HOLDING_REGISTERS(12, 0) / 10
            CustomProfileBoostTimer.Value = HOLDING_REGISTERS(13, 0)
            CustomProfileLow.Value = HOLDING_REGISTERS(14, 0) / 10
            CustomProfileHigh.Value = HOLDING_REGISTERS(15, 0) / 10
            CustomProfileCellCount.Value = HOLDING_REGISTERS(16, 1)
            CustomProfileName.Text = "Active Profile"

        Catch Ex As Exception
            'an error has occurred
            MsgBox("Failed to Read Profile", MsgBoxStyle.Exclamation, "Custom Profile Creation")
            Exit Sub
        End Try

        'add it to the list
        profiletoinclude = "USER@" & CustomProfileName.Text & "@" & Str(CustomProfileFloat.Value * 10) & "@" & Str(CustomProfileBoost.Value * 10) & "@" & Str(CustomProfileBoostInitiate.Value * 10) & "@" & Str(CustomProfileBoostTimer.Value) & "@" & Str(CustomProfileLow.Value * 10) & "@" & Str(CustomProfileHigh.Value * 10) & "@" & Str(CustomProfileCellCount.Value)

        Try
            ' Each profile is one line holding USER, name, float, boost, boost initiate, timer,
            ' low, high and cell count, joined by @, with voltages multiplied back to tenths, so
            ' 13.8 is stored as 138. Str puts a leading space before non-negative numbers.
            System.IO.File.AppendAllText(appPath & "\CustomProfiles.txt", profiletoinclude & Environment.NewLine)
            refresh_profile_list()
            ' Changing SelectedIndex raises CustomProfileList_SelectedIndexChanged, which reloads
            ' the fields for that entry from the standardprofile_ arrays.
            CustomProfileList.SelectedIndex = CustomProfileList.Items.Count - 1
        Catch ex As Exception
            'an error has occurred
            MsgBox("Failed to Save Profile", MsgBoxStyle.Exclamation, "Custom Profile Creation")

        End Try

    End Sub

    Private Sub CustomProfile_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfile_Delete.Click
        'there must be a valid selection before its deleted
        If CustomProfileList.SelectedIndex > -1 Then
            Dim i As Integer

            i = CustomProfileList.SelectedIndex

            'delete the item, offset past the stock profiles
            If i > -1 Then
                ' The file line is the list index less fixed_profile_count plus one. For example,
                ' with fixed_profile_count 5 and index 7 selected, DeleteLine receives 1. Any
                ' index up to fixed_profile_count gives a negative number.
                _functions.DeleteLine(appPath & "\CustomProfiles.txt", i - (fixed_profile_count + 1))

                refresh_profile_list()
            End If
        Else
            ' With nothing selected, the list is only reloaded.
            refresh_profile_list()
        End If
    End Sub

    ''' <summary>
    ''' Only logins without level 2 are checked. A level 2 login saves any values as entered,
    ''' but no login saves a name holding @, which separates the fields of the file.
    ''' </summary>
    Private Sub CustomProfile_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfile_Save.Click
        'dont allow the saving of stock profiles, so add the next available number of profiles to reflect the next available custom location

        If CustomProfileName.Text.Contains("@") Then
            MsgBox("Profile Name cannot contain @", MsgBoxStyle.Exclamation, "Invalid Value")
            Exit Sub
        End If
        If userloginlevel(2) = False Then
            ' A float below 10 is reset to 10 and the save is abandoned, so the user must press
            ' Save again.
            If CustomProfileFloat.Value < 10 Then
                MsgBox("Float Value Below 10.0V", MsgBoxStyle.Exclamation, "Invalid Value")
                CustomProfileFloat.Value = 10
                Exit Sub
            End If

            If CustomProfileBoost.Value = 0 Then
                ' A zero boost means no boost stage, so boost initiate is forced to 0 and none of
                ' the ordering checks below run; the save then goes ahead.
                CustomProfileBoostInitiate.Value = 0
                CustomProfileBoostInitiate.Refresh()
            Else
                ' The required order is boost initiate, then float, then boost, each no higher
                ' than the next. For example, initiate 12.8, float 13.8 and boost 14.4 pass, while
                ' float 14.6 with boost 14.4 is refused.
                If CustomProfileBoostInitiate.Value > CustomProfileFloat.Value Then
                    MsgBox("Float Value cannot be lower than Boost Initiate Value", MsgBoxStyle.Exclamation, "Invalid Value")
                    Exit Sub
                End If
                If CustomProfileFloat.Value > CustomProfileBoost.Value Then
                    MsgBox("Float Value cannot be higher than Boost Value", MsgBoxStyle.Exclamation, "Invalid Value")
                    Exit Sub
                End If
                ' Float and boost must lie on the same side of 17. For example, float 13.8 with
                ' boost 28.8 is refused. A value of exactly 17 passes both checks.
                If CustomProfileFloat.Value < 17 And CustomProfileBoost.Value > 17 Then
                    MsgBox("Conflict in Charge Voltages" & Environment.NewLine & "Check Float and Boost Settings", MsgBoxStyle.Exclamation, "Invalid Profile")
                    Exit Sub
                End If
                If CustomProfileFloat.Value > 17 And CustomProfileBoost.Value < 17 Then
                    MsgBox("Conflict in Charge Voltages" & Environment.NewLine & "Check Float and Boost Settings", MsgBoxStyle.Exclamation, "Invalid Profile")
                    Exit Sub
                End If
            End If

        End If


        Dim profiletoinclude As String

        profiletoinclude = "USER@" & CustomProfileName.Text & "@" & Str(CustomProfileFloat.Value * 10) & "@" & Str(CustomProfileBoost.Value * 10) & "@" & Str(CustomProfileBoostInitiate.Value * 10) & "@" & Str(CustomProfileBoostTimer.Value) & "@" & Str(CustomProfileLow.Value * 10) & "@" & Str(CustomProfileHigh.Value * 10) & "@" & Str(CustomProfileCellCount.Value)

        'save the profile list
        Try
            ' The profile is always appended as a new line, so saving a loaded or same-named
            ' profile adds another entry rather than replacing the old one.
            System.IO.File.AppendAllText(appPath & "\CustomProfiles.txt", profiletoinclude & Environment.NewLine)
            refresh_profile_list()
            CustomProfileList.SelectedIndex = CustomProfileList.Items.Count - 1
            CustomProfileList.Enabled = True
        Catch ex As Exception
            'an error has occurred
            MsgBox("Failed to Save Profile", MsgBoxStyle.Exclamation, "Custom Profile Creation")
        End Try


    End Sub

    Private Sub CustomProfileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomProfileList.SelectedIndexChanged

        If CustomProfileList.SelectedIndex > -1 Then
            ' The list position indexes the standardprofile_ arrays directly, so those arrays must
            ' hold entries in the same order as the list items. Stored tenths are divided by 10
            ' for display, while the timer and cell count are used as stored.
            CustomProfileName.Text = standardprofile_name(CustomProfileList.SelectedIndex)
            CustomProfileFloat.Value = standardprofile_float(CustomProfileList.SelectedIndex) / 10
            CustomProfileBoost.Value = standardprofile_boost(CustomProfileList.SelectedIndex) / 10
            CustomProfileBoostInitiate.Value = standardprofile_boostinititate(CustomProfileList.SelectedIndex) / 10
            CustomProfileBoostTimer.Value = standardprofile_boostextension(CustomProfileList.SelectedIndex)
            CustomProfileLow.Value = standardprofile_low(CustomProfileList.SelectedIndex) / 10
            CustomProfileHigh.Value = standardprofile_high(CustomProfileList.SelectedIndex) / 10
            CustomProfileCellCount.Value = standardprofile_cellcount(CustomProfileList.SelectedIndex)

            ' A zero boost ticks CustomProfileBoostDisabled and locks the three boost controls for
            ' every login. A non-zero boost unlocks them only for levels 1 or 2. For other logins
            ' they keep whatever state environment_login or an earlier selection left.
            If CustomProfileBoost.Value = 0 Then
                CustomProfileBoostDisabled.Checked = True
                CustomProfileBoost.Enabled = False
                CustomProfileBoostInitiate.Enabled = False
                CustomProfileBoostTimer.Enabled = False
            Else
                If userloginlevel(1) = True Or userloginlevel(2) = True Then
                    CustomProfileBoostDisabled.Checked = False
                    CustomProfileBoost.Enabled = True
                    CustomProfileBoostInitiate.Enabled = True
                    CustomProfileBoostTimer.Enabled = True
                End If
            End If

        End If

    End Sub

End Class
