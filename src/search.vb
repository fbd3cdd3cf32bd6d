''' <summary>
''' Runs a search over the verse table as the user types one or two words into mot1 and mot2,
''' filling SvdDataSet.verse through VerseTableAdapter for display in resultdatagrid. After each
''' search, and on load, resultdatagrid_MouseDown is called to enable or disable the menu items and
''' buttons depending on whether the grid has rows. The menu handlers read the selected cells at
''' indices 0 to 4 to open the bible form at that position, pass the fields to addsub, copy a
''' formatted reference to the clipboard, or copy it and call Palsend. Buttons 1 to 3 only forward
''' to those handlers.
''' </summary>
Public Class search
    Dim book As Integer, chapter As Integer, selnod As Integer = 0
    Dim mot1txt As String
    ''' <summary>
    ''' sen and ev are never assigned, so they stay Nothing and only serve as arguments when
    ''' handlers are called directly.
    ''' </summary>
    Dim sen
    Dim ev As EventArgs
    Private Sub mot1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mot1.TextChanged, mot2.TextChanged
        Dim x As Integer
        ' A word starting with this two-character prefix must be longer before a search runs: with
        ' the prefix it needs 5 or more characters (length > 4), otherwise 3 or more (length > 2).
        If Microsoft.VisualBasic.Left(mot1.Text, 2) = "ال" Then
            x = 4
        Else
            x = 2
        End If
        If mot1.TextLength > x Then
            mot2.Enabled = True
            ' Both words go to FillBy1 only when mot2 has at least 2 characters; otherwise only
            ' mot1 is passed to Fill.
            If mot2.TextLength > 1 And mot2.Enabled = True Then
                VerseTableAdapter.FillBy1(SvdDataSet.verse, mot1.Text, mot2.Text)
            Else
                VerseTableAdapter.Fill(SvdDataSet.verse, mot1.Text)
            End If
            If mot2.TextLength > 2 Or mot1txt <> mot1.Text Then
                mot1txt = mot1.Text
            End If
        Else
            ' Clearing mot2 raises mot2.TextChanged, which re-enters this handler; mot1 is still
            ' short, so the second pass ends here without another change. The grid is not refilled
            ' on this path, so earlier results and their count stay.
            mot2.Text = ""
            mot2.Enabled = False
        End If
        Label3.Text = SvdDataSet.verse.Rows.Count
        ' Both arguments are Nothing, so this only refreshes the enabled state; the e.X branch
        ' runs only if the right button happens to be held.
        resultdatagrid_MouseDown(sen, ev)
    End Sub
    Private Sub فتحالToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فتحالToolStripMenuItem.Click
        bible.MdiParent = MDIParent1
        bible.Show()
        bible.WindowState = FormWindowState.Maximized
        ' The tree node is looked up by a key equal to the text of cell 4 of the selection.
        bible.sefrstree.SelectedNode = bible.sefrstree.Nodes.Item(CStr(resultdatagrid.SelectedCells(4).Value))
        bible.NumericUpDown2.Value = resultdatagrid.SelectedCells(1).Value
        bible.NumericUpDown3.Value = resultdatagrid.SelectedCells(2).Value
    End Sub
    Private Sub resultdatagrid_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles resultdatagrid.MouseDown
        Dim ptl As Point
        ' MouseButtons reads the current button state, not e, so the check works even when e is
        ' Nothing.
        If MouseButtons = Windows.Forms.MouseButtons.Right Then
            ptl.X = e.X
            ptl.Y = e.Y
            SendClick(resultdatagrid.Handle, ptl)
        End If
        If resultdatagrid.Rows.Count > 0 Then
            فتحالToolStripMenuItem.Enabled = True
            نسخالنصToolStripMenuItem.Enabled = True
            إضافةالنصإلىالمواضيعToolStripMenuItem.Enabled = True
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
        Else
            فتحالToolStripMenuItem.Enabled = False
            نسخالنصToolStripMenuItem.Enabled = False
            إضافةالنصإلىالمواضيعToolStripMenuItem.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
        End If
    End Sub

    Private Sub إضافةالنصإلىالمواضيعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles إضافةالنصإلىالمواضيعToolStripMenuItem.Click
        addsub.StartPosition = FormStartPosition.CenterParent
        ' The form is shown before its fields are filled from cells 0 to 4.
        addsub.Show()
        addsub.sefr.Text = resultdatagrid.SelectedCells(0).Value
        addsub.eshahno.Text = resultdatagrid.SelectedCells(1).Value
        addsub.adadno.Text = resultdatagrid.SelectedCells(2).Value
        addsub.nas.Text = resultdatagrid.SelectedCells(3).Value
        addsub.sefrno = resultdatagrid.SelectedCells(4).Value
    End Sub

    Private Sub نسخالنصToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نسخالنصToolStripMenuItem.Click
        My.Computer.Clipboard.SetText("ـ{ " & resultdatagrid.SelectedCells(0).Value & " إ " & resultdatagrid.SelectedCells(1).Value & "} {ع " & resultdatagrid.SelectedCells(2).Value & " " & resultdatagrid.SelectedCells(3).Value & " }ـ", System.Windows.Forms.TextDataFormat.UnicodeText)
    End Sub

    Private Sub إرسالالنصإلىالغرفةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles إرسالالنصإلىالغرفةToolStripMenuItem.Click
        ' Unlike the plain copy, the text cell is trimmed and the outer characters are left out
        ' before Palsend is called.
        My.Computer.Clipboard.SetText("{ " & resultdatagrid.SelectedCells(0).Value & " إ " & resultdatagrid.SelectedCells(1).Value & "}{ع " & resultdatagrid.SelectedCells(2).Value & " " & resultdatagrid.SelectedCells(3).Value.ToString.Trim & "}", System.Windows.Forms.TextDataFormat.UnicodeText)
        Palsend(MDIParent1.hwndi(1))
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Sending needs both a non-empty openroom text and at least one result row.
        If MDIParent1.openroom.Text <> "" And resultdatagrid.Rows.Count > 0 Then
            إرسالالنصإلىالغرفةToolStripMenuItem.Enabled = True
        Else
            إرسالالنصإلىالغرفةToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        فتحالToolStripMenuItem_Click(sen, ev)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        إرسالالنصإلىالغرفةToolStripMenuItem_Click(sen, ev)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        إضافةالنصإلىالمواضيعToolStripMenuItem_Click(sen, ev)
    End Sub

    Private Sub search_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs on load so the buttons and menu items start disabled while the grid is empty.
        resultdatagrid_MouseDown(sen, ev)
    End Sub

End Class
