' Stand-in for SQL Server: turns the T-SQL that the given SQL uses into MariaDB SQL.
' The program's own SQL strings were written for SQL Server; they reach MariaDB through here.
' Handled: CONVERT(int, x), CAST(x AS Nvarchar), LEN(x), SELECT [DISTINCT] TOP n (also in a
' subquery), dbo.f(...), [bracketed] names, and statements sent one after another without a
' separator ("... WHERE ID = 5DELETE FROM ...").
Namespace SqlServer
    Public Module TSql
        Public Function ToMariaDb(sql As String) As String
            If sql Is Nothing Then Return sql
            Dim parts As New List(Of String)
            For Each stmt In SplitStatements(Tokenize(sql))
                Dim s = Render(stmt).Trim()
                If s <> "" Then parts.Add(s)
            Next
            Return String.Join("; ", parts)
        End Function

        ' Tokens: 'string' (with '' inside), [name], whitespace run, word, number, single character.
        Private Function Tokenize(sql As String) As List(Of String)
            Dim toks As New List(Of String)
            Dim i = 0
            Dim n = sql.Length
            While i < n
                Dim c = sql(i)
                Dim j = i + 1
                If c = "'"c Then
                    While j < n
                        If sql(j) = "'"c Then
                            If j + 1 < n AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue While
                            End If
                            j += 1
                            Exit While
                        End If
                        j += 1
                    End While
                ElseIf c = "["c Then
                    While j < n AndAlso sql(j - 1) <> "]"c
                        j += 1
                    End While
                ElseIf Char.IsWhiteSpace(c) Then
                    While j < n AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    End While
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                ElseIf Char.IsDigit(c) Then
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                End If
                toks.Add(sql.Substring(i, j - i))
                i = j
            End While
            Return toks
        End Function

        ' A new statement starts at ";" or at INSERT / UPDATE / DELETE outside parentheses (not at
        ' MariaDB's "ON DUPLICATE KEY UPDATE").
        Private Function SplitStatements(toks As List(Of String)) As List(Of List(Of String))
            Dim result As New List(Of List(Of String))
            Dim cur As New List(Of String)
            Dim depth = 0
            Dim started = False
            Dim prev = ""
            For Each t In toks
                Dim u = t.ToUpperInvariant()
                If t = "(" Then depth += 1
                If t = ")" Then depth -= 1
                If depth = 0 AndAlso (t = ";" OrElse (started AndAlso prev <> "KEY" AndAlso (u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE"))) Then
                    result.Add(cur)
                    cur = New List(Of String)
                    started = False
                    If t = ";" Then Continue For
                End If
                cur.Add(t)
                If Not Char.IsWhiteSpace(t(0)) Then
                    started = True
                    prev = u
                End If
            Next
            result.Add(cur)
            Return result
        End Function

        Private Function Render(toks As List(Of String)) As String
            Dim sb As New System.Text.StringBuilder
            Dim i = 0
            While i < toks.Count
                Dim t = toks(i)
                Dim u = t.ToUpperInvariant()
                Dim nx = NextToken(toks, i)
                If u = "DBO" AndAlso nx >= 0 AndAlso toks(nx) = "." Then
                    i = nx + 1
                    Continue While
                End If
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    sb.Append("`").Append(t.Substring(1, t.Length - 2)).Append("`")
                ElseIf u = "LEN" AndAlso nx >= 0 AndAlso toks(nx) = "(" Then
                    sb.Append("CHAR_LENGTH")
                ElseIf (u = "CAST" OrElse (u = "CONVERT" AndAlso IsTSqlConvert(toks, nx))) AndAlso nx >= 0 AndAlso toks(nx) = "(" Then
                    Dim close = MatchParen(toks, nx)
                    Dim typeToks, exprToks As List(Of String)
                    If u = "CONVERT" Then
                        ' CONVERT(type, expr)
                        Dim comma = FindTop(toks, nx + 1, close, ",")
                        typeToks = toks.GetRange(nx + 1, comma - nx - 1)
                        exprToks = toks.GetRange(comma + 1, close - comma - 1)
                    Else
                        ' CAST(expr AS type)
                        Dim asAt = FindTop(toks, nx + 1, close, "AS", True)
                        exprToks = toks.GetRange(nx + 1, asAt - nx - 1)
                        typeToks = toks.GetRange(asAt + 1, close - asAt - 1)
                    End If
                    sb.Append("CAST(").Append(Render(exprToks).Trim()).Append(" AS ").Append(MapType(String.Concat(typeToks).Trim())).Append(")")
                    i = close + 1
                    Continue While
                ElseIf u = "SELECT" Then
                    ' SELECT [DISTINCT] TOP n ... → SELECT [DISTINCT] ... LIMIT n, at the end of
                    ' this SELECT (its closing parenthesis or the end of the statement).
                    Dim k = nx
                    Dim head = "SELECT"
                    If k >= 0 AndAlso (toks(k).ToUpperInvariant() = "DISTINCT" OrElse toks(k).ToUpperInvariant() = "ALL") Then
                        head &= " " & toks(k)
                        k = NextToken(toks, k)
                    End If
                    If k >= 0 AndAlso toks(k).ToUpperInvariant() = "TOP" Then
                        Dim numAt = NextToken(toks, k)
                        Dim num = toks(numAt)
                        Dim after = numAt + 1
                        If num = "(" Then
                            Dim cp = MatchParen(toks, numAt)
                            num = String.Concat(toks.GetRange(numAt + 1, cp - numAt - 1)).Trim()
                            after = cp + 1
                        End If
                        Dim scopeEnd = after
                        Dim depth = 0
                        While scopeEnd < toks.Count
                            If toks(scopeEnd) = "(" Then depth += 1
                            If toks(scopeEnd) = ")" Then
                                If depth = 0 Then Exit While
                                depth -= 1
                            End If
                            scopeEnd += 1
                        End While
                        sb.Append(head).Append(" ").Append(Render(toks.GetRange(after, scopeEnd - after)).Trim()).Append(" LIMIT ").Append(num)
                        i = scopeEnd
                        Continue While
                    End If
                    sb.Append(t)
                Else
                    sb.Append(t)
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        ' CONVERT(int, x) of T-SQL, as opposed to MariaDB's own CONVERT(x, type) / CONVERT(x USING cs).
        Private Function IsTSqlConvert(toks As List(Of String), open As Integer) As Boolean
            If open < 0 OrElse toks(open) <> "(" Then Return False
            Dim k = NextToken(toks, open)
            Return k >= 0 AndAlso toks(k).ToUpperInvariant() = "INT" AndAlso NextToken(toks, k) >= 0 AndAlso toks(NextToken(toks, k)) = ","
        End Function

        Private Function MapType(t As String) As String
            Dim u = t.ToUpperInvariant().Replace(" ", "")
            If u = "INT" Then Return "SIGNED"
            If u.StartsWith("NVARCHAR") OrElse u.StartsWith("VARCHAR") Then Return "CHAR"
            Return t
        End Function

        ' Index of the next token that is not whitespace, or -1.
        Private Function NextToken(toks As List(Of String), i As Integer) As Integer
            For j = i + 1 To toks.Count - 1
                If Not Char.IsWhiteSpace(toks(j)(0)) Then Return j
            Next
            Return -1
        End Function

        Private Function MatchParen(toks As List(Of String), open As Integer) As Integer
            Dim depth = 0
            For j = open To toks.Count - 1
                If toks(j) = "(" Then depth += 1
                If toks(j) = ")" Then
                    depth -= 1
                    If depth = 0 Then Return j
                End If
            Next
            Return toks.Count - 1
        End Function

        ' Position of token "what" at the top level between from and before; the last one if last.
        Private Function FindTop(toks As List(Of String), from As Integer, before As Integer, what As String, Optional last As Boolean = False) As Integer
            Dim depth = 0
            Dim found = -1
            For j = from To before - 1
                If toks(j) = "(" Then depth += 1
                If toks(j) = ")" Then depth -= 1
                If depth = 0 AndAlso String.Equals(toks(j), what, StringComparison.OrdinalIgnoreCase) Then
                    found = j
                    If Not last Then Return j
                End If
            Next
            Return found
        End Function
    End Module
End Namespace
