''' <summary>
''' xUnit tests that open dic from the main menu and check the entries it lists for a letter tab, a
''' typed prefix or a body search, the marking of headings and hits, the layout change between
''' Arabic and English works, and the Arabic meanings and dict hand-off for a clicked English word.
''' The constructor opens the form afresh for each test. Listed and ColourAt read the form's state
''' back. TabControl1 picks the work, and the expected lists come from a sample database.
''' </summary>
<Collection("Program")>
Public Class DicTests
    Private ReadOnly form As LantaVik.dic

    Public Sub New()
        Program.Open(Function(main) main.القواميسالكتابيةToolStripMenuItem)
        form = Forms.dic
    End Sub

    Private Function Listed() As String()
        ' GetItemText gives the text the list shows for each item, whatever object the item is.
        Return form.ListBox1.Items.Cast(Of Object).Select(Function(item) form.ListBox1.GetItemText(item)).ToArray()
    End Function

    Private Function ColourAt(ByVal start As Integer, ByVal length As Integer) As Integer
        ' A RichTextBox reports a range's colour only through its selection, so each call moves
        ' the selection.
        form.RichTextBox1.Select(start, length)
        Return form.RichTextBox1.SelectionColor.ToArgb()
    End Function

    <Fact>
    Public Sub ALetterListsItsEntriesAndAClickShowsOneWithItsHeading()
        Assert.Equal({"أورشليم", "أيوب"}, Listed())
        form.ListBox1.SelectedIndex = 1
        Assert.Equal(" أيوب: رجل بار من أرض عوص امتحن بالتجارب فصبر.", form.RichTextBox1.Text)
        ' The text starts with a space, so the four-letter heading occupies indexes 1 to 4 and is
        ' red, while 8 to 10 lie in the body and are not.
        Assert.Equal(Color.Red.ToArgb(), ColourAt(1, 4))
        Assert.NotEqual(Color.Red.ToArgb(), ColourAt(8, 3))
    End Sub

    <Fact>
    Public Sub EachWorkAndLetterListsItsEntries()
        ' One expected list per work, indexes 0 to 5; the last two works are English.
        Dim expected = {({"بيت لحم"}), ({"بولس"}), ({"بر"}), ({"بركة"}), ({"Baptism"}), ({"Babel"})}
        form.TabControl2.SelectedIndex = 1
        form.TabControl3.SelectedIndex = 2
        For work = 0 To 5
            form.TabControl1.SelectedIndex = work
            Assert.Equal(expected(work), Listed())
        Next
        ' Another letter tab with no entries must give an empty list rather than keep the previous
        ' one.
        form.TabControl3.SelectedIndex = 1
        Assert.Empty(Listed())
    End Sub

    <Fact>
    Public Sub TypedTextComesBeforeTheLetterAndClearingItGoesBack()
        form.TextBox1.Text = "أي"
        Assert.Equal({"أيوب"}, Listed())
        form.TabControl2.SelectedIndex = 1
        ' A typed prefix takes precedence, so switching the letter tab does not change the list.
        Assert.Equal({"أيوب"}, Listed())
        form.TextBox1.Text = ""
        ' Emptying the text hands the list back to the letter tab, now the second one.
        Assert.Equal({"بيت لحم"}, Listed())
    End Sub

    <Fact>
    Public Sub Button1SearchesTheBodiesAndTheHitsAreMarked()
        form.TextBox1.Text = "داود"
        ' Typed text alone matches titles by prefix, and no title begins with this name.
        Assert.Empty(Listed())
        form.Button1.PerformClick()
        ' Button1 instead matches the name anywhere in the entry bodies, here in two entries.
        Assert.Equal({"أورشليم", "بيت لحم"}, Listed())
        form.ListBox1.SelectedIndex = 1
        Dim text = form.RichTextBox1.Text
        Assert.Equal(Color.Red.ToArgb(), ColourAt(text.IndexOf("داود"), 4))
        ' Hits are underlined as well as red.
        Assert.True(form.RichTextBox1.SelectionFont.Underline)
    End Sub

    <Fact>
    Public Sub EnglishWorksSwitchTheLayoutAndAClickedWordShowsItsArabicMeanings()
        form.TabControl1.SelectedIndex = 4
        Assert.True(form.TabControl3.Visible)
        Assert.Equal(RightToLeft.No, form.RichTextBox1.RightToLeft)
        ' An English work shows TabControl3, left-to-right text and the second panel that holds
        ' the meanings.
        Assert.False(form.SplitContainer2.Panel2Collapsed)
        Assert.Equal({"Abel", "Advent"}, Listed())
        form.ListBox1.SelectedIndex = 0
        Assert.Equal(" Abel" & vbCrLf & " The second son of Adam, a keeper of sheep, slain by his brother Cain.", form.RichTextBox1.Text)
        form.RichTextBox1.Select(form.RichTextBox1.Find("sheep") + 1, 0)
        Program.Raise(form.RichTextBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("    Sheep: خروف:الجذر :خرف/المجال :الحيوان/النوع :اسم/المعنى :ولد الضأن//", form.RichTextBox2.Text)
        ' The word was looked up as "Sheep", although the selection also takes the comma after it.
        Assert.Equal("sheep,", form.RichTextBox1.SelectedText)
        form.RichTextBox1.Select(form.RichTextBox1.TextLength, 0)
        Program.Raise(form.RichTextBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' A click past the end leaves RichTextBox2 holding only the three spaces dict also starts
        ' from, and selects nothing.
        Assert.Equal("   ", form.RichTextBox2.Text)
        Assert.Equal(0, form.RichTextBox1.SelectionLength)
        form.TabControl1.SelectedIndex = 5
        form.ListBox1.SelectedIndex = 1
        ' This work lays its entry out with an extra line feed; TrimEnd drops the trailing
        ' whitespace.
        Assert.Equal(" Abel" & vbCrLf & vbLf & "The keeper of sheep, whose offering was accepted Gen 4:4.", form.RichTextBox1.Text.TrimEnd())
        form.RichTextBox1.Select(form.RichTextBox1.Find("offering"), 0)
        Program.Raise(form.RichTextBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' A word with no English row gives the same notice as dict.
        Assert.Equal("    Offering: الترجمة غير متوفرة", form.RichTextBox2.Text)
        form.TabControl1.SelectedIndex = 0
        Assert.Equal(RightToLeft.Yes, form.RichTextBox1.RightToLeft)
        ' Going back to an Arabic work restores right-to-left text and collapses the meanings
        ' panel.
        Assert.True(form.SplitContainer2.Panel2Collapsed)
    End Sub

    <Fact>
    Public Sub AClickedWordInAnEnglishWorkIsTranslatedInDict()
        form.TabControl1.SelectedIndex = 4
        form.ListBox1.SelectedIndex = 0
        form.RichTextBox1.Select(form.RichTextBox1.Find("brother") + 1, 0)
        Program.Raise(form.RichTextBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' SelectionChanged is raised by hand after the click, and the item is enabled once it has
        ' run.
        Program.Raise(form.RichTextBox1, "OnSelectionChanged", EventArgs.Empty)
        Assert.True(form.ToolStripMenuItem1.Enabled)
        form.ToolStripMenuItem1.PerformClick()
        Assert.False(form.ToolStripMenuItem1.Enabled)
        Dim dict = Forms.dict
        ' dict opens on its second tab with the word in lower case in its box and capitalised in
        ' the result.
        Assert.Equal(1, dict.TabControl1.SelectedIndex)
        Assert.Equal("brother", dict.TextBox1.Text)
        Assert.StartsWith("    Brother: أخ", dict.RichTextBox1.Text)
        form.TabControl1.SelectedIndex = 0
        form.RichTextBox1.Select(1, 4)
        Program.Raise(form.RichTextBox1, "OnSelectionChanged", EventArgs.Empty)
        ' A selection in an Arabic work leaves the item disabled.
        Assert.False(form.ToolStripMenuItem1.Enabled)
    End Sub
End Class
