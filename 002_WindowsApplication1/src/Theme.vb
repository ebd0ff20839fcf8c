''' <summary>
''' Each of four buttons sets a fixed background and text color pair on MainForm's RichTextBox1;
''' this class keeps no state, so the last button pressed decides the look.
''' </summary>
Public Class Theme

    ''' <summary>
    ''' Every handler sets both colors, so no color from an earlier theme is left behind.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MainForm.RichTextBox1.BackColor = Color.SkyBlue
        MainForm.RichTextBox1.ForeColor = Color.Orange
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MainForm.RichTextBox1.BackColor = Color.Gray
        MainForm.RichTextBox1.ForeColor = Color.DarkBlue
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MainForm.RichTextBox1.BackColor = Color.Turquoise
        MainForm.RichTextBox1.ForeColor = Color.PaleGreen
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MainForm.RichTextBox1.BackColor = Color.Green
        MainForm.RichTextBox1.ForeColor = Color.Red
    End Sub

End Class
