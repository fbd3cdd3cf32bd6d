'''<summary>
'''What every TableAdapter of the program shares: the database of My.Settings.ConnectionString,
'''ClearBeforeFill, and running SQL whose @ parameters take the given values in the order in
'''which they first stand in the SQL.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class SqliteTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Starts True, so each fill replaces the table's rows unless a caller turns it off.
    ''' </summary>
    Private _clearBeforeFill As Boolean = True

    ''' <summary>
    ''' When False, a fill adds the query's rows after those already in the table instead of
    ''' replacing them; Execute never reads it.
    ''' </summary>
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    '''<summary>
    '''Fills dataTable with the rows of a query; the result's columns go to the table's columns
    '''of the same name.
    '''</summary>
    Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' Returns the count the adapter reports for the rows it added, for example 0 when nothing
        ' matches.
        Return Me.Run(dataTable, sql, values)
    End Function

    ''' <summary>
    ''' Runs SQL that returns no rows, such as an INSERT, and returns the number of rows it changed,
    ''' so 1 for one inserted row.
    ''' </summary>
    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' Passing Nothing as the table is what sends Run down its non-query path.
        Return Me.Run(Nothing, sql, values)
    End Function

    ''' <summary>
    ''' Both FillTable and Execute end here, and each call opens its own connection from the current
    ''' setting and disposes it on return, so no connection outlives a call and a changed
    ''' ConnectionString takes effect on the next call.
    ''' </summary>
    Private Function Run(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal values() As Object) As Integer
        ' The Using block disposes the command and the connection on every exit, including the
        ' Returns inside it and any exception.
        Using connection As New Global.Mono.Data.Sqlite.SqliteConnection(My.Settings.ConnectionString), command As New Global.Mono.Data.Sqlite.SqliteCommand(sql, connection)
            ' Collects each parameter name once. For FillBy1's SQL this gives "@word1", "@word2",
            ' and a name that stood twice in the SQL would still take a single value.
            Dim names = Global.System.Text.RegularExpressions.Regex.Matches(sql, "@\w+").Cast(Of Global.System.Text.RegularExpressions.Match)().Select(Function(m) m.Value).Distinct().ToArray()
            For i As Integer = 0 To names.Length - 1
                ' Binds by position: the i-th distinct name takes the i-th value. Callers must
                ' pass at least as many values as distinct names, in that order, or this index
                ' throws IndexOutOfRangeException. Extra values are ignored.
                command.Parameters.AddWithValue(names(i), values(i))
            Next
            ' No table means a command without a result set.
            If dataTable Is Nothing Then
                ' Only ExecuteNonQuery needs the connection opened here; the adapter below opens
                ' and closes a closed connection itself.
                connection.Open()
                Return command.ExecuteNonQuery()
            End If
            ' Clearing comes before the query runs, so with ClearBeforeFill on, a search that
            ' finds nothing leaves the table empty rather than showing the previous rows.
            If Me.ClearBeforeFill Then dataTable.Clear()
            Using adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(command)
                Return adapter.Fill(dataTable)
            End Using
        End Using
    End Function
End Class

