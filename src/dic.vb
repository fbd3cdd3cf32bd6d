''' <summary>
''' Runs a dictionary browser form with six sources, one per TabControl1 page. Page indexes 0 to 3
''' use an Arabic right-to-left layout and take list filters from TabControl2 page captions; indexes
''' 4 and 5 use a left-to-right layout with TabControl3 captions. The handlers call each other
''' directly: a tab or text change refills the matching table adapter and rebinds ListBox1, and the
''' list handler then renders the chosen row into RichTextBox1. On the English pages, clicking a
''' word in the article looks it up and writes Arabic translations into RichTextBox2. Every shared
''' step keys off TabControl1.SelectedIndex and whether TextBox1 is empty.
''' </summary>
Public Class dic
    ''' <summary>
    ''' Holds the heading whose length decides how much of the article start is styled. Set from
    ''' ListBox1.Text for indexes 0, 3, 4 and 5, and from column 1 for indexes 1 and 2.
    ''' </summary>
    Dim tit As String = ""
    ''' <summary>
    ''' Never assigned in this class, so the direct handler calls that pass it as sender pass
    ''' Nothing.
    ''' </summary>
    Dim sen
    ''' <summary>
    ''' Passed as the EventArgs in direct handler calls and, like sen, left as Nothing. The Catch
    ''' blocks declare their own local ex.
    ''' </summary>
    Dim ex As System.EventArgs

    ''' <summary>
    ''' Loads the first listing for the initial page without waiting for a tab change event. The
    ''' font and direction layout from TabControl1_SelectedIndexChanged are not applied here.
    ''' </summary>
    Private Sub dic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TabControl2_TabIndexChanged(sen, ex)

    End Sub

    ''' <summary>
    ''' Handles page changes on both TabControl2 and TabControl3, and is also called from Load and
    ''' from TabControl1_SelectedIndexChanged. With an empty TextBox1 it lists entries by the
    ''' selected sub-page caption. Otherwise it defers to TextBox1_TextChanged so the typed filter
    ''' wins. The calls between these handlers cannot loop, because each branch tests the same
    ''' TextBox1 emptiness.
    ''' </summary>
    Private Sub TabControl2_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged, TabControl3.SelectedIndexChanged

        RichTextBox1.Text = ""
        If TextBox1.Text = "" Then
            Select Case TabControl1.SelectedIndex
                Case 0
                    ' The caption text of the selected TabControl2 page is the Fill parameter.
                    ' Indexes 4 and 5 use TabControl3 captions instead.
                    EncyTableAdapter.Fill(DicDataSet.ency, TabControl2.TabPages.Item(TabControl2.SelectedIndex).Text)
                    ListBox1.DataSource = DicDataSet.ency
                    ListBox1.DisplayMember = "tit"
                Case 1
                    KamousTableAdapter.Fill(DicDataSet.kamous, TabControl2.TabPages.Item(TabControl2.SelectedIndex).Text)
                    ListBox1.DataSource = DicDataSet.kamous
                    ListBox1.DisplayMember = "mot"
                Case 2
                    LahotTableAdapter.Fill(DicDataSet.lahot, TabControl2.TabPages.Item(TabControl2.SelectedIndex).Text)
                    ListBox1.DataSource = DicDataSet.lahot
                    ListBox1.DisplayMember = "mot"
                Case 3
                    MoheetTableAdapter.Fill(DicDataSet.moheet, TabControl2.TabPages.Item(TabControl2.SelectedIndex).Text)
                    ListBox1.DataSource = DicDataSet.moheet
                    ListBox1.DisplayMember = "mot"
                Case 4
                    CathoTableAdapter.Fill(CathenDataSet.catho, TabControl3.TabPages.Item(TabControl3.SelectedIndex).Text)
                    ListBox1.DataSource = CathenDataSet.catho
                    ListBox1.DisplayMember = "mot"
                Case 5
                    IsbeTableAdapter.Fill(DicDataSet.isbe, TabControl3.TabPages.Item(TabControl3.SelectedIndex).Text)
                    ListBox1.DataSource = DicDataSet.isbe
                    ListBox1.DisplayMember = "topic"
            End Select
            ' Renders the row now at ListBox1's selected index, so the article area matches the
            ' new list.
            ListBox1_SelectedIndexChanged(sen, ex)
        Else
            TextBox1_TextChanged(sen, ex)
        End If

    End Sub

    ''' <summary>
    ''' Reads the bound table by list position and columns by ordinal. If the list is empty,
    ''' SelectedIndex is -1 and Rows.Item throws. The Catch then leaves RichTextBox1 empty, but the
    ''' search-highlight step below still runs.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        RichTextBox1.Text = ""
        Dim s As String

        Try


            Select Case TabControl1.SelectedIndex

                Case 0
                    ' The leading space puts the heading at index 1, which the styling block below
                    ' relies on. Indexes 1 and 2 add no space and get no heading styling.
                    RichTextBox1.Text = " " & DicDataSet.ency.Rows.Item(ListBox1.SelectedIndex).Item(1)
                Case 1
                    RichTextBox1.Text = DicDataSet.kamous.Rows.Item(ListBox1.SelectedIndex).Item(2)
                    tit = DicDataSet.kamous.Rows.Item(ListBox1.SelectedIndex).Item(1)
                Case 2
                    RichTextBox1.Text = DicDataSet.lahot.Rows.Item(ListBox1.SelectedIndex).Item(2)
                    tit = DicDataSet.lahot.Rows.Item(ListBox1.SelectedIndex).Item(1)

                Case 3
                    RichTextBox1.Text = " " & DicDataSet.moheet.Rows.Item(ListBox1.SelectedIndex).Item(2)
                Case 4
                    ' Builds the heading from column 1, a line break, and then the body from
                    ' column 2, each with a leading space.
                    s = " " & CathenDataSet.catho.Rows.Item(ListBox1.SelectedIndex).Item(1) & vbCrLf & " " & CathenDataSet.catho.Rows.Item(ListBox1.SelectedIndex).Item(2)
                    ' These numeric character-reference strings are removed outright. Only the two
                    ' named accent entities below are turned into letters.
                    s = Replace(s, "&#160", "")
                    s = Replace(s, "&#161", "")
                    s = Replace(s, "&#151", "")
                    s = Replace(s, "&#169", "")
                    s = Replace(s, "&egrave;", "è")
                    s = Replace(s, "&eacute;", "é")
                    RichTextBox1.Text = s
                Case 5
                    ' Wraps column 2 inside an RTF group, so any RTF control words stored in it
                    ' are interpreted rather than shown.
                    RichTextBox1.Rtf = "{\rtf1\fbidis\" & vbCrLf & " " & DicDataSet.isbe.Rows.Item(ListBox1.SelectedIndex).Item(2) & vbCrLf & "}"
                    ' Replaces the first character of the loaded content with a space and the
                    ' topic line, so the heading starts at index 1 like the other pages.
                    RichTextBox1.Select(0, 1)
                    RichTextBox1.SelectedText = " " & DicDataSet.isbe.Rows.Item(ListBox1.SelectedIndex).Item(1) & vbCrLf


            End Select


            ' For indexes 0, 3, 4 and 5, styles the article's first tit.Length characters after
            ' the leading space. Example: list text "Abel" selects from index 1 with length 4,
            ' then makes it red, centred and bold.
            If TabControl1.SelectedIndex = 0 Or TabControl1.SelectedIndex = 3 Or TabControl1.SelectedIndex = 4 Or TabControl1.SelectedIndex = 5 Then

                tit = ListBox1.Text
                Me.RichTextBox1.HideSelection = True
                Me.RichTextBox1.Select(1, tit.Length)
                Me.RichTextBox1.SelectionColor = Color.Red
                Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                Me.RichTextBox1.SelectionFont = New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point, CType(161, Byte))
            End If

        Catch ex As Exception
            'لا شيء
        End Try

        ' With more than two typed characters, every occurrence of the search text is highlighted.
        ' RichTextBoxFinds.None makes the search case-insensitive. Shorter input just returns
        ' focus to the text box.
        If Me.TextBox1.TextLength > 2 Then
            Dim q As Integer
            Dim a As Integer
            ' a starts at 0, so the first search begins at the top of the text. q keeps the first
            ' hit.
            a = RichTextBox1.Find(Me.TextBox1.Text, a, RichTextBoxFinds.None)
            q = a

            Do Until a = -1
                Me.RichTextBox1.Select(a, Me.TextBox1.TextLength)
                Me.RichTextBox1.SelectionColor = Color.Red
                ' Tab indexes below 4 are Arabic works and the rest are English. The same split is
                ' used when a tab is chosen, when text is selected and when a word is clicked.
                If TabControl1.SelectedIndex < 4 Then
                    RichTextBox1.SelectionFont = New Font("Arabic Transparent", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
                Else
                    RichTextBox1.SelectionFont = New Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
                End If
                ' Searching again from a + 1 rather than past the match lets overlapping
                ' occurrences be found. The loop ends when Find returns -1.
                a = RichTextBox1.Find(Me.TextBox1.Text, a + 1, RichTextBoxFinds.None)


            Loop
            ' Puts the caret on the first hit, or at the start if nothing matched, with a
            ' one-character selection.
            If q = -1 Then q = 0
            Me.RichTextBox1.Select(q, 1)
        Else
            TextBox1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Requeries on every keystroke, using the typed text as the same Fill parameter the tab
    ''' captions otherwise supply. Any exception is swallowed, leaving the previous list in place.
    ''' Clearing the box goes back to the caption-based listing through
    ''' TabControl1_SelectedIndexChanged, which also reapplies the layout.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text <> "" Then
            Try
                Select Case TabControl1.SelectedIndex
                    Case 0
                        EncyTableAdapter.Fill(DicDataSet.ency, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.ency
                        ListBox1.DisplayMember = "tit"
                    Case 1
                        KamousTableAdapter.Fill(DicDataSet.kamous, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.kamous
                        ListBox1.DisplayMember = "mot"
                    Case 2
                        LahotTableAdapter.Fill(DicDataSet.lahot, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.lahot
                        ListBox1.DisplayMember = "mot"
                    Case 3
                        MoheetTableAdapter.Fill(DicDataSet.moheet, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.moheet
                        ListBox1.DisplayMember = "mot"
                    Case 4
                        CathoTableAdapter.Fill(CathenDataSet.catho, TextBox1.Text)
                        ListBox1.DataSource = CathenDataSet.catho
                        ListBox1.DisplayMember = "mot"

                    Case 5
                        IsbeTableAdapter.Fill(DicDataSet.isbe, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.isbe
                        ListBox1.DisplayMember = "topic"


                End Select
                ListBox1_SelectedIndexChanged(sen, ex)
            Catch ex As Exception
            End Try
        Else
            TabControl1_SelectedIndexChanged(sen, ex)

        End If


    End Sub

    ''' <summary>
    ''' Indexes above 3 switch to TabControl3, a Georgia font, left-to-right controls and a visible
    ''' Panel2 of SplitContainer2. Indexes 0 to 3 do the reverse. Changing RightToLeft raises
    ''' RichTextBox1_RightToLeftChanged.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        RichTextBox1.Text = ""

        If TabControl1.SelectedIndex > 3 Then
            TabControl2.Visible = False
            TabControl3.Visible = True
            RichTextBox1.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
            RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
            ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
            TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
            SplitContainer2.Panel2Collapsed = False


        Else
            TabControl2.Visible = True
            TabControl3.Visible = False
            RichTextBox1.Font = New System.Drawing.Font("Arabic Transparent", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
            RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            SplitContainer2.Panel2Collapsed = True

        End If

        ' Reloads the list for the new page through the shared fill path.
        TabControl2_TabIndexChanged(sen, ex)

    End Sub

    ''' <summary>
    ''' Opens dict as a child of MDIParent1 on its page 1 and hands it the trimmed selection of this
    ''' article. The menu item stays disabled until RichTextBox1_SelectionChanged sees a qualifying
    ''' selection again.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        dict.MdiParent = MDIParent1
        dict.Show()
        dict.TabControl1.SelectedIndex = 1
        dict.TextBox1.Text = RichTextBox1.SelectedText.Trim

        ToolStripMenuItem1.Enabled = False

    End Sub

    Private Sub RichTextBox1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.SelectionChanged

        ' Enables the menu item only on indexes 4 and 5, and only when more than two characters
        ' are selected.
        If RichTextBox1.SelectionLength > 2 And TabControl1.SelectedIndex > 3 Then ToolStripMenuItem1.Enabled = True Else ToolStripMenuItem1.Enabled = False

    End Sub

    ''' <summary>
    ''' Runs the alternate FillBymot or FillBy queries with the typed text, and binds the results
    ''' the same way as TextBox1_TextChanged. Input of two characters or fewer does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox1.TextLength > 2 Then
            Try
                Select Case TabControl1.SelectedIndex
                    Case 0
                        EncyTableAdapter.FillBymot(DicDataSet.ency, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.ency
                        ListBox1.DisplayMember = "tit"
                    Case 1
                        KamousTableAdapter.FillBymot(DicDataSet.kamous, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.kamous
                        ListBox1.DisplayMember = "mot"
                    Case 2
                        LahotTableAdapter.FillBy(DicDataSet.lahot, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.lahot
                        ListBox1.DisplayMember = "mot"
                    Case 3
                        MoheetTableAdapter.FillBymot(DicDataSet.moheet, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.moheet
                        ListBox1.DisplayMember = "mot"
                    Case 4
                        CathoTableAdapter.FillBy(CathenDataSet.catho, TextBox1.Text)
                        ListBox1.DataSource = CathenDataSet.catho
                        ListBox1.DisplayMember = "mot"
                    Case 5
                        IsbeTableAdapter.FillBymot(DicDataSet.isbe, TextBox1.Text)
                        ListBox1.DataSource = DicDataSet.isbe
                        ListBox1.DisplayMember = "topic"

                End Select
                ListBox1_SelectedIndexChanged(sen, ex)
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' On indexes 4 and 5, finds the clicked word, strips punctuation, colours the word blue, and
    ''' looks it up. Arabic renderings built from the matches go into RichTextBox2.
    ''' </summary>
    Private Sub RichTextBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseClick

        Dim a, i, i1, ii As Integer
        Dim w As String
        Dim rootword As String
        If TabControl1.SelectedIndex > 3 Then
            ' w is padded with a space at each end and Mid is 1-based, so text index k is w
            ' position k + 2. Example: in "the cat", SelectionStart 5 gives i = 7, which is "a".
            ' The loop walks left to the space at 5, so i1 is 5.
            i = RichTextBox1.SelectionStart + 2
            w = " " & RichTextBox1.Text & " "
            Do Until Mid(w, i, 1) = " " Or Mid(w, i, 1) = vbLf
                If i > 1 Then i = i - 1
            Loop

            i1 = i
            ' The word ends at the next space or line feed, whichever comes first. Continuing the
            ' example, ii is 9, and Mid(w, 5, 4).Trim gives "cat".
            ii = InStr(i1 + 1, w, " ")

            If ii = 0 Then ii = Len(w) + 1

            a = InStr(i1 + 1, w, vbLf)
            If a < ii And a > 0 Then ii = a


            w = Mid(w, i1, ii - i1).Trim
            w = Replace(w, ".", "")
            w = Replace(w, ",", "")
            w = Replace(w, ";", "")
            w = Replace(w, """", "")
            w = Replace(w, ":", "")
            w = Replace(w, "!", "")
            w = Replace(w, "?", "")
            w = Replace(w, "'", "")
            w = Replace(w, ")", "")
            w = Replace(w, "(", "")
            w = Replace(w, "]", "")
            w = Replace(w, "[", "")
            w = Replace(w, "}", "")
            w = Replace(w, "{", "")
            w = Replace(w, "»", "")
            w = Replace(w, "«", "")
            w = Replace(w, Chr(147), "")
            w = Replace(w, Chr(148), "")

            ' Maps the padded 1-based positions back to the text. Select(4, 3) covers "cat" at
            ' indexes 4 to 6 of "the cat".
            RichTextBox1.Select(i1 - 1, ii - i1 - 1)
            RichTextBox1.SelectionColor = Color.Blue


            EnglishTableAdapter.Fillexactword(DictDataSet.english, w)
            ' If the exact word has no match and ends in "s", one retry is made without it, so
            ' "cats" falls back to "cat".
            If DictDataSet.english.Rows.Count = 0 And Microsoft.VisualBasic.Right(w, 1) = "s" Then
                w = Microsoft.VisualBasic.Left(w, w.Length - 1)
                EnglishTableAdapter.Fillexactword(DictDataSet.english, w)
            End If

            RichTextBox2.Text = "   "
            w = UCase(w)
            rootword = ""
            ' Capitalises only the first letter, so "cAT" becomes "Cat". A word stripped to
            ' nothing, such as a click on bare punctuation, exits here.
            If w <> "" Then rootword = Microsoft.VisualBasic.Left(w, 1) & LCase(Microsoft.VisualBasic.Right(w, w.Length - 1))

            If rootword = "" Then Exit Sub

            RichTextBox2.AppendText(" " & rootword & ":")

            Me.RichTextBox2.HideSelection = True
            ' Find locates the heading just appended after the three leading spaces, and it is
            ' styled red and bold.
            i = RichTextBox2.Find(rootword)
            RichTextBox2.Select(i, rootword.Length)
            RichTextBox2.SelectionColor = Color.Red
            RichTextBox2.SelectionFont = New Font("Tahoma", 12, FontStyle.Bold)
            RichTextBox2.Select(0, 0)

            ' With no English match, a fixed Arabic notice follows the heading and the lookup
            ' stops.
            If DictDataSet.english.Rows.Count = 0 Then
                RichTextBox2.AppendText(" الترجمة غير متوفرة")
                Exit Sub
            End If

            For i = 0 To DictDataSet.english.Rows.Count - 1
                ' Column 6 holds ids, each enclosed in its own pair of "@". Example: "@12@@7@"
                ' yields 12 and then 7. In "@12@7@" the shared "@" stops the scan after 12.
                i1 = InStr(1, DictDataSet.english.Rows.Item(i).Item(6), "@")
                ii = InStr(i1 + 1, DictDataSet.english.Rows.Item(i).Item(6), "@")
                Do Until i1 = 0 Or ii = 0
                    ' The substring is implicitly converted to the Integer a, which is the Fillid
                    ' parameter.
                    a = Mid(DictDataSet.english.Rows.Item(i).Item(6), i1 + 1, (ii - i1) - 1)

                    ArabicTableAdapter.Fillid(DictDataSet.arabic, a)

                    For j As Integer = 0 To DictDataSet.arabic.Rows.Count - 1
                        ' Records where this entry will start, so Find below highlights its
                        ' headword rather than an earlier one.
                        a = RichTextBox2.Text.Length

                        rootword = DictDataSet.arabic.Rows.Item(j).Item(1)
                        ' A non-empty headword gets the labelled line built from columns 2 to 5,
                        ' with the kashida character removed.
                        If rootword <> "" Then
                            'مسند: اسند - فعل مضارع - اثبت ونسب / عمود رمايته//
                            RichTextBox2.AppendText(" " & rootword & ":الجذر :" & Replace(DictDataSet.arabic.Rows.Item(j).Item(2), "ـ", "") & _
                            "/المجال :" & Replace(DictDataSet.arabic.Rows.Item(j).Item(3), "ـ", "") & "/النوع :" & Replace(DictDataSet.arabic.Rows.Item(j).Item(4), "ـ", "") & _
                            "/المعنى :" & Replace(DictDataSet.arabic.Rows.Item(j).Item(5), "ـ", "") & "//")
                        Else
                            ' An empty headword is shown as "-" so there is still something to
                            ' highlight.
                            rootword = "-"
                            RichTextBox2.AppendText(" " & rootword & " : " & "المعنى :" & DictDataSet.arabic.Rows.Item(j).Item(5) & "//")
                        End If
                        Me.RichTextBox2.HideSelection = True
                        a = RichTextBox2.Find(rootword, a, RichTextBoxFinds.None)
                        RichTextBox2.Select(a, rootword.Length)
                        RichTextBox2.SelectionColor = Color.Red
                        RichTextBox2.SelectionFont = New Font("Tahoma", 12, FontStyle.Bold)
                        RichTextBox2.Select(0, 0)

                    Next
                    ' Continues after the closing "@" of the current id. The loop ends once either
                    ' delimiter search returns 0.
                    i1 = InStr(ii + 1, DictDataSet.english.Rows.Item(i).Item(6), "@")
                    ii = InStr(i1 + 1, DictDataSet.english.Rows.Item(i).Item(6), "@")


                Loop

            Next


        End If


    End Sub

    ''' <summary>
    ''' Repaints the article after each direction switch made in TabControl1_SelectedIndexChanged.
    ''' </summary>
    Private Sub RichTextBox1_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.RightToLeftChanged
        RichTextBox1.Refresh()
    End Sub
End Class
