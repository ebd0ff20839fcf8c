Imports WindowsApplication1.My

''' <summary>
''' Drives the editor through MainForm's menu, on the default form instances the program uses.
''' </summary>
Public Class MainFormTests

    Private Function ShowMain() As Global.WindowsApplication1.MainForm
        ' This is MainForm's default instance. After a test closes it, the next call gets a new
        ' instance, so each section starts from a fresh editor.
        Dim main = MyProject.Forms.MainForm
        main.Show()
        Return main
    End Function

    <Fact>
    Sub StartOpensMainForm()
        Dim seen As Form = Nothing
        ' The handler is armed before Main, which blocks in its message loop until this handler
        ' closes the first new visible form.
        WhenShown("*", Sub(f)
                           seen = f
                           f.Close()
                       End Sub)
        MyApplication.Main(New String() {})
        Dim main = Assert.IsType(Of Global.WindowsApplication1.MainForm)(seen)
        ' The editor starts editable and already owns a save dialog component.
        Assert.False(main.RichTextBox1.ReadOnly)
        Assert.NotNull(main.SaveFileDialog1)
    End Sub

    <Fact>
    Sub ThemeButtonsColourTheEditor()
        Dim main = ShowMain()
        main.ThemeToolStripMenuItem.PerformClick()
        Dim picker = MyProject.Forms.Theme
        Assert.True(picker.Visible)
        Assert.Equal("Themes", picker.Text)
        ' Each theme button sets both the back and fore colour of the text box, so clicking them
        ' in turn checks that each one replaces the previous pair.
        Dim expected = {
            Tuple.Create(picker.Button1, Color.SkyBlue, Color.Orange),
            Tuple.Create(picker.Button2, Color.Gray, Color.DarkBlue),
            Tuple.Create(picker.Button3, Color.Turquoise, Color.PaleGreen),
            Tuple.Create(picker.Button4, Color.Green, Color.Red)}
        For Each theme In expected
            theme.Item1.PerformClick()
            Assert.Equal(theme.Item2, main.RichTextBox1.BackColor)
            Assert.Equal(theme.Item3, main.RichTextBox1.ForeColor)
        Next
        picker.Close()
        main.Close()
    End Sub

    <Fact>
    Sub CloudOpensWithDockedBrowser()
        Dim main = ShowMain()
        main.CloudToolStripMenuItem.PerformClick()
        Dim window = MyProject.Forms.Cloud
        Assert.True(window.Visible)
        Assert.Equal(DockStyle.Fill, window.WebBrowser1.Dock)
        ' The cloud window opens without navigating anywhere, so the browser has no address yet.
        Assert.Null(window.WebBrowser1.Url)
        window.Close()
        main.Close()
    End Sub

    <Fact>
    Sub AboutShowsAssemblyInfoAndOkCloses()
        Dim main = ShowMain()
        Dim about As Global.WindowsApplication1.AboutBox = Nothing
        ' ShowDialog blocks, so the OK press must come from this handler inside the modal loop. A
        ' form closed from ShowDialog is hidden, not disposed, so its labels stay readable
        ' afterwards.
        WhenShown("AboutBox", Sub(f)
                                  about = f
                                  about.OKButton.PerformClick()
                              End Sub)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.False(about.Visible)
        ' OK doubles as the cancel button, so Escape closes the box the same way.
        Assert.Same(about.OKButton, about.CancelButton)
        Assert.Equal("About Rich Text Editor", about.Text)
        Assert.Equal("Rich Text Editor", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright © 2026", about.LabelCopyright.Text)
        Assert.Equal("WindowsApplication1", about.LabelCompanyName.Text)
        Assert.StartsWith("A rich-text editor", about.TextBoxDescription.Text)
        Assert.NotNull(about.LogoPictureBox.Image)
        main.Close()
    End Sub

    Private Function OpenPrompt(main As Global.WindowsApplication1.MainForm) As Global.WindowsApplication1.Are_You_Sure
        main.ExitToolStripMenuItem.PerformClick()
        Dim prompt = MyProject.Forms.Are_You_Sure
        Assert.True(prompt.Visible)
        Assert.Equal("Continue", prompt.Text)
        Assert.Equal("Do you want to save?", prompt.Label1.Text)
        Return prompt
    End Function

    Private Sub AnswerSaveDialog(button As String)
        ' Presses the button with the given caption on the next new form whose type name is
        ' DialogForm, which is how the save dialog is answered while it blocks.
        WhenShown("DialogForm", Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick())
    End Sub

    <Fact>
    Sub YesSavesRichTextThenCloses()
        ' A unique temporary path keeps runs from reading each other's files.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        Dim main = ShowMain()
        main.RichTextBox1.Text = "kept text"
        ' Presetting FileName means pressing Save in the dialog writes to this known path.
        main.SaveFileDialog1.FileName = file
        Dim prompt = OpenPrompt(main)
        ' The handler is armed before Yes, since the save dialog shown by Yes blocks until it is
        ' answered.
        AnswerSaveDialog("Save")
        prompt.Button1.PerformClick()
        Assert.Equal("RichTextFiles|*.rtf", main.SaveFileDialog1.Filter)
        Assert.True(main.IsDisposed)
        Assert.True(prompt.IsDisposed)
        Dim saved = IO.File.ReadAllText(file)
        ' The file is deleted before the checks, so a failed assertion leaves nothing behind.
        IO.File.Delete(file)
        ' The {\rtf header shows the text was written as rich text rather than plain text.
        Assert.StartsWith("{\rtf", saved)
        Assert.Contains("kept text", saved)
    End Sub

    <Fact>
    Sub OtherAnswersCloseWithoutSavingOrKeepTheEditor()
        ' Yes, then cancelling the save dialog: nothing is saved, and the editor and prompt stay.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        Dim main = ShowMain()
        main.SaveFileDialog1.FileName = file
        Dim prompt = OpenPrompt(main)
        AnswerSaveDialog("Cancel")
        prompt.Button1.PerformClick()
        ' Cancelling the save dialog after Yes writes no file and closes neither window.
        Assert.False(IO.File.Exists(file))
        Assert.True(main.Visible)
        Assert.True(prompt.Visible)
        prompt.Close()
        main.Close()

        ' No: the editor closes without a save dialog.
        main = ShowMain()
        prompt = OpenPrompt(main)
        prompt.Button2.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.True(prompt.IsDisposed)

        ' Cancel: only the prompt closes.
        main = ShowMain()
        prompt = OpenPrompt(main)
        prompt.Button3.PerformClick()
        Assert.True(prompt.IsDisposed)
        Assert.True(main.Visible)
        main.Close()
    End Sub

End Class
