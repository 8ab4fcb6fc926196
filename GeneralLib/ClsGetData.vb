''' <summary>
''' Runs SQL on the database that connection string "SeltaLor" of the program's App.config names,
''' through the provider that its providerName registers in DbProviderFactories.
''' </summary>
Public Class ClsGetData

    Private Function FnOpenConnection() As DbConnection
        Dim Setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("SeltaLor")
        Dim Con As DbConnection = DbProviderFactories.GetFactory(Setting.ProviderName).CreateConnection()
        Con.ConnectionString = Setting.ConnectionString
        Con.Open()
        Return Con
    End Function

    ''' <summary>Returns the rows that the query or procedure call gives.</summary>
    Public Function FnGetDataBySQLString(ByVal StrSQL As String) As DataTable
        Using Con As DbConnection = FnOpenConnection(), Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = StrSQL
            Dim DtResult As New DataTable
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                DtResult.Load(Reader)
            End Using
            Return DtResult
        End Using
    End Function

    ''' <summary>Runs a statement or procedure call and returns the number of rows it changed.</summary>
    Public Function FnUpdateAnyData(ByVal StrSQL As String) As Integer
        Using Con As DbConnection = FnOpenConnection(), Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = StrSQL
            Return Cmd.ExecuteNonQuery()
        End Using
    End Function
End Class
