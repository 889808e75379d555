Public Class FirmwareTests
    <Fact>
    Public Sub UpdateFirmwareMenu_OpensTheFirmwarePanel()
        Program.Start()
        Dim shown = Program.Run(Function()
                                    Program.Home.UpdateFirmwareToolStripMenuItem.PerformClick()
                                    Return Program.Home.Panel_FirmwareUpload.Visible AndAlso Not Program.Home.Panel_ChargerDisconnected.Visible
                                End Function)
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub WizardFileFilters_NameOnlyPatterns()
        Dim filters As String() = Program.Run(Function()
                                      Dim wizard As New Form5()
                                      Return New String() {wizard.openhex.Filter, wizard.openpro.Filter}
                                  End Function)
        For Each filter As String In filters
            Dim parts = filter.Split("|"c)
            Assert.Equal(0, parts.Length Mod 2)
            Assert.All(parts.Where(Function(p, i) i Mod 2 = 1), Sub(pattern) Assert.Matches("^\*\.[a-z*]+$", pattern))
        Next
    End Sub
End Class
