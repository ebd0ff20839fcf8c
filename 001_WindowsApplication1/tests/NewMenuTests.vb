Imports System.Reflection
Imports WindowsApplication1.My

''' <summary>
''' Drives the default Form1, as the program starts it, and NewMenu, opened from its Options command.
''' </summary>
Public Class NewMenuTests

    ''' <summary>
    ''' Each name is expected on Form1's menu strip with ToolStripMenuItem appended, so Search must
    ''' appear as SearchToolStripMenuItem.
    ''' </summary>
    Private ReadOnly Commands As String() = {"Search", "Back", "Forward", "ReLoad", "Home", "Exit", "Bookmarks",
        "Google", "Bing", "MSN", "Options", "ColorScheme", "HelpTopics"}

    <Fact>
    Sub StartOpensForm1WithItsCommands()
        Dim onBar As New List(Of String)
        Dim hidden = False
        ' The handler is armed before Main because Main runs the message loop and does not return
        ' until the form closes. The pattern * matches any new visible form, and closing it here
        ' ends that loop.
        WhenShown("*", Sub(f)
                           Dim browser = TryCast(f, Global.WindowsApplication1.Form1)
                           onBar.AddRange(browser.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Name))
                           ' The custom menu item is on the strip from the start but stays hidden
                           ' until a name is added through the dialog.
                           hidden = Not browser.NewMenuToolStripMenuItem.Visible
                           f.Close()
                       End Sub)
        MyApplication.Main(New String() {})
        For Each item In Commands
            Assert.Contains(item & "ToolStripMenuItem", onBar)
        Next
        Assert.Contains("NewMenuToolStripMenuItem", onBar)
        Assert.True(hidden)
    End Sub

    Private Function OpenDialog(browser As Global.WindowsApplication1.Form1) As Global.WindowsApplication1.NewMenu
        browser.OptionsToolStripMenuItem.PerformClick()
        ' Options shows the NewMenu default instance, so this property returns that same open
        ' form. Once that form is disposed, the next access builds a fresh one.
        Dim dialog = MyProject.Forms.NewMenu
        Assert.True(dialog.Visible)
        Assert.Equal("Menu Options", dialog.Text)
        Return dialog
    End Function

    <Fact>
    Sub AddMovesTickedCommandsIntoTheNamedMenu()
        Dim browser = MyProject.Forms.Form1
        browser.Show()
        Dim dialog = OpenDialog(browser)
        ' Add with a name and two ticked boxes should show the menu under that name, holding the
        ' two matching commands with Back first, whatever order the boxes were ticked in.
        dialog.TextBox1.Text = "Mine"
        dialog.CheckBox8.Checked = True
        dialog.CheckBox2.Checked = True
        dialog.Button1.PerformClick()
        Dim menu = browser.NewMenuToolStripMenuItem
        Assert.True(menu.Visible)
        Assert.Equal("Mine", menu.Text)
        Assert.Equal({browser.BackToolStripMenuItem, browser.GoogleToolStripMenuItem}, menu.DropDownItems.Cast(Of ToolStripItem)())
        ' The items are moved rather than copied, so they leave the top-level strip.
        Assert.DoesNotContain(browser.BackToolStripMenuItem, browser.MenuStrip1.Items.Cast(Of ToolStripItem)())
        Assert.DoesNotContain(browser.GoogleToolStripMenuItem, browser.MenuStrip1.Items.Cast(Of ToolStripItem)())
        Assert.True(dialog.IsDisposed)
        browser.Close()
    End Sub

    <Fact>
    Sub EmptyNameWarnsAndAShownMenuIsKept()
        Dim browser = MyProject.Forms.Form1
        browser.Show()
        Dim dialog = OpenDialog(browser)
        Dim warned = False
        ' With no name, Add raises a modal warning and PerformClick blocks inside its loop. This
        ' handler reads the message from the box's private fields and presses its first button.
        WhenShown("MessageBoxForm", Sub(f)
                                        warned = f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Any(Function(field) Equals(field.GetValue(f), "Please name the menu"))
                                        f.Controls.OfType(Of Button)().First().PerformClick()
                                    End Sub)
        dialog.CheckBox2.Checked = True
        dialog.Button1.PerformClick()
        Assert.True(warned)
        ' A rejected name leaves the menu hidden and the ticked command on the strip, yet the
        ' dialog is still disposed.
        Assert.False(browser.NewMenuToolStripMenuItem.Visible)
        Assert.Contains(browser.BackToolStripMenuItem, browser.MenuStrip1.Items.Cast(Of ToolStripItem)())
        Assert.True(dialog.IsDisposed)

        ' Once the menu is shown, Add changes nothing and the dialog stays open.
        dialog = OpenDialog(browser)
        ' A name with nothing ticked still shows the menu, empty. The second Add below, with
        ' another name and a ticked box, is then ignored.
        dialog.TextBox1.Text = "Mine"
        dialog.Button1.PerformClick()
        dialog = OpenDialog(browser)
        dialog.TextBox1.Text = "Other"
        dialog.CheckBox1.Checked = True
        dialog.Button1.PerformClick()
        Assert.Equal("Mine", browser.NewMenuToolStripMenuItem.Text)
        Assert.Empty(browser.NewMenuToolStripMenuItem.DropDownItems)
        Assert.True(dialog.Visible)
        dialog.Close()
        browser.Close()
    End Sub

End Class
