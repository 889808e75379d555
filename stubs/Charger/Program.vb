' Stand-in for the charger at the far end of the program's serial line.
'
' Opens one end of a pseudo-terminal pair (made by stubs/charger-line.sh with socat; the program
' opens the other end as a serial port) and answers the program's frames the way its code checks
' them (the program's Home.6.vb): a read reply echoes the 6-byte request header
' and carries 2 * qty data bytes, high byte first; a write reply is the 6-byte header echoed.
' Frames have no CRC. Only frames for this charger's address are answered. After a reset command
' (new state 12) or a power cycle, a bootloader answers each Intel HEX line with "x" until the
' end-of-file record, then the charger starts again; with no HEX line within the boot window the
' charger starts on its own. The charger itself is in ChargerModel.vb.
'
' Usage: mono ChargerStandIn.exe PORT [--address N] [--boot-window SECONDS]
'                                     [--power-cycle-file PATH] [--quiet]
' A pty refuses the modem ioctls that SerialPort.Open uses: run with
' LD_PRELOAD=stubs/Line/build/libptyioctl.so (stubs/charger-line.sh does).
' Touching the power-cycle file switches the charger off and on (it then starts in the bootloader).
Imports System.Diagnostics
Imports System.IO.Ports

Module Program
    Function Main(args As String()) As Integer
        Dim portName As String = Nothing
        Dim address As Integer = 100
        Dim bootWindow As Double = 3.0
        Dim powerCycleFile As String = Nothing
        Dim quiet As Boolean = False
        Dim i = 0
        Try
            Do While i < args.Length
                Select Case args(i)
                    Case "--address" : i += 1 : address = Integer.Parse(args(i))
                    Case "--boot-window" : i += 1 : bootWindow = Double.Parse(args(i), Globalization.CultureInfo.InvariantCulture)
                    Case "--power-cycle-file" : i += 1 : powerCycleFile = args(i)
                    Case "--quiet" : quiet = True
                    Case Else
                        If portName IsNot Nothing OrElse args(i).StartsWith("--") Then Throw New ArgumentException(args(i))
                        portName = args(i)
                End Select
                i += 1
            Loop
            If portName Is Nothing OrElse address < 0 OrElse address > 255 Then Throw New ArgumentException("port")
        Catch ex As Exception
            Console.Error.WriteLine("usage: ChargerStandIn.exe PORT [--address N] [--boot-window SECONDS] [--power-cycle-file PATH] [--quiet]")
            Return 2
        End Try

        Dim port As New SerialPort(portName, 1200, Parity.None, 8, StopBits.One)
        port.Handshake = Handshake.None
        port.ReadTimeout = 20
        port.WriteTimeout = 1000
        Try
            port.Open()
        Catch ex As Exception
            Console.Error.WriteLine("cannot open " & portName & ": " & ex.Message &
                                    " (on a pty run with LD_PRELOAD=.../libptyioctl.so)")
            Return 1
        End Try
        port.DiscardInBuffer()   ' bytes the program sent while no charger was listening

        Dim link As New ChargerLink(port, New ChargerModel(), CByte(address), bootWindow, powerCycleFile, quiet)
        link.Log("ready on " & portName & ", address " & address)
        link.Run()
        Return 0
    End Function
End Module

