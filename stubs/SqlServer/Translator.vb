' Part of the SQL Server stand-in: T-SQL tokens, statement splitting and translation into SQLite SQL.
Public Enum TK
    Word
    Quoted
    Str
    Num
    Sym
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub
    Public Function Is_(w As String) As Boolean
        Return Kind = TK.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
    End Function
    Public Function IsSym(s As String) As Boolean
        Return Kind = TK.Sym AndAlso Text = s
    End Function
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Quoted OrElse (Kind = TK.Word AndAlso Not Text.StartsWith("@"))
        End Get
    End Property
    Public Function Out() As String
        Select Case Kind
            Case TK.Quoted : Return "[" & Text & "]"
            Case TK.Str : Return "'" & Text.Replace("'", "''") & "'"
            Case Else : Return Text
        End Select
    End Function
    Public Overrides Function ToString() As String
        Return Out()
    End Function
End Class

' What the translator needs to know about the session and the databases.
Public Interface ITranslateContext
    ReadOnly Property CurrentDb As String
    Function DbAlias(name As String) As String          ' attached name of a known database, Nothing if unknown
    Function TableColumns(table As String) As List(Of String())   ' {name, type, notnull, pk} or Nothing
    Function IsStringVar(name As String) As Boolean
    Function IsTempView(name As String) As Boolean
    Function IsDateColumn(name As String) As Boolean
End Interface

