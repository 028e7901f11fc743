' Stand-in for the actuator controllers on the RS485 line (not the real device):
' the pseudo-terminal that plays the serial line, opened through libc.
Imports System.Runtime.InteropServices

Friend Module Pty
    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True, CharSet:=CharSet.Ansi)> Private Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Friend Function read(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Friend Function write(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Friend Function close(fd As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function tcgetattr(fd As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Sub cfmakeraw(termios As Byte())
    End Sub
    <DllImport("libc", SetLastError:=True)> Private Function tcsetattr(fd As Integer, action As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True, CharSet:=CharSet.Ansi)> Friend Function symlink(target As String, linkPath As String) As Integer
    End Function
    <DllImport("libc", CharSet:=CharSet.Ansi)> Friend Function unlink(path As String) As Integer
    End Function

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100

    ''' <summary>Opens a pty pair; returns the master descriptor and gives the slave's path and
    ''' a slave descriptor in raw mode, which the caller keeps open so the port survives the
    ''' program closing it.</summary>
    Friend Function OpenPair(ByRef slavePath As String, ByRef slaveFd As Integer) As Integer
        Dim master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Throw New InvalidOperationException("posix_openpt failed, errno " & Marshal.GetLastWin32Error())
        End If
        slavePath = Marshal.PtrToStringAnsi(ptsname(master))
        slaveFd = open(slavePath, O_RDWR Or O_NOCTTY)
        If slaveFd < 0 Then Throw New InvalidOperationException("cannot open " & slavePath)
        Dim termios(255) As Byte ' larger than struct termios
        If tcgetattr(slaveFd, termios) <> 0 Then Throw New InvalidOperationException("tcgetattr failed")
        cfmakeraw(termios)
        If tcsetattr(slaveFd, 0, termios) <> 0 Then Throw New InvalidOperationException("tcsetattr failed")
        Return master
    End Function
End Module
