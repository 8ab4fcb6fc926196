' Stand-in for Microsoft SQL Server, running the program's T-SQL on SQLite.
' A command: a call of a procedure of schema.sql ("[EXEC] Name 'a', 'b'") runs that procedure's
' body with the arguments bound to its @parameters; any other statement is rewritten from T-SQL
' to SQLite (see TSql.vb) and run.

Public NotInheritable Class SqlServerStubCommand
    Inherits DbCommand

    Private _connection As SqlServerStubConnection
    Private _transaction As DbTransaction
    Private _sqlite As DbCommand
    ' Parameters the caller adds; they are passed on to SQLite by name.
    Private ReadOnly _parameters As DbParameterCollection = SqlServerStubFactory.Sqlite.CreateCommand().Parameters

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer = 30
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            If value IsNot Nothing AndAlso TypeOf value IsNot SqlServerStubConnection Then
                Throw New ArgumentException("The command needs a SqlServerStubConnection.")
            End If
            _connection = DirectCast(value, SqlServerStubConnection)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = value
        End Set
    End Property

    Public Overrides Sub Cancel()
        If _sqlite IsNot Nothing Then _sqlite.Cancel()
    End Sub

    ''' <summary>
    ''' Does nothing in this stub, whereas SqlCommand.Prepare creates a prepared version of the
    ''' command on the server.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return SqlServerStubFactory.Sqlite.CreateParameter()
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Return ToSqlite().ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return ToSqlite().ExecuteScalar()
    End Function

    ''' <summary>The SQLite command that carries out CommandText.</summary>
    Private Function ToSqlite() As DbCommand
        If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
            Throw New InvalidOperationException("ExecuteReader requires an open connection.")
        End If
        ' SqlCommand runs the stored procedure named by CommandText under
        ' CommandType.StoredProcedure, but this stub throws for it, so a procedure runs only
        ' through an EXEC text.
        If CommandType <> CommandType.Text Then
            Throw New NotSupportedException("The SQL Server stand-in runs CommandType.Text only.")
        End If
        If _sqlite Is Nothing OrElse _sqlite.Connection IsNot _connection.Sqlite Then
            If _sqlite IsNot Nothing Then _sqlite.Dispose()
            _sqlite = _connection.Sqlite.CreateCommand()
        End If
        _sqlite.Parameters.Clear()
        _sqlite.CommandTimeout = CommandTimeout
        _sqlite.Transaction = _transaction

        Dim statements As List(Of List(Of Node)) = TSql.SplitStatements(TSql.Parse(If(CommandText, "")))
        Dim proc As StoredProcedure = Nothing
        Dim args As List(Of Object) = Nothing
        If statements.Count = 1 AndAlso TryReadCall(statements(0), proc, args) Then
            _sqlite.CommandText = proc.Body
            For k As Integer = 0 To proc.ParameterNames.Count - 1
                AddParameter(proc.ParameterNames(k), args(k))
            Next
        Else
            Dim sql As New List(Of String)
            For Each statement As List(Of Node) In statements
                sql.Add(TSql.Translate(statement))
            Next
            _sqlite.CommandText = String.Join(";" & Environment.NewLine, sql)
        End If
        For Each p As DbParameter In _parameters
            AddParameter(p.ParameterName, p.Value)
        Next
        Return _sqlite
    End Function

    Private Sub AddParameter(name As String, value As Object)
        Dim p As DbParameter = _sqlite.CreateParameter()
        p.ParameterName = name
        p.Value = If(value, DBNull.Value)
        _sqlite.Parameters.Add(p)
    End Sub

    ''' <summary>Reads "[EXEC] Name arg, arg" when Name is a procedure of schema.sql.</summary>
    Private Shared Function TryReadCall(statement As List(Of Node), ByRef proc As StoredProcedure, ByRef args As List(Of Object)) As Boolean
        Dim words As List(Of Node) = TSql.Significant(statement)
        Dim k As Integer = 0
        Dim isExec As Boolean = words(0).IsWord("EXEC") OrElse words(0).IsWord("EXECUTE")
        If isExec Then k = 1
        If k + 2 < words.Count AndAlso words(k).IsWord("dbo") AndAlso words(k + 1).IsSymbol(".") Then k += 2
        If k >= words.Count OrElse words(k).Kind <> NodeKind.Word Then
            If isExec Then Throw New FormatException("Incorrect syntax near 'EXEC'.")
            Return False
        End If
        Dim name As String = words(k).Text.Trim("["c, "]"c)
        If Not SchemaCatalog.Load().Procedures.TryGetValue(name, proc) Then
            If isExec Then Throw New InvalidOperationException("Could not find stored procedure '" & name & "'.")
            Return False
        End If

        args = New List(Of Object)
        If k + 1 < words.Count Then
            ' Arguments are positional literals only: a named argument (@a = 'x') or a variable,
            ' both of which SQL Server accepts, makes LiteralValue throw.
            For Each arg As List(Of Node) In TSql.SplitAt(words.GetRange(k + 1, words.Count - k - 1), ",")
                args.Add(TSql.LiteralValue(arg))
            Next
        End If
        If args.Count > proc.ParameterNames.Count Then
            Throw New ArgumentException("Procedure or function " & proc.Name & " has too many arguments specified.")
        End If
        ' SQL Server lets a call leave out parameters that have default values. This stub needs
        ' exactly one argument per parameter, because ReadProcedure records only the parameter
        ' names and no defaults.
        If args.Count < proc.ParameterNames.Count Then
            Throw New ArgumentException("Procedure or function '" & proc.Name & "' expects parameter '" & proc.ParameterNames(args.Count) & "', which was not supplied.")
        End If
        Return True
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso _sqlite IsNot Nothing Then _sqlite.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
