' The jobs of the main window, each through its own handlers, with the board stand-in on the port.
<TestFixture>
Public Class MainWindowTests

    Private window As DRV8824EVM

    <SetUp>
    Public Sub ShowWindow()
        ' Drops commands left over from earlier tests, so every Received call here sees only this
        ' test's commands.
        ForgetReceived()
        ' The port is not opened here: tests that need it call Connect, and the others check
        ' behavior with it closed.
        window = ShowMainWindow()
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        ' Exit, and the Using block in the start test, already dispose the window, so only a live
        ' one is closed.
        If Not window.IsDisposed Then window.Close()
    End Sub

    ''' <summary>
    ''' Derives from the program's application class only to reach its protected OnCreateMainForm
    ''' and MainForm, which builds the main window as startup does without running a message loop.
    ''' </summary>
    Private Class Program
        Inherits Global.WindowsApplication1.My.MyApplication

        Function CreateMainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Test>
    Public Sub StartOpensTheMainWindowWithThePorts()
        Using created As Form = New Program().CreateMainWindow()
            ' Startup makes the same default instance that ShowMainWindow showed, so disposing it
            ' at the end of the Using leaves TearDown nothing to close.
            Assert.That(created, [Is].SameAs(window))
            Assert.That(window.Text, [Is].EqualTo("DRV8824/25 EVM"))
            Assert.That(window.cmbCOMPorts.Items, Has.Member(BoardPort))
            Assert.That(window.cmbCOMPorts.SelectedIndex, [Is].EqualTo(0))
        End Using
    End Sub

    <Test>
    Public Sub StartWithNoSerialPortOpensTheWindowWithNoneChosen()
        window.Close()
        ' The window is closed first, so a new one is made inside the namespace whose /dev is
        ' empty. Modal returns Nothing only when startup showed no modal message.
        Assert.That(Modal(Sub() WithNoSerialPorts(Sub() window = ShowMainWindow())), [Is].Null)
        Assert.That(window.Visible)
        Assert.That(window.cmbCOMPorts.Items, [Is].Empty)
        ' With no port listed, Connect shows a message instead of opening a port.
        Assert.That(Modal(AddressOf window.ConnectToolStripMenuItem.PerformClick), [Is].Not.Null)
        Assert.That(window.ConnectToolStripMenuItem.Text, [Is].EqualTo("Connect"))
    End Sub

    <Test>
    Public Sub ConnectOpensThePortAndDisconnectClosesIt()
        Connect(window)
        Assert.That(window.ConnectToolStripMenuItem.Text, [Is].EqualTo("Disconnect"))
        Assert.That(window.SerialPort.BaudRate, [Is].EqualTo(9600))
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.That(window.SerialPort.IsOpen, [Is].False)
        Assert.That(window.ConnectToolStripMenuItem.Text, [Is].EqualTo("Connect"))
    End Sub

    <Test>
    Public Sub ConnectWithNoPortOrAMissingOneShowsAMessage()
        window.cmbCOMPorts.SelectedIndex = -1
        Assert.That(Modal(AddressOf window.ConnectToolStripMenuItem.PerformClick), [Is].Not.Null)
        window.cmbCOMPorts.SelectedIndex = window.cmbCOMPorts.Items.Add("/dev/ttyUSB99")
        Assert.That(Modal(AddressOf window.ConnectToolStripMenuItem.PerformClick), [Is].Not.Null)
        Assert.That(window.SerialPort.IsOpen, [Is].False)
        Assert.That(window.ConnectToolStripMenuItem.Text, [Is].EqualTo("Connect"))
    End Sub

    <Test>
    Public Sub SendWritesTheFiveBoxesAndShowsTheAnswer()
        Connect(window)
        ' Panels have no PerformClick, so Harness.Click raises OnClick; each click on this panel
        ' flips whether the debug group is visible.
        Click(window.pnlSecret)
        Assert.That(window.grpBoxDebug.Visible)
        window.txtByte0.Text = "A5"
        window.txtByte1.Text = "1"
        window.txtByte2.Text = "0A"
        window.txtByte3.Text = "ff"
        window.txtByte4.Text = "0"
        window.btnDebugSend.PerformClick()
        ' Each box goes out as two uppercase hex digits, so 1 becomes 01 and ff becomes FF.
        Assert.That(Received(), [Is].EqualTo("A5 01 0A FF 00"))
        Assert.That(window.stsComAck.Text, [Is].EqualTo("A5 - 1 - A - "))
        Click(window.pnlSecret)
        Assert.That(window.grpBoxDebug.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub SendWithNoOpenPortShowsConnectError()
        ' Enable sends a command, so with no port open it shows a message box; the form that Modal
        ' returns carries its title.
        Assert.That(Modal(AddressOf window.btnEnable.PerformClick).Text, [Is].EqualTo("Connect Error"))
    End Sub

    <Test>
    Public Sub SendWithNoAnswerSaysSo()
        Const SilentPort As String = "/dev/ttyUSB91"
        Dim silent As Process = StartBoard(SilentPort)
        Try
            window.Close()
            ' The window is reopened so that its port list, which is filled when the window is
            ' made, includes the silent port.
            window = ShowMainWindow()
            Process.Start("kill", "-STOP " & silent.Id).WaitForExit()
            Connect(window, SilentPort)
            window.btnEnable.PerformClick()
            Assert.That(window.stsComAck.Text, [Is].EqualTo("No Reception From Previous Message"))
        Finally
            ' Kill ends even a stopped process; the port link is then deleted by hand, as
            ' StopBoard does for the shared port.
            silent.Kill()
            File.Delete(SilentPort)
        End Try
    End Sub

    <Test>
    Public Sub EnableMotorButtonAndIndicatorSwitchTheMotor()
        Connect(window)
        window.btnEnable.PerformClick()
        Assert.That(Received(), [Is].EqualTo("0C 02 00 00 00"))
        Assert.That(window.stsComAck.Text, [Is].EqualTo("C - 2 - 0 - "))
        Assert.That(window.btnEnable.Text, [Is].EqualTo("Disable Motor"))
        ' Enabled shows red on the nEnable indicator. Clicking the indicator toggles the motor
        ' just as the button does, switching between the 0C and 0E commands.
        Assert.That(window.rctnEnable.BackColor, [Is].EqualTo(Color.Red))
        Click(window.rctnEnable)
        Assert.That(Received(), [Is].EqualTo("0E 02 00 00 00"))
        Assert.That(window.btnEnable.Text, [Is].EqualTo("Enable Motor"))
        Assert.That(window.rctnEnable.BackColor, [Is].EqualTo(Color.LimeGreen))
        Click(window.rctnEnable)
        Assert.That(Received(), [Is].EqualTo("0C 02 00 00 00"))
        Assert.That(window.btnEnable.Text, [Is].EqualTo("Disable Motor"))
    End Sub

    <Test>
    Public Sub DirectionRadioSendsThePins()
        Connect(window)
        window.radForward.Checked = True
        Assert.That(Received(), [Is].EqualTo("03 10 00 00 00"))
        Assert.That(window.rctDir.BackColor, [Is].EqualTo(Color.LimeGreen))
    End Sub

    <Test>
    Public Sub PinIndicatorsGoOutTogetherInOneByteAndMoveTheRadios()
        Connect(window)
        Click(window.rctDir)
        Click(window.rctDecay)
        Click(window.rctnReset)
        Click(window.rctnSleep)
        ' The four clicks go out as one command. Forward alone sent 10, and fast decay adds 02 (C2
        ' against C0 below), which leaves C0 for nReset and nSleep.
        Assert.That(Received(), [Is].EqualTo("03 D2 00 00 00"))
        ' Waiting 300 ms while events are handled shows that no second command follows.
        Assert.That(Received(300), [Is].Null)
        Assert.That(window.radForward.Checked And window.radFast.Checked)
        Click(window.rctDir)
        Click(window.rctDecay)
        Assert.That(Received(), [Is].EqualTo("03 C0 00 00 00"))
        Assert.That(window.radReverse.Checked And window.radSlow.Checked)
        window.radFast.Checked = True
        Assert.That(Received(), [Is].EqualTo("03 C2 00 00 00"))
        Assert.That(window.rctDecay.BackColor, [Is].EqualTo(Color.LimeGreen))
    End Sub

    <Test>
    Public Sub ResetPulsesNResetAndTurnsItBack()
        Connect(window)
        window.btnReset.PerformClick()
        Assert.That(window.rctnReset.BackColor, [Is].EqualTo(Color.LimeGreen))
        ' The pulse is two commands, 40 with nReset set and then 00; once the second has arrived,
        ' the indicator is red again.
        Assert.That(Received(), [Is].EqualTo("03 40 00 00 00"))
        Assert.That(Received(), [Is].EqualTo("03 00 00 00 00"))
        Assert.That(window.rctnReset.BackColor, [Is].EqualTo(Color.Red))
    End Sub

    <Test>
    Public Sub StepIndicatorSetsTheStepPin()
        Connect(window)
        Click(window.rctStep)
        Assert.That(Received(), [Is].EqualTo("0E 03 00 00 00"))
        Assert.That(window.rctStep.BackColor, [Is].EqualTo(Color.LimeGreen))
        Click(window.rctStep)
        Assert.That(Received(), [Is].EqualTo("0C 03 00 00 00"))
        Assert.That(window.rctStep.BackColor, [Is].EqualTo(Color.Red))
    End Sub

    <Test>
    Public Sub PulseStepAsksForPulsesAndTurnsTheIndicatorBack()
        Connect(window)
        window.btnPulseStep.PerformClick()
        Assert.That(Received(), [Is].EqualTo("0F 03 00 64 00"))
        Assert.That(window.rctStep.BackColor, [Is].EqualTo(Color.LimeGreen))
        ' A second of handled events with no command lets the indicator go back to red, and shows
        ' that nothing more is sent.
        Assert.That(Received(1000), [Is].Null)
        Assert.That(window.rctStep.BackColor, [Is].EqualTo(Color.Red))
    End Sub

    <Test>
    Public Sub EachMicrostepHasItsModeCodeAndOnlyFullStepScalesTheCurrent()
        Connect(window)
        window.trkCurrentControl.Value = 2048
        Dim table = {
            (window.radHalf, "RRG", "08", "1.56"),
            (window.radQuarter, "RGR", "02", "1.56"),
            (window.radEighth, "RGG", "0A", "1.56"),
            (window.radSixteenth, "GRR", "01", "1.56"),
            (window.radThirtySecond, "GGG", "0B", "1.56"),
            (window.radFull, "RRR", "00", "1.1")}
        ' Each row checks a different radio from the one before, so each assignment is a change
        ' that sends. The mode byte adds 08 for rctMode0, 02 for rctMode1 and 01 for rctMode2 when
        ' lit, so RGG gives 0A and GGG gives 0B.
        For Each row In table
            row.Item1.Checked = True
            Assert.That(Received(), [Is].EqualTo("16 " & row.Item3 & " 00 00 00"), row.Item1.Text)
            Assert.That(ModePins(), [Is].EqualTo(row.Item2), row.Item1.Text)
            Assert.That(window.lblChoppingCurrent.Text, [Is].EqualTo(row.Item4), row.Item1.Text)
        Next
    End Sub

    <Test>
    Public Sub ModeIndicatorClicksPickTheRadioOfTheirCode()
        Connect(window)
        Dim clicks = {
            (window.rctMode0, window.radHalf, "RRG"),
            (window.rctMode1, window.radEighth, "RGG"),
            (window.rctMode2, window.radThirtySecond, "GGG"),
            (window.rctMode2, window.radEighth, "RGG"),
            (window.rctMode1, window.radHalf, "RRG"),
            (window.rctMode0, window.radFull, "RRR")}
        ' Starting from RRR, each click flips one pin and the radio with the matching code
        ' follows: Mode0 gives RRG (half), Mode1 then RGG (eighth), Mode2 then GGG
        ' (thirty-second), and the same clicks step back down.
        For Each row In clicks
            Click(row.Item1)
            Assert.That(row.Item2.Checked, row.Item2.Text)
            Assert.That(ModePins(), [Is].EqualTo(row.Item3), row.Item2.Text)
            Assert.That(Received(), [Does].StartWith("16 "), row.Item2.Text)
        Next
    End Sub

    Private Function ModePins() As String
        ' Reads the indicators from rctMode2 down to rctMode0 as G for lime green and R for any
        ' other color.
        Return String.Concat(From pin In {window.rctMode2, window.rctMode1, window.rctMode0} Select If(pin.BackColor = Color.LimeGreen, "G", "R"))
    End Function

    <Test>
    Public Sub CurrentSliderSendsVrefAndShowsTheCurrent()
        Connect(window)
        ' Scroll sets the value and raises OnScroll, as a drag does. Setting Value alone, as the
        ' microstep test does, sends no 05 command.
        Scroll(window.trkCurrentControl, 2048)
        Assert.That(Received(), [Is].EqualTo("05 01 40 08 00"))
        Assert.That(window.lblCurrentControl.Text, [Is].EqualTo("VREF= 1.25V"))
        Assert.That(window.lblChoppingCurrent.Text, [Is].EqualTo("1.1"))
    End Sub

    <Test>
    Public Sub SpeedSliderAndBoxFollowEachOther()
        Scroll(window.trkSpeed, 2000)
        Assert.That(window.numSpeed.Value, [Is].EqualTo(2000))
        window.numSpeed.Value = 3000
        Assert.That(window.trkSpeed.Value, [Is].EqualTo(3000))
    End Sub

    <Test>
    Public Sub StartStepsStartsAndPausesTheMotor()
        Connect(window)
        window.btnStart.PerformClick()
        ' Start and pause carry the same payload and differ only in the first byte, 17 against 18.
        Assert.That(Received(), [Is].EqualTo("17 0F A0 C8 02"))
        Assert.That(window.btnStart.Text, [Is].EqualTo("Stepping (Pause Steps)"))
        Assert.That(window.btnUpdate.Enabled)
        window.btnStart.PerformClick()
        Assert.That(Received(), [Is].EqualTo("18 0F A0 C8 02"))
        Assert.That(window.btnStart.Text, [Is].EqualTo("Start Steps"))
        Assert.That(window.btnUpdate.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub UpdateSpeedSendsTheNewSpeed()
        Connect(window)
        window.btnStart.PerformClick()
        ' Takes the start command off the queue, so the next Received returns the update command.
        Received()
        window.numSpeed.Value = 2000
        window.btnUpdate.PerformClick()
        ' 07 D0 is 2000, the speed just set, with the high byte first. Read the same way, the
        ' start command's 0F A0 is 4000.
        Assert.That(Received(), [Is].EqualTo("19 07 D0 C8 02"))
    End Sub

    <Test>
    Public Sub MoveStepsSendsSpeedAndSteps()
        Connect(window)
        window.btnMoveSteps.PerformClick()
        Assert.That(Received(), [Is].EqualTo("1A 0F A0 00 C8"))
    End Sub

    <Test>
    Public Sub ExitClosesThePortAndTheWindow()
        Connect(window)
        window.ExitToolStripMenuItem.PerformClick()
        Assert.That(window.IsDisposed)
        ' Exit also closes the port; the window ends up disposed, which TearDown checks for.
        Assert.That(window.SerialPort.IsOpen, [Is].False)
    End Sub
End Class