Public Module TSql
    Private ReadOnly StmtStart As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "EXEC", "EXECUTE", "USE", "BEGIN", "COMMIT",
        "ROLLBACK", "IF", "ELSE", "RETURN", "CREATE", "DROP", "ALTER", "TRUNCATE", "PRINT", "WHILE", "END", "RAISERROR"}
    Private ReadOnly Hints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "XLOCK", "PAGLOCK", "READUNCOMMITTED", "READCOMMITTED", "SERIALIZABLE"}

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2)
                i = If(j < 0, n, j + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                i += 1
                r.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c Then
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "]"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "]"c Then
                            sb.Append("]"c) : i += 2
                        Else
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                i += 1
                r.Add(New Tok(TK.Quoted, sb.ToString()))
            ElseIf c = """"c Then
                Dim j = sql.IndexOf(""""c, i + 1)
                If j < 0 Then j = n
                r.Add(New Tok(TK.Quoted, sql.Substring(i + 1, j - i - 1)))
                i = j + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                If c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                    j += 2
                    While j < n AndAlso Uri.IsHexDigit(sql(j)) : j += 1 : End While
                Else
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                    If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                End If
                r.Add(New Tok(TK.Num, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".IndexOf(sql(j)) >= 0) : j += 1 : End While
                Dim w = sql.Substring(i, j - i)
                r.Add(If(w.StartsWith("#"), New Tok(TK.Quoted, w), New Tok(TK.Word, w)))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    r.Add(New Tok(TK.Sym, two)) : i += 2
                Else
                    r.Add(New Tok(TK.Sym, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Public Function Join(t As IEnumerable(Of Tok)) As String
        Return String.Join(" ", t.Select(Function(x) x.Out()))
    End Function

    Public Function MatchParen(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).IsSym("(") Then d += 1
            If t(i).IsSym(")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return t.Count - 1
    End Function

    ' Index of the first top-level word w in t between a and b (exclusive), or -1.
    Public Function FindTop(t As List(Of Tok), w As String, a As Integer, b As Integer) As Integer
        Dim d = 0
        For i = a To b - 1
            If t(i).IsSym("(") Then d += 1
            If t(i).IsSym(")") Then d -= 1
            If d = 0 AndAlso t(i).Is_(w) Then Return i
        Next
        Return -1
    End Function

    ' End (exclusive) of the simple statement that starts at s.
    Public Function StatementEnd(t As List(Of Tok), s As Integer) As Integer
        Dim first = t(s).Text.ToUpperInvariant()
        If first = "CREATE" AndAlso s + 1 < t.Count Then
            Dim k = t(s + 1).Text.ToUpperInvariant()
            If k = "PROC" OrElse k = "PROCEDURE" OrElse k = "VIEW" OrElse k = "FUNCTION" OrElse k = "TRIGGER" Then Return t.Count
        End If
        Dim d = 0, caseDepth = 0, sawValues = False, sawSelect = False, sawSet = False
        For i = s + 1 To t.Count - 1
            Dim x = t(i)
            If x.IsSym("(") Then d += 1
            If x.IsSym(")") Then d -= 1
            If d <> 0 Then Continue For
            If x.IsSym(";") Then Return i
            If x.Kind <> TK.Word Then Continue For
            Dim u = x.Text.ToUpperInvariant()
            Dim prev = t(i - 1).Text.ToUpperInvariant()
            If u = "CASE" Then caseDepth += 1 : Continue For
            If u = "END" AndAlso caseDepth > 0 Then caseDepth -= 1 : Continue For
            If u = "ELSE" AndAlso caseDepth > 0 Then Continue For
            If u = "VALUES" Then sawValues = True
            If Not StmtStart.Contains(u) Then Continue For
            If (prev = "ON" AndAlso (u = "DELETE" OrElse u = "UPDATE")) OrElse (u = "SET" AndAlso (prev = "DELETE" OrElse prev = "UPDATE")) Then Continue For
            If u = "SELECT" AndAlso (prev = "UNION" OrElse prev = "ALL" OrElse prev = "EXCEPT" OrElse prev = "INTERSECT") Then Continue For
            If first = "INSERT" AndAlso Not sawValues AndAlso Not sawSelect AndAlso (u = "SELECT" OrElse u = "EXEC" OrElse u = "EXECUTE") Then sawSelect = True : Continue For
            If first = "UPDATE" AndAlso u = "SET" AndAlso Not sawSet Then sawSet = True : Continue For
            If (first = "BEGIN" OrElse first = "COMMIT" OrElse first = "ROLLBACK") AndAlso i = s + 1 Then Continue For
            If (u = "BEGIN" OrElse u = "END") AndAlso (prev = "TRY" OrElse prev = "CATCH") Then Continue For
            Return i
        Next
        Return t.Count
    End Function

    Public Function SanParam(name As String) As String
        Dim sb As New StringBuilder("@")
        For Each ch In name.TrimStart("@"c)
            If Char.IsLetterOrDigit(ch) OrElse ch = "_"c Then sb.Append(ch) Else sb.Append("_" & AscW(ch) & "_")
        Next
        Return sb.ToString()
    End Function

    ' ---------- translation of one statement ----------
    Public Function Translate(src As List(Of Tok), ctx As ITranslateContext) As String
        Dim t = QualifiedNames(src, ctx)
        t = Functions(t)
        t = StatementForms(t, ctx)
        t = TopToLimit(t)
        DateCompare(t, ctx)
        Concat(t, ctx)
        Return Join(t)
    End Function

    Private Function QualifiedNames(src As List(Of Tok), ctx As ITranslateContext) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < src.Count
            If Not src(i).IsName OrElse (i > 0 AndAlso src(i - 1).IsSym(".")) Then
                Dim x = src(i)
                If x.Kind = TK.Word AndAlso x.Text.StartsWith("@") AndAlso Not x.Text.StartsWith("@@") Then x = New Tok(TK.Word, SanParam(x.Text))
                If x.Kind = TK.Word AndAlso x.Text.StartsWith("#") Then x = New Tok(TK.Quoted, x.Text)
                r.Add(x) : i += 1 : Continue While
            End If
            ' collect a chain a.b.c (empty parts for a..c)
            Dim parts As New List(Of Tok) From {src(i)}
            Dim j = i + 1
            While j < src.Count AndAlso src(j).IsSym(".")
                If j + 1 < src.Count AndAlso src(j + 1).IsName Then
                    parts.Add(src(j + 1)) : j += 2
                ElseIf j + 1 < src.Count AndAlso src(j + 1).IsSym(".") Then
                    parts.Add(Nothing) : j += 1
                ElseIf j + 1 < src.Count AndAlso src(j + 1).IsSym("*") Then
                    parts.Add(src(j + 1)) : j += 2
                Else
                    Exit While
                End If
            End While
            If parts.Count >= 3 AndAlso parts(0) IsNot Nothing AndAlso ctx.DbAlias(parts(0).Text) IsNot Nothing AndAlso (parts(1) Is Nothing OrElse parts(1).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase)) Then
                Dim db = ctx.DbAlias(parts(0).Text)
                parts.RemoveRange(0, 2)
                If db.Equals(ctx.CurrentDb, StringComparison.OrdinalIgnoreCase) Then db = "main"
                If Not ctx.IsTempView(parts(0).Text) Then parts.Insert(0, New Tok(TK.Word, db))
            ElseIf parts.Count >= 3 AndAlso parts(1) Is Nothing Then
                parts.RemoveRange(0, 2)  ' unknown db..name (tempdb)
            ElseIf parts.Count >= 2 AndAlso parts(0) IsNot Nothing AndAlso parts(0).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then
                parts.RemoveAt(0)
            End If
            For k = 0 To parts.Count - 1
                If k > 0 Then r.Add(New Tok(TK.Sym, "."))
                r.Add(parts(k))
            Next
            i = j
        End While
        Return r
    End Function

    Private Function Functions(t As List(Of Tok)) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < t.Count
            Dim x = t(i)
            Dim isCall = x.Kind = TK.Word AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym("(") AndAlso Not (i > 0 AndAlso t(i - 1).IsSym("."))
            Dim u = x.Text.ToUpperInvariant()
            If x.Kind = TK.Word AndAlso u.StartsWith("@@") Then
                ' @@VERSION gives a constant text in this stub, @@SERVERNAME always localhost,
                ' @@SPID always 51 and any other @@ name 0. SQL Server instead reports the actual
                ' version, server name, session id and variable values.
                Select Case u
                    Case "@@IDENTITY" : r.Add(New Tok(TK.Word, "@__identity"))
                    Case "@@ROWCOUNT" : r.Add(New Tok(TK.Word, "@__rowcount"))
                    Case "@@TRANCOUNT" : r.Add(New Tok(TK.Word, "@__trancount"))
                    Case "@@VERSION" : r.Add(New Tok(TK.Str, "SQL Server stand-in 11.0 (SQLite)"))
                    Case "@@SERVERNAME" : r.Add(New Tok(TK.Str, "localhost"))
                    Case "@@SPID" : r.Add(New Tok(TK.Num, "51"))
                    Case Else : r.Add(New Tok(TK.Num, "0"))
                End Select
                i += 1 : Continue While
            End If
            If isCall Then
                Select Case u
                    Case "ISNULL" : r.Add(New Tok(TK.Word, "ifnull")) : i += 1 : Continue While
                    Case "SUBSTRING" : r.Add(New Tok(TK.Word, "substr")) : i += 1 : Continue While
                    ' DATALENGTH maps to SQLite length, which counts characters of text. SQL
                    ' Server's DATALENGTH counts bytes, so for an nvarchar value this gives half
                    ' of what SQL Server returns.
                    Case "DATALENGTH" : r.Add(New Tok(TK.Word, "length")) : i += 1 : Continue While
                    Case "SCOPE_IDENTITY"
                        r.Add(New Tok(TK.Word, "@__identity")) : i = MatchParen(t, i + 1) + 1 : Continue While
                    Case "DATEADD", "DATEDIFF"
                        r.Add(x) : r.Add(t(i + 1))
                        If i + 2 < t.Count AndAlso t(i + 2).Kind = TK.Word Then r.Add(New Tok(TK.Str, t(i + 2).Text.ToLowerInvariant())) : i += 3 Else i += 2
                        Continue While
                    Case "CONVERT"
                        Dim e = MatchParen(t, i + 1)
                        Dim c = FindComma(t, i + 2, e)
                        r.Add(New Tok(TK.Word, "tsql_convert")) : r.Add(t(i + 1))
                        r.Add(New Tok(TK.Str, String.Join("", t.GetRange(i + 2, c - i - 2).Select(Function(z) z.Text))))
                        i = c : Continue While
                    Case "CAST"
                        Dim e = MatchParen(t, i + 1)
                        Dim a = -1, d = 0
                        For k = i + 2 To e - 1
                            If t(k).IsSym("(") Then d += 1
                            If t(k).IsSym(")") Then d -= 1
                            If d = 0 AndAlso t(k).Is_("AS") Then a = k
                        Next
                        If a > 0 Then
                            Dim inner = Functions(t.GetRange(i + 2, a - i - 2))
                            r.Add(New Tok(TK.Word, "tsql_convert")) : r.Add(New Tok(TK.Sym, "("))
                            r.Add(New Tok(TK.Str, String.Join("", t.GetRange(a + 1, e - a - 1).Select(Function(z) z.Text))))
                            r.Add(New Tok(TK.Sym, ",")) : r.AddRange(inner) : r.Add(New Tok(TK.Sym, ")"))
                            i = e + 1 : Continue While
                        End If
                End Select
            End If
            ' table hints WITH (NOLOCK) / (NOLOCK)
            If (x.Is_("WITH") AndAlso i + 2 < t.Count AndAlso t(i + 1).IsSym("(") AndAlso Hints.Contains(t(i + 2).Text)) Then
                i = MatchParen(t, i + 1) + 1 : Continue While
            End If
            If x.IsSym("(") AndAlso i + 1 < t.Count AndAlso Hints.Contains(t(i + 1).Text) AndAlso i > 0 AndAlso t(i - 1).IsName Then
                i = MatchParen(t, i) + 1 : Continue While
            End If
            If x.Is_("COLLATE") AndAlso i + 1 < t.Count Then
                ' Any collation name is replaced by NOCASE, so a case-sensitive collation still
                ' compares case-insensitively here, unlike SQL Server, which honours the named
                ' collation.
                r.Add(x) : r.Add(New Tok(TK.Word, "NOCASE")) : i += 2 : Continue While
            End If
            r.Add(x) : i += 1
        End While
        Return r
    End Function

    Private Function FindComma(t As List(Of Tok), a As Integer, b As Integer) As Integer
        Dim d = 0
        For k = a To b - 1
            If t(k).IsSym("(") Then d += 1
            If t(k).IsSym(")") Then d -= 1
            If d = 0 AndAlso t(k).IsSym(",") Then Return k
        Next
        Return b
    End Function

    ' Table name tokens starting at i (a or a.b); returns end index (exclusive).
    Private Function NameEnd(t As List(Of Tok), i As Integer) As Integer
        Dim j = i + 1
        While j + 1 < t.Count AndAlso t(j).IsSym(".") AndAlso t(j + 1).IsName : j += 2 : End While
        Return j
    End Function

    Private Function StatementForms(t As List(Of Tok), ctx As ITranslateContext) As List(Of Tok)
        If t.Count = 0 Then Return t
        Dim u = t(0).Text.ToUpperInvariant()
        If u = "INSERT" Then
            If t.Count > 1 AndAlso Not t(1).Is_("INTO") Then t.Insert(1, New Tok(TK.Word, "INTO"))
            Dim ne = NameEnd(t, 2)
            If ne < t.Count AndAlso (t(ne).Is_("VALUES") OrElse t(ne).Is_("SELECT")) Then
                Dim cols = ctx.TableColumns(t(ne - 1).Text)
                If cols IsNot Nothing AndAlso cols.Any(Function(c) IsIdentityType(c(1))) Then
                    Dim lst As New List(Of Tok) From {New Tok(TK.Sym, "(")}
                    For Each c In cols.Where(Function(z) Not IsIdentityType(z(1)))
                        If lst.Count > 1 Then lst.Add(New Tok(TK.Sym, ","))
                        lst.Add(New Tok(TK.Quoted, c(0)))
                    Next
                    lst.Add(New Tok(TK.Sym, ")"))
                    t.InsertRange(ne, lst)
                End If
            End If
        ElseIf u = "DELETE" Then
            Dim f2 = FindTop(t, "FROM", If(t.Count > 1 AndAlso t(1).Is_("FROM"), 2, 1), t.Count)
            If f2 > 0 Then
                ' DELETE [FROM] target FROM ... JOIN ... [WHERE ...]
                Dim target = t(If(t(1).Is_("FROM"), 2, 1)).Text
                Dim real = ResolveAlias(t, f2, target)
                Dim r As New List(Of Tok) From {New Tok(TK.Word, "DELETE"), New Tok(TK.Word, "FROM"), New Tok(TK.Quoted, real), New Tok(TK.Word, "WHERE"), New Tok(TK.Word, "rowid"), New Tok(TK.Word, "IN"), New Tok(TK.Sym, "("), New Tok(TK.Word, "SELECT"), New Tok(TK.Quoted, target), New Tok(TK.Sym, "."), New Tok(TK.Word, "rowid")}
                r.AddRange(t.GetRange(f2, t.Count - f2)) : r.Add(New Tok(TK.Sym, ")"))
                Return r
            End If
            If t.Count > 1 AndAlso Not t(1).Is_("FROM") Then t.Insert(1, New Tok(TK.Word, "FROM"))
        ElseIf u = "UPDATE" Then
            Dim s = FindTop(t, "SET", 1, t.Count)
            If s < 0 Then Return t
            Dim f = FindTop(t, "FROM", s, t.Count)
            Dim w = FindTop(t, "WHERE", s, t.Count)
            Dim setEnd = If(f > 0, f, If(w > 0, w, t.Count))
            ' assignments: strip qualifiers on the left side
            Dim lhs As New List(Of Tok), rhs As New List(Of List(Of Tok))
            Dim k = s + 1
            While k < setEnd
                Dim c = FindComma(t, k, setEnd)
                Dim eq = k
                While eq < c AndAlso Not t(eq).IsSym("=") : eq += 1 : End While
                lhs.Add(t(eq - 1))
                rhs.Add(t.GetRange(eq + 1, c - eq - 1))
                k = c + 1
            End While
            If f < 0 Then
                Dim r As New List(Of Tok)(t.GetRange(0, s + 1))
                For n = 0 To lhs.Count - 1
                    If n > 0 Then r.Add(New Tok(TK.Sym, ","))
                    r.Add(lhs(n)) : r.Add(New Tok(TK.Sym, "=")) : r.AddRange(rhs(n))
                Next
                r.AddRange(t.GetRange(setEnd, t.Count - setEnd))
                Return r
            Else
                Dim target = t(1).Text
                Dim real = ResolveAlias(t, f, target)
                Dim fromPart = t.GetRange(f, If(w > 0, w, t.Count) - f)
                Dim wherePart = If(w > 0, t.GetRange(w + 1, t.Count - w - 1), New List(Of Tok))
                Dim r As New List(Of Tok) From {New Tok(TK.Word, "UPDATE"), New Tok(TK.Quoted, real), New Tok(TK.Word, "AS"), New Tok(TK.Word, "__u"), New Tok(TK.Word, "SET"), New Tok(TK.Sym, "(")}
                For n = 0 To lhs.Count - 1
                    If n > 0 Then r.Add(New Tok(TK.Sym, ","))
                    r.Add(lhs(n))
                Next
                r.AddRange({New Tok(TK.Sym, ")"), New Tok(TK.Sym, "="), New Tok(TK.Sym, "("), New Tok(TK.Word, "SELECT")})
                For n = 0 To rhs.Count - 1
                    If n > 0 Then r.Add(New Tok(TK.Sym, ","))
                    r.AddRange(rhs(n))
                Next
                r.AddRange(fromPart)
                r.AddRange({New Tok(TK.Word, "WHERE"), New Tok(TK.Quoted, target), New Tok(TK.Sym, "."), New Tok(TK.Word, "rowid"), New Tok(TK.Sym, "="), New Tok(TK.Word, "__u"), New Tok(TK.Sym, "."), New Tok(TK.Word, "rowid")})
                If wherePart.Count > 0 Then r.AddRange({New Tok(TK.Word, "AND"), New Tok(TK.Sym, "(")}) : r.AddRange(wherePart) : r.Add(New Tok(TK.Sym, ")"))
                r.AddRange({New Tok(TK.Word, "LIMIT"), New Tok(TK.Num, "1"), New Tok(TK.Sym, ")"), New Tok(TK.Word, "WHERE"), New Tok(TK.Word, "__u"), New Tok(TK.Sym, "."), New Tok(TK.Word, "rowid"), New Tok(TK.Word, "IN"), New Tok(TK.Sym, "("), New Tok(TK.Word, "SELECT"), New Tok(TK.Quoted, target), New Tok(TK.Sym, "."), New Tok(TK.Word, "rowid")})
                r.AddRange(fromPart)
                If wherePart.Count > 0 Then r.Add(New Tok(TK.Word, "WHERE")) : r.AddRange(wherePart)
                r.Add(New Tok(TK.Sym, ")"))
                Return r
            End If
        ElseIf u = "TRUNCATE" AndAlso t.Count > 2 Then
            ' TRUNCATE TABLE becomes a plain DELETE here, unlike SQL Server, where TRUNCATE also
            ' resets the table's identity seed.
            Return New List(Of Tok)({New Tok(TK.Word, "DELETE"), New Tok(TK.Word, "FROM")}.Concat(t.Skip(2)))
        ElseIf u = "CREATE" AndAlso t.Count > 2 AndAlso t(1).Is_("TABLE") AndAlso t(2).Kind = TK.Quoted AndAlso t(2).Text.StartsWith("#") Then
            t.Insert(1, New Tok(TK.Word, "TEMP"))
        End If
        Return t
    End Function

    ' In "... FROM a x JOIN b ..." the alias x stands for table a.
    Private Function ResolveAlias(t As List(Of Tok), from As Integer, name As String) As String
        For k = from + 1 To t.Count - 1
            If t(k).IsName AndAlso String.Equals(t(k).Text, name, StringComparison.OrdinalIgnoreCase) AndAlso k > from + 1 Then
                Dim p = If(t(k - 1).Is_("AS"), k - 2, k - 1)
                If p > from AndAlso t(p).IsName AndAlso Not {"JOIN", "FROM", "ON", "AND", "OR", "WHERE"}.Contains(t(p).Text.ToUpperInvariant()) Then Return t(p).Text
            End If
        Next
        Return name
    End Function

    Private Function TopToLimit(t As List(Of Tok)) As List(Of Tok)
        Dim i = 0
        While i < t.Count
            If t(i).Is_("TOP") AndAlso i > 0 AndAlso (t(i - 1).Is_("SELECT") OrElse t(i - 1).Is_("DISTINCT") OrElse t(i - 1).Is_("ALL")) Then
                Dim e As Integer, lim As List(Of Tok)
                If t(i + 1).IsSym("(") Then
                    e = MatchParen(t, i + 1)
                    lim = t.GetRange(i + 1, e - i)
                Else
                    e = i + 1
                    lim = New List(Of Tok) From {t(i + 1)}
                End If
                Dim cnt = e - i + 1
                ' PERCENT is dropped, so TOP 10 PERCENT keeps 10 rows here, unlike SQL Server,
                ' which keeps 10 percent of the rows.
                If e + 1 < t.Count AndAlso t(e + 1).Is_("PERCENT") Then cnt += 1
                t.RemoveRange(i, cnt)
                ' end of this select's scope: the closing paren of its level, or the end
                Dim d = 0, k = i
                While k < t.Count
                    If t(k).IsSym("(") Then d += 1
                    If t(k).IsSym(")") Then
                        If d = 0 Then Exit While
                        d -= 1
                    End If
                    If d = 0 AndAlso t(k).IsSym(";") Then Exit While
                    k += 1
                End While
                t.InsertRange(k, {New Tok(TK.Word, "LIMIT")}.Concat(lim))
            End If
            i += 1
        End While
        Return t
    End Function

    ' A text value compared with a date column is read as a date, as SQL Server converts it.
    Private Sub DateCompare(t As List(Of Tok), ctx As ITranslateContext)
        Dim i = 1
        While i < t.Count - 1
            If t(i).Kind = TK.Sym AndAlso {"=", "<>", "!=", "<", ">", "<=", ">="}.Contains(t(i).Text) Then
                Dim k = -1
                If t(i - 1).IsName AndAlso ctx.IsDateColumn(t(i - 1).Text) AndAlso IsTextValue(t(i + 1)) Then k = i + 1
                If k < 0 AndAlso t(i + 1).IsName AndAlso ctx.IsDateColumn(t(i + 1).Text) AndAlso IsTextValue(t(i - 1)) AndAlso Not (i >= 2 AndAlso t(i - 2).IsSym(".")) Then k = i - 1
                If k >= 0 Then
                    t.InsertRange(k + 1, {New Tok(TK.Sym, ","), New Tok(TK.Num, "0"), New Tok(TK.Sym, ")")})
                    t.InsertRange(k, {New Tok(TK.Word, "tsql_dt"), New Tok(TK.Sym, "(")})
                    i += 5
                End If
            End If
            i += 1
        End While
    End Sub

    Private Function IsTextValue(x As Tok) As Boolean
        Return x.Kind = TK.Str OrElse (x.Kind = TK.Word AndAlso x.Text.StartsWith("@") AndAlso Not x.Text.StartsWith("@__"))
    End Function

    Private ReadOnly StrFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "ltrim", "rtrim", "upper", "lower", "substr", "concat", "replace", "trim", "str"}
    Private ReadOnly ChainStop As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "AS", "FROM", "WHERE", "AND", "OR", "THEN", "ELSE", "WHEN", "SET", "VALUES", "ON", "BY", "END", "CASE", "LIKE", "IN", "NOT", "IS", "LIMIT", "DISTINCT"}

    Private Function IsChainStop(x As Tok) As Boolean
        If x.Kind = TK.Sym Then Return "(),=<>;".Contains(x.Text) OrElse x.Text = "<>" OrElse x.Text = "<=" OrElse x.Text = ">=" OrElse x.Text = "!="
        Return x.Kind = TK.Word AndAlso ChainStop.Contains(x.Text)
    End Function

    ' T-SQL "+" between strings is concatenation: turn chains that hold a string into "||".
    Private Sub Concat(t As List(Of Tok), ctx As ITranslateContext)
        For i = 0 To t.Count - 1
            If Not t(i).IsSym("+") Then Continue For
            ' walk left and right at the same depth
            Dim a = i, d = 0
            While a > 0
                Dim x = t(a - 1)
                If x.IsSym(")") Then d += 1 : a -= 1 : Continue While
                If x.IsSym("(") Then
                    If d = 0 Then Exit While
                    d -= 1 : a -= 1 : Continue While
                End If
                If d = 0 AndAlso IsChainStop(x) Then Exit While
                a -= 1
            End While
            Dim b = i : d = 0
            While b < t.Count - 1
                Dim x = t(b + 1)
                If x.IsSym("(") Then d += 1 : b += 1 : Continue While
                If x.IsSym(")") Then
                    If d = 0 Then Exit While
                    d -= 1 : b += 1 : Continue While
                End If
                If d = 0 AndAlso IsChainStop(x) Then Exit While
                b += 1
            End While
            Dim isStr = False
            d = 0
            For k = a To b
                Dim x = t(k)
                If x.IsSym("(") Then d += 1
                If x.IsSym(")") Then d -= 1
                If d <> 0 Then Continue For
                If x.Kind = TK.Str OrElse x.IsSym("||") Then isStr = True
                If x.Kind = TK.Word AndAlso k + 1 <= b AndAlso t(k + 1).IsSym("(") Then
                    If StrFuncs.Contains(x.Text) Then isStr = True
                    If x.Text = "tsql_convert" AndAlso k + 2 <= b AndAlso t(k + 2).Kind = TK.Str AndAlso t(k + 2).Text.ToLowerInvariant().Contains("char") Then isStr = True
                End If
                If x.Kind = TK.Word AndAlso x.Text.StartsWith("@") AndAlso ctx.IsStringVar(x.Text) Then isStr = True
            Next
            If isStr Then
                d = 0
                For k = a To b
                    If t(k).IsSym("(") Then d += 1
                    If t(k).IsSym(")") Then d -= 1
                    If d = 0 AndAlso t(k).IsSym("+") Then t(k) = New Tok(TK.Sym, "||")
                Next
            End If
        Next
    End Sub

    Public Function IsIdentityType(typ As String) As Boolean
        Return typ IsNot Nothing AndAlso typ.ToLowerInvariant().Contains("identity")
    End Function

    ' ---------- values ----------
    Public Function FmtDate(d As DateTime) As String
        ' Fractional seconds are dropped, so 12:00:00.500 is stored as 12:00:00, unlike SQL Server
        ' datetime, which keeps milliseconds.
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-M-d", "yyyy/M/d", "yyyy.M.d",
        "yyyy-M-d H:mm:ss", "yyyy/M/d H:mm:ss", "yyyy-M-d H:mm", "yyyy-M-dTH:mm:ss", "yyyy-M-dTH:mm:ss.FFFFFFF", "yyyyMMdd", "d-MMM-yyyy", "d MMM yyyy", "yyyy-MMM-dd",
        "MMM d yyyy h:mmtt", "MMM d yyyy  h:mmtt"}

    Public Function ParseDate(s As String, Optional style As Integer = 0) As DateTime?
        Dim d As DateTime
        s = s.Trim()
        Dim pre As String() = Nothing
        Select Case style
            Case 103 : pre = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy h:mm:ss tt"}
            Case 102 : pre = {"yyyy.M.d", "yyyy.M.d H:mm:ss"}
            Case 112 : pre = {"yyyyMMdd"}
        End Select
        If pre IsNot Nothing AndAlso DateTime.TryParseExact(s, pre, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParseExact(s, {"d/M/yyyy", "d/M/yyyy H:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Return Nothing
    End Function

    ' A value as SQLite stores it: dates as sortable text, booleans as 0/1, decimals as double.
    Public Function ToDb(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return FmtDate(CDate(v))
        If TypeOf v Is DateTimeOffset Then Return FmtDate(CType(v, DateTimeOffset).DateTime)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        ' Decimal becomes double here, so a value such as 0.1 loses exactness, unlike SQL Server
        ' decimal, which stores it exactly.
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString()
        If TypeOf v Is TimeSpan Then Return v.ToString()
        Return v
    End Function

    Public Function IsDateText(v As Object) As Boolean
        Return TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")
    End Function

    Public Function DateArg(v As Object) As DateTime?
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double Then Return New DateTime(1900, 1, 1).AddDays(CDbl(v))
        Return ParseDate(CStr(v))
    End Function

    Public Function DateAdd(part As String, n As Object, d As Object) As Object
        Dim dt = DateArg(d)
        If Not dt.HasValue OrElse n Is Nothing OrElse TypeOf n Is DBNull Then Return DBNull.Value
        Dim k = CInt(Math.Truncate(CDbl(n)))
        Dim x = dt.Value
        Select Case part.ToLowerInvariant()
            Case "year", "yy", "yyyy" : x = x.AddYears(k)
            Case "quarter", "qq", "q" : x = x.AddMonths(3 * k)
            Case "month", "mm", "m" : x = x.AddMonths(k)
            Case "week", "wk", "ww" : x = x.AddDays(7 * k)
            Case "hour", "hh" : x = x.AddHours(k)
            Case "minute", "mi", "n" : x = x.AddMinutes(k)
            Case "second", "ss", "s" : x = x.AddSeconds(k)
            ' Any part not listed adds days, so millisecond adds k days here, unlike SQL Server,
            ' which adds k milliseconds.
            Case Else : x = x.AddDays(k)
        End Select
        Return FmtDate(x)
    End Function

    Public Function DateDiff(part As String, a As Object, b As Object) As Object
        Dim x = DateArg(a), y = DateArg(b)
        If Not x.HasValue OrElse Not y.HasValue Then Return DBNull.Value
        Dim p = x.Value, q = y.Value
        Select Case part.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(q.Year - p.Year)
            Case "quarter", "qq", "q" : Return CLng((q.Year * 4 + (q.Month - 1) \ 3) - (p.Year * 4 + (p.Month - 1) \ 3))
            Case "month", "mm", "m" : Return CLng((q.Year * 12 + q.Month) - (p.Year * 12 + p.Month))
            Case "week", "wk", "ww" : Return CLng(Math.Floor((q.Date.AddDays(-CInt(q.DayOfWeek)) - p.Date.AddDays(-CInt(p.DayOfWeek))).TotalDays / 7))
            ' Hours, minutes and seconds count whole elapsed units, rounded down, so 10:59 to
            ' 11:01 gives 0 hours here. SQL Server counts hour boundaries crossed and gives 1.
            Case "hour", "hh" : Return CLng(Math.Floor((q - p).TotalHours))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((q - p).TotalMinutes))
            Case "second", "ss", "s" : Return CLng(Math.Floor((q - p).TotalSeconds))
            Case Else : Return CLng((q.Date - p.Date).TotalDays)
        End Select
    End Function

    Public Function IsNumeric(v As Object) As Long
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return 1
        Dim d As Double
        Dim s = CStr(v).Trim()
        Return If(s <> "" AndAlso Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, CultureInfo.InvariantCulture, d), 1, 0)
    End Function

    Public Function Len(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Return CLng(AsText(v).TrimEnd(" "c).Length)
    End Function

    Public Function AsText(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.############", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    ' CONVERT(type, value[, style]) and CAST(value AS type).
    Public Function ConvertTo(typ As String, v As Object, style As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim st = If(style Is Nothing OrElse TypeOf style Is DBNull, -1, CInt(style))
        Dim t = typ.ToLowerInvariant().Replace(" ", "")
        Dim m = Regex.Match(t, "^(\w+)(\((\w+)(,(\d+))?\))?")
        Dim name = m.Groups(1).Value
        Select Case name
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname"
                Dim s As String
                If IsDateText(v) AndAlso st >= 0 Then
                    Dim d = ParseDate(CStr(v)).Value
                    Select Case st
                        Case 112 : s = d.ToString("yyyyMMdd")
                        Case 102 : s = d.ToString("yyyy.MM.dd")
                        Case 103 : s = d.ToString("dd/MM/yyyy")
                        ' Every style but 112, 102 and 103 falls back to the mon d yyyy h:mmAM
                        ' form here. In SQL Server, by contrast, style 101 for example gives
                        ' mm/dd/yyyy.
                        Case Else : s = d.ToString("MMM d yyyy h:mmtt", CultureInfo.InvariantCulture)
                    End Select
                Else
                    s = AsText(v)
                End If
                Dim n As Integer
                If Integer.TryParse(m.Groups(3).Value, n) AndAlso s.Length > n Then s = s.Substring(0, n)
                If m.Groups(3).Value = "" AndAlso (name = "varchar" OrElse name = "nvarchar" OrElse name = "char" OrElse name = "nchar") AndAlso s.Length > 30 Then s = s.Substring(0, 30)
                Return s
            Case "int", "bigint", "smallint", "tinyint", "bit"
                Dim d As Double
                If TypeOf v Is Long Then Return If(name = "bit", If(CLng(v) <> 0, 1L, 0L), v)
                ' Text is parsed as a double and truncated, so CONVERT(int, '1.5') gives 1 here,
                ' while SQL Server raises a conversion error for that string. For bit, text such
                ' as 'true' throws here, while SQL Server converts 'TRUE' to 1.
                If TypeOf v Is Double Then d = CDbl(v) Else If Not Double.TryParse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Throw New FormatException("Conversion failed when converting the value '" & CStr(v) & "' to data type " & name & ".")
                If name = "bit" Then Return If(d <> 0, 1L, 0L)
                Return CLng(Math.Truncate(d))
            Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                Dim d As Double
                If TypeOf v Is Long OrElse TypeOf v Is Double Then d = CDbl(v) Else If Not Double.TryParse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Throw New FormatException("Error converting data type varchar to " & name & ".")
                Dim sc As Integer
                If (name = "decimal" OrElse name = "numeric") Then
                    If Not Integer.TryParse(m.Groups(5).Value, sc) Then sc = 0
                    d = Math.Round(d, sc, MidpointRounding.AwayFromZero)
                End If
                Return d
            Case "datetime", "date", "smalldatetime", "datetime2"
                Dim d = If(TypeOf v Is String, ParseDate(CStr(v), st), DateArg(v))
                If Not d.HasValue Then Throw New FormatException("Conversion failed when converting date and/or time from character string.")
                Return FmtDate(If(name = "date", d.Value.Date, d.Value))
        End Select
        Return v
    End Function
End Module

' Functions SQLite does not have, registered on every connection.
<SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)> Public Class FnGetDate : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        ' Returns local time to whole seconds, unlike SQL Server GETDATE, which includes
        ' milliseconds.
        Return FmtDate(DateTime.Now)
    End Function
End Class
<SqliteFunction(Name:="dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)> Public Class FnDateAdd : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return TSql.DateAdd(CStr(a(0)), a(1), a(2))
    End Function
End Class
<SqliteFunction(Name:="datediff", Arguments:=3, FuncType:=FunctionType.Scalar)> Public Class FnDateDiff : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return TSql.DateDiff(CStr(a(0)), a(1), a(2))
    End Function
End Class
<SqliteFunction(Name:="isnumeric", Arguments:=1, FuncType:=FunctionType.Scalar)> Public Class FnIsNumeric : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return TSql.IsNumeric(a(0))
    End Function
End Class
<SqliteFunction(Name:="len", Arguments:=1, FuncType:=FunctionType.Scalar)> Public Class FnLen : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return TSql.Len(a(0))
    End Function
End Class
<SqliteFunction(Name:="tsql_convert", Arguments:=-1, FuncType:=FunctionType.Scalar)> Public Class FnConvert : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return TSql.ConvertTo(CStr(a(0)), a(1), If(a.Length > 2, a(2), Nothing))
    End Function
End Class
<SqliteFunction(Name:="tsql_dt", Arguments:=2, FuncType:=FunctionType.Scalar)> Public Class FnDt : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        If TypeOf a(0) Is DBNull OrElse (IsDateText(a(0)) AndAlso (CLng(a(1)) = 0 OrElse CStr(a(0)).EndsWith(" 00:00:00"))) Then Return a(0)
        Dim d = DateArg(a(0))
        If d.HasValue AndAlso CLng(a(1)) = 1 Then d = d.Value.Date
        Return If(d.HasValue, CObj(FmtDate(d.Value)), a(0))
    End Function
End Class
<SqliteFunction(Name:="concat", Arguments:=-1, FuncType:=FunctionType.Scalar)> Public Class FnConcat : Inherits SqliteFunction
    Public Overrides Function Invoke(a As Object()) As Object
        Return String.Concat(a.Select(Function(x) If(TypeOf x Is DBNull, "", AsText(x))))
    End Function
End Class