''' <summary>The serial side of the charger: frames in, replies out, and the bootloader.</summary>
Public Class ChargerLink
    Private Const FrameGapSeconds As Double = 0.1   ' a partial frame older than this is dropped

    Private ReadOnly port As SerialPort
    Private ReadOnly charger As ChargerModel
    Private ReadOnly address As Byte
    Private ReadOnly bootWindow As Double
    Private ReadOnly powerCycleFile As String
    Private ReadOnly quiet As Boolean
    Private ReadOnly clock As Stopwatch = Stopwatch.StartNew()
    Private ReadOnly buffer As New List(Of Byte)
    Private lastByteAt As Double
    Private inBootloader As Boolean
    Private bootDeadline As Double
    Private hexLines As Integer
    Private hexDataBytes As Integer

    Public Sub New(port As SerialPort, charger As ChargerModel, address As Byte, bootWindow As Double,
                   powerCycleFile As String, quiet As Boolean)
        Me.port = port
        Me.charger = charger
        Me.address = address
        Me.bootWindow = bootWindow
        Me.powerCycleFile = powerCycleFile
        Me.quiet = quiet
    End Sub

    Public Sub Run()
        Dim last = clock.Elapsed.TotalSeconds
        Dim nextFileCheck = last
        Do
            Dim b = -1
            Try
                b = port.ReadByte()
            Catch ex As TimeoutException
            End Try
            Dim now = clock.Elapsed.TotalSeconds
            If b >= 0 Then
                buffer.Add(CByte(b))
                lastByteAt = now
                If inBootloader Then BootloaderByte() Else ApplicationByte()
            ElseIf buffer.Count > 0 AndAlso now - lastByteAt > FrameGapSeconds Then
                Log("dropped incomplete frame: " & Bytes(buffer.ToArray()))
                buffer.Clear()
            End If

            If inBootloader Then
                If hexLines = 0 AndAlso now >= bootDeadline Then StartApplication("no HEX line in the boot window")
            Else
                charger.Advance(Math.Min(1.0, now - last))
            End If
            last = now

            If powerCycleFile IsNot Nothing AndAlso now >= nextFileCheck Then
                nextFileCheck = now + 0.5
                If File.Exists(powerCycleFile) Then
                    File.Delete(powerCycleFile)
                    EnterBootloader("power cycle")
                End If
            End If
        Loop
    End Sub

    ''' <summary>Length of the frame at the head of the buffer, or -1 while the header is incomplete.</summary>
    Private Function FrameLength() As Integer
        If buffer.Count < 6 Then Return -1
        Dim fc = buffer(1)
        If fc = &H10 OrElse fc > 28 Then Return 6 + 2 * (buffer(4) * 256 + buffer(5))
        Return 6
    End Function

    Private Sub ApplicationByte()
        Dim length = FrameLength()
        If length < 0 OrElse buffer.Count < length Then Return
        Dim frame = buffer.GetRange(0, length).ToArray()
        buffer.RemoveRange(0, length)
        If frame(0) <> address Then
            Log("rx " & Bytes(frame) & " (not for address " & address & ")")
            Return
        End If
        Dim reply = charger.Answer(frame)
        If reply Is Nothing Then
            Log("rx " & Bytes(frame) & " -> no reply (outside the charger's registers or EEPROM)")
            Return
        End If
        port.Write(reply, 0, reply.Length)   ' one write: the program ends a reply at the first gap
        Log("rx " & Bytes(frame) & " -> tx " & Bytes(reply) & " | " & charger.Summary())
        If charger.ResetRequested Then EnterBootloader("reset command")
    End Sub

    Private Sub EnterBootloader(reason As String)
        inBootloader = True
        charger.ResetRequested = False
        bootDeadline = clock.Elapsed.TotalSeconds + bootWindow
        hexLines = 0
        hexDataBytes = 0
        buffer.Clear()
        Log("bootloader (" & reason & "), waiting " & bootWindow & " s for HEX lines")
    End Sub

    Private Sub StartApplication(reason As String)
        inBootloader = False
        buffer.Clear()
        charger.PowerOn()
        Log("application started (" & reason & ")")
    End Sub

    ''' <summary>Collects one ASCII HEX line (":" ... CR LF) and acknowledges it with "x".</summary>
    Private Sub BootloaderByte()
        If buffer(0) <> AscW(":"c) Then
            buffer.RemoveAt(0)
            Return
        End If
        If buffer(buffer.Count - 1) <> 10 Then Return
        Dim text = Encoding.ASCII.GetString(buffer.ToArray()).TrimEnd(ChrW(13), ChrW(10))
        buffer.Clear()
        Dim recordType = HexRecordType(text)
        If recordType < 0 Then
            Log("hex " & text & " -> bad record, no ack")
            Return
        End If
        port.Write(New Byte() {AscW("x"c)}, 0, 1)
        hexLines += 1
        hexDataBytes += (text.Length - 11) \ 2
        If Not quiet Then Log("hex " & text & " -> x")
        If recordType = 1 Then
            StartApplication("end-of-file record after " & hexLines & " lines, " & hexDataBytes & " data bytes")
        End If
    End Sub

    ''' <summary>The record type of a well-formed Intel HEX record (length and checksum right), else -1.</summary>
    Private Shared Function HexRecordType(text As String) As Integer
        If text.Length < 11 OrElse text(0) <> ":"c OrElse text.Length Mod 2 = 0 Then Return -1
        Dim values((text.Length - 1) \ 2 - 1) As Byte
        For i = 0 To values.Length - 1
            If Not Byte.TryParse(text.Substring(1 + 2 * i, 2), Globalization.NumberStyles.AllowHexSpecifier,
                                 Globalization.CultureInfo.InvariantCulture, values(i)) Then Return -1
        Next
        If values(0) + 5 <> values.Length Then Return -1
        Dim sum = 0
        For Each v In values
            sum += v
        Next
        If (sum And &HFF) <> 0 Then Return -1
        Return values(3)
    End Function

    Private Shared Function Bytes(values As Byte()) As String
        Return String.Join(" ", values)
    End Function

    Public Sub Log(text As String)
        If quiet AndAlso text.StartsWith("rx ") Then Return
        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
    End Sub
End Class
