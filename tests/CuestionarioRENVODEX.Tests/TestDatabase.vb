' A database made from src/iMoney.sql (shipped beside the program) in a temporary folder, set as
' the DataDirectory that the connection string names, with the test's own rows.
Friend NotInheritable Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    Public ReadOnly File As String = Path.Combine(Folder, "iMoney.mdb")

    Public Sub New(Optional rows As String = "")
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iMoney.sql")) & rows)
    End Sub

    Public Sub Execute(sql As String)
        Scalar(sql)
    End Sub

    Public Function Scalar(sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & File)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(Folder, True)
    End Sub

End Class
