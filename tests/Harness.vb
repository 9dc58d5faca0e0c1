' What the tests share: the board stand-in from stubs/ on a pseudo-terminal, whose printed lines
' are the commands that the board got, and ways to click, scroll and wait as a user's events do.
Friend Module Harness

    Friend Const BoardPort As String = "/dev/ttyUSB90"
    Private board As Process
    Private ReadOnly Lines As New Concurrent.BlockingCollection(Of String)

    ''' <summary>
    ''' Starts a board stand-in linked at the given port and waits until it is there.
    ''' </summary>
    Friend Function StartBoard(ByVal port As String) As Process
        Dim started As New Process
        Dim ready As New ManualResetEventSlim
        started.StartInfo = New ProcessStartInfo("mono", """" & Path.Combine(TestContext.CurrentContext.TestDirectory, "Board.exe") & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        AddHandler started.OutputDataReceived,
            Sub(sender, e)
                If e.Data Is Nothing Then
                ElseIf e.Data.StartsWith("Board on") Then
                    ready.Set()
                Else
                    Lines.Add(e.Data)
                End If
            End Sub
        started.Start()
        started.BeginOutputReadLine()
        Assert.That(ready.Wait(20000), "The board stand-in did not start.")
        Return started
    End Function

    Friend Sub StopBoard()
        If board IsNot Nothing Then board.Kill()
        File.Delete(BoardPort)
    End Sub

    ''' <summary>
    ''' The main window as the program makes it, shown, with the board stand-in in its port list.
    ''' </summary>
    Friend Function ShowMainWindow() As DRV8824EVM
        If board Is Nothing Then board = StartBoard(BoardPort)
        Dim window As DRV8824EVM = Global.WindowsApplication1.My.MyProject.Forms.DRV8824EVM
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Friend Function Connect(ByVal window As DRV8824EVM, Optional ByVal port As String = BoardPort) As DRV8824EVM
        window.cmbCOMPorts.SelectedItem = port
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.That(window.SerialPort.IsOpen)
        Return window
    End Function

    ''' <summary>
    ''' The next command the board got, handling events until it comes; Nothing after 3 seconds.
    ''' </summary>
    Friend Function Received(Optional ByVal milliseconds As Integer = 3000) As String
        Dim line As String = Nothing
        Dim stopAt As Date = Now.AddMilliseconds(milliseconds)
        Do Until Lines.TryTake(line) OrElse Now > stopAt
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return line
    End Function

    Friend Sub ForgetReceived()
        Dim line As String = Nothing
        Do While Lines.TryTake(line)
        Loop
    End Sub

    <DllImport("libc", SetLastError:=True)>
    Private Function unshare(ByVal flags As Integer) As Integer
    End Function

    <DllImport("libc", SetLastError:=True)>
    Private Function mount(ByVal source As String, ByVal target As String, ByVal type As String, ByVal flags As Integer, ByVal data As IntPtr) As Integer
    End Function

    <DllImport("libc", SetLastError:=True)>
    Private Function setns(ByVal fd As IntPtr, ByVal type As Integer) As Integer
    End Function

    ''' <summary>
    ''' Runs use on this thread as on a machine with no serial port: in a mount namespace of its
    ''' own, whose /dev is empty. The thread goes back to the machine's namespace after.
    ''' </summary>
    Friend Sub WithNoSerialPorts(ByVal use As Action)
        Const CLONE_NEWNS As Integer = &H20000, MS_REC As Integer = &H4000, MS_PRIVATE As Integer = &H40000
        Using machine As FileStream = File.OpenRead("/proc/thread-self/ns/mnt")
            Try
                Assert.That(unshare(CLONE_NEWNS) = 0 AndAlso mount("none", "/", Nothing, MS_REC Or MS_PRIVATE, IntPtr.Zero) = 0 AndAlso mount("none", "/dev", "tmpfs", 0, IntPtr.Zero) = 0, "No mount namespace: error " & Marshal.GetLastWin32Error())
                use()
            Finally
                setns(machine.SafeFileHandle.DangerousGetHandle(), CLONE_NEWNS)
            End Try
        End Using
    End Sub

    Friend Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Friend Sub Scroll(ByVal slider As TrackBar, ByVal value As Integer)
        slider.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(slider, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal window, and closes that window at once, or hands it to use,
    ''' which must close it. Returns the window, Nothing if none was shown.
    ''' </summary>
    Friend Function Modal(ByVal open As Action, Optional ByVal use As Action(Of Form) = Nothing) As Form
        Dim shown As Form = Nothing
        Dim failure As Exception = Nothing
        Dim giveUpAt As Date
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    If shown Is Nothing Then
                        shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.Modal)
                        If shown Is Nothing Then Return
                        giveUpAt = Now.AddSeconds(2)
                        Try
                            If use Is Nothing Then shown.Close() Else use(shown)
                        Catch ex As Exception
                            failure = ex
                        End Try
                    ElseIf Now > giveUpAt Then
                        Dim top As Form = Application.OpenForms.Cast(Of Form).Last(Function(form) form.Modal)
                        failure = If(failure, New AssertionException(top.Text & " stayed open."))
                        top.Close()
                    End If
                End Sub
            timer.Start()
            open()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return shown
    End Function
End Module

<SetUpFixture>
Public Class BoardStandIn
    <OneTimeTearDown>
    Public Sub StopIt()
        StopBoard()
    End Sub
End Class