Namespace svdDataSetTableAdapters

    ''' <summary>
    ''' Verse search by words in the text, filling a verseDataTable whose columns bear the aliases
    ''' of SelectVerse.
    ''' </summary>
    Public Class verseTableAdapter
        Inherits SqliteTableAdapter

        ''' <summary>
        ''' Ends in a space so each caller can append its WHERE clause directly. The Arabic aliases
        ''' are the column names the fill looks for in verseDataTable, and the book's Arabic name
        ''' comes from the join on Sefrs.
        ''' </summary>
        Private Const SelectVerse As String = "SELECT Sefrs.ArabicName AS السفر, svd.Verse AS العدد, svd.Scripture AS النص, svd.Chapter AS إصح, svd.Book AS Book FROM svd JOIN Sefrs ON Sefrs.ID = svd.Book "

        '''<summary>The verses whose text holds word.</summary>
        Public Function Fill(ByVal dataTable As svdDataSet.verseDataTable, ByVal word As String) As Integer
            ' In SQLite, '%' || @word || '%' builds the LIKE pattern around the bound value, so
            ' the word matches anywhere in the text without being quoted into the SQL. An empty
            ' word matches every verse, and % or _ in it act as wildcards.
            Return Me.FillTable(dataTable, SelectVerse & "WHERE svd.Scripture LIKE '%' || @word || '%' ORDER BY svd.ID", word)
        End Function

        '''<summary>The verses whose text holds both words.</summary>
        Public Function FillBy1(ByVal dataTable As svdDataSet.verseDataTable, ByVal word1 As String, ByVal word2 As String) As Integer
            ' Both LIKE tests must hold, in any order in the text: with word1 "light" and word2
            ' "God", a verse holding "God made light" matches, while one holding only "light" does
            ' not.
            Return Me.FillTable(dataTable, SelectVerse & "WHERE svd.Scripture LIKE '%' || @word1 || '%' AND svd.Scripture LIKE '%' || @word2 || '%' ORDER BY svd.ID", word1, word2)
        End Function
    End Class

    ''' <summary>
    ''' Looks up one verse by book, chapter and verse number.
    ''' </summary>
    Public Class DataTable1TableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The verse of the book whose short name is sefr or whose Arabic name is arabicName.</summary>
        Public Function Fill(ByVal dataTable As svdDataSet.DataTable1DataTable, ByVal sefr As String, ByVal arabicName As String, ByVal chapter As Integer, ByVal verse As Integer) As Integer
            ' The OR lets a caller identify the book by either its short name or its Arabic name,
            ' and the other value need not match anything. Chapter and verse must both equal the
            ' given numbers.
            Return Me.FillTable(dataTable, "SELECT Sefrs.ArabicName, svd.Chapter, svd.Verse, svd.Scripture, Sefrs.sefr_no FROM svd JOIN Sefrs ON Sefrs.ID = svd.Book " & _
                "WHERE (Sefrs.Sefr = @sefr OR Sefrs.ArabicName = @arabicName) AND svd.Chapter = @chapter AND svd.Verse = @verse", sefr, arabicName, chapter, verse)
        End Function
    End Class

    ''' <summary>
    ''' Lists every topic row with no filter, ordered by subid.
    ''' </summary>
    Public Class subTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>All topics.</summary>
        Public Function Fill(ByVal dataTable As svdDataSet.subDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT sub, subid FROM sub ORDER BY subid")
        End Function
    End Class

    ''' <summary>
    ''' Topic membership of passages: FillBy tests it, InsertsubQuery adds it.
    ''' </summary>
    Public Class sub1TableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The passage sefr, eshah, adad if it stands under the topic subid.</summary>
        Public Function FillBy(ByVal dataTable As svdDataSet.sub1DataTable, ByVal subid As Integer, ByVal sefr As Integer, ByVal eshah As Integer, ByVal adad As Integer) As Integer
            ' All four values must match, so an empty table after this fill means the passage is
            ' not yet under that topic.
            Return Me.FillTable(dataTable, "SELECT sefr, eshah, adad, id FROM sub1 WHERE subid = @subid AND sefr = @sefr AND eshah = @eshah AND adad = @adad", subid, sefr, eshah, adad)
        End Function

        '''<summary>Adds the passage sefr, eshah, adad to the topic subid.</summary>
        Public Function InsertsubQuery(ByVal subid As Integer, ByVal [sub] As String, ByVal sefr As Integer, ByVal eshah As Integer, ByVal adad As Integer) As Integer
            ' Runs through Execute, so it returns the inserted row count, 1 on success. It does
            ' not look for an existing row first; FillBy answers that question.
            Return Me.Execute("INSERT INTO sub1 (subid, sub, sefr, eshah, adad) VALUES (@subid, @sub, @sefr, @eshah, @adad)", subid, [sub], sefr, eshah, adad)
        End Function
    End Class

    ''' <summary>
    ''' Every book in ID order. bible's Load adds one tree node per row, keyed by ID, so this order
    ''' becomes the order of the list.
    ''' </summary>
    Public Class SefrsTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>All books, in their order.</summary>
        Public Function Fill(ByVal dataTable As svdDataSet.SefrsDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Sefr, Type, EnglishName, ArabicName, adad_no, sefr_no FROM Sefrs ORDER BY ID")
        End Function
    End Class

    ''' <summary>
    ''' Verses of one chapter, ordered by verse number, which is the order in which bible's
    ''' showchapter writes them, a line each. A chapter with no rows leaves the table empty.
    ''' </summary>
    Public Class chapterTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The verses of the chapter of book.</summary>
        Public Function Fill(ByVal dataTable As svdDataSet.chapterDataTable, ByVal book As Integer, ByVal chapter As Integer) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Book, Chapter, Verse, Scripture FROM svd WHERE Book = @book AND Chapter = @chapter ORDER BY Verse", book, chapter)
        End Function
    End Class

    ''' <summary>
    ''' Adds no query of its own and has only the members of SqliteTableAdapter.
    ''' </summary>
    Public Class bookTableAdapter
        Inherits SqliteTableAdapter
    End Class

    ''' <summary>
    ''' Likewise has only the inherited members.
    ''' </summary>
    Public Class getsefrnameTableAdapter
        Inherits SqliteTableAdapter
    End Class
End Namespace

Namespace quranDataSetTableAdapters

    Public Class Qr1TableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The ayat that hold nass.</summary>
        Public Function Fill(ByVal dataTable As quranDataSet.Qr1DataTable, ByVal nass As String) As Integer
            ' Ayat whose text holds nass anywhere, using the same wildcard pattern as the verse
            ' search, in id order.
            Return Me.FillTable(dataTable, "SELECT id, nass, sora_name, aya FROM Qr WHERE nass LIKE '%' || @nass || '%' ORDER BY id", nass)
        End Function
    End Class

    Public Class Qr2TableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The aya number aya of the sura named sora_name.</summary>
        Public Function Fill(ByVal dataTable As quranDataSet.Qr2DataTable, ByVal sora_name As String, ByVal aya As Integer) As Integer
            ' The sura name is compared with =, so it must be spelled exactly as stored, and aya
            ' must be the exact number.
            Return Me.FillTable(dataTable, "SELECT aya, nass, sora_name, english, id FROM Qr WHERE sora_name = @sora_name AND aya = @aya", sora_name, aya)
        End Function
    End Class
End Namespace

Namespace dicDataSetTableAdapters

    ''' <summary>
    ''' Encyclopedia entries, looked up either by title prefix or by a word in the body.
    ''' </summary>
    Public Class encyTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The entries whose title begins with tit.</summary>
        Public Function Fill(ByVal dataTable As dicDataSet.encyDataTable, ByVal tit As String) As Integer
            ' Here the wildcard comes only after the value, so "أي" finds titles that begin with
            ' it but not titles that only contain it. An empty tit lists every entry.
            Return Me.FillTable(dataTable, "SELECT id, text, tit FROM ency WHERE tit LIKE @tit || '%' ORDER BY tit", tit)
        End Function

        '''<summary>The entries whose body holds text.</summary>
        Public Function FillBymot(ByVal dataTable As dicDataSet.encyDataTable, ByVal text As String) As Integer
            ' A contains search over the body, still sorted by title, so its hits come in the same
            ' order as a prefix search.
            Return Me.FillTable(dataTable, "SELECT id, text, tit FROM ency WHERE text LIKE '%' || @text || '%' ORDER BY tit", text)
        End Function
    End Class

    ''' <summary>
    ''' The same pair of searches as encyTableAdapter: Fill by the start of mot, FillBymot by a word
    ''' anywhere in def.
    ''' </summary>
    Public Class kamousTableAdapter
        Inherits SqliteTableAdapter

        Public Function Fill(ByVal dataTable As dicDataSet.kamousDataTable, ByVal mot As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM kamous WHERE mot LIKE @mot || '%' ORDER BY mot", mot)
        End Function

        Public Function FillBymot(ByVal dataTable As dicDataSet.kamousDataTable, ByVal def As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM kamous WHERE def LIKE '%' || @def || '%' ORDER BY mot", def)
        End Function
    End Class

    ''' <summary>
    ''' Same prefix and contains searches, over the lahot table.
    ''' </summary>
    Public Class lahotTableAdapter
        Inherits SqliteTableAdapter

        Public Function Fill(ByVal dataTable As dicDataSet.lahotDataTable, ByVal mot As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM lahot WHERE mot LIKE @mot || '%' ORDER BY mot", mot)
        End Function

        Public Function FillBy(ByVal dataTable As dicDataSet.lahotDataTable, ByVal def As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM lahot WHERE def LIKE '%' || @def || '%' ORDER BY mot", def)
        End Function
    End Class

    ''' <summary>
    ''' Same prefix and contains searches, over the moheet table.
    ''' </summary>
    Public Class moheetTableAdapter
        Inherits SqliteTableAdapter

        Public Function Fill(ByVal dataTable As dicDataSet.moheetDataTable, ByVal mot As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM moheet WHERE mot LIKE @mot || '%' ORDER BY mot", mot)
        End Function

        Public Function FillBymot(ByVal dataTable As dicDataSet.moheetDataTable, ByVal def As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, def FROM moheet WHERE def LIKE '%' || @def || '%' ORDER BY mot", def)
        End Function
    End Class

    ''' <summary>
    ''' Same two searches over English text. SQLite's LIKE ignores case for ASCII letters, so "abel"
    ''' also finds "Abel".
    ''' </summary>
    Public Class isbeTableAdapter
        Inherits SqliteTableAdapter

        Public Function Fill(ByVal dataTable As dicDataSet.isbeDataTable, ByVal topic As String) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Topic, Definition FROM isbe WHERE Topic LIKE @topic || '%' ORDER BY Topic", topic)
        End Function

        Public Function FillBymot(ByVal dataTable As dicDataSet.isbeDataTable, ByVal definition As String) As Integer
            Return Me.FillTable(dataTable, "SELECT ID, Topic, Definition FROM isbe WHERE Definition LIKE '%' || @definition || '%' ORDER BY Topic", definition)
        End Function
    End Class
End Namespace

Namespace cathenDataSetTableAdapters

    ''' <summary>
    ''' Same prefix and contains searches, over mot and text of catho.
    ''' </summary>
    Public Class cathoTableAdapter
        Inherits SqliteTableAdapter

        Public Function Fill(ByVal dataTable As cathenDataSet.cathoDataTable, ByVal mot As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, text FROM catho WHERE mot LIKE @mot || '%' ORDER BY mot", mot)
        End Function

        Public Function FillBy(ByVal dataTable As cathenDataSet.cathoDataTable, ByVal text As String) As Integer
            Return Me.FillTable(dataTable, "SELECT id, mot, text FROM catho WHERE text LIKE '%' || @text || '%' ORDER BY mot", text)
        End Function
    End Class
End Namespace

Namespace dictDataSetTableAdapters

    Public Class englishTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The English rows of exactly this word.</summary>
        Public Function Fillexactword(ByVal dataTable As dictDataSet.englishDataTable, ByVal word As String) As Integer
            ' = makes this an exact, case-sensitive match with no stemming, which is why dict
            ' retries without a trailing "s". Column ilword, the seventh, holds the "@"-separated
            ' Arabic ids that dict splits and passes to Fillid.
            Return Me.FillTable(dataTable, "SELECT wordid, word, root, theme, mp, sens, ilword FROM english WHERE word = @word", word)
        End Function
    End Class

    Public Class arabicTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The Arabic rows whose wordid is id.</summary>
        Public Function Fillid(ByVal dataTable As dictDataSet.arabicDataTable, ByVal id As Integer) As Integer
            ' dict calls this once per id it splits from ilword. With ClearBeforeFill on, the
            ' table holds only that id's rows at any one time.
            Return Me.FillTable(dataTable, "SELECT wordid, word, root, theme, mp, sens, ilword FROM arabic WHERE wordid = @id", id)
        End Function
    End Class
End Namespace

Namespace tafasirDataSetTableAdapters

    Public Class sefrscomTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The comments on the book sefr.</summary>
        Public Function Fill(ByVal dataTable As tafasirDataSet.sefrscomDataTable, ByVal sefr As Integer) As Integer
            ' Comments on the whole book, in ID order. bible's Button1 shows these first, then the
            ' chapter's comments and the verse's, joined by blank lines.
            Return Me.FillTable(dataTable, "SELECT Comments, ID FROM sefrscom WHERE sefr = @sefr ORDER BY ID", sefr)
        End Function
    End Class

    Public Class eshahcomTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The comments on the chapter eshah of the book sefr.</summary>
        Public Function Fill(ByVal dataTable As tafasirDataSet.eshahcomDataTable, ByVal sefr As Integer, ByVal eshah As Integer) As Integer
            ' Both book and chapter must match, so a chapter with no comments yields an empty
            ' table.
            Return Me.FillTable(dataTable, "SELECT ID, Comments FROM eshahcom WHERE sefr = @sefr AND eshah = @eshah ORDER BY ID", sefr, eshah)
        End Function
    End Class

    Public Class adadcomTableAdapter
        Inherits SqliteTableAdapter

        '''<summary>The comments on the verse adad of that chapter.</summary>
        Public Function Fill(ByVal dataTable As tafasirDataSet.adadcomDataTable, ByVal sefr As Integer, ByVal eshah As Integer, ByVal adad As Integer) As Integer
            ' All three numbers must match, down to the single verse.
            Return Me.FillTable(dataTable, "SELECT ID, Comments FROM adadcom WHERE sefr = @sefr AND eshah = @eshah AND adad = @adad ORDER BY ID", sefr, eshah, adad)
        End Function
    End Class
End Namespace
