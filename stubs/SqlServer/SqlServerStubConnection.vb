' Stand-in for Microsoft SQL Server, running the program's T-SQL on SQLite.
' A connection to a SQLite database file. "Data Source" names the file; a relative path is taken
' from the folder of this assembly. When the file does not exist, Open creates the database from
' schema.sql and seed.sql (both beside this assembly).

Public NotInheritable Class SqlServerStubConnection
    Inherits DbConnection

    Private ReadOnly _sqlite As DbConnection = SqlServerStubFactory.Sqlite.CreateConnection()
    Private _connectionString As String = ""
    Private _file As String = ""

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
            Dim settings As New DbConnectionStringBuilder() With {.ConnectionString = If(value, "")}
            Dim source As Object = Nothing
            If settings.TryGetValue("Data Source", source) AndAlso CStr(source).Trim().Length > 0 Then
                _file = Path.GetFullPath(Path.Combine(SchemaCatalog.Folder, CStr(source).Trim()))
            Else
                _file = ""
            End If
            _connectionString = If(value, "")
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Path.GetFileNameWithoutExtension(_file)
        End Get
    End Property

    ''' <summary>The full path of the database file.</summary>
    Public Overrides ReadOnly Property DataSource As String
        Get
            Return _file
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return "SQLite " & _sqlite.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return _sqlite.State
        End Get
    End Property

    ''' <summary>The SQLite connection that the commands run on.</summary>
    Friend ReadOnly Property Sqlite As DbConnection
        Get
            Return _sqlite
        End Get
    End Property

    Public Overrides Sub Open()
        If _file.Length = 0 Then Throw New InvalidOperationException("The connection string has no Data Source.")
        Dim isNew As Boolean = Not File.Exists(_file) OrElse New FileInfo(_file).Length = 0
        Dim catalog As SchemaCatalog = If(isNew, SchemaCatalog.Load(), Nothing)
        Dim settings As New DbConnectionStringBuilder()
        settings("Data Source") = _file
        _sqlite.ConnectionString = settings.ConnectionString
        _sqlite.Open()
        If isNew Then
            Try
                catalog.CreateDatabase(_sqlite)
            Catch
                _sqlite.Close()
                File.Delete(_file)
                Throw
            End Try
        End If
    End Sub

    Public Overrides Sub Close()
        _sqlite.Close()
    End Sub

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Throw New NotSupportedException("The SQL Server stand-in has one database per file.")
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return _sqlite.BeginTransaction(isolationLevel)
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlServerStubCommand() With {.Connection = Me}
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then _sqlite.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
