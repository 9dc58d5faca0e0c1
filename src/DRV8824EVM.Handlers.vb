' Turns clicks, slider moves and timer ticks into five-byte serial commands for the board and
' shows each three-byte reply. Every sending path fills txtByte0 to txtByte4 with hex text, with
' the opcode in byte 0 and arguments after it, then calls btnDebugSend_Click_1, which parses the
' boxes into newMsg, writes them and reads the acknowledgement. The text boxes are shared scratch
' space, so each handler must fill all five boxes just before it sends. The LimeGreen/Red
' rectangles hold the pin and mode states, and radio buttons mirror them. Timer3 and Timer4 run as
' one-shot timers, so a burst of handler calls from one click still sends a single GPIO or mode
' command.
Imports System.IO.Ports

Partial Public Class DRV8824EVM
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myPortNames() As String
        Dim i As Integer
        Dim Com4 As Integer
        ' Com4 stays 0 when COM4 is absent, so the first listed port is selected. With no ports at
        ' all, nothing is selected, and Connect asks for a port.
        myPortNames = SerialPort.GetPortNames()
        ' GetPortNames returns an empty array when there are no ports, so UBound is -1 and the
        ' loop body never runs.
        For i = 0 To UBound(myPortNames)
            cmbCOMPorts.Items.Add(myPortNames(i))
            If myPortNames(i) = "COM4" Then
                Com4 = i
            End If
        Next
        If cmbCOMPorts.Items.Count > 0 Then
            cmbCOMPorts.SelectedIndex = Com4
        End If

        ' All four timers start disabled, so nothing is sent until a control changes.
        InitComplete = True
        CommError = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False

    End Sub

    ''' <summary>
    ''' The menu text doubles as the connection state: "Connect" means the port is closed. It opens
    ''' at 9600 baud, 8 data bits, no parity, 1 stop bit.
    ''' </summary>
    Private Sub ConnectToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        If ConnectToolStripMenuItem.Text = "Connect" Then
            ' Resume Next lets each failing statement set Err and carry on, so the Err checks
            ' below pick the message.
            On Error Resume Next
            With SerialPort
                .DataBits = 8
                .Parity = Parity.None
                .StopBits = StopBits.One
                .BaudRate = 9600
                ' If no port is selected, SelectedItem is Nothing, and assigning Nothing to
                ' PortName raises an error, which the next check reports.
                .PortName = cmbCOMPorts.SelectedItem
                If Err.Number <> 0 Then
                    MsgBox("Please Select COM Port from Drop Down List" & vbCrLf & Err.Description)
                    Err.Clear()

                Else
                    SerialPort.Open()
                    If Err.Number <> 0 Then
                        MsgBox("Com" & SerialPort.PortName & " is not available." & vbCrLf & Err.Description)
                        Err.Clear()
                    Else
                        ConnectToolStripMenuItem.Text = "Disconnect"
                    End If
                End If
            End With
        Else
            ' Disconnect only closes the port and restores the label. The timers and the other
            ' controls keep their state.
            SerialPort.Close()
            ConnectToolStripMenuItem.Text = "Connect"
        End If
    End Sub



    ''' <summary>
    ''' Every command path ends here. It parses the five boxes into the newMsg field, writes them,
    ''' then reads the reply into the buffer field. The sender and e arguments are not used.
    ''' </summary>
    Private Sub btnDebugSend_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebugSend.Click
        Dim Cnt As Integer
        ' Every box is read as hex, so plain decimals written into them elsewhere only mean the
        ' same below 10. A bad, empty or over-FF entry lands at L2 and nothing is sent.
        On Error GoTo L2
        newMsg(0) = Convert.ToByte(Convert.ToInt32(txtByte0.Text, 16))
        newMsg(1) = Convert.ToByte(Convert.ToInt32(txtByte1.Text, 16))
        newMsg(2) = Convert.ToByte(Convert.ToInt32(txtByte2.Text, 16))
        newMsg(3) = Convert.ToByte(Convert.ToInt32(txtByte3.Text, 16))
        newMsg(4) = Convert.ToByte(Convert.ToInt32(txtByte4.Text, 16))
        ' A Write on a closed port raises an error that lands at L0 and sets CommError.
        On Error GoTo L0
        SerialPort.Write(newMsg, 0, 5)
        On Error GoTo L1
        ' Expects a three-byte acknowledgement for every five-byte command, which may come in
        ' pieces. Any error raised by Read, such as its timeout, lands at L1.
        Cnt = SerialPort.Read(buffer, 0, 3)
        Do While Cnt < 3
            Cnt += SerialPort.Read(buffer, Cnt, 3 - Cnt)
        Loop
        ' Each reply byte is shown as unpadded hex plus a separator. For example, bytes 1, 2 and
        ' 10 show as "1 - 2 - A - ".
        stsComAck.Text = ""
        For Cnt = 0 To 2
            stsComAck.Text = stsComAck.Text & buffer(Cnt).ToString("X") & " - "
        Next
        Exit Sub
