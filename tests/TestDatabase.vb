''' <summary>
''' The tests' own database, made from the program's SQL file; the program's My.Settings points at it.
''' </summary>
Public Module TestDatabase
    ''' <summary>
    ''' Makes a fresh copy, so that what one test adds does not reach another.
    ''' </summary>
    Public Sub Fresh()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "LantaVik.Tests.db")
        IO.File.Delete(path)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path), command = connection.CreateCommand()
            connection.Open()
            command.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LantaVik.sql"))
            command.ExecuteNonQuery()
        End Using
        LantaVik.My.MySettings.Default("ConnectionString") = "Data Source=" & path
    End Sub
End Module
