''' <summary>
''' A settings dialog that shows and edits the sense-resistor value and the speed range held on
''' DRV8824EVM. On load it copies the current values into its own fields. Apply, OK and Restore
''' (btnOriginal) write those fields back to DRV8824EVM, rescale its speed track bar, recompute its
''' chopping-current label and resync numSpeed to the track bar. Cancel and Exit close without
''' writing back.
''' </summary>
Public Class Form4

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Seeds the dialog from the live settings, so closing with Cancel leaves them as they
        ' were.
        numPPSMax.Value = DRV8824EVM.numSpeed.Maximum
        numPPSMin.Value = DRV8824EVM.numSpeed.Minimum
        numRsense.Value = DRV8824EVM.RSENSE

    End Sub

    Private Sub btnOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOriginal.Click

        '' Set original param values
        numRsense.Value = 100
        ' Resets the fields to fixed defaults and then applies them at once, with the same steps
        ' as btnApply.
        numPPSMin.Value = 61
        numPPSMax.Value = 16000

        '' Update values
        DRV8824EVM.RSENSE = numRsense.Value
        DRV8824EVM.numSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.numSpeed.Maximum = numPPSMax.Value
        ' Gives ten tick intervals over the range; for example, a maximum of 16000 gives a tick
        ' every 1600.
        DRV8824EVM.trkSpeed.TickFrequency = numPPSMax.Value / 10
        DRV8824EVM.trkSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.trkSpeed.Maximum = numPPSMax.Value

        '' Update Chopping current label
        If DRV8824EVM.radFull.Checked = True Then
            ' Treats trkCurrentControl as a 12-bit count over 4095, scaled by 2.5 and divided by
            ' RSENSE times 8, in thousandths. Full step also multiplies by 0.707. For example,
            ' 2048 with RSENSE 100 gives 1.56, or 1.1 in full step.
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 * 0.707 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        Else
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        End If

        ' Runs after the track bar limits change, so numSpeed takes the track bar's value within
        ' the new range.
        DRV8824EVM.numSpeed.Value = DRV8824EVM.trkSpeed.Value

    End Sub

    ''' <summary>
    ''' Does the same updates as btnOK but leaves the dialog open.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        '' Update values
        DRV8824EVM.RSENSE = numRsense.Value
        DRV8824EVM.numSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.numSpeed.Maximum = numPPSMax.Value
        DRV8824EVM.trkSpeed.TickFrequency = numPPSMax.Value / 10
        DRV8824EVM.trkSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.trkSpeed.Maximum = numPPSMax.Value

        '' Update Chopping current label
        If DRV8824EVM.radFull.Checked = True Then
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 * 0.707 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        Else
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        End If

        DRV8824EVM.numSpeed.Value = DRV8824EVM.trkSpeed.Value

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DRV8824EVM.RSENSE = numRsense.Value
        DRV8824EVM.numSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.numSpeed.Maximum = numPPSMax.Value
        DRV8824EVM.trkSpeed.TickFrequency = numPPSMax.Value / 10
        DRV8824EVM.trkSpeed.Minimum = numPPSMin.Value
        DRV8824EVM.trkSpeed.Maximum = numPPSMax.Value

        '' Update Chopping current label
        If DRV8824EVM.radFull.Checked = True Then
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 * 0.707 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        Else
            DRV8824EVM.lblChoppingCurrent.Text = Math.Round(DRV8824EVM.trkCurrentControl.Value / (2 ^ 12 - 1) * 2.5 / (DRV8824EVM.RSENSE * 8) * 1000, 2)
        End If

        DRV8824EVM.numSpeed.Value = DRV8824EVM.trkSpeed.Value
        Me.Close()
    End Sub

    ''' <summary>
    ''' Discards edits, because nothing is written back to DRV8824EVM.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
