''' <summary>
''' Checks the Serial Data panel's two grids after a real connection. It first waits until each grid
''' shows the value the program read, and until those values are no longer 65535 or 255. It then
''' presses the scroll buttons and compares the first row each grid shows. The Try starts only after
''' Connect succeeds.
''' </summary>
Public Class RawDataTests
    <Fact>
    Public Sub RawDataGrids_FilledOnConnect_ScrollButtonsSetTheFirstRowShown()
        Program.Start()
        Dim home = Program.Home
        Program.LogIn(Settings.passkey3)
        Program.Connect()
        Try
            Program.Run(Sub() home.Panel_SerialData.PerformClick())
            ' Volts (register 40001) and the first boost-history byte (EEPROM 29), as read from the charger.
            Assert.True(Program.WaitFor(Function() CStr(home.registerdata.Item(1, 0).Value) = home.HOLDING_REGISTERS(0, 0).ToString AndAlso home.HOLDING_REGISTERS(0, 0) <> 65535 AndAlso
                                                   CStr(home.eepromdata.Item(1, 29).Value) = home.EEPROM(29).ToString AndAlso home.EEPROM(29) <> 255))
            Dim rows = Program.Run(Function()
                                       home.register_view_to_bottom.PerformClick()
                                       home.register_view_scroll_up.PerformClick()
                                       home.EEPROM_To_Bottom.PerformClick()
                                       Return {home.registerdata.FirstDisplayedScrollingRowIndex, home.eepromdata.FirstDisplayedScrollingRowIndex}
                                   End Function)
            Assert.Equal({27, 255}, rows)
        Finally
            ' This runs even when an assertion fails, so no reply is left on the line to spoil the
            ' next test's scan.
            Program.Disconnect()
        End Try
    End Sub
End Class