L0:
        MsgBox("No COM Port Open.", , "Connect Error")
        CommError = True
        Exit Sub
L1:
        stsComAck.Text = "No Reception From Previous Message"
        Exit Sub
L2:
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Gives uppercase hex with no padding or prefix: 255 gives "FF" and 10 gives "A". A negative
    ''' value gives eight digits, which then fails the byte conversion when the boxes are sent.
    ''' </summary>
    Function Int2Hex(ByVal Value As Integer) As String
        Return Value.ToString("X")

    End Function


    ''' <summary>
    ''' Clicking the panel toggles the debug group, which holds the raw byte boxes and the send
    ''' button.
    ''' </summary>
    Private Sub pnlSecret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlSecret.Click
        If grpBoxDebug.Visible = True Then
            grpBoxDebug.Visible = False
        Else
            grpBoxDebug.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' This rectangle and btnEnable show the same state. Red means DISABLE_PWM was sent, and
    ''' LimeGreen means SET_TMR_OUT, each with argument byte 2.
    ''' </summary>
    Private Sub rctnEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctnEnable.Click
        If rctnEnable.BackColor = Color.LimeGreen Then
            rctnEnable.BackColor = Color.Red
            btnEnable.Text = "Disable Motor"
            txtByte0.Text = Int2Hex(DISABLE_PWM)
        Else
            rctnEnable.BackColor = Color.LimeGreen
            btnEnable.Text = "Enable Motor"
            txtByte0.Text = Int2Hex(SET_TMR_OUT)
        End If

        txtByte1.Text = 2
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = 0
        txtByte4.Text = 0
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Does the same as rctnEnable_Click but keys on the button text. Both handlers set the text
    ''' and the colour together so the two stay in step.
    ''' </summary>
    Private Sub btnEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnable.Click
        If btnEnable.Text = "Enable Motor" Then
            btnEnable.Text = "Disable Motor"
            rctnEnable.BackColor = Color.Red
            txtByte0.Text = Int2Hex(DISABLE_PWM)
        Else
            btnEnable.Text = "Enable Motor"
            rctnEnable.BackColor = Color.LimeGreen
            txtByte0.Text = Int2Hex(SET_TMR_OUT)
        End If
        txtByte1.Text = 2
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = 0
        txtByte4.Text = 0
        btnDebugSend_Click_1(sender, e)
    End Sub


    ''' <summary>
    ''' Toggling the rectangle checks a radio button, whose handler repaints the same colour and
    ''' re-enables Timer3. Because the tick disables Timer3, these repeated enables still give one
    ''' GPIO write.
    ''' </summary>
    Private Sub rctDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctDir.Click
        Timer3.Enabled = True

        If rctDir.BackColor = Color.Red Then
            rctDir.BackColor = Color.LimeGreen
            radForward.Checked = True
        Else
            rctDir.BackColor = Color.Red
            radReverse.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' This handler serves both radios, so one switch raises it twice: once for the radio that
    ''' clears and once for the one that sets. Both calls end in the same colour.
    ''' </summary>
    Private Sub radForward_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForward.CheckedChanged, radReverse.CheckedChanged
        Timer3.Enabled = True

        If radForward.Checked = True Then
            rctDir.BackColor = Color.LimeGreen
        Else
            rctDir.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Works like the direction rectangle: LimeGreen pairs with radFast and Red with radSlow, and
    ''' the write is left to Timer3.
    ''' </summary>
    Private Sub rctDecay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctDecay.Click
        Timer3.Enabled = True

        If rctDecay.BackColor = Color.Red Then
            rctDecay.BackColor = Color.LimeGreen
            radFast.Checked = True
        Else
            rctDecay.BackColor = Color.Red
            radSlow.Checked = True
        End If
    End Sub

    Private Sub radSlow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSlow.CheckedChanged, radFast.CheckedChanged
        Timer3.Enabled = True

        If radFast.Checked = True Then
            rctDecay.BackColor = Color.LimeGreen
        Else
            rctDecay.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Sleep has no radio. Only the colour changes, and Timer3 reads it when it ticks.
    ''' </summary>
    Private Sub rctnSleep8825_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctnSleep.Click
        Timer3.Enabled = True

        If rctnSleep.BackColor = Color.Red Then
            rctnSleep.BackColor = Color.LimeGreen
        Else
            rctnSleep.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Reset has no radio either, so the next Timer3 tick sends whatever level this colour shows.
    ''' </summary>
    Private Sub rctnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctnReset.Click
        Timer3.Enabled = True

        If rctnReset.BackColor = Color.Red Then
            rctnReset.BackColor = Color.LimeGreen
        Else
            rctnReset.BackColor = Color.Red
        End If
    End Sub


    ''' <summary>
    ''' Makes a reset pulse. The flip is sent by Timer3, and Timer1 later flips the level back and
    ''' starts Timer3 again, so two GPIO writes go out.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Timer3.Enabled = True
        If rctnReset.BackColor = Color.Red Then
            rctnReset.BackColor = Color.LimeGreen
        Else
            rctnReset.BackColor = Color.Red
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Timer1 is one-shot: it disables itself before restoring the reset colour.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If rctnReset.BackColor = Color.Red Then
            rctnReset.BackColor = Color.LimeGreen
        Else
            rctnReset.BackColor = Color.Red
        End If
        Timer3.Enabled = True
    End Sub


    ''' <summary>
    ''' Uses the same opcodes as the enable control but with argument byte 3 instead of 2. Red sends
    ''' DISABLE_PWM and LimeGreen sends SET_TMR_OUT.
    ''' </summary>
    Private Sub rctStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctStep.Click
        If rctStep.BackColor = Color.Red Then
            rctStep.BackColor = Color.LimeGreen
            txtByte0.Text = Int2Hex(SET_TMR_OUT)
        Else
            rctStep.BackColor = Color.Red
            txtByte0.Text = Int2Hex(DISABLE_PWM)
        End If
        txtByte1.Text = Int2Hex(3)
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = 0
        txtByte4.Text = 0
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Sends PULSE_TMR on argument 3. Int2Hex(100) writes "64", which the send reads back as 0x64,
    ''' which is 100. The rectangle flips now, and Timer2 flips it back later as visual feedback.
    ''' </summary>
    Private Sub btnPulseStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPulseStep.Click
        If rctStep.BackColor = Color.Red Then
            rctStep.BackColor = Color.LimeGreen
        Else
            rctStep.BackColor = Color.Red
        End If
        txtByte0.Text = Int2Hex(PULSE_TMR)
        txtByte1.Text = 3
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = Int2Hex(100)  'number of times to pulse
        txtByte4.Text = 0  ' should always be zero
        btnDebugSend_Click_1(sender, e)
        Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Timer2 is one-shot and only restores the step colour. It sends nothing.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        If rctStep.BackColor = Color.Red Then
            rctStep.BackColor = Color.LimeGreen
        Else
            rctStep.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The three mode rectangles form a code Mode2 Mode1 Mode0, with LimeGreen as 1: 000 is full,
    ''' 001 half, 010 quarter, 011 eighth, 100 sixteenth, and 101, 110 and 111 are thirty-second.
    ''' Each click works out the new code and checks the matching radio.
    ''' </summary>
    Private Sub rctMode2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctMode2.Click
        Timer4.Enabled = True
        If rctMode2.BackColor = Color.Red Then
            rctMode2.BackColor = Color.LimeGreen
            ' For example, clicking Mode2 from half (001) makes 101, which checks radThirtySecond.
            ' That radio's handler then repaints all three rectangles green (111).
            If rctMode1.BackColor = Color.Red Then
                If rctMode0.BackColor = Color.Red Then
                    radSixteenth.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            ElseIf rctMode1.BackColor = Color.LimeGreen Then
                If rctMode0.BackColor = Color.Red Then
                    radThirtySecond.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            End If
        Else
            rctMode2.BackColor = Color.Red
            If rctMode1.BackColor = Color.Red Then
                If rctMode0.BackColor = Color.Red Then
                    radFull.Checked = True
                Else
                    radHalf.Checked = True
                End If
            ElseIf rctMode1.BackColor = Color.LimeGreen Then
                If rctMode0.BackColor = Color.Red Then
                    radQuarter.Checked = True
                Else
                    radEighth.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same code table as rctMode2_Click, with Mode1 being the bit that flips.
    ''' </summary>
    Private Sub rctMode1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctMode1.Click
        Timer4.Enabled = True
        If rctMode1.BackColor = Color.Red Then
            rctMode1.BackColor = Color.LimeGreen
            If rctMode2.BackColor = Color.Red Then
                If rctMode0.BackColor = Color.Red Then
                    radQuarter.Checked = True
                Else
                    radEighth.Checked = True
                End If
            ElseIf rctMode2.BackColor = Color.LimeGreen Then
                If rctMode0.BackColor = Color.Red Then
                    radThirtySecond.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            End If
        Else
            rctMode1.BackColor = Color.Red
            If rctMode2.BackColor = Color.Red Then
                If rctMode0.BackColor = Color.Red Then
                    radFull.Checked = True
                Else
                    radHalf.Checked = True
                End If
            ElseIf rctMode2.BackColor = Color.LimeGreen Then
                If rctMode0.BackColor = Color.Red Then
                    radSixteenth.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same code table, with Mode0 being the bit that flips.
    ''' </summary>
    Private Sub rctMode0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctMode0.Click
        Timer4.Enabled = True
        If rctMode0.BackColor = Color.Red Then
            rctMode0.BackColor = Color.LimeGreen
            If rctMode1.BackColor = Color.Red Then
                If rctMode2.BackColor = Color.Red Then
                    radHalf.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            ElseIf rctMode1.BackColor = Color.LimeGreen Then
                If rctMode2.BackColor = Color.Red Then
                    radEighth.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            End If
        Else
            rctMode0.BackColor = Color.Red
            If rctMode1.BackColor = Color.Red Then
                If rctMode2.BackColor = Color.Red Then
                    radFull.Checked = True
                Else
                    radSixteenth.Checked = True
                End If
            ElseIf rctMode1.BackColor = Color.LimeGreen Then
                If rctMode2.BackColor = Color.Red Then
                    radQuarter.Checked = True
                Else
                    radThirtySecond.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six radios. It repaints the rectangles from the checked radio,
    ''' refreshes the chopping current and leaves the mode write to Timer4.
    ''' </summary>
    Private Sub radFull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radThirtySecond.CheckedChanged, radSixteenth.CheckedChanged, radEighth.CheckedChanged, radQuarter.CheckedChanged, radHalf.CheckedChanged, radFull.CheckedChanged
        Timer4.Enabled = True
        If radFull.Checked = True Then
            rctMode2.BackColor = Color.Red
            rctMode1.BackColor = Color.Red
            rctMode0.BackColor = Color.Red
            ' Current in mA is VREF / (RSENSE * 8) * 1000, where VREF = value / 4095 * 2.5 V. Only
            ' full step scales it by 0.707. For example, a value of 2048 gives a VREF of about
            ' 1.2503 V.
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 * 0.707 / (RSENSE * 8) * 1000, 2)
        ElseIf radHalf.Checked = True Then
            rctMode2.BackColor = Color.Red
            rctMode1.BackColor = Color.Red
            rctMode0.BackColor = Color.LimeGreen
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)
        ElseIf radQuarter.Checked = True Then
            rctMode2.BackColor = Color.Red
            rctMode1.BackColor = Color.LimeGreen
            rctMode0.BackColor = Color.Red
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)
        ElseIf radEighth.Checked = True Then
            rctMode2.BackColor = Color.Red
            rctMode1.BackColor = Color.LimeGreen
            rctMode0.BackColor = Color.LimeGreen
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)

        ElseIf radSixteenth.Checked = True Then
            rctMode2.BackColor = Color.LimeGreen
            rctMode1.BackColor = Color.Red
            rctMode0.BackColor = Color.Red
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)

        ElseIf radThirtySecond.Checked = True Then
            rctMode2.BackColor = Color.LimeGreen
            rctMode1.BackColor = Color.LimeGreen
            rctMode0.BackColor = Color.LimeGreen
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)
        End If


    End Sub

    ''' <summary>
    ''' Each scroll both updates the labels and sends DAC0_UPDATE at once, with no timer in between.
    ''' </summary>
    Private Sub trkCurrentControl_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkCurrentControl.Scroll
        lblCurrentControl.Text = "VREF= " & Math.Round((trkCurrentControl.Value / 4095) * 2.5, 2) & "V"
        If radFull.Checked = True Then
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 * 0.707 / (RSENSE * 8) * 1000, 2)
        Else
            lblChoppingCurrent.Text = Math.Round((trkCurrentControl.Value / 4095) * 2.5 / (RSENSE * 8) * 1000, 2)
        End If
        txtByte0.Text = Int2Hex(DAC0_UPDATE)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = Int2Hex(&H40)
        ' The slider value is split into high and low bytes. For example, 3000 (0xBB8) gives byte
        ' 3 "B" and byte 4 "B8".
        txtByte3.Text = Int2Hex(((trkCurrentControl.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex((trkCurrentControl.Value) And &HFF)
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' The slider and the numeric box mirror each other. Setting TrackBar.Value raises
    ''' ValueChanged, not Scroll, so the two handlers do not loop.
    ''' </summary>
    Private Sub trkSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkSpeed.Scroll
        numSpeed.Value = trkSpeed.Value
    End Sub

    Private Sub numSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpeed.ValueChanged
        trkSpeed.Value = numSpeed.Value
    End Sub

    ''' <summary>
    ''' The rate is 4,000,000 divided by the slider value: a value of 1000 gives 4000 (0xFA0), sent
    ''' as "F" in byte 1 and "A0" in byte 2. Only its low 16 bits go out.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        PulsesPerSecond = 4000000 / trkSpeed.Value
        ' The button text holds the run state. btnUpdate is enabled only while stepping.
        If btnStart.Text = "Start Steps" Then
            txtByte0.Text = Int2Hex(STEPPER_START)
            btnStart.Text = "Stepping (Pause Steps)"
            btnUpdate.Enabled = True
        Else
            txtByte0.Text = Int2Hex(STEPPER_STOP)
            btnStart.Text = "Start Steps"
            btnUpdate.Enabled = False
        End If
        txtByte1.Text = Int2Hex(((PulsesPerSecond) And &HFF00) / 256)
        txtByte2.Text = Int2Hex((PulsesPerSecond) And &HFF)
        ' Only the low byte of the acceleration and time base values is sent.
        txtByte3.Text = Int2Hex(Convert.ToInt64(numAccelRate.Value) And &HFF)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numTimeBase.Value) And &HFF)
        btnDebugSend_Click_1(sender, e)

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim Dir As Boolean
        Dim Decay As Boolean
        Dim nSleep As Boolean
        Dim nReset As Boolean
        Dim GPIO4_Byte As Integer
        Timer3.Enabled = False

        GPIO4_Byte = 0
        If rctDir.BackColor = Color.LimeGreen Then
            Dir = True
        Else
            Dir = False
        End If
        If rctDecay.BackColor = Color.LimeGreen Then
            Decay = True
        Else
            Decay = False
        End If
        If rctnSleep.BackColor = Color.LimeGreen Then
            nSleep = True
        Else
            nSleep = False
        End If
        If rctnReset.BackColor = Color.LimeGreen Then
            nReset = True
        Else
            nReset = False
        End If

        ' WRITE_GPIO carries the nDir, decay, nReset and nSleep pins in byte 1. Bytes 2 to 4 are
        ' zero.
        txtByte0.Text = Int2Hex(WRITE_GPIO)
        ' A Visual Basic True is -1, so subtracting flag * weight adds the weight. Decay is 0x02,
        ' Dir 0x10, nReset 0x40 and nSleep 0x80. With all four green the byte is 2+16+64+128 =
        ' 210, sent as "D2".
        GPIO4_Byte = -GPIO4_Byte - (Decay * 2) - (Dir * 16) - (nReset * 64) - (nSleep * 128)
        txtByte1.Text = Int2Hex(GPIO4_Byte)
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = 0
        txtByte4.Text = 0
        btnDebugSend_Click_1(sender, e)
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Dim Mode0 As Boolean
        Dim Mode1 As Boolean
        Dim Mode2 As Boolean
        Dim GPIO3_Byte As Integer
        Timer4.Enabled = False

        If rctMode0.BackColor = Color.LimeGreen Then
            Mode0 = True
        Else
            Mode0 = False
        End If
        If rctMode1.BackColor = Color.LimeGreen Then
            Mode1 = True
        Else
            Mode1 = False
        End If
        If rctMode2.BackColor = Color.LimeGreen Then
            Mode2 = True
        Else
            Mode2 = False
        End If

        txtByte0.Text = Int2Hex(SPI_GPIO)
        GPIO3_Byte = 0
        ' Uses the same True = -1 rule: Mode2 is 0x01, Mode1 0x02 and Mode0 0x08. For example,
        ' eighth (Mode1 and Mode0 green) gives 2+8 = 10, sent as "A" with SPI_GPIO.
        GPIO3_Byte = -GPIO3_Byte - (Mode2 * 1) - (Mode1 * 2) - (Mode0 * 8)
        txtByte1.Text = Int2Hex(GPIO3_Byte)
        txtByte2.Text = 0  'Update GPIO byte 1 and byte 0
        txtByte3.Text = 0
        txtByte4.Text = 0
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Bytes 1 and 2 carry the rate as in btnStart_Click, and bytes 3 and 4 carry the step count.
    ''' Counts above 65535 keep only their low 16 bits; 1000 steps (0x3E8) are sent as "3" and "E8".
    ''' </summary>
    Private Sub btnMoveSteps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveSteps.Click
        PulsesPerSecond = 4000000 / trkSpeed.Value

        txtByte0.Text = Int2Hex(MOVE_STEPS)
        txtByte1.Text = Int2Hex(((PulsesPerSecond) And &HFF00) / 256)
        txtByte2.Text = Int2Hex((PulsesPerSecond) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numNumberSteps.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numNumberSteps.Value) And &HFF)
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Uses the same layout as the start command but with STEPPER_SPEED. The button is enabled only
    ''' while stepping.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        PulsesPerSecond = 4000000 / trkSpeed.Value
        txtByte0.Text = Int2Hex(STEPPER_SPEED)
        txtByte1.Text = Int2Hex(((PulsesPerSecond) And &HFF00) / 256)
        txtByte2.Text = Int2Hex((PulsesPerSecond) And &HFF)
        txtByte3.Text = Int2Hex(Convert.ToInt64(numAccelRate.Value) And &HFF)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numTimeBase.Value) And &HFF)
        btnDebugSend_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Each of the three menu items opens its dialog modally, and ShowDialog blocks this form until
    ''' the dialog closes.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim myform As New Form2
        myform.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Dim myform As New Form3
        myform.ShowDialog()
    End Sub

    Private Sub ConfigureParametersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureParametersToolStripMenuItem.Click
        Dim myform As New Form4
        myform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes the port first, if it is open, before closing the form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If SerialPort.IsOpen = True Then
            SerialPort.Close()
        End If
        Me.Close()
    End Sub
End Class
