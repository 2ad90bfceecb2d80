Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program under test, started once for the whole run the way it starts itself: My.Application's
''' Main on a thread of its own, which then runs the main window's message loop. Tests act on the
''' windows through Run/Eval (on that thread) and wait for results with WaitUntil, as a user would.
''' Each run starts from a fresh database made from AVEBus.sql.
''' </summary>
Public Module TheProgram

    Private ReadOnly startLock As New Object
    Private uiThread As Thread
    Private startError As Exception

    Public ReadOnly Property Folder As String
        Get
            Return Path.GetDirectoryName(GetType(VALLATO.frmMainMDI).Assembly.Location)
        End Get
    End Property

    ''' <summary>
    ''' The folder of the files a run writes and opens through the program's dialogs, emptied at the
    ''' start of a run: Mono's file dialogs open in the folder they last used and list it whole, which
    ''' takes minutes in a crowded temp folder.
    ''' </summary>
    Public ReadOnly TestFiles As String = EmptyFolder(Path.Combine(Folder, "test-files"))

    Private Function EmptyFolder(ByVal name As String) As String
        If Directory.Exists(name) Then Directory.Delete(name, True)
        Return Directory.CreateDirectory(name).FullName
    End Function

    ''' <summary>The main window, started on first use.</summary>
    Public Function Main() As VALLATO.frmMainMDI
        SyncLock startLock
            If uiThread Is Nothing Then
                File.Delete(Path.Combine(Folder, "AVEBus.mdb"))
                ' Mono's file dialogs open in the desktop folder and stop on a message box where it is missing.
                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
                ' What the program writes on its console goes to a file beside it, for reading after a run.
                Dim console As New StreamWriter(Path.Combine(Folder, "program-console.log")) With {.AutoFlush = True}
                System.Console.SetOut(console)
                System.Console.SetError(console)
                ' When the run ends, the runtime aborts the program's UI thread, which Mono's message loop
                ' takes for an error of the program and answers with Application.Exit: that closes the
                ' forms while the program is torn down and can hang the end of the run. The abort is let through.
                ' Before that the program's windows are disposed on its UI thread: left to the finalizers at
                ' the unload, Mono's forms and tool strip text boxes destroy their windows from the finalizer thread.
                AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                     AddHandler Application.ThreadException, Sub(sender, e) System.Console.WriteLine(e.Exception.GetType().FullName)
                                                                     Dim program As VALLATO.frmMainMDI = VALLATO.MyGlobalVariables.globalForm
                                                                     If program IsNot Nothing AndAlso program.IsHandleCreated Then program.BeginInvoke(New MethodInvoker(Sub() Array.ForEach(Application.OpenForms.Cast(Of Form)().Reverse().ToArray(), Sub(f) f.Dispose()))).AsyncWaitHandle.WaitOne(10000)
                                                                 End Sub
                Dim entry As MethodInfo = GetType(VALLATO.frmMainMDI).Assembly.EntryPoint
                uiThread = New Thread(Sub()
                                          Try
                                              entry.Invoke(Nothing, New Object() {New String() {}})
                                          Catch ex As Exception
                                              startError = ex
                                          End Try
                                      End Sub)
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.IsBackground = True
                uiThread.Start()
                Dim started As Date = Now
                ' Mono records the window's own thread only once its Load has ended: until then InvokeRequired
                ' is False and Invoke would run on the calling thread.
                Do Until VALLATO.MyGlobalVariables.globalForm IsNot Nothing AndAlso VALLATO.MyGlobalVariables.globalForm.IsHandleCreated _
                        AndAlso VALLATO.MyGlobalVariables.globalForm.InvokeRequired AndAlso CBool(VALLATO.MyGlobalVariables.globalForm.Invoke(Function() VALLATO.MyGlobalVariables.globalForm.details IsNot Nothing AndAlso VALLATO.MyGlobalVariables.globalForm.details.Visible))
                    If startError IsNot Nothing Then Throw New InvalidOperationException("the program did not start", startError)
                    If (Now - started).TotalSeconds > 60 Then Throw New TimeoutException("the program did not start")
                    Thread.Sleep(100)
                Loop
            End If
        End SyncLock
        Return VALLATO.MyGlobalVariables.globalForm
    End Function

    ''' <summary>Runs an action on the program's UI thread; fails when it has not ended in two minutes (a dialog nobody answers).</summary>
    Public Sub Run(ByVal action As Action)
        If Main().InvokeRequired Then Ended(Main().BeginInvoke(action)) Else action()
    End Sub

    ''' <summary>Waits for a call handed to the UI thread (on that thread itself a call runs at once).</summary>
    Private Function Ended(ByVal pending As IAsyncResult) As Object
        If Not pending.AsyncWaitHandle.WaitOne(120000) Then Throw New TimeoutException("the program's window did not answer")
        Return Main().EndInvoke(pending)
    End Function

    ''' <summary>Starts an action on the UI thread without waiting (for one that opens a modal dialog).</summary>
    Public Sub Post(ByVal action As Action)
        Main().BeginInvoke(action)
    End Sub

    Public Function Eval(Of T)(ByVal func As Func(Of T)) As T
        If Not Main().InvokeRequired Then Return func()
        Return CType(Ended(Main().BeginInvoke(func)), T)
    End Function

    ''' <summary>Waits while the program works, until the condition (read on the UI thread) holds.</summary>
    Public Function WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 10000) As Boolean
        Dim started As Date = Now
        Do
            If Eval(condition) Then Return True
            If (Now - started).TotalMilliseconds > timeoutMs Then Return False
            Thread.Sleep(100)
        Loop
    End Function

    ''' <summary>How many lines of what the program wrote on its console so far hold the text.</summary>
    Public Function TimesOnConsole(ByVal text As String) As Integer
        Using reader As New StreamReader(New FileStream(Path.Combine(Folder, "program-console.log"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd().Split(ControlChars.Lf).Count(Function(l) l.Contains(text))
        End Using
    End Function

    ''' <summary>Clicks a button the way a user does.</summary>
    Public Sub Click(ByVal button As Button)
        Run(Sub() button.PerformClick())
    End Sub

