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
        Run(Sub()
                Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home = Nothing
                Directory.SetCurrentDirectory(folder)
                Dim app As New Global.SNTL150P_Interface_Suite.My.MyApplication()
                GetType(Global.SNTL150P_Interface_Suite.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
                Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home.Show()
            End Sub)
        Return folder
    End Function

    ''' <summary>
    ''' Answers the next modal dialog (a message box, a file or folder dialog) with the given result,
    ''' as a user would, and returns the text of the form that was answered.
    ''' </summary>
    Public Shared Function Answer(ByVal result As DialogResult) As Func(Of String)
        Dim answered As String = Nothing
        Dim watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           watch.Stop()
                                           answered = open.Text
                                           open.DialogResult = result
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Run(Sub() watch.Start())
        Return Function() answered
    End Function

    ''' <summary>
    ''' Connects to the stand-in charger as a user does: picks its port (CHARGER_PORT, else
    ''' /dev/ttyUSB0) in the Settings panel, presses Scan And Connect and waits for the 21 reads.
    ''' </summary>
    Public Shared Sub Connect()
        Dim port As String = If(Environment.GetEnvironmentVariable("CHARGER_PORT"), "/dev/ttyUSB0")
        Run(Sub()
                Home.SystemCOMChannel.SelectedItem = port
                Home.ScanNetwork.PerformClick()
            End Sub)
        Assert.True(WaitFor(Function() Home.program_state > 0 AndAlso Not Home.initial_sdr_connections, 60), "no charger answered on " & port)
    End Sub

    Public Shared ReadOnly Property Home As Home
        Get
            Return Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.Home)
        End Get
    End Property

    ''' <summary>Logs in as a user does: the passkey typed in the Settings panel, then Log In.</summary>
    Public Shared Sub Login(ByVal passkey As String)
        Run(Sub()
                Home.loginattemptcode.Text = passkey
                Home.Application_login.PerformClick()
            End Sub)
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
    ''' Starts the program again (Start) once the Home running now has gone quiet on the line: its
    ''' scan timer is stopped and the exchanges in progress are finished. Until then the old Home,
    ''' which keeps its port open, can read a reply meant for the new one.
    ''' </summary>
    Public Shared Function StartAgain() As String
        Dim old As Home = Run(Function() Global.SNTL150P_Interface_Suite.My.MyProject.Forms.m_Home)
        If old IsNot Nothing Then
            Run(Sub() old.ScanTimer.Stop())
            WaitFor(Function() Not (old.MainCommunications.IsBusy OrElse old.InitialConnections.IsBusy OrElse old.ISP.IsBusy))
        End If
        Return Start()
    End Function

    ''' <summary>
    ''' Keeps what the stand-in charger stores across a test that changes it: its settings
    ''' (registers 10-23) and EEPROM are read over the line now, before Connect, and written back
    ''' on Dispose, once the program has started again (StartAgain). The charger is then sent to
    ''' state 0, from which it starts again as after power-on.
    ''' </summary>
    Public Shared Function KeepCharger() As IDisposable
        Return New ChargerMemory()
    End Function

    Private NotInheritable Class ChargerMemory
        Implements IDisposable
        Private ReadOnly registers(27) As Byte
        Private ReadOnly eeprom(255) As Byte

        Public Sub New()
            Using line = OpenLine()
                Array.Copy(Exchange(line, {100, 3, 0, 10, 0, 14}, 34), 6, registers, 0, 28)
                For at = 0 To 240 Step 16
                    Array.Copy(Exchange(line, {100, 3, &HA5, CByte(at), 0, 8}, 22), 6, eeprom, at, 16)
                Next
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            StartAgain()
            Using line = OpenLine()
                Exchange(line, New Byte() {100, &H10, 0, 10, 0, 14}.Concat(registers).ToArray(), 6)
                Exchange(line, New Byte() {100, &H10, 0, 24, 0, 2, &H55, 0, 0, 0}, 6)
                ' An EEPROM write names its first address in the function byte (above 28).
                Dim at = 29
                Do While at < 256
                    Dim count = Math.Min(16, 256 - at)
                    If count Mod 2 = 1 Then at -= 1 : count += 1
                    Exchange(line, New Byte() {100, CByte(at), 0, 0, 0, CByte(count \ 2)}.Concat(eeprom.Skip(at).Take(count)).ToArray(), 6)
                    at += count
                Loop
            End Using
        End Sub

        Private Shared Function OpenLine() As IO.Ports.SerialPort
            Dim line As New IO.Ports.SerialPort(If(Environment.GetEnvironmentVariable("CHARGER_PORT"), "/dev/ttyUSB0"), 1200) With {.ReadTimeout = 300}
            line.Open()
            Return line
        End Function

        ''' <summary>Sends a frame until a reply of the given length echoing its header comes back.</summary>
        Private Shared Function Exchange(ByVal line As IO.Ports.SerialPort, ByVal frame As Byte(), ByVal length As Integer) As Byte()
            For attempt = 1 To 10
                line.DiscardInBuffer()
                line.Write(frame, 0, frame.Length)
                Dim reply As New List(Of Byte)
                Try
                    Do While reply.Count < length
                        reply.Add(CByte(line.ReadByte()))
                    Loop
                Catch ex As TimeoutException
                End Try
                If reply.Count = length AndAlso reply.Take(4).SequenceEqual(frame.Take(4)) Then Return reply.ToArray()
            Next
            Throw New IOException("the charger did not answer " & String.Join(" ", frame.Take(6)))
        End Function
    End Class
End Class
