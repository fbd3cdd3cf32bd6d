''' <summary>
''' Exercises the quick-send window, where typed names and NumericUpDown values fill the label
''' fields and verse text at once. Tab 1 holds the book, chapter and verse controls, and the first
''' tab holds the sura and aya ones. TextBox3 searches whichever tab is selected, result shows the
''' hit count, and NumericUpDown4 steps through the hits.
''' </summary>
<Collection("Program")>
Public Class QuickTests
    Private ReadOnly form As LantaVik.quick

    Public Sub New()
        Program.Open(Function(main) main.الإرسالالسريعToolStripMenuItem)
        form = Forms.quick
    End Sub

    <Fact>
    Public Sub BookChapterAndVerseShowTheVerse()
        form.TabControl1.SelectedIndex = 1
        ' The verse is set before the book, so the abbreviation typed next is enough to show verse
        ' 3 of chapter 1 under the book's full name.
        form.NumericUpDown2.Value = 3
        form.TextBox1.Text = "تك"
        Assert.Equal("التكوين", form.sefr.Text)
        Assert.Equal("1", form.eshah.Text)
        Assert.Equal("3", form.adad.Text)
        Assert.Equal("وقال الله: ليكن نور، فكان نور.", form.RichTextBox1.Text)
        Assert.True(form.Button1.Enabled)
        form.TextBox1.Text = "يوحنا"
        form.NumericUpDown1.Value = 3
        form.NumericUpDown2.Value = 16
        Assert.Equal("يوحنا", form.sefr.Text)
    End Sub

    <Fact>
    Public Sub AnUnknownOrEmptyBookBlanksTheVerse()
        form.TextBox1.Text = "تك"
        ' A known book is entered first, so the blanking is checked as a change away from a verse
        ' that was shown.
        form.TextBox1.Text = "تكك"
        Assert.Equal("", form.sefr.Text)
        Assert.Equal("", form.RichTextBox1.Text)
        Assert.False(form.Button1.Enabled)
        form.TextBox1.Text = "تك"
        form.TextBox1.Text = ""
        Assert.Equal("", form.adad.Text)
        Assert.False(form.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub SuraAndAyaShowTheAya()
        form.TextBox2.Text = "الإخلاص"
        form.NumericUpDown3.Value = 2
        Assert.Equal("الإخلاص", form.sora.Text)
        Assert.Equal("2", form.aya.Text)
        Assert.Equal("الله الصمد", form.RichTextBox2.Text)
        Assert.True(form.Button2.Enabled)
    End Sub

    <Fact>
    Public Sub SearchCountsTheHitsAndStepsThroughThem()
        form.TextBox3.Text = "الرحيم"
        ' Two hits put the count before the slash and show the first hit at once; stepping to 2
        ' then shows the second hit, at aya 3.
        Assert.Equal("2/", form.result.Text)
        Assert.Equal("بسم الله الرحمن الرحيم", form.RichTextBox2.Text)
        form.NumericUpDown4.Value = 2
        Assert.Equal("الرحمن الرحيم", form.RichTextBox2.Text)
        Assert.Equal("3", form.aya.Text)
        form.TextBox3.Text = "الرحيمة"
        Assert.Equal("", form.RichTextBox2.Text)
        form.TextBox3.Text = "الرحيم"
        ' A two-letter query blanks the text just as a query without hits does.
        form.TextBox3.Text = "ال"
        Assert.Equal("", form.RichTextBox2.Text)
        form.TabControl1.SelectedIndex = 1
        form.NumericUpDown4.UpButton()
        Assert.Equal("", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SwitchingTheTabSearchesTheOtherBook()
        form.TextBox3.Text = "النور"
        ' No hits put 0 after the slash and leave the step value at 0; switching to tab 1 reruns
        ' the query on the other book, where the step maximum follows its three hits.
        Assert.Equal("/0", form.result.Text)
        Assert.Equal(0D, form.NumericUpDown4.Value)
        form.TabControl1.SelectedIndex = 1
        Assert.Equal("3/", form.result.Text)
        Assert.Equal(3D, form.NumericUpDown4.Maximum)
        Assert.Equal("التكوين", form.sefr.Text)
        Assert.Equal("4", form.adad.Text)
        form.NumericUpDown4.Value = 3
        Assert.Equal("يوحنا", form.sefr.Text)
        Assert.Equal("والنور يضيء في الظلمة، والظلمة لم تدركه.", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SendPutsTheVerseOnTheClipboardForTheRoom()
        ' hwndi(1) is set nonzero before Send; the clipboard then holds the book, chapter and
        ' verse in braces.
        Forms.MDIParent1.hwndi(1) = New IntPtr(4321)
        form.TabControl1.SelectedIndex = 1
        form.NumericUpDown2.Value = 3
        form.TextBox1.Text = "تك"
        form.Button1.PerformClick()
        Assert.Equal("{التكوين إ 1}{ع 3 وقال الله: ليكن نور، فكان نور.}", Clipboard.GetText())
    End Sub
End Class
