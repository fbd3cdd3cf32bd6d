''' <summary>
''' Exercises the dictionary window, opened from the main menu on a fresh database with its second
''' tab selected; each test sets TextBox1 and asserts RichTextBox1 at once, so the lookup runs on
''' the text change itself.
''' </summary>
<Collection("Program")>
Public Class DictTests
    Private ReadOnly form As LantaVik.dict

    Public Sub New()
        Program.Open(Function(main) main.القاموسToolStripMenuItem)
        form = Forms.dict
        form.TabControl1.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub AnEnglishWordShowsItsArabicMeanings()
        form.TextBox1.Text = "sheep"
        Assert.Equal("    Sheep: خروف:الجذر :خرف/المجال :الحيوان/النوع :اسم/المعنى :ولد الضأن//", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub APluralFallsBackToItsSingularAndNoneSaysSo()
        ' Plural inputs get a singular heading, and a word with no entry gets its heading followed
        ' by the not-available message instead of meanings.
        form.TextBox1.Text = "kings"
        Assert.Equal("    King: ملك:الجذر :ملك/المجال :الحكم/النوع :اسم/المعنى :صاحب السلطان//" & _
                     " عاهل:الجذر :عهل/المجال :الحكم/النوع :اسم/المعنى :الملك الأعظم//", form.RichTextBox1.Text)
        form.TextBox1.Text = "beginning"
        Assert.Equal("    Beginning: - : المعنى :البداية//", form.RichTextBox1.Text)
        form.TextBox1.Text = "angels"
        Assert.Equal("    Angel: الترجمة غير متوفرة", form.RichTextBox1.Text)
    End Sub
End Class