End Module

''' <summary>
''' The bus stand-in (stubs/AveBusGateway) as a process on 127.0.0.1, with what it prints.
''' </summary>
Public Class Gateway
    Implements IDisposable

    Private ReadOnly proc As Process
    Private ReadOnly outputLines As New List(Of String)
    ''' <summary>What the stand-ins of a run print, also in a file beside the program's console log.</summary>
    Private Shared ReadOnly log As New StreamWriter(Path.Combine(TheProgram.Folder, "gateway.log")) With {.AutoFlush = True}

    ''' <summary>The stand-in's build folder, with its device file.</summary>
    Public Shared ReadOnly Folder As String = Path.GetFullPath(Path.Combine(TheProgram.Folder, "..", "..", "..", "..", "..", "stubs", "AveBusGateway", "bin", "Debug", "net48"))

    Public Sub New(Optional ByVal args As String = "")
        Dim exe As String = Path.Combine(Folder, "AveBusGateway.exe")
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & args)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardInput = True
        proc = Process.Start(psi)
        AddHandler proc.OutputDataReceived, Sub(s, e)
                                                If e.Data Is Nothing Then Return
                                                SyncLock outputLines : outputLines.Add(e.Data) : End SyncLock
                                                SyncLock log : log.WriteLine(DateTime.UtcNow.ToString("HH:mm:ss.fff ") & e.Data) : End SyncLock
                                            End Sub
        proc.BeginOutputReadLine()
        ' Its own line, once it listens: a port still held by the stand-in of an earlier test would answer a probe.
        Dim started As Date = Now
        Do Until Output.Contains("listening on 127.0.0.1")
            If proc.HasExited OrElse (Now - started).TotalSeconds > 20 Then Throw New TimeoutException("the bus stand-in did not start")
            Thread.Sleep(200)
        Loop
    End Sub

    ''' <summary>What the stand-in printed so far: one line for each packet it took or sent.</summary>
    Public ReadOnly Property Output As String
        Get
            SyncLock outputLines
                Return String.Join(vbLf, outputLines)
            End SyncLock
        End Get
    End Property

    ''' <summary>Presses the program button of a device of the stand-in (a line on its standard input).</summary>
    Public Sub Press(ByVal device As String)
        proc.StandardInput.WriteLine("press " & device)
        proc.StandardInput.Flush()
    End Sub

    ''' <summary>Closing its standard input stops the stand-in.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        proc.StandardInput.Close()
        If Not proc.WaitForExit(5000) Then proc.Kill()
        proc.WaitForExit()
    End Sub
End Class
