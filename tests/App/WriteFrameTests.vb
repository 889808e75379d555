Public Class WriteFrameTests
    <Fact>
    Public Sub WriteFrames_LengthAndRangeFollowTheQuantity()
        Program.Start()
        Dim wrong = Program.Run(Function()
                                    Dim frames As New List(Of Integer)
                                    For flag = 50 To 71
                                        Program.Home.SDR_Set_150P(flag)
                                        Dim fc = Program.Home.CompMsgOut(1), qty = Program.Home.CompMsgOut(5)
                                        ' Registers run 0-28 from the start address; EEPROM bytes run 0-255 from the function byte.
                                        Dim last = If(fc = &H10, Program.Home.CompMsgOut(3) + qty - 1, fc + 2 * qty - 1)
                                        If Program.Home.MsgOutLength <> 6 + 2 * qty OrElse last > If(fc = &H10, 28, 255) OrElse (fc <> &H10 AndAlso fc <= 28) Then frames.Add(flag)
                                    Next
                                    Return frames
                                End Function)
        Assert.Empty(wrong)
    End Sub

    <Fact>
    Public Sub WriteFrames_SendSharedBytesBackAsRead()
        ' Register 16 holds the cell count (profile write, sdr 50) and the input action (settings
        ' write, sdr 51); EEPROM 211 holds part 2 of the batch number (sdr 71) beside the
        ' master/slave byte (sdr 66). Each write sends the other field's byte as last read.
        Program.Start()
        Dim sent = Program.Run(Function()
                                   Dim home = Program.Home
                                   home.HOLDING_REGISTERS(16, 1) = 12
                                   home.HOLDING_REGISTERS(16, 2) = 88
                                   home.EEPROM(211) = 1
                                   home.user_profile_cell = 6
                                   home.user_input_setting = 3
                                   home.user_master_slave_status = 88
                                   Dim bytes As New List(Of Integer)
                                   home.SDR_Set_150P(50)
                                   bytes.AddRange({home.CompMsgOut(18), home.CompMsgOut(19)})
                                   home.SDR_Set_150P(51)
                                   bytes.AddRange({home.CompMsgOut(6), home.CompMsgOut(7)})
                                   home.SDR_Set_150P(66)
                                   bytes.AddRange({home.CompMsgOut(1), home.CompMsgOut(6), home.CompMsgOut(7)})
                                   Return bytes.ToArray()
                               End Function)
        Assert.Equal({6, 88, 12, 3, 211, 1, 88}, sent)
    End Sub
End Class
