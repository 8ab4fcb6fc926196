''' <summary>
''' Single-value look-ups: the first row's value of a field (or expression) of a table, with an
''' optional WHERE condition.
''' </summary>
Public Class ClsFunctions
    Private ClsGetData As New ClsGetData

    Private Function FnGetFirstValue(ByVal StrTable As String, ByVal StrField As String, ByVal StrWhere As String) As Object
        Dim StrSQL As String = "SELECT " & StrField & " FROM " & StrTable
        If StrWhere.Trim.Length > 0 Then StrSQL &= " WHERE " & StrWhere
        Dim DtResult As DataTable = ClsGetData.FnGetDataBySQLString(StrSQL)
        If DtResult.Rows.Count = 0 Then Return DBNull.Value
        Return DtResult.Rows(0)(0)
    End Function

    ''' <summary>Returns the value as text, or an empty string when there is none.</summary>
    Public Function GetString(ByVal StrTable As String, ByVal StrField As String, ByVal StrWhere As String) As String
        Dim Value As Object = FnGetFirstValue(StrTable, StrField, StrWhere)
        If IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

    ''' <summary>Returns the value as a number, or 0 when there is none.</summary>
    Public Function GetNumber(ByVal StrTable As String, ByVal StrField As String, ByVal StrWhere As String) As Double
        Dim Value As Object = FnGetFirstValue(StrTable, StrField, StrWhere)
        If IsDBNull(Value) Then Return 0
        Return CDbl(Value)
    End Function
End Class
