Imports System.Linq
Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Threading.Tasks
Imports EW2C_SupportSoftware

''' <summary>
''' Runs the controller stand-in (stubs/ControllerStandIn) with the given units, e.g. "0:10", in the
''' test's folder, where it links its port as COM3; its log of frames is kept in Log.
''' </summary>
Friend NotInheritable Class Controllers
    Implements IDisposable

    Private ReadOnly StandIn As Process
    Private ReadOnly Frames As New StringBuilder()

    Public Sub New(ParamArray units() As String)
        Dim folder = Path.GetDirectoryName(GetType(Controllers).Assembly.Location)
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim exe = Path.Combine(folder, "stubs", "ControllerStandIn", "bin", "Debug", "net48", "ControllerStandIn.exe")
        StandIn = Process.Start(New ProcessStartInfo("mono", """" & exe & """ COM3 " & String.Join(" ", units)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True,
            .WorkingDirectory = Directory.GetCurrentDirectory()})
        AddHandler StandIn.ErrorDataReceived, Sub(s, e)
                                                  SyncLock Frames
                                                      Frames.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        StandIn.BeginErrorReadLine()
        Assert.Equal("READY", StandIn.StandardOutput.ReadLine())
    End Sub

    ''' <summary>The frames the stand-in received (">") and sent ("<"), one a line.</summary>
    Public ReadOnly Property Log As String
        Get
            SyncLock Frames
                Return Frames.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>Freezes (True) or resumes the stand-in: a frozen line answers nothing.</summary>
    Public Sub Freeze(frozen As Boolean)
        Process.Start(New ProcessStartInfo("kill", If(frozen, "-STOP ", "-CONT ") & StandIn.Id) With {.UseShellExecute = False}).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not StandIn.HasExited Then StandIn.Kill()
        StandIn.WaitForExit()
    End Sub
End Class

Friend Module Connected

    ''' <summary>
    ''' Connects the program to the stand-in as a user does (the port window lists the ports
    ''' again; COM3 and OK run the address scan) and runs the script while the program's command loop runs: the script's awaits resume inside
    ''' the loop's own message pumping, as a user's clicks do. At the end the loop is left the program's way, through COM設定's command 50, which
    ''' closes the port and shows the port window again.
    ''' </summary>
    Public Sub RunConnected(units() As String, script As Func(Of Controllers, Task))
        Using line As New Controllers(units)
            SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            Dim com = ToPortWindow()
            If Not com.COM_BOX.Items.Contains("COM3") Then ' the first start listed the ports before the stand-in ran
                com.COM_BOX.Items.Clear()
                com.COM_Settei_Again()
            End If
            com.COM_BOX.SelectedItem = "COM3"
            com.COM_SET.PerformClick()
            Dim run = RunScript(line, script)
            Do Until run.IsCompleted
                Application.DoEvents()
                Thread.Sleep(5)
            Loop
            run.GetAwaiter().GetResult()
        End Using
    End Sub

    Private Async Function RunScript(line As Controllers, script As Func(Of Controllers, Task)) As Task
        Dim failure As Exception = Nothing
        Try
            Await script(line)
        Catch ex As Exception
            failure = ex
        End Try
        If Forms.ComSetForm.SerialPort1.IsOpen Then
            Using leftOpen As New Dialogs() ' a box the script left open gets its default answer
                Await WaitFor(AddressOf LoopRunning)
                Main.Show() ' where a failed script left it hidden; command 50 comes from this window
                Command = 50
                Try
                    Await WaitFor(Function() Not LoopRunning())
                Catch ex As TimeoutException
                    Console.WriteLine("frames on the line:" & vbLf & line.Log)
                    Throw New TimeoutException("the loop did not end; command " & Command & ", boxes: " & String.Join(" / ", leftOpen.Texts), ex)
                End Try
            End Using
        End If
        If failure IsNot Nothing Then
            Console.WriteLine("frames on the line:" & vbLf & line.Log)
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Function

    ''' <summary>The scan's end: the main window shown and its command loop started.</summary>
    Public Function MainWindowConnected() As Task
        Return WaitFor(Function() Main.Visible AndAlso Not Forms.DG_Chain_Check.Visible AndAlso LoopRunning())
    End Function

    ''' <summary>
    ''' The program's command loop M_LOOP_1 is running: the script resumes inside its message
    ''' pumping, so the loop is on the stack.
    ''' </summary>
    Public Function LoopRunning() As Boolean
        Return New StackTrace().GetFrames().Any(Function(f) f.GetMethod().Name = "M_LOOP_1")
    End Function

    ''' <summary>
    ''' The loop is idle (56, or 49 for the status poll). A button pressed while the loop ends a
    ''' command that has the same number is taken for that command and dropped.
    ''' </summary>
    Public Async Function Idle() As Task
        Try
            Await WaitFor(Function() Command = 56 OrElse Command = 49)
        Catch ex As TimeoutException
            Throw New TimeoutException("the loop stays on command " & Command, ex)
        End Try
    End Function

    ''' <summary>The command M_LOOP_1 runs next, as the program's buttons set it.</summary>
    Public Property Command As Integer
        Get
            Return CInt(GetField(Main, "Button_Command"))
        End Get
        Set(value As Integer)
            SetField(Main, "Button_Command", value)
        End Set
    End Property

    Public Async Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30,
                                  <Runtime.CompilerServices.CallerFilePath> Optional file As String = "",
                                  <Runtime.CompilerServices.CallerLineNumber> Optional line As Integer = 0) As Task
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Throw New TimeoutException("condition of " & IO.Path.GetFileName(file) & ":" & line & " not met in " & seconds & " s")
            Await Task.Delay(20)
        Loop
    End Function

    ''' <summary>Presses a button or item and waits for the program's box with the given text.</summary>
    Public Async Function Press(click As Action, until As String, ParamArray answers() As Object) As Task(Of Dialogs)
        Await Idle()
        Dim d As New Dialogs(answers)
        click()
        Try
            Await WaitFor(Function() d.Texts.Contains(until))
        Catch ex As TimeoutException
            Throw New TimeoutException("boxes shown: " & String.Join(" / ", d.Texts), ex)
        Finally
            d.Dispose()
        End Try
        Return d
    End Function
End Module
