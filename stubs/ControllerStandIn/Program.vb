' Stand-in for the chain of actuator controllers on the RS485 line (not the real device).
' Usage: mono ControllerStandIn.exe [COM<n>] <addr>:<model> ...   e.g. COM3 0:10 3:72
' Opens a pty pair, links its slave as COM<n> in the working folder, prints READY, then answers
' each "@<addr>,<command>" CR frame from the unit at that address (silence for no unit; with
' no units given, the line stays silent).
' Logs each frame received (">") and reply sent ("<") to stderr.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Text

Module Program
    Private linkPath As String
    Private ReadOnly Clock As Stopwatch = Stopwatch.StartNew()

    Function Main(args As String()) As Integer
        Dim portName = "COM3"
        Dim units As New List(Of Unit)
        For Each a In args
            Dim colon = a.IndexOf(":"c)
            If colon < 0 Then
                portName = a
                Continue For
            End If
            Dim addr = "0123456789ABCDEF".IndexOf(a.Substring(0, colon).ToUpperInvariant())
            Dim model As Integer
            If colon <> 1 OrElse addr < 0 OrElse Not Integer.TryParse(a.Substring(colon + 1), model) OrElse Not Unit.IsModel(model) Then
                Console.Error.WriteLine("bad unit '" & a & "': want <hex address>:<model code>")
                Return 2
            End If
            units.Add(New Unit(addr, model))
        Next

        Dim slavePath As String = Nothing, slaveFd As Integer
        Dim master = Pty.OpenPair(slavePath, slaveFd)
        linkPath = Path.Combine(Directory.GetCurrentDirectory(), portName)
        Pty.unlink(linkPath) ' a stale link from a killed run
        If Pty.symlink(slavePath, linkPath) <> 0 Then
            Console.Error.WriteLine("cannot create link " & linkPath)
            Return 1
        End If
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() RemoveLink()
        AddHandler Console.CancelKeyPress, Sub() RemoveLink()
        Console.Error.WriteLine(portName & " -> " & slavePath & ", units " &
                                String.Join(" ", units.Select(Function(u) u.Describe())))
        Console.Out.WriteLine("READY")
        Console.Out.Flush()

        Dim buf(255) As Byte
        Dim frame As New StringBuilder()
        Do
            Dim n = CInt(Pty.read(master, buf, New IntPtr(buf.Length)))
            If n < 0 AndAlso Runtime.InteropServices.Marshal.GetLastWin32Error() = 4 Then Continue Do ' EINTR
            If n <= 0 Then Exit Do
            For i = 0 To n - 1
                If buf(i) = 13 Then
                    Handle(master, units, frame.ToString())
                    frame.Clear()
                ElseIf frame.Length < 200 Then
                    frame.Append(ChrW(buf(i)))
                End If
            Next
        Loop
        RemoveLink()
        Pty.close(slaveFd)
        Return 0
    End Function

    Private Sub Handle(master As Integer, units As List(Of Unit), frame As String)
        Log(">", frame)
        ' "@" <address digit> "," <command>; anything before "@" is line noise.
        Dim at = frame.IndexOf("@"c)
        If at < 0 OrElse frame.Length < at + 3 OrElse frame(at + 2) <> ","c Then Return
        Dim addr = "0123456789ABCDEF".IndexOf(frame(at + 1))
        If addr < 0 Then Return
        Dim target = units.FirstOrDefault(Function(u) u.Address() = addr)
        If target Is Nothing Then Return
        Dim reply = target.Answer(frame.Substring(at + 3))
        Dim bytes = Encoding.ASCII.GetBytes(reply & vbCr)
        Pty.write(master, bytes, New IntPtr(bytes.Length))
        Log("<", reply)
    End Sub

    Private Sub Log(direction As String, text As String)
        Console.Error.WriteLine(Clock.Elapsed.TotalSeconds.ToString("0.000", Globalization.CultureInfo.InvariantCulture) &
                                " " & direction & " " & text)
    End Sub

    Private Sub RemoveLink()
        If linkPath IsNot Nothing Then Pty.unlink(linkPath)
        linkPath = Nothing
    End Sub
End Module
