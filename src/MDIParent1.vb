Public Class MDIParent1

End Class
