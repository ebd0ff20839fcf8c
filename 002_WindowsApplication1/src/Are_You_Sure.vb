Public Class Are_You_Sure

    ''' <summary>
    ''' Saves the text as rich text, then closes the main form; cancelling the save dialog
    ''' keeps the main form and this prompt open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        MainForm.SaveFileDialog1.Filter = "RichTextFiles|*.rtf"
        If MainForm.SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MainForm.RichTextBox1.SaveFile(MainForm.SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
        Else
            Exit Sub
        End If
        MainForm.Show()
        Me.Close()
        MainForm.Close()

    End Sub

    ''' <summary>
    ''' Discards the document and closes the main form without saving.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MainForm.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes only this prompt; the main form stays open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

End Class
