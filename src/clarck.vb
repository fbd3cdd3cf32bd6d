''' <summary>
''' Provides text search in RichTextBox1, sends a selection to the dict form, and on a mouse click
''' looks up the clicked English word and writes its Arabic entries into RichTextBox2. The field j
''' keeps the last match position between Button1 clicks, so each press continues after the previous
''' match. The click handler finds the word around the caret, strips punctuation, and fills
''' DictDataSet.english through EnglishTableAdapter, retrying once without a trailing "s". It then
''' reads the @-delimited ids in column 6 of each english row, loads the matching arabic rows by id,
''' and appends them with each key coloured red.
''' </summary>
Public Class clarck
    Public sefr As Integer
    Public eshah As Integer
    Public adad As Integer
    Private sen
    Private ev As EventArgs
    ''' <summary>
    ''' Starts at -1 so the first search begins at index 0.
    ''' </summary>
    Private j As Integer = -1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            RichTextBox1.HideSelection = False
            ' Find returns -1 when nothing follows j + 1, so the next press restarts from index 0.
            j = RichTextBox1.Find(TextBox1.Text, j + 1, RichTextBoxFinds.None)
            If j <> -1 Then
                RichTextBox1.Select(j, TextBox1.Text.Length)
            End If
        End If
    End Sub

    Private Sub الترجمةإلىالعربيةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles الترجمةإلىالعربيةToolStripMenuItem.Click
        ' The parent is set before Show, and the trimmed selection goes to TextBox1 on tab index
        ' 1.
        dict.MdiParent = MDIParent1
        dict.Show()
        dict.TabControl1.SelectedIndex = 1
        dict.TextBox1.Text = RichTextBox1.SelectedText.Trim
    End Sub

    Private Sub RichTextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseClick
        Dim ee, qq, rr As Integer, valuefinded, key As String
        'if mouse pressed in richtextbox  display the Arabic explanation of the selected word in richtextbox2
        Dim first, start, fin, cnt As Integer
        'get relevant word
        start = RichTextBox1.SelectionStart + 2
        ' The padding bounds words at either end; start adds 2 because Mid is 1-based and the
        ' leading space shifts the text by one.
        Dim s As String = " " & RichTextBox1.Text & " "

        'search begin of word
        Do While Mid(s, start, 1) <> " " And Mid(s, start, 1) <> vbLf
            ' Position 1 is always the padding space, so the walk back always stops.
            If start > 1 Then
                start = start - 1
            End If
        Loop

        'search end of word
        first = start
        fin = InStr(first + 1, s, " ")

        ' InStr returns 0 when no later space exists, so the word runs to the end of s.
        If fin = 0 Then fin = s.Length

        start = InStr(first + 1, s, vbLf)

        'selete smaller one between fin and start
        If start < fin And start > 0 Then fin = start


        ' Example: s = " cats are " with the caret at 0 gives start 3, a walk back to 1, and fin
        ' 6. Mid(s, 1, 5) is " cats", trimmed to "cats".
        valuefinded = Mid(s, first, fin - first).Trim


        valuefinded = Replace(valuefinded, ".", "")
        valuefinded = Replace(valuefinded, ",", "")
        valuefinded = Replace(valuefinded, ";", "")
        valuefinded = Replace(valuefinded, """", "")
        valuefinded = Replace(valuefinded, ":", "")
        valuefinded = Replace(valuefinded, "!", "")
        valuefinded = Replace(valuefinded, "?", "")
        valuefinded = Replace(valuefinded, "'", "")
        valuefinded = Replace(valuefinded, ")", "")
        valuefinded = Replace(valuefinded, "(", "")
        valuefinded = Replace(valuefinded, "]", "")
        valuefinded = Replace(valuefinded, "[", "")
        valuefinded = Replace(valuefinded, "}", "")
        valuefinded = Replace(valuefinded, "{", "")

        'find idnumber
        Try
            ' On a failed query the table and output are cleared, so no earlier result stays on
            ' screen.
            EnglishTableAdapter.Fillexactword(DictDataSet.english, valuefinded)
        Catch ex As Exception
            DictDataSet.english.Clear()
            RichTextBox2.Clear()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        'if no record in dictionary the word may be in the plural
        If DictDataSet.english.Rows.Count = 0 And Strings.Right(valuefinded, 1) = "s" Then
            ' Only one trailing "s" is removed, and only when the exact word had no rows, so
            ' "cats" is retried as "cat".
            valuefinded = Strings.Left(valuefinded, valuefinded.Length - 1)
            Try
                EnglishTableAdapter.Fillexactword(DictDataSet.english, valuefinded)
            Catch ex As Exception
                DictDataSet.english.Clear()
                RichTextBox2.Clear()
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If

        RichTextBox2.Text = "   "

        key = valuefinded


        ' A VB comparison with Nothing is true for an empty string, so a click on blank space
        ' stops here.
        If key = Nothing Then Exit Sub
        RichTextBox2.AppendText(" " & key & ":")

        RichTextBox2.HideSelection = True

        'search first appear of the word in the list
        cnt = RichTextBox2.Find(key, 0, RichTextBoxFinds.None)
        RichTextBox2.Select(cnt, key.Length)
        RichTextBox2.SelectionColor = Color.Red
        RichTextBox2.SelectionFont = New Font("Tahoma", 12, FontStyle.Bold)
        ' Collapsing the selection keeps later AppendText calls from taking the red bold format.
        RichTextBox2.Select(0, 0)

        ' When no rows match, a fixed Arabic notice follows the header.
        If DictDataSet.english.Rows.Count = 0 Then
            RichTextBox2.AppendText(" الترجمة غير متوفرة")
            Exit Sub
        End If


        For qq = 0 To DictDataSet.english.Rows.Count - 1

            'search for each occurune of idnumber ( @nn@)
            first = InStr(1, DictDataSet.english.Rows(qq)(6), "@")
            ' Example: for "@12@@15@", first = 1 and start = 4 give id "12". The next pass has
            ' first = 5 and start = 8, which give id "15".
            start = InStr(first + 1, DictDataSet.english.Rows(qq)(6), "@")

            Do While first <> 0 And start <> 0

                ee = Mid(DictDataSet.english.Rows(qq)(6), first + 1, start - first - 1)


                'serch only the word keyid specified with indexno =ee
                ArabicTableAdapter.Fillid(DictDataSet.arabic, (ee))

                'repeate for all word with the same ID number
                For rr = 0 To DictDataSet.arabic.Rows.Count - 1
                    ' Saving the length before the append makes Find match the key in the new text
                    ' only.
                    cnt = RichTextBox2.Text.Length
                    key = DictDataSet.arabic.Rows(rr)(1)
                    If key <> "" Then

                        ' Removes the "ـ" character from columns 2 to 5 of the arabic row.
                        RichTextBox2.AppendText(" " & key & ":" & "الجذر :" & Replace(DictDataSet.arabic.Rows(rr)(2), "ـ", "") & "/" & "المجال :" & Replace(DictDataSet.arabic.Rows(rr)(3), "ـ", "") & "/" & "النوع :" & Replace(DictDataSet.arabic.Rows(rr)(4), "ـ", "") & "/" & "المعنى :" & Replace(DictDataSet.arabic.Rows(rr)(5), "ـ", "") & "//")

                    Else
                        ' An empty key is shown as "-" so the highlight step still has text to
                        ' find.
                        key = "-"
                        RichTextBox2.AppendText(" " & key & " : " & "المعنى :" & DictDataSet.arabic.Rows(rr)(5) & "//")
                    End If

                    RichTextBox2.HideSelection = True

                    cnt = RichTextBox2.Find(key, cnt, RichTextBoxFinds.None)
                    RichTextBox2.Select(cnt, key.Length)
                    RichTextBox2.SelectionColor = Color.Red
                    RichTextBox2.SelectionFont = New Font("Tahoma", 12, FontStyle.Bold)
                    RichTextBox2.Select(0, 0)
                Next
                ' Searching from start + 1 skips the closing @ of the current id. The loop ends
                ' when no complete pair remains.
                first = InStr(start + 1, DictDataSet.english.Rows(qq)(6), "@")
                start = InStr(first + 1, DictDataSet.english.Rows(qq)(6), "@")
            Loop

        Next
    End Sub
End Class
