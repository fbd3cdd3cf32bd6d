''' <summary>
''' Exercises the search window: mot1 runs the search, Label3 shows the row count and resultdatagrid
''' shows the rows, and mot2, enabled once there are rows, narrows them. The tests then pass a
''' result row on to the bible and addsub windows and to the clipboard.
''' </summary>
<Collection("Program")>
Public Class SearchTests
    Private ReadOnly form As LantaVik.search
    ''' <summary>
    ''' Verse text of the only row that a search for يضيء returns.
    ''' </summary>
    Private Const John15 = "والنور يضيء في الظلمة، والظلمة لم تدركه."

    Public Sub New()
        Program.Open(Function(main) main.البحثفيالنصوصToolStripMenuItem)
        form = Forms.search
    End Sub

    ''' <summary>
    ''' Reads one cell of every row, so a whole column is compared in one assertion; column 0 is the
    ''' book and column 3 the verse text.
    ''' </summary>
    Private Function Column(ByVal index As Integer) As Object()
        Return form.resultdatagrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(index).Value).ToArray()
    End Function

    <Fact>
    Public Sub AWordListsItsVersesAndASecondWordNarrowsThem()
        form.mot1.Text = "النور"
        Assert.Equal("3", form.Label3.Text)
        Assert.Equal({"التكوين", "التكوين", "يوحنا"}, Column(0))
        Assert.True(form.mot2.Enabled)
        form.mot2.Text = "يضيء"
        Assert.Equal("1", form.Label3.Text)
        Assert.Equal({John15}, Column(3))
    End Sub

    <Fact>
    Public Sub ShortWordsDoNotSearchAndTheSecondWordCountsFromTwoLetters()
        form.mot1.Text = "الله"
        ' With zero rows, mot2 and Button1 stay disabled.
        Assert.Equal("0", form.Label3.Text)
        Assert.False(form.mot2.Enabled)
        Assert.False(form.Button1.Enabled)
        form.mot1.Text = "نور"
        Assert.Equal("5", form.Label3.Text)
        Assert.True(form.Button3.Enabled)
        ' A one-letter mot2 leaves all five rows; from two letters on, it narrows them.
        form.mot2.Text = "ي"
        Assert.Equal("5", form.Label3.Text)
        form.mot2.Text = "يض"
        Assert.Equal("1", form.Label3.Text)
        ' Cutting mot1 to two letters clears and disables mot2.
        form.mot1.Text = "نو"
        Assert.Equal("", form.mot2.Text)
        Assert.False(form.mot2.Enabled)
        form.mot1.Text = "سلام"
        Assert.Equal("0", form.Label3.Text)
        Assert.False(form.Button2.Enabled)
        Assert.False(form.فتحالToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ShowTextOpensBibleAtTheRow()
        form.mot1.Text = "يضيء"
        ' Button3 opens the bible window with the row's book node selected and its verse, prefixed
        ' by its number, selected in the text.
        form.Button3.PerformClick()
        Dim bible = Forms.bible
        Assert.Equal("يوحنا", bible.sefrstree.SelectedNode.Text)
        Assert.Equal("5 " & John15, bible.RichTextBox1.SelectedText)
    End Sub

    <Fact>
    Public Sub APassageIsAddedToATopicOnce()
        form.mot1.Text = "يضيء"
        form.Button2.PerformClick()
        Dim addsub = Forms.addsub
        Assert.Equal({"يوحنا", "1", "5", John15}, {addsub.sefr.Text, addsub.eshahno.Text, addsub.adadno.Text, addsub.nas.Text})
        addsub.ComboBox1.SelectedIndex = 0
        Assert.Equal("تمت إضافة النص", Program.AnswerMessageBox(AddressOf addsub.Button1.PerformClick))
        form.Button2.PerformClick()
        ' Read through Forms.addsub again, so the second add uses the instance that the second
        ' click of Button2 showed.
        Forms.addsub.ComboBox1.SelectedIndex = 0
        Assert.Equal("النص موجود", Program.AnswerMessageBox(AddressOf Forms.addsub.Button1.PerformClick))
    End Sub

    <Fact>
    Public Sub CopyPutsTheRowOnTheClipboard()
        Assert.False(form.نسخالنصToolStripMenuItem.Enabled)
        form.mot1.Text = "يضيء"
        form.نسخالنصToolStripMenuItem.PerformClick()
        Assert.Equal("ـ{ يوحنا إ 1} {ع 5 " & John15 & " }ـ", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SendPutsTheRowOnTheClipboardForTheRoomThatIsOpen()
        Forms.MDIParent1.openroom.Text = "غرفة"
        ' Raising Opening directly runs the handler that enables the send item, which needs both a
        ' room name in openroom and a result row.
        Program.Raise(form.ContextMenuStrip1, "OnOpening", New ComponentModel.CancelEventArgs())
        Assert.False(form.إرسالالنصإلىالغرفةToolStripMenuItem.Enabled)
        form.mot1.Text = "يضيء"
        Program.Raise(form.ContextMenuStrip1, "OnOpening", New ComponentModel.CancelEventArgs())
        Assert.True(form.إرسالالنصإلىالغرفةToolStripMenuItem.Enabled)
        Forms.MDIParent1.openroom.Text = ""
        Program.Raise(form.ContextMenuStrip1, "OnOpening", New ComponentModel.CancelEventArgs())
        Assert.False(form.إرسالالنصإلىالغرفةToolStripMenuItem.Enabled)
        ' Button1 still copies the row with openroom empty, in a tighter brace format than the
        ' copy item's.
        form.Button1.PerformClick()
        Assert.Equal("{ يوحنا إ 1}{ع 5 " & John15 & "}", Clipboard.GetText())
    End Sub
End Class
