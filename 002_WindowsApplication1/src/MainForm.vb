''' <summary>
''' The editor: its menu opens the theme picker, the cloud window, the About box and the
''' save-before-exit prompt, each through its default instance.
''' </summary>
Public Class MainForm

    Private Sub ThemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemeToolStripMenuItem.Click
        Theme.Show()
    End Sub

    Private Sub CloudToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudToolStripMenuItem.Click
        Cloud.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Are_You_Sure.Show()
    End Sub

End Class
