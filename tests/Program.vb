''' <summary>
''' The program's own windows, as it creates them: its default form instances, with the main
''' window shown and each child opened from its menu.
''' </summary>
Friend Module Program
    Public ReadOnly Property Forms() As LantaVik.My.MyProject.MyForms
        Get
            Return LantaVik.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window on a fresh database, with the children that an earlier test opened
    ''' closed, and clicks the menu item that opens a child.
    ''' </summary>
    Public Sub Open(ByVal menuItem As Func(Of LantaVik.MDIParent1, ToolStripItem))
        TestDatabase.Fresh()
        Forms.MDIParent1.Show()
        For Each child In Forms.MDIParent1.MdiChildren
            child.Close()
        Next
        menuItem(Forms.MDIParent1).PerformClick()
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's act would, through its protected On... method.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal args As EventArgs)
        Dim method = target.GetType().GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing, New Type() {args.GetType()}, Nothing)
        method.Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Runs an act that shows a message box, answers the box, and returns the box's text.
    ''' </summary>
    Public Function AnswerMessageBox(ByVal act As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        act()
        timer.Dispose()
        Return text
    End Function
End Module

''' <summary>
''' The tests drive one program, one test at a time; its main window is disposed once they have all
''' run, before Mono's finalizers would dispose its controls out of order.
''' </summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramCollection), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.MDIParent1.Dispose()
    End Sub
End Class
