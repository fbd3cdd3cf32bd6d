''' <summary>
''' xUnit tests that open the bible form from the main menu and drive it through its controls,
''' checking the chapter text, the red verse marking and the clarck commentary it opens. The
''' constructor opens the form afresh for each test. Setting a tree node or a NumericUpDown value
''' runs bible's showchapter, just as a user's choice would. The expected texts come from a sample
''' database with three books keyed "1", "19" and "43".
''' </summary>
<Collection("Program")>
Public Class BibleTests
    Private ReadOnly form As LantaVik.bible

    Public Sub New()
        Program.Open(Function(main) main.الكتابالمقدسToolStripMenuItem)
        form = Forms.bible
    End Sub

    ''' <summary>
    ''' Opens clarck from bible on Genesis 1:1, the sample verse with comments.
    ''' </summary>
    Private Function OpenClarck() As LantaVik.clarck
        ' Node keys are book IDs as strings.
        form.sefrstree.SelectedNode = form.sefrstree.Nodes.Item("1")
        ' The chapter stays at the form's starting value, which the eshahno check shows is 1.
        form.NumericUpDown3.Value = 1
        form.Button1.PerformClick()
        Return Forms.clarck
    End Function

    <Fact>
    Public Sub ShowsTheChapterWithTheVerseMarkedAsSearchChoosesIt()
        Assert.Equal({"التكوين", "المزامير", "يوحنا"}, form.sefrstree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        form.sefrstree.SelectedNode = form.sefrstree.Nodes.Item("43")
        form.NumericUpDown2.Value = 1
        form.NumericUpDown3.Value = 5
        ' The sample chapter has only verses 1, 4 and 5, each written as "number text" followed by
        ' a line feed.
        Assert.Equal("1 في البدء كان الكلمة، والكلمة كان عند الله، وكان الكلمة الله." & vbLf & _
                     "4 فيه كانت الحياة، والحياة كانت نور الناس." & vbLf & _
                     "5 والنور يضيء في الظلمة، والظلمة لم تدركه." & vbLf, form.RichTextBox1.Text)
        ' The selection stops before verse 5's line feed because showchapter subtracts 1 from its
        ' length.
        Assert.Equal("5 والنور يضيء في الظلمة، والظلمة لم تدركه.", form.RichTextBox1.SelectedText)
        Assert.Equal(Color.Red.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Public Sub AfterAChapterWithNoVersesOnlyTheChosenVerseIsRed()
        form.sefrstree.SelectedNode = form.sefrstree.Nodes.Item("43")
        form.NumericUpDown2.Value = 3
        form.NumericUpDown3.Value = 16
        ' Psalms keeps chapter 3, which has no verses in the sample, so the box is empty and
        ' nothing gets selected.
        form.sefrstree.SelectedNode = form.sefrstree.Nodes.Item("19")
        form.NumericUpDown3.Value = 2
        Assert.Equal("", form.RichTextBox1.Text)
        form.NumericUpDown2.Value = 23
        Dim first = form.RichTextBox1.Text.IndexOf(vbLf)
        form.RichTextBox1.Select(0, first)
        ' Verse 1 is written into a box that was cleared after a red selection, yet it must still
        ' be black.
        Assert.Equal(Color.Black.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
        ' Starting one past the first line feed and taking TextLength - first - 2 characters
        ' covers verse 2 without its final line feed.
        form.RichTextBox1.Select(first + 1, form.RichTextBox1.TextLength - first - 2)
        Assert.Equal("2 في مراع خضر يربضني. إلى مياه الراحة يوردني.", form.RichTextBox1.SelectedText)
        Assert.Equal(Color.Red.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Public Sub ClarckShowsTheCommentsOnTheVerseAndFindsAWordAgainAndAgain()
        Dim clarck = OpenClarck()
        Assert.Equal({"التكوين", "1", "1"}, {clarck.sefrname.Text, clarck.eshahno.Text, clarck.adadno.Text})
        Const book = "Genesis tells of the beginning of the world, and of the light that God made first."
        Const chapter = "This chapter gives the account of the creation in six days."
        Const verse = "In the beginning: before all time, God created the heavens and the earth."
        ' Book, chapter and verse comments, in that order, joined by blank lines.
        Assert.Equal(book & vbLf & vbLf & chapter & vbLf & vbLf & verse, clarck.RichTextBox1.Text)
        clarck.TextBox1.Text = "Genesis"
        clarck.Button1.PerformClick()
        Assert.Equal("Genesis", clarck.RichTextBox1.SelectedText)
        ' "beginning" stands once in the book comment and once in the verse comment, so its last
        ' index is the second hit.
        Dim second = clarck.RichTextBox1.Text.LastIndexOf("beginning")
        clarck.TextBox1.Text = "beginning"
        clarck.Button1.PerformClick()
        Assert.Equal(book.IndexOf("beginning"), clarck.RichTextBox1.SelectionStart)
        Assert.Equal("beginning", clarck.RichTextBox1.SelectedText)
        clarck.Button1.PerformClick()
        Assert.Equal(second, clarck.RichTextBox1.SelectionStart)
        ' Two more clicks past the last hit bring the search back to the first one.
        clarck.Button1.PerformClick()
        clarck.Button1.PerformClick()
        Assert.Equal(book.IndexOf("beginning"), clarck.RichTextBox1.SelectionStart)
    End Sub

    <Fact>
    Public Sub AWordClickInClarckShowsItsArabicMeanings()
        Dim clarck = OpenClarck()
        ' A caret two characters into "light", with no selection, stands for a click on the word.
        clarck.RichTextBox1.Select(clarck.RichTextBox1.Text.IndexOf("light") + 2, 0)
        Program.Raise(clarck.RichTextBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("    light: نور:الجذر :نور/المجال :الطبيعة/النوع :اسم/المعنى :الضياء//", clarck.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub ClarcksSelectionIsTranslatedInDict()
        Dim clarck = OpenClarck()
        ' Starting one character before "light" and taking 7 selects the word with a space on each
        ' side; dict receives it as "light" and shows it as "Light".
        clarck.RichTextBox1.Select(clarck.RichTextBox1.Find("light") - 1, 7)
        clarck.الترجمةإلىالعربيةToolStripMenuItem.PerformClick()
        Assert.Equal("light", Forms.dict.TextBox1.Text)
        Assert.StartsWith("    Light: نور", Forms.dict.RichTextBox1.Text)
    End Sub
End Class
