''' <summary>
''' A window form whose Exit menu item closes this form through Me.Close.
''' </summary>
Public Class Form3

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
