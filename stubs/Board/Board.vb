' Stand-in for the evaluation board, a device that can't be had here. It opens a pseudo-terminal,
' links its other end under the name given as the first argument (a name that the program's port
' list shows, such as /dev/ttyUSB0), prints each five-byte command it reads as a line of hex, and
' answers each with three bytes: the command's first three.
Module Board

    <DllImport("libc", SetLastError:=True)>
    Private Function posix_openpt(ByVal flags As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function grantpt(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function unlockpt(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function ptsname(ByVal fd As Integer) As IntPtr
    End Function

    <DllImport("libc")>
    Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function symlink(ByVal target As String, ByVal link As String) As Integer
    End Function

    <DllImport("libc")>
    Private Function unlink(ByVal path As String) As Integer
    End Function

    <DllImport("libc")>
    Private Function read(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function

    <DllImport("libc")>
    Private Function write(ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    End Function

    Const O_RDWR As Integer = 2
    Const O_NOCTTY As Integer = &H100

    Sub Main(ByVal args As String())
        Dim master As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Console.Error.WriteLine("No pseudo-terminal: error " & Marshal.GetLastWin32Error())
            Environment.Exit(1)
        End If
        Dim slave As String = Marshal.PtrToStringAnsi(ptsname(master))
        ' Holding the other end open keeps reads waiting, instead of failing, while the program
        ' has the port closed.
        open(slave, O_RDWR Or O_NOCTTY)
        unlink(args(0))
        If symlink(slave, args(0)) <> 0 Then
            Console.Error.WriteLine("Cannot link " & args(0) & " to " & slave)
            Environment.Exit(1)
        End If
        Console.WriteLine("Board on " & args(0))

        Dim command(4) As Byte
        Dim count As Integer
        Dim chunk(4) As Byte
        Do
            Dim got As Integer = read(master, chunk, New IntPtr(5 - count)).ToInt32()
            If got <= 0 Then
                Exit Do
            End If
            Array.Copy(chunk, 0, command, count, got)
            count += got
            If count = 5 Then
                Console.WriteLine(BitConverter.ToString(command).Replace("-", " "))
                write(master, command, New IntPtr(3))
                count = 0
            End If
        Loop
    End Sub
End Module
