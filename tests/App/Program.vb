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
End Class
