' Stand-in for Microsoft SQL Server, running the program's T-SQL on SQLite.
' This file reads schema.sql and seed.sql (beside this assembly): the tables to create, the stored
' procedures to run, and the demo data loaded into a new database.

''' <summary>A stored procedure of schema.sql: its parameters and its body as SQLite SQL.</summary>
Friend NotInheritable Class StoredProcedure
    Public Name As String
    Public ReadOnly ParameterNames As New List(Of String)
    Public Body As String
End Class

Friend NotInheritable Class SchemaCatalog
    Public Const SchemaFile As String = "schema.sql"
    Public Const SeedFile As String = "seed.sql"

    Public ReadOnly Procedures As New Dictionary(Of String, StoredProcedure)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>The schema's other statements (CREATE TABLE), as SQLite SQL.</summary>
    Public ReadOnly TableStatements As New List(Of String)

    Private Shared ReadOnly Gate As New Object
    Private Shared _loaded As SchemaCatalog

    ''' <summary>The folder of this assembly (its original place, also when it runs shadow-copied).</summary>
    Public Shared ReadOnly Property Folder As String
        Get
            Dim asm As Reflection.Assembly = GetType(SchemaCatalog).Assembly
            Dim location As String = asm.Location
            Try
                Dim uri As New Uri(asm.CodeBase)
                If uri.IsFile Then location = uri.LocalPath
            Catch ex As Exception When TypeOf ex Is UriFormatException OrElse TypeOf ex Is NotSupportedException
            End Try
            Return Path.GetDirectoryName(location)
        End Get
    End Property

    ''' <summary>The catalog of schema.sql, read once.</summary>
    Public Shared Function Load() As SchemaCatalog
        SyncLock Gate
            If _loaded Is Nothing Then
                Dim file As String = Path.Combine(Folder, SchemaFile)
                If Not IO.File.Exists(file) Then
                    Throw New FileNotFoundException("The SQL Server stand-in needs " & SchemaFile & " beside its assembly.", file)
                End If
                _loaded = Read(IO.File.ReadAllText(file))
            End If
            Return _loaded
        End SyncLock
    End Function

    Private Shared Function Read(script As String) As SchemaCatalog
        Dim catalog As New SchemaCatalog()
        For Each batch As String In TSql.SplitBatches(script)
            Dim nodes As List(Of Node) = TSql.Parse(batch)
            Dim words As List(Of Node) = TSql.Significant(nodes)
            If words.Count >= 2 AndAlso words(0).IsWord("CREATE") AndAlso (words(1).IsWord("PROCEDURE") OrElse words(1).IsWord("PROC")) Then
                Dim proc As StoredProcedure = ReadProcedure(nodes)
                catalog.Procedures(proc.Name) = proc
            Else
                For Each statement As List(Of Node) In TSql.SplitStatements(nodes)
                    catalog.TableStatements.Add(TSql.Translate(statement))
                Next
            End If
        Next
        Return catalog
    End Function

    ''' <summary>CREATE PROCEDURE name [(]@a type, @b type[)] AS [BEGIN] statements [END]</summary>
    Private Shared Function ReadProcedure(nodes As List(Of Node)) As StoredProcedure
        Dim proc As New StoredProcedure()
        Dim words As List(Of Node) = TSql.Significant(nodes)
        Dim k As Integer = 2
        If k + 2 < words.Count AndAlso words(k + 1).IsSymbol(".") Then k += 2   ' dbo.Name
        proc.Name = words(k).Text.Trim("["c, "]"c)
        Dim asAt As Integer = words.FindIndex(k + 1, Function(n) n.IsWord("AS"))
        If asAt < 0 Then Throw New FormatException("CREATE PROCEDURE " & proc.Name & ": AS is missing.")
        For p As Integer = k + 1 To asAt - 1
            Dim parameterList As List(Of Node) = If(words(p).Kind = NodeKind.Group, TSql.Significant(words(p).Children), New List(Of Node) From {words(p)})
            For Each n As Node In parameterList
                If n.Kind = NodeKind.Word AndAlso n.Text.StartsWith("@", StringComparison.Ordinal) Then proc.ParameterNames.Add(n.Text)
            Next
        Next

        ' The body: what follows AS, without an enclosing BEGIN ... END.
        Dim bodyStart As Integer = nodes.IndexOf(words(asAt)) + 1
        Dim bodyEnd As Integer = nodes.Count
        Dim first As Integer = If(asAt + 1 < words.Count, nodes.IndexOf(words(asAt + 1)), -1)
        If first >= 0 AndAlso nodes(first).IsWord("BEGIN") AndAlso words(words.Count - 1).IsWord("END") Then
            bodyStart = first + 1
            bodyEnd = nodes.LastIndexOf(words(words.Count - 1))
        End If
        Dim statements As New List(Of String)
        For Each statement As List(Of Node) In TSql.SplitStatements(nodes.GetRange(bodyStart, bodyEnd - bodyStart))
            statements.Add(TSql.Translate(statement).Trim())
        Next
        proc.Body = String.Join(";" & Environment.NewLine, statements)
        Return proc
    End Function

    ''' <summary>Creates the tables of schema.sql on a new SQLite database and loads seed.sql.</summary>
    Public Sub CreateDatabase(sqlite As DbConnection)
        Dim statements As New List(Of String)(TableStatements)
        Dim seed As String = Path.Combine(Folder, SeedFile)
        If File.Exists(seed) Then
            For Each batch As String In TSql.SplitBatches(File.ReadAllText(seed))
                For Each statement As List(Of Node) In TSql.SplitStatements(TSql.Parse(batch))
                    statements.Add(TSql.Translate(statement))
                Next
            Next
        End If
        Using transaction As DbTransaction = sqlite.BeginTransaction()
            For Each sql As String In statements
                Using cmd As DbCommand = sqlite.CreateCommand()
                    cmd.Transaction = transaction
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                End Using
            Next
            transaction.Commit()
        End Using
    End Sub
End Class
