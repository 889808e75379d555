''' <summary>
''' Polls on a timer to show the progress of a long device operation chosen by flags on Home. Each
''' tick takes the first flag that is set (initial read, full setup or EEPROM erase), reads the
''' current count, and fills the progress bar and status text; erase mode also issues the next erase
''' step itself.
''' </summary>
Public Class Form2
    Dim _150P As New SDR150P
    Private Sub formcancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles formcancel.Click
        Me.Close()
        Home.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Home.program_state > 0 Then
            If Home.initial_sdr_connections = True Then
                Me.update_form_progress("Reading " + _150P.SDR_150P_CheckInitialStatus.ToString + " of " + Home.read_all_settings_connection.ToString, 0, Home.read_all_settings_connection, _150P.SDR_150P_CheckInitialStatus)
            ElseIf Home.ccl_stock_setup = True Then
                Me.update_form_progress("Updating " + _150P.SDR_150P_CheckFullSetupStatus.ToString + " of " + Home.write_all_settings_maximum.ToString, 0, Home.write_all_settings_maximum, _150P.SDR_150P_CheckFullSetupStatus)
            ElseIf Home.erase_all_eeprom = True Then
                Me.update_form_progress("Erasing EEPROM " + Home.erase_all_eeprom_progress.ToString + " of " + Home.erase_all_eeprom_maximum.ToString, 0, Home.erase_all_eeprom_maximum, Home.erase_all_eeprom_progress)
                ' An erase step is sent only while Home.SDR(&H5D) is False, so each tick sends at
                ' most one request until progress reaches the maximum.
                If Home.SDR(&H5D) = False Then
                    If Home.erase_all_eeprom_progress < Home.erase_all_eeprom_maximum Then
                        Home.erase_all_eeprom_progress += 1
                        _150P.SDR_150P_Erase_eeprom()
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub update_form_progress(ByVal text As String, ByVal minimum As Integer, ByVal maximum As Integer, ByVal value As Integer)
        formprogress.Minimum() = minimum
        formprogress.Maximum = maximum
        ' Minimum and Maximum are set first, so a value between them is applied, while one outside
        ' them is skipped and the bar keeps its old value.
        If value >= minimum And value <= maximum Then
            formprogress.Value = value
        End If
        formstatus.Text = text
    End Sub
End Class
