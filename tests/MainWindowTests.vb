<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensTheMdiContainerWithItsMenu()
        Dim main = LantaVik.My.MyProject.Forms.MDIParent1
        Assert.True(main.IsMdiContainer)
        Assert.Equal("برنامج النصوص", main.Text)
        Assert.Same(main.MenuStrip, main.MainMenuStrip)
    End Sub
End Class
