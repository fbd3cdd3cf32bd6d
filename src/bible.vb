Public Class bible

    ''' <summary>
    ''' Lists the books, one node a book keyed by its number, and shows the first one.
    ''' </summary>
    Private Sub bible_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SefrsTableAdapter.Fill(SvdDataSet.Sefrs)
        For Each sefr As svdDataSet.SefrsRow In SvdDataSet.Sefrs.Rows
            sefrstree.Nodes.Add(CStr(sefr.ID), sefr.ArabicName)
        Next
        If sefrstree.Nodes.Count > 0 Then sefrstree.SelectedNode = sefrstree.Nodes.Item(0)
    End Sub

    ''' <summary>
    ''' Shows the chosen chapter of the chosen book, a verse a line, with the chosen verse marked.
    ''' </summary>
    Private Sub showchapter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sefrstree.AfterSelect, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged
        If sefrstree.SelectedNode Is Nothing Then Exit Sub
        ChapterTableAdapter.Fill(SvdDataSet.chapter, CInt(sefrstree.SelectedNode.Name), NumericUpDown2.Value)
        RichTextBox1.Text = ""
        Dim marked, length As Integer
        For Each verse As svdDataSet.chapterRow In SvdDataSet.chapter.Rows
            If verse.Verse = NumericUpDown3.Value Then marked = RichTextBox1.TextLength
            RichTextBox1.AppendText(verse.Verse & " " & verse.Scripture & vbLf)
            If verse.Verse = NumericUpDown3.Value Then length = RichTextBox1.TextLength - marked - 1
        Next
        If length > 0 Then
            RichTextBox1.Select(marked, length)
            RichTextBox1.SelectionColor = Color.Red
        End If
        RichTextBox1.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Opens Adam Clarke's commentary on the current verse: the comments on its book, its chapter
    ''' and the verse itself that exist, in that order.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With clarck
            .MdiParent = MDIParent1
            .Show()
            .sefr = CInt(sefrstree.SelectedNode.Name)
            .eshah = NumericUpDown2.Value
            .adad = NumericUpDown3.Value
            .sefrname.Text = sefrstree.SelectedNode.Text
            .eshahno.Text = .eshah
            .adadno.Text = .adad
            .SefrscomTableAdapter.Fill(.TafasirDataSet.sefrscom, .sefr)
            .EshahcomTableAdapter.Fill(.TafasirDataSet.eshahcom, .sefr, .eshah)
            .AdadcomTableAdapter.Fill(.TafasirDataSet.adadcom, .sefr, .eshah, .adad)
            Dim comments As New List(Of String)
            For Each table As DataTable In New DataTable() {.TafasirDataSet.sefrscom, .TafasirDataSet.eshahcom, .TafasirDataSet.adadcom}
                For Each row As DataRow In table.Rows
                    comments.Add(row.Item("Comments"))
                Next
            Next
            .RichTextBox1.Text = String.Join(vbLf & vbLf, comments)
        End With
    End Sub
End Class
