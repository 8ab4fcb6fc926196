' Stand-in for Microsoft SQL Server, running the program's T-SQL on SQLite.
' The ADO.NET provider factory that the program's App.config registers under the invariant name
' "SqlServerStub". SQLite itself comes from Mono.Data.Sqlite, found through DbProviderFactories.

Public NotInheritable Class SqlServerStubFactory
    Inherits DbProviderFactory

    ''' <summary>DbProviderFactories.GetFactory reads this field.</summary>
    Public Shared ReadOnly Instance As New SqlServerStubFactory()

    Private Shared _sqlite As DbProviderFactory

    Private Sub New()
    End Sub

    ''' <summary>The SQLite provider (Mono.Data.Sqlite, registered in Mono's machine.config).</summary>
    Friend Shared ReadOnly Property Sqlite As DbProviderFactory
        Get
            If _sqlite Is Nothing Then _sqlite = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
            Return _sqlite
        End Get
    End Property

    Public Overrides Function CreateConnection() As DbConnection
        Return New SqlServerStubConnection()
    End Function

    Public Overrides Function CreateCommand() As DbCommand
        Return New SqlServerStubCommand()
    End Function

    Public Overrides Function CreateParameter() As DbParameter
        Return Sqlite.CreateParameter()
    End Function
End Class
