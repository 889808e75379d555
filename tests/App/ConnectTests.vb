Imports System.Reflection

Public Class ConnectTests
    <Fact>
    Public Sub ScanAndConnect_ReadsTheChargersSettings()
        Program.Start()
        ' Both byte arrays come from Program.Charger before connecting, so the display can be
        ' checked against them afterwards.
        Dim r = Program.Charger({100, 3, 0, 10, 0, 10}, 20)          ' R10-R19 as the charger holds them
        Dim name = Program.Charger({100, 3, &HA5, 235, 0, 10}, 20)   ' splash text
        ' A TextChanged handler on the status label records each progress text, so the pattern
        ' check below sees every step and not only the last one.
        Dim progress As New List(Of String)
        Program.Run(Sub()
                        Dim status = Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Form2.formstatus
                        AddHandler status.TextChanged, Sub() progress.Add(status.Text)
                    End Sub)
        Program.Connect()
        ' The status names slave address 100, which is byte 0 of every request frame these tests
        ' use.
        Assert.Equal("Connected to Charger at 100", Program.Run(Function() Program.Home.Messagebox_ConnectionStatus.Text))
        Assert.NotEmpty(progress)
        ' Every progress text must read "Reading n of 21" with n from 0 to 21: the alternation
        ' takes 0-9, 10-19 and 20-21.
        Assert.All(progress, Sub(text) Assert.Matches("^Reading ([0-9]|1[0-9]|2[01]) of 21$", text))

        Dim shown = Program.Run(Function() New Object() {
            Program.Home.ActiveFloat.Text, Program.Home.ActiveBoost.Text, Program.Home.ActiveLow.Text,
            Program.Home.ActiveHigh.Text, Program.Home.ActiveCellCount.Text, Program.Home.NewILimit.Value,
            Program.Home.NewBatteryCheck.Value, Program.Home.NewAutoBoost.Value, Program.Home.newchargersplashscreen.Text})
        ' Register i sits at offsets 2i-20 and 2i-19 of the block read from 10, high byte first,
        ' and is shown in tenths: for i = 10 with bytes 1 and 14, (1*256+14)/10 gives "27.0".
        Dim tenths = Function(i As Integer) Format((r(2 * i - 20) * 256 + r(2 * i - 19)) / 10, "0.0")
        ' Cell count is the byte at offset 12 alone, the current limit is offset 15 over ten, the
        ' battery check value joins offsets 16 and 17 high byte first, auto boost is offset 18
        ' alone, and the splash text keeps only the bytes from 32 to 127 of the EEPROM read.
        Assert.Equal(New Object() {tenths(10), tenths(11), tenths(14), tenths(15), r(12).ToString, CDec(r(15)) / 10,
                                   CDec(r(16) * 256 + r(17)), CDec(r(18)), Text.Encoding.ASCII.GetString(name.Where(Function(c) c > 31 AndAlso c < 128).ToArray)}, shown)
    End Sub

    ' The rules under every exchange, on a Home of its own: its private reply buffers are reached
    ' by name.
    Private Shared Function Exchange(ByVal home As Home, ByVal sent As Byte(), ByVal reply As Byte(), ByVal validate As Action) As Boolean
        ' The request goes both into the public CompMsgOut and, by reflection, into the private
        ' MsgOut, so a validator that reads either one sees the same request.
        For i As Integer = 0 To sent.Length - 1
            home.CompMsgOut(i) = sent(i)
        Next
        Array.Copy(sent, DirectCast(GetType(Home).GetField("MsgOut", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(home), Byte()), sent.Length)
        Dim received = DirectCast(GetType(Home).GetField("MsgIn", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(home), Byte())
        ' MsgIn is cleared first so that bytes left by a longer earlier reply stay zero;
        ' MsgInLength then holds this reply's own length, which is 0 for an empty reply.
        Array.Clear(received, 0, received.Length)
        Array.Copy(reply, received, reply.Length)
        home.MsgInLength = reply.Length
        validate()
        ' validate is an Action, so its verdict is read back from the private messagereplystate
        ' field.
        Return CBool(GetType(Home).GetField("messagereplystate", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(home))
    End Function

    <Fact>
    Public Sub ReadReply_GoodOnlyWithTheRequestsHeaderAndFullLength()
        Dim home As Home = Program.Run(Function() New Home())
        ' This is a read of 4 registers from address 16 at slave 100; the good reply echoes the
        ' 6-byte request and adds 8 data bytes, 14 bytes in all.
        Dim request As Byte() = {100, 3, 0, 16, 0, 4}
        Dim reply = request.Concat(Enumerable.Range(1, 8).Select(Function(i) CByte(i))).ToArray()
        ' bad(i) flips the low bit of byte i only, e.g. bad(1) turns function code 3 into 2.
        Dim bad = Function(index As Integer) reply.Select(Function(b, i) If(i = index, CByte(b Xor 1), b)).ToArray()
        Assert.True(Exchange(home, request, reply, AddressOf home.registorread_validate))
        ' Thirteen bytes (one short), fifteen bytes (one extra) and an empty reply must each fail.
        Assert.False(Exchange(home, request, reply.Take(13).ToArray(), AddressOf home.registorread_validate))
        Assert.False(Exchange(home, request, reply.Concat({CByte(0)}).ToArray(), AddressOf home.registorread_validate))
        Assert.False(Exchange(home, request, {}, AddressOf home.registorread_validate))
        For i As Integer = 0 To 3   ' address, function code, start address
            Assert.False(Exchange(home, request, bad(i), AddressOf home.registorread_validate))
        Next
        Program.Run(Sub() home.Dispose())
    End Sub

    ' A write counts as done only when the reply is the request's 6-byte header: with no reply the
    ' write stays pending and is sent again.
    <Fact>
    Public Sub WriteReply_GoodOnlyWhenItEchoesTheHeader()
        Dim home As Home = Program.Run(Function() New Home())
        ' This is a write of 2 registers from address 24 carrying 4 data bytes; only the first 6
        ' bytes are expected back.
        Dim request As Byte() = {100, 16, 0, 24, 0, 2, 85, 0, 0, 12}
        Assert.True(Exchange(home, request, request.Take(6).ToArray(), AddressOf home.registormultiplewrite_validate))
        Assert.False(Exchange(home, request, {}, AddressOf home.registormultiplewrite_validate))
        ' Each of the six header bytes is flipped in turn, and a single flipped bit in any of them
        ' must fail.
        For i As Integer = 0 To 5
            Dim echo = request.Take(6).ToArray()
            echo(i) = CByte(echo(i) Xor 1)
            Assert.False(Exchange(home, request, echo, AddressOf home.registormultiplewrite_validate))
        Next
        Program.Run(Sub() home.Dispose())
    End Sub

    ' Flags 0-20 are the 21 reads of a connect: each is a well-formed read, and together they
    ' fetch every register and EEPROM byte that the display decodes (Home.10.vb).
    <Fact>
    Public Sub InitialReads_FetchEverythingTheDisplayDecodes()
        Dim home As Home = Program.Run(Function() New Home())
        ' The slave address set here must come back as byte 0 of every frame.
        home.slaveaddress = 100
        Dim registers As New HashSet(Of Integer)
        Dim eeprom As New HashSet(Of Integer)
        For flag As Integer = 0 To 20
            home.SDR_Set_150P(flag)
            Dim frame = home.CompMsgOut.Take(6).ToArray()
            Assert.Equal(6, home.MsgOutLength)
            Assert.Equal(New Integer() {100, 3, 0}, New Integer() {frame(0), frame(1), frame(4)})
            Assert.InRange(frame(5), 1, 10)
            ' A start-address high byte of 0 marks a register read, which must end by register 28
            ' (start plus count at most 29). &HA5 marks an EEPROM read, where each count unit
            ' covers two bytes, so a count of 10 from 235 covers bytes 235-254.
            If frame(2) = 0 Then
                Assert.InRange(frame(3) + frame(5), 1, 29)
                registers.UnionWith(Enumerable.Range(frame(3), frame(5)))
            Else
                Assert.Equal(&HA5, frame(2))
                Assert.InRange(frame(3) + 2 * frame(5), 1, 256)
                eeprom.UnionWith(Enumerable.Range(frame(3), 2 * frame(5)))
            End If
        Next
        Program.Run(Sub() home.Dispose())
        ' The register reads must cover 0-23 and 26-28; nothing here requires 24 or 25.
        Assert.Superset(New HashSet(Of Integer)(Enumerable.Range(0, 24).Concat({26, 27, 28})), registers)
        ' The EEPROM bytes that must be covered are 29-43, 45-48, 50-52 and 54-61, then runs of
        ' three from 70 spaced four apart up to 94-96, then 98-99, 210-213 and 215-255.
        Dim decoded = Enumerable.Range(29, 15).Concat(Enumerable.Range(45, 4)).Concat(Enumerable.Range(50, 3)) _
            .Concat(Enumerable.Range(54, 8)).Concat({70, 71, 72, 74, 75, 76, 78, 79, 80, 82, 83, 84, 86, 87, 88}) _
            .Concat({90, 91, 92, 94, 95, 96, 98, 99}).Concat(Enumerable.Range(210, 4)).Concat(Enumerable.Range(215, 41))
        Assert.Superset(New HashSet(Of Integer)(decoded), eeprom)
    End Sub
End Class
