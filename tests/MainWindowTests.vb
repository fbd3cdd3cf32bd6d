' Turns off parallel test runs for the assembly, since every test class shares one set of default
' form instances and one database file; the tests below check the main MDI window's title and
' menu, and what happens when a room is not found.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<Collection("Program")>
Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensTheMdiContainerWithItsMenu()
        Dim main = Forms.MDIParent1
        Assert.True(main.IsMdiContainer)
        Assert.Equal("برنامج النصوص", main.Text)
        Assert.Same(main.MenuStrip, main.MainMenuStrip)
        Assert.Equal({"البحث في النصوص", "الإرسال السريع", "القواميس الكتابية", "الكتاب المقدس", "القاموس"},
                     main.MenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
    End Sub

    <Fact>
    Public Sub ARoomThatIsNotFoundEmptiesOpenroom()
        Dim main = Forms.MDIParent1
        main.openroom.Text = "غرفة الأصدقاء"
        Program.Raise(main.openroom, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("", main.openroom.Text)
        ' An unfound room also leaves hwndi(0) at zero.
        Assert.Equal(IntPtr.Zero, main.hwndi(0))
    End Sub
End Class
