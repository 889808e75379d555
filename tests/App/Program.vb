Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms the way the program does: on one thread with a message loop, because
''' the forms' default instances and timers belong to the thread that made them. Each start makes a
''' new Home through the program's own My.Application in a fresh working folder holding the data
''' files that ship beside the program.
''' </summary>
Public NotInheritable Class Program
    Private Shared ReadOnly marshal As Control
    Private Shared starts As Integer

    Shared Sub New()
        ' The thread uses locals only: touching this class's fields would wait for this constructor.
        Dim ready As New ManualResetEvent(False)
        Dim loop_control As Control = Nothing
        Dim ui As New Thread(Sub()
                                 loop_control = New Control()
                                 Dim handle As IntPtr = loop_control.Handle
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ready.WaitOne()
        marshal = loop_control
    End Sub

    ''' <summary>Runs the action on the forms' thread and returns what it returns.</summary>
    Public Shared Function Run(Of T)(ByVal action As Func(Of T)) As T
        Return DirectCast(marshal.Invoke(action), T)
    End Function

    Public Shared Sub Run(ByVal action As Action)
        marshal.Invoke(action)
    End Sub

    ''' <summary>Waits, with the forms' message loop running, until the condition holds.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until Run(condition)
            If Now > deadline Then Return False
            Thread.Sleep(50)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Starts the program in a new working folder: the old Home is closed, My.Application creates
    ''' the main form and it is shown, which runs its Load. Returns the working folder.
    ''' </summary>
    Public Shared Function Start(Optional ByVal prepare As Action(Of String) = Nothing) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sntl-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In {"Profiles.txt", "CustomProfiles.txt", "factory.pro", "defaults.pro", "setups.pro"}
            File.Copy(Path.Combine(Path.GetDirectoryName(GetType(Program).Assembly.Location), name), Path.Combine(folder, name))
        Next
        If prepare IsNot Nothing Then prepare(folder)
        ' A Home from an earlier start keeps its port open: its polling is stopped and its exchanges
        ' in progress finished first, or it would read the replies meant for the new one.
        Dim old As Home = Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.m_Home)
        If old IsNot Nothing Then
            Run(Sub() old.ScanTimer.Stop())
            WaitFor(Function() Not (old.MainCommunications.IsBusy OrElse old.InitialConnections.IsBusy OrElse old.ISP.IsBusy))
        End If
        Run(Sub()
                starts += 1
                Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home = Nothing
                Directory.SetCurrentDirectory(folder)
                Dim app As New Global.SNTL150P_Interface_Suite.My.MyApplication()
                GetType(Global.SNTL150P_Interface_Suite.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
                Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home.Show()
            End Sub)
        Return folder
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs (message boxes, file or folder dialogs) in turn with the given
    ''' results, as a user would: OK presses the dialog's default button, since under Mono a file
    ''' dialog returns OK only through its Open/Save button. Returns the titles of the dialogs
    ''' answered so far. Dialogs not come by the next start are no longer awaited, so they can't be
    ''' answered in a later test.
    ''' </summary>
    Public Shared Function Answer(ByVal ParamArray results As DialogResult()) As Func(Of String())
        Dim answered As New List(Of Form)
        Dim startedAt As Integer = starts
        Dim watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   If starts <> startedAt Then watch.Stop() : Return
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso Not answered.Contains(open) Then
                                           Dim result = results(answered.Count)
                                           answered.Add(open)
                                           If answered.Count = results.Length Then watch.Stop()
                                           If result = DialogResult.OK AndAlso open.AcceptButton IsNot Nothing Then
                                               ' Pressed after this tick, so a dialog the press opens is answered too.
                                               Dim accept = open.AcceptButton
                                               open.BeginInvoke(Sub() accept.PerformClick())
                                           Else
                                               open.DialogResult = result
                                           End If
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Run(Sub() watch.Start())
        Return Function() Run(Function() answered.Select(Function(f) f.Text).ToArray)
    End Function

    ''' <summary>The stand-in charger's port: CHARGER_PORT, else /dev/ttyUSB0.</summary>
    Public Shared ReadOnly Property ChargerPort As String = If(Environment.GetEnvironmentVariable("CHARGER_PORT"), "/dev/ttyUSB0")

    ''' <summary>
    ''' Connects to the stand-in charger as a user does: picks its port (ChargerPort) in the
    ''' Settings panel, presses Scan And Connect and waits for the 21 reads.
    ''' </summary>
    Public Shared Sub Connect()
        Dim port As String = ChargerPort
        Run(Sub()
                Home.SystemCOMChannel.SelectedItem = port
                Home.ScanNetwork.PerformClick()
            End Sub)
        Assert.True(WaitFor(Function() Home.program_state > 0 AndAlso Not Home.initial_sdr_connections, 60), "no charger answered on " & port)
    End Sub

    ''' <summary>
    ''' Switches the stand-in charger off and on (as stubs/charger-line.sh power-cycle does) and
    ''' waits until it has taken the signal: it then waits in its bootloader, answering no frame.
    ''' </summary>
    Public Shared Sub PowerCycleCharger()
        Dim signal As String = Path.Combine(If(Environment.GetEnvironmentVariable("CHARGER_RUN_DIR"), "/tmp/charger-line"), "power-cycle")
        File.WriteAllText(signal, "")
        Assert.True(WaitFor(Function() Not File.Exists(signal)), "the charger was not switched off and on")
    End Sub

    Public Shared ReadOnly Property Home As Home
        Get
            Return Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home)
        End Get
    End Property

    ''' <summary>Logs in as a user does: types the code in the Settings panel and presses Log In.</summary>
    Public Shared Sub LogIn(ByVal code As String)
        Run(Sub()
                Home.loginattemptcode.Text = code
                Home.Application_login.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Sends one frame to the stand-in charger straight over its line (CHARGER_PORT), framed as the
    ''' program frames its requests, checks that the reply echoes the 6-byte header and returns the
    ''' data bytes after it: what the charger holds, seen without the program. Only while the
    ''' program sends nothing (before it connects, or paused and idle). A reply lost to the last
    ''' round of an earlier test's Home, still finishing on the line, is asked for again.
    ''' </summary>
    Public Shared Function Charger(ByVal frame As Byte(), Optional ByVal dataBytes As Integer = 0) As Byte()
        Dim port As String = ChargerPort
        Dim reply(5 + dataBytes) As Byte
        For attempt As Integer = 1 To 3
            Using line As New IO.Ports.SerialPort(port, 1200)
                line.ReadTimeout = 1000
                line.Open()
                line.DiscardInBuffer()
                line.Write(frame, 0, frame.Length)
                Try
                    For i As Integer = 0 To reply.Length - 1
                        reply(i) = CByte(line.ReadByte())
                    Next
                    If reply.Take(6).SequenceEqual(frame.Take(6)) Then Exit For
                Catch ex As TimeoutException When attempt < 3
                End Try
            End Using
            Threading.Thread.Sleep(1000)
        Next
        Assert.Equal(frame.Take(6), reply.Take(6))
        Return reply.Skip(6).ToArray()
    End Function

    ''' <summary>Pauses the connected program (Communication panel, Pause) and waits until it is idle.</summary>
    Public Shared Sub PauseAndWait()
        Run(Sub()
                Home.Panel_Communication.PerformClick()
                Home.Communication_Pause.PerformClick()
            End Sub)
        Assert.True(WaitFor(Function() Home.program_paused AndAlso Not Home.MainCommunications.IsBusy))
    End Sub

    ''' <summary>
    ''' Presses Disconnect on the Communication panel between two exchanges. Closing the port while
    ''' a reply is on its way leaves that reply on the line, where it spoils the next scan.
    ''' </summary>
    Public Shared Sub Disconnect()
        Run(Sub() Home.Panel_Communication.PerformClick())
        Assert.True(WaitFor(Function()
                                If Home.MainCommunications.IsBusy Then Return False
                                Home.Communication_Disconnect.PerformClick()
                                Return True
                            End Function))
    End Sub

    ''' <summary>
    ''' Chooses a file in the next file dialog as a user does: types its full path into the
    ''' dialog's file-name box and presses Open.
    ''' </summary>
    Public Shared Sub ChooseFile(ByVal file As String)
        Dim watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If Not open.Modal Then Continue For
                                       Dim parts = Descendants(open).ToArray()
                                       Dim name = parts.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                       Dim button = parts.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
                                       If name Is Nothing OrElse button Is Nothing Then Continue For
                                       watch.Stop()
                                       name.Text = file
                                       button.PerformClick()
                                       Exit For
                                   Next
                               End Sub
        Run(Sub() watch.Start())
    End Sub

    Private Shared Iterator Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each inner In Descendants(child)
                Yield inner
            Next
        Next
    End Function

    ''' <summary>
    ''' Keeps what the stand-in charger stores across a test that changes it: its settings
    ''' (registers 10-23) and EEPROM are read over the line now, before Connect, and written back
    ''' on Dispose, once the program has started again. The charger is then sent to state 0, from
    ''' which it starts again as after power-on.
    ''' </summary>
    Public Shared Function KeepCharger() As IDisposable
        Return New ChargerMemory()
    End Function

    Private NotInheritable Class ChargerMemory
        Implements IDisposable
        Private ReadOnly registers As Byte() = Charger({100, 3, 0, 10, 0, 14}, 28)
        Private ReadOnly eeprom As New List(Of Byte)

        Public Sub New()
            For at = 0 To 240 Step 16
                eeprom.AddRange(Charger({100, 3, &HA5, CByte(at), 0, 8}, 16))
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Start()
            Charger(New Byte() {100, &H10, 0, 10, 0, 14}.Concat(registers).ToArray())
            Charger({100, &H10, 0, 24, 0, 2, &H55, 0, 0, 0})
            ' An EEPROM write names its first address in the function byte (above 28); the last
            ' block is moved back to end at address 255.
            For at = 29 To 253 Step 16
                Dim first = Math.Min(at, 240)
                Charger(New Byte() {100, CByte(first), 0, 0, 0, 8}.Concat(eeprom.Skip(first).Take(16)).ToArray())
            Next
        End Sub
    End Class
End Class
