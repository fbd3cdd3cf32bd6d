Public Class MDIParent1
    ''' <summary>
    ''' The room's windows: hwndi(0) the room, hwndi(1) its input box, where Palsend pastes.
    ''' </summary>
    Public hwndi(1) As IntPtr

    ''' <summary>
    ''' Enter in openroom looks for the room whose window title is the text. Where no such window is
    ''' found, and on Mono, whose user32 has no FindWindow, openroom is emptied.
    ''' </summary>
    Private Sub openroom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles openroom.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Try
            hwndi(0) = FindWindow(Nothing, openroom.Text)
            hwndi(1) = FindWindowEx(hwndi(0), IntPtr.Zero, "RichEdit20W", Nothing)
        Catch ex As EntryPointNotFoundException
            hwndi(0) = IntPtr.Zero
        End Try
        If hwndi(0) = IntPtr.Zero Then openroom.Text = ""
    End Sub

    Private Sub البحثفيالنصوصToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles البحثفيالنصوصToolStripMenuItem.Click
        search.MdiParent = Me
        search.Show()
    End Sub

    Private Sub الإرسالالسريعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles الإرسالالسريعToolStripMenuItem.Click
        quick.MdiParent = Me
        quick.Show()
    End Sub

    Private Sub القواميسالكتابيةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles القواميسالكتابيةToolStripMenuItem.Click
        dic.MdiParent = Me
        dic.Show()
    End Sub

    Private Sub الكتابالمقدسToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles الكتابالمقدسToolStripMenuItem.Click
        bible.MdiParent = Me
        bible.Show()
    End Sub

    Private Sub القاموسToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles القاموسToolStripMenuItem.Click
        dict.MdiParent = Me
        dict.Show()
        dict.TabControl1.SelectedIndex = 1
    End Sub
End Class
