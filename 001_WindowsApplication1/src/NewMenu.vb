''' <summary>
''' A dialog that builds a custom menu on Form1's menu bar by moving the checked existing menu items
''' under NewMenuToolStripMenuItem. It then gives that menu the typed name and shows it. Its button
''' works only while that menu is still hidden, so the menu can be built just once.
''' </summary>
Public Class NewMenu

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Once a build has made the menu visible, later clicks skip everything and leave this
        ' dialog open.
        If Form1.NewMenuToolStripMenuItem.Visible = False Then
            ' An empty name moves nothing and leaves the menu hidden, and the dialog still closes.
            If TextBox1.Text = "" Then
                MsgBox("Please name the menu")
                Me.Close()
                Exit Sub
            End If
            ' Each of the thirteen checkboxes maps to one fixed Form1 item, added in checkbox
            ' order: checking boxes 2 and 12 gives Back above Color Scheme. Adding an item to this
            ' collection takes it away from the menu that held it before.
            If CheckBox1.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.SearchToolStripMenuItem)
            End If
            If CheckBox2.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.BackToolStripMenuItem)
            End If
            If CheckBox3.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.ForwardToolStripMenuItem)
            End If
            If CheckBox4.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.ReLoadToolStripMenuItem)
            End If
            If CheckBox5.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.HomeToolStripMenuItem)
            End If
            If CheckBox6.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.ExitToolStripMenuItem)
            End If
            If CheckBox7.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.BookmarksToolStripMenuItem)
            End If
            If CheckBox8.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.GoogleToolStripMenuItem)
            End If
            If CheckBox9.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.BingToolStripMenuItem)
            End If
            If CheckBox10.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.MSNToolStripMenuItem)
            End If
            If CheckBox11.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.OptionsToolStripMenuItem)
            End If
            If CheckBox12.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.ColorSchemeToolStripMenuItem)
            End If
            If CheckBox13.Checked = True Then
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(Form1.HelpTopicsToolStripMenuItem)
            End If
            ' Mono's Add leaves a moved item on the menu bar too: take it off there and add it here again.
            For Each item As ToolStripItem In Form1.NewMenuToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().ToArray()
                ' ToArray takes a snapshot, so removing and re-adding does not change the
                ' collection being looped over. Each item goes to the end in turn, which keeps the
                ' order: A,B,C becomes B,C,A, then C,A,B, then A,B,C.
                Form1.MenuStrip1.Items.Remove(item)
                Form1.NewMenuToolStripMenuItem.DropDownItems.Remove(item)
                Form1.NewMenuToolStripMenuItem.DropDownItems.Add(item)
            Next
            Form1.NewMenuToolStripMenuItem.Text = TextBox1.Text
            ' Making the menu visible last is what shuts the guard above for every later click.
            Form1.NewMenuToolStripMenuItem.Visible = True
            Me.Close()
        End If
    End Sub

End Class
