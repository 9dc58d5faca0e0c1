' The windows that the main window's menus open: the schematics and Configure Parameters, which
' changes the open main window.
<TestFixture>
Public Class DialogTests

    Private window As DRV8824EVM

    <SetUp>
    Public Sub ShowWindow()
        window = Connect(ShowMainWindow())
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        window.Close()
    End Sub

    <Test>
    Public Sub SchematicsOpenWithTheirPictureAndExitClosesThem()
        Dim title As String = Nothing
        Dim picture As Image = Nothing
        ' Modal clicks the menu item and hands the open schematic to the lambda. Values are copied
        ' out and Exit is clicked before anything is asserted, so the window closes even when an
        ' expectation fails.
        Modal(AddressOf window.ToolStripMenuItem6.PerformClick,
            Sub(form)
                Dim schematic As Form2 = form
                title = schematic.Text
                picture = schematic.PictureBox2.Image
                schematic.ExitToolStripMenuItem.PerformClick()
            End Sub)
        Assert.That(title, [Is].EqualTo("DRV8824 Schematic"))
        Assert.That(picture, [Is].Not.Null)
        Modal(AddressOf window.ToolStripMenuItem7.PerformClick,
            Sub(form)
                Dim schematic As Form3 = form
                title = schematic.Text
                picture = schematic.PictureBox2.Image
                schematic.ExitToolStripMenuItem.PerformClick()
            End Sub)
        Assert.That(title, [Is].EqualTo("DRV8825 Schematic"))
        Assert.That(picture, [Is].Not.Null)
    End Sub

    <Test>
    Public Sub ConfigureShowsTheParametersAndOkSetsThemOnTheMainWindow()
        window.trkCurrentControl.Value = 2048
        Dim shown As Decimal() = Nothing
        Modal(AddressOf window.ConfigureParametersToolStripMenuItem.PerformClick,
            Sub(form)
                Dim dialog As Form4 = form
                shown = {dialog.numPPSMax.Value, dialog.numPPSMin.Value, dialog.numRsense.Value}
                dialog.numPPSMax.Value = 20000
                dialog.numPPSMin.Value = 100
                dialog.numRsense.Value = 200
                dialog.btnOK.PerformClick()
            End Sub)
        Assert.That(shown, [Is].EqualTo({65535, 61, 100}))
        ' OK copies the dialog's limits onto both speed controls. The expected tick frequency is a
        ' tenth of the maximum: 20000 gives 2000 here, and 16000 gives 1600 after Original in the
        ' next test.
        Assert.That({window.numSpeed.Minimum, window.numSpeed.Maximum, window.trkSpeed.Minimum, window.trkSpeed.Maximum}, [Is].EqualTo({100, 20000, 100, 20000}))
        Assert.That(window.trkSpeed.TickFrequency, [Is].EqualTo(2000))
        Assert.That(window.RSENSE, [Is].EqualTo(200))
        ' Doubling RSENSE from 100 to 200 halves the chopping current expected at this slider
        ' value, from 1.1 to 0.55.
        Assert.That(window.lblChoppingCurrent.Text, [Is].EqualTo("0.55"))
    End Sub

    <Test>
    Public Sub ConfigureApplyAndResetChangeTheMainWindowAndCancelOrExitClose()
        window.trkCurrentControl.Value = 2048
        window.radHalf.Checked = True
        Dim applied As Object() = Nothing
        Dim reset As Object() = Nothing
        Modal(AddressOf window.ConfigureParametersToolStripMenuItem.PerformClick,
            Sub(form)
                Dim dialog As Form4 = form
                dialog.numPPSMax.Value = 500
                dialog.numRsense.Value = 50
                dialog.btnApply.PerformClick()
                ' Taken while the dialog is still open. Apply has already changed the main window,
                ' and the speed value has been pulled down to the new 500 maximum.
                applied = {window.numSpeed.Maximum, window.numSpeed.Value, window.RSENSE, window.lblChoppingCurrent.Text, dialog.Visible}
                dialog.btnOriginal.PerformClick()
                reset = {dialog.numRsense.Value, dialog.numPPSMin.Value, dialog.numPPSMax.Value, window.RSENSE, window.numSpeed.Minimum, window.numSpeed.Maximum, window.trkSpeed.TickFrequency}
                dialog.numRsense.Value = 300
                ' The 300 typed before Cancel is never applied, so RSENSE stays at the 100 that
                ' Original set.
                dialog.btnCancel.PerformClick()
            End Sub)
        ' With half step chosen, RSENSE 50 doubles the 1.56 expected at RSENSE 100 to 3.125, which
        ' is shown rounded as 3.13.
        Assert.That(applied, [Is].EqualTo({500, 500, 50, "3.13", True}))
        Assert.That(reset, [Is].EqualTo({100, 61, 16000, 100, 61, 16000, 1600}))
        Assert.That(window.RSENSE, [Is].EqualTo(100))
        ' Exit from the dialog's own menu must close it; Modal fails the test if the dialog is
        ' still open two seconds after it appeared.
        Modal(AddressOf window.ConfigureParametersToolStripMenuItem.PerformClick, Sub(form) DirectCast(form, Form4).ExitToolStripMenuItem.PerformClick())
    End Sub
End Class
