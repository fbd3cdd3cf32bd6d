Public Class dict

    ''' <summary>
    ''' Shows the Arabic meanings of the English word in TextBox1, found and laid out as dic shows
    ''' them: the exact word, else the word without its last "s", and "الترجمة غير متوفرة" when
    ''' there is none.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim w As String = TextBox1.Text.Trim
        RichTextBox1.Text = "   "
        If w = "" Then Exit Sub
        EnglishTableAdapter.Fillexactword(DictDataSet.english, w)
        If DictDataSet.english.Rows.Count = 0 And Microsoft.VisualBasic.Right(w, 1) = "s" Then
            w = Microsoft.VisualBasic.Left(w, w.Length - 1)
            EnglishTableAdapter.Fillexactword(DictDataSet.english, w)
        End If
        w = UCase(Microsoft.VisualBasic.Left(w, 1)) & LCase(Mid(w, 2))
        Mark(" " & w & ":", w)
        If DictDataSet.english.Rows.Count = 0 Then
            RichTextBox1.AppendText(" الترجمة غير متوفرة")
            Exit Sub
        End If
        ' Column 6 holds Arabic ids, each between its own pair of "@": "@12@@40@" gives 12, then 40.
        For Each english As DataRow In DictDataSet.english.Rows
            For Each id As String In Split(english.Item(6), "@")
                If id = "" Then Continue For
                ArabicTableAdapter.Fillid(DictDataSet.arabic, id)
                For Each arabic As DataRow In DictDataSet.arabic.Rows
                    If arabic.Item(1) <> "" Then
                        Mark(" " & arabic.Item(1) & ":الجذر :" & Replace(arabic.Item(2), "ـ", "") & "/المجال :" & Replace(arabic.Item(3), "ـ", "") & _
                            "/النوع :" & Replace(arabic.Item(4), "ـ", "") & "/المعنى :" & Replace(arabic.Item(5), "ـ", "") & "//", arabic.Item(1))
                    Else
                        Mark(" - : المعنى :" & arabic.Item(5) & "//", "-")
                    End If
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Appends text, and colours the first key in it red and bold.
    ''' </summary>
    Private Sub Mark(ByVal text As String, ByVal key As String)
        Dim start As Integer = RichTextBox1.Text.Length
        RichTextBox1.AppendText(text)
        RichTextBox1.Select(RichTextBox1.Find(key, start, RichTextBoxFinds.None), key.Length)
        RichTextBox1.SelectionColor = Color.Red
        RichTextBox1.SelectionFont = New Font("Tahoma", 12, FontStyle.Bold)
        RichTextBox1.Select(0, 0)
    End Sub
End Class
