' Stand-in for Microsoft SQL Server, running the program's T-SQL on SQLite.
' This file reads T-SQL: a small tokenizer that builds a tree of parenthesised groups, and a
' rewriter that turns the T-SQL the program and db/schema.sql use into SQLite SQL.

Friend Enum NodeKind
    Space       ' white space or a comment
    Word        ' keyword, name or @variable
    Str         ' string literal, kept as 'text' (an N prefix is dropped)
    Number
    Symbol      ' operator or punctuation
    Group       ' ( ... )
End Enum

Friend NotInheritable Class Node
    Public ReadOnly Kind As NodeKind
    Public ReadOnly Text As String
    Public ReadOnly Children As List(Of Node)

    Public Sub New(kind As NodeKind, text As String)
        Me.Kind = kind
        Me.Text = text
        If kind = NodeKind.Group Then Children = New List(Of Node)
    End Sub

    Public Function IsWord(word As String) As Boolean
        Return Kind = NodeKind.Word AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsSymbol(symbol As String) As Boolean
        Return Kind = NodeKind.Symbol AndAlso Text = symbol
    End Function

    ''' <summary>The value of a string literal.</summary>
    Public ReadOnly Property StringValue As String
        Get
            Return Text.Substring(1, Text.Length - 2).Replace("''", "'")
        End Get
    End Property
End Class

Friend Module TSql

    Private ReadOnly Operators As String() = {"<=", ">=", "<>", "!=", "!<", "!>", "||"}
    Private ReadOnly DayNames As String() = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}

    ''' <summary>Splits a script into the batches between its GO lines.</summary>
    Public Function SplitBatches(script As String) As String()
        Return Regex.Split(script, "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    End Function

    ''' <summary>Tokenizes T-SQL into a list of nodes, parenthesised parts as Group nodes.</summary>
    Public Function Parse(sql As String) As List(Of Node)
        Dim root As New List(Of Node)
        Dim outer As New Stack(Of List(Of Node))
        Dim current As List(Of Node) = root
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < sql.Length AndAlso Char.IsWhiteSpace(sql(i))
                    i += 1
                End While
                current.Add(New Node(NodeKind.Space, sql.Substring(start, i - start)))
            ElseIf c = "-"c AndAlso PeekChar(sql, i + 1) = "-"c Then
                i = sql.IndexOf(ControlChars.Lf, i)
                If i < 0 Then i = sql.Length
                current.Add(New Node(NodeKind.Space, " "))
            ElseIf c = "/"c AndAlso PeekChar(sql, i + 1) = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                If e < 0 Then Throw New FormatException("Missing end comment mark '*/'.")
                i = e + 2
                current.Add(New Node(NodeKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso PeekChar(sql, i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : start = i
                i += 1
                Do
                    Dim e As Integer = sql.IndexOf("'"c, i)
                    If e < 0 Then Throw New FormatException("Unclosed quotation mark after the character string " & sql.Substring(start) & ".")
                    i = e + 1
                    If PeekChar(sql, i) <> "'"c Then Exit Do
                    i += 1
                Loop
                current.Add(New Node(NodeKind.Str, sql.Substring(start, i - start)))
            ElseIf c = "["c OrElse c = """"c Then
                ' Inside brackets SQL Server reads ]] as an escaped ], but this stub ends the name
                ' at the first ]. Double quotes here always delimit a name, whatever
                ' QUOTED_IDENTIFIER is set to.
                Dim e As Integer = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then Throw New FormatException("Unclosed quoted name: " & sql.Substring(start) & ".")
                i = e + 1
                current.Add(New Node(NodeKind.Word, sql.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0)
                    i += 1
                End While
                current.Add(New Node(NodeKind.Word, sql.Substring(start, i - start)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(PeekChar(sql, i + 1))) Then
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                current.Add(New Node(NodeKind.Number, sql.Substring(start, i - start)))
            ElseIf c = "("c Then
                Dim g As New Node(NodeKind.Group, "()")
                current.Add(g)
                outer.Push(current)
                current = g.Children
                i += 1
            ElseIf c = ")"c Then
                If outer.Count = 0 Then Throw New FormatException("Incorrect syntax near ')'.")
                current = outer.Pop()
                i += 1
            Else
                i += If(Array.IndexOf(Operators, PeekPair(sql, i)) >= 0, 2, 1)
                current.Add(New Node(NodeKind.Symbol, sql.Substring(start, i - start)))
            End If
        End While
        If outer.Count > 0 Then Throw New FormatException("Incorrect syntax: missing ')'.")
        Return root
    End Function

    Private Function PeekChar(s As String, i As Integer) As Char
        Return If(i < s.Length, s(i), ControlChars.NullChar)
    End Function

    Private Function PeekPair(s As String, i As Integer) As String
        Return If(i + 1 < s.Length, s.Substring(i, 2), "")
    End Function

    ''' <summary>Splits a node list at the given symbol on its own level (commas, semicolons).</summary>
    Public Function SplitAt(nodes As List(Of Node), symbol As String) As List(Of List(Of Node))
        Dim parts As New List(Of List(Of Node)) From {New List(Of Node)}
        For Each n As Node In nodes
            If n.IsSymbol(symbol) Then
                parts.Add(New List(Of Node))
            Else
                parts(parts.Count - 1).Add(n)
            End If
        Next
        Return parts
    End Function

    ''' <summary>The statements of a batch, empty ones left out.</summary>
    Public Function SplitStatements(nodes As List(Of Node)) As List(Of List(Of Node))
        Return SplitAt(nodes, ";").FindAll(Function(s) Significant(s).Count > 0)
    End Function

    ''' <summary>The nodes that are not white space or comments.</summary>
    Public Function Significant(nodes As List(Of Node)) As List(Of Node)
        Return nodes.FindAll(Function(n) n.Kind <> NodeKind.Space)
    End Function

    Private Function NextSignificant(nodes As List(Of Node), from As Integer) As Integer
        For k As Integer = from To nodes.Count - 1
            If nodes(k).Kind <> NodeKind.Space Then Return k
        Next
        Return -1
    End Function

    ''' <summary>Rewrites T-SQL (one statement, or part of one) as SQLite SQL.</summary>
    Public Function Translate(nodes As List(Of Node)) As String
        Dim sb As New StringBuilder()
        Dim limit As String = Nothing   ' from SELECT TOP n: LIMIT n at the end of this level
        Dim i As Integer = 0
        While i < nodes.Count
            Dim n As Node = nodes(i)
            Dim nxt As Integer = NextSignificant(nodes, i + 1)
            Select Case n.Kind
                Case NodeKind.Group
                    sb.Append("(").Append(Translate(n.Children)).Append(")")
                Case NodeKind.Space
                    sb.Append(n.Text)
                Case NodeKind.Word
                    If nxt >= 0 AndAlso nodes(nxt).Kind = NodeKind.Group AndAlso IsRewrittenFunction(n.Text) Then
                        sb.Append(TranslateFunction(n.Text.ToUpperInvariant(), SplitAt(nodes(nxt).Children, ",")))
                        i = nxt + 1
                        Continue While
                    End If
                    ' Only TOP n or TOP (expr) is rewritten, into a LIMIT at the end of the same
                    ' parenthesis level. The PERCENT and WITH TIES forms that SQL Server accepts
                    ' are not handled.
                    If n.IsWord("SELECT") AndAlso nxt >= 0 AndAlso nodes(nxt).IsWord("TOP") Then
                        Dim countAt As Integer = NextSignificant(nodes, nxt + 1)
                        If countAt < 0 OrElse (nodes(countAt).Kind <> NodeKind.Number AndAlso nodes(countAt).Kind <> NodeKind.Group) Then
                            Throw New FormatException("Incorrect syntax near 'TOP'.")
                        End If
                        limit = Translate(New List(Of Node) From {nodes(countAt)})
                        sb.Append(n.Text)
                        i = countAt + 1
                        Continue While
                    End If
                    sb.Append(n.Text)
                Case Else
                    sb.Append(n.Text)
            End Select
            i += 1
        End While
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        Return sb.ToString()
    End Function

    Private Function IsRewrittenFunction(name As String) As Boolean
        Select Case name.ToUpperInvariant()
            Case "GETDATE", "CONVERT", "DATEDIFF", "DATENAME", "DATEADD"
                Return True
        End Select
        Return False
    End Function

    Private Function TranslateFunction(name As String, args As List(Of List(Of Node))) As String
        If args.Count = 1 AndAlso Significant(args(0)).Count = 0 Then args.Clear()
        Select Case name
            Case "GETDATE"
                ExpectArgs(name, args, 0)
                ' SQL Server's GETDATE returns a datetime with fractions of a second. Here it
                ' gives the local time as text 'YYYY-MM-DD HH:MM:SS', to whole seconds.
                Return "datetime('now','localtime')"
            Case "CONVERT"
                ' A third, style argument is accepted but ignored, so CONVERT(NVARCHAR(10), d,
                ' 103) yields the stored text rather than SQL Server's styled date. Only character
                ' target types work.
                If args.Count < 2 OrElse args.Count > 3 Then ExpectArgs(name, args, 2)
                Dim type As String = DataTypeName(args(0))
                Select Case type
                    Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR"
                        ' The value as text; a stored date stays 'YYYY-MM-DD'.
                        Return "CAST(" & Translate(args(1)) & " AS TEXT)"
                End Select
                Throw New NotSupportedException("CONVERT to " & type & " is not supported by the SQL Server stand-in.")
            Case "DATEDIFF"
                ExpectArgs(name, args, 3)
                ExpectDayPart(name, args(0))
                ' Day boundaries crossed from the first date to the second; NULL stays NULL.
                Return "CAST(julianday(date(" & Translate(args(2)) & ")) - julianday(date(" & Translate(args(1)) & ")) AS INTEGER)"
            Case "DATEADD"
                ExpectArgs(name, args, 3)
                ExpectDayPart(name, args(0))
                Dim x As String = Translate(args(2))
                Dim modifier As String = "(" & Translate(args(1)) & ") || ' days'"
                ' A day stays a day ('YYYY-MM-DD'); a date with a time of day keeps its time.
                Return "(CASE WHEN length(" & x & ") <= 10 THEN date(" & x & ", " & modifier & ") ELSE datetime(" & x & ", " & modifier & ") END)"
            Case "DATENAME"
                ExpectArgs(name, args, 2)
                Dim part As String = DataTypeName(args(0))
                ' Only the weekday part is accepted, and the names are always English, whereas SQL
                ' Server names days in the session's language (SET LANGUAGE).
                If part <> "DW" AndAlso part <> "WEEKDAY" Then
                    Throw New NotSupportedException("DATENAME(" & part & ", ...) is not supported by the SQL Server stand-in.")
                End If
                Dim sb As New StringBuilder("(CASE strftime('%w', " & Translate(args(1)) & ")")
                For d As Integer = 0 To 6
                    sb.Append(" WHEN '").Append(d.ToString(CultureInfo.InvariantCulture)).Append("' THEN '").Append(DayNames(d)).Append("'")
                Next
                Return sb.Append(" END)").ToString()
        End Select
        Throw New NotSupportedException(name)
    End Function

    Private Sub ExpectArgs(name As String, args As List(Of List(Of Node)), count As Integer)
        If args.Count <> count Then
            Throw New FormatException("The " & name.ToLowerInvariant() & " function requires " & count & " argument(s).")
        End If
    End Sub

    Private Sub ExpectDayPart(name As String, arg As List(Of Node))
        Select Case DataTypeName(arg)
            Case "DAY", "DD", "D"
                Return
        End Select
        Throw New NotSupportedException(name & " with date part '" & DataTypeName(arg) & "' is not supported by the SQL Server stand-in (only day).")
    End Sub

    ''' <summary>The first word of an argument such as NVARCHAR(30) or day, upper case.</summary>
    Private Function DataTypeName(arg As List(Of Node)) As String
        Dim s As List(Of Node) = Significant(arg)
        If s.Count = 0 OrElse s(0).Kind <> NodeKind.Word Then Throw New FormatException("Incorrect syntax: a type or date part is expected.")
        Return s(0).Text.Trim("["c, "]"c).ToUpperInvariant()
    End Function

    ''' <summary>The value of a literal procedure argument: 'text', a number or NULL.</summary>
    Public Function LiteralValue(arg As List(Of Node)) As Object
        Dim s As List(Of Node) = Significant(arg)
        Dim negative As Boolean = s.Count = 2 AndAlso s(0).IsSymbol("-")
        If negative Then s.RemoveAt(0)
        If s.Count = 1 Then
            Select Case s(0).Kind
                Case NodeKind.Str
                    If Not negative Then Return s(0).StringValue
                Case NodeKind.Word
                    If Not negative AndAlso s(0).IsWord("NULL") Then Return DBNull.Value
                Case NodeKind.Number
                    Dim text As String = If(negative, "-", "") & s(0).Text
                    Dim whole As Long
                    If Long.TryParse(text, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, whole) Then Return whole
                    Dim real As Double
                    If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, real) Then Return real
            End Select
        End If
        Throw New FormatException("Incorrect syntax: a procedure argument must be a string, a number or NULL.")
    End Function
End Module
