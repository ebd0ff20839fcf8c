''' <summary>
''' The browser window; its Options command opens the dialog that builds the custom menu.
''' </summary>
Public Class Form1

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        NewMenu.Show()
    End Sub

End Class
