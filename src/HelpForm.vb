''' <summary>
''' Help window whose exit menu item closes the form.
''' </summary>
Public Class HelpForm
    Private Sub ExitHelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitHelpToolStripMenuItem.Click
        Me.Close()

    End Sub
End Class
