' The pseudo-terminal that the card-reader stand-ins (stubs/PR500Device, stubs/TNGReader) answer on, linked at the port
' name the program opens (Mono opens "COMn" as a file of that name in the working directory).
Imports System.Runtime.InteropServices

Friend Module PseudoTerminal
    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Private Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc")> Friend Function read(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Friend Function write(fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Private Function tcgetattr(fd As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Sub cfmakeraw(termios As Byte())
    End Sub
    <DllImport("libc")> Private Function tcsetattr(fd As Integer, action As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Function symlink(target As String, link As String) As Integer
    End Function
    <DllImport("libc")> Friend Function unlink(path As String) As Integer
    End Function

    ''' <summary>Creates a raw pseudo-terminal linked at link; returns its master side and, in slaveName, its device.</summary>
    Function Create(link As String, ByRef slaveName As String) As Integer
        Dim master As Integer = posix_openpt(&H102) ' O_RDWR Or O_NOCTTY
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Console.Error.WriteLine("cannot create a pseudo-terminal")
            Environment.Exit(1)
        End If
        slaveName = Marshal.PtrToStringAnsi(ptsname(master))
        ' Held open so the line stays up while the program opens and closes the port between calls.
        Dim slave As Integer = open(slaveName, &H102)
        Dim tio(255) As Byte
        tcgetattr(slave, tio) : cfmakeraw(tio) : tcsetattr(slave, 0, tio)
        unlink(link)
        symlink(slaveName, link)
        Return master
    End Function
End Module
