' Stand-in for the System.Data.OleDb classes that the program calls, compiled into the program off
' Windows: Mono's own OleDb classes throw NotImplementedException and the Access engine can't be had
' there. Every command is handed on to SQLite through Mono.Data.Sqlite; the connection string's
' Data Source names the database file, and "?" placeholders are bound by position.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Friend Inner As Global.Mono.Data.Sqlite.SqliteConnection

        Public Overrides Property ConnectionString As String = ""

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ' The database file: |DataDirectory| resolved as .NET does, backslashes as slashes.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder With {.ConnectionString = Me.ConnectionString}
                Dim directory = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If directory Is Nothing Then directory = AppDomain.CurrentDomain.BaseDirectory
                Return CStr(builder("Data Source")).Replace("|DataDirectory|", directory).Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Me.Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Me.Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file = Me.DataSource
            ' A missing file throws FileNotFoundException in this stub, whereas the real
            ' OleDbConnection reports it as an OleDbException.
            If Not Global.System.IO.File.Exists(file) Then
                Throw New Global.System.IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            End If
            Me.Inner = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            Me.Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Me.Inner IsNot Nothing Then
                Me.Inner.Dispose()
                Me.Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolation level is ignored here and SQLite's default transaction is begun, unlike
        ''' OleDbConnection, which asks the provider for the level given.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return New OleDbTransaction(Me, Me.Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection

        Friend ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As Global.Mono.Data.Sqlite.SqliteTransaction)
            Me._connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return Me._connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Me.Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Me.Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Me.Inner.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String

        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property CommandType As CommandType

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection

        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return Me._parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub, whereas OleDbCommand cancels a running
        ''' command and prepares the statement at the source.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return Me.ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = Me.ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = Me.ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Private Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(Me.CommandText, CType(Me.Connection, OleDbConnection).Inner)
            ' Nothing here checks that a command on a connection with an open transaction has that
            ' transaction set, which OleDbCommand enforces with an InvalidOperationException.
            If Me.Transaction IsNot Nothing Then
                command.Transaction = CType(Me.Transaction, OleDbTransaction).Inner
            End If
            ' Only each parameter's Value goes to SQLite; type, size and direction are dropped, so
            ' output parameters get no value back as they would from OleDbCommand.
            For Each parameter As OleDbParameter In Me._parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' dbType, precision and scale are dropped here, whereas OleDbParameter keeps them.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String

        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            Me.DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New Global.System.Collections.Generic.List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Me._items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Me._items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            Me._items.Add(CType(value, OleDbParameter))
            Return Me._items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Me.Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            Me._items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return Me._items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return Me.IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(Me._items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return Me._items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As Global.System.Data.Common.DbParameter
            Return Me._items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As Global.System.Data.Common.DbParameter
            Return Me._items(Me.IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return Me._items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return Me._items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            Me._items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            Me._items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Me._items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Me._items.RemoveAt(Me.IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As Global.System.Data.Common.DbParameter)
            Me._items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As Global.System.Data.Common.DbParameter)
            Me._items(Me.IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
