' Part of the SQL Server stand-in: the databases (one SQLite file each) and the T-SQL executor of one connection.
Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Sub New(msg As String, Optional num As Integer = 50000)
        MyBase.New(msg)
        Number = num
    End Sub
End Class

Public Class ColInfo
    Public Name As String = ""
    Public TType As Byte = &HE7
    Public Len As Integer = 8000
    Public Prec As Byte, Scale As Byte
    Public Nullable As Boolean = True, Identity As Boolean, Updatable As Boolean
    Public TableNum As Byte, IsKey As Boolean, Hidden As Boolean, IsExpr As Boolean
    Public ReadOnly Property IsPlp As Boolean
        Get
            Return Len = &HFFFF AndAlso (TType = &HE7 OrElse TType = &HA5 OrElse TType = &HA7 OrElse TType = &HEF OrElse TType = &HAF OrElse TType = &HAD)
        End Get
    End Property
End Class

Public Module Catalog
    Public DataFolder As String, SchemaFolder As String
    Public ReadOnly DbNames As New List(Of String)
    Public ReadOnly Gate As New Object

    Public Function Canon(name As String) As String
        Return DbNames.FirstOrDefault(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function DbFile(name As String) As String
        Return Path.Combine(DataFolder, name & ".db")
    End Function

    Public Sub Init(dataDir As String, schemaDir As String)
        DataFolder = dataDir : SchemaFolder = schemaDir
        Directory.CreateDirectory(DataFolder)
        For Each t In GetType(FnGetDate).Assembly.GetTypes().Where(Function(x) x.IsSubclassOf(GetType(SqliteFunction)))
            SqliteFunction.RegisterFunction(t)
        Next
        Dim names = Directory.GetFiles(SchemaFolder, "*.sql").Select(Function(f) Path.GetFileNameWithoutExtension(f)).
            Concat(Directory.GetFiles(DataFolder, "*.db").Select(Function(f) Path.GetFileNameWithoutExtension(f)))
        For Each n In names
            If Canon(n) Is Nothing Then DbNames.Add(n)
        Next
        Dim fresh = DbNames.Where(Function(n) Not File.Exists(DbFile(n))).ToList()
        For Each n In fresh
            Using c As New SqliteConnection("Data Source=" & DbFile(n) & ";Version=3;")
                c.Open()
                Exec1(c, "PRAGMA journal_mode=WAL")
                Exec1(c, "CREATE TABLE __procs (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)")
                Exec1(c, "CREATE TABLE __tempviews (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)")
            End Using
        Next
        For Each n In fresh
            Dim script = Path.Combine(SchemaFolder, n & ".sql")
            If Not File.Exists(script) Then Continue For
            Console.WriteLine("Creating database " & n & " from " & script)
            Dim s As New Session(n, Nothing)
            For Each batch In Regex.Split(File.ReadAllText(script), "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If batch.Trim() = "" Then Continue For
                Try
                    s.RunBatch(batch)
                Catch ex As Exception
                    Console.WriteLine("Schema error in " & n & ": " & ex.Message & vbLf & batch.Trim())
                End Try
            Next
            s.Close()
        Next
    End Sub

    Public Sub Exec1(c As SqliteConnection, sql As String)
        Using cmd As New SqliteCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module

Public Class Session
    Implements ITranslateContext

    Public Db As String
    Public Conn As SqliteConnection
    Public FmtOnly, Browse, NoCount As Boolean
    Public TranCount As Integer
    Public LastIdentity As Object = DBNull.Value
    Public RowCount As Long
    Public Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public VarTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Out As TokenWriter
    Public InProc As Integer
    Public ReturnStatus As Integer
    Private TempViews As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ColCache As New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(dbName As String, w As TokenWriter)
        Out = If(w, New TokenWriter())
        Open(dbName)
    End Sub

    Public Sub Open(dbName As String)
        ' USE comes through here, and disposing the old connection drops every #temp table and
        ' rolls back a transaction opened by BEGIN TRAN; in SQL Server both survive a change of
        ' database.
        Close()
        Db = dbName
        Conn = New SqliteConnection("Data Source=" & DbFile(dbName) & ";Version=3;")
        Conn.Open()
        Exec1(Conn, "PRAGMA busy_timeout=5000")
        Exec1(Conn, "PRAGMA synchronous=OFF")
        For Each n In DbNames
            If n <> dbName AndAlso File.Exists(DbFile(n)) Then Exec1(Conn, "ATTACH DATABASE '" & DbFile(n).Replace("'", "''") & "' AS [" & n & "]")
        Next
        TempViews.Clear() : ColCache.Clear() : DateCols = Nothing
        For Each n In DbNames.Where(Function(x) File.Exists(DbFile(x)))
            Dim q = If(n = dbName, "main", "[" & n & "]")
            For Each row In Query("SELECT name, definition FROM " & q & ".__tempviews", Nothing)
                Try
                    Exec1(Conn, "CREATE TEMP VIEW [" & CStr(row(0)) & "] AS " & CStr(row(1)))
                    TempViews.Add(CStr(row(0)))
                Catch ex As Exception
                    Console.WriteLine("temp view " & CStr(row(0)) & ": " & ex.Message)
                End Try
            Next
        Next
    End Sub

    Public Sub Close()
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = Nothing
    End Sub

    ' ---------- ITranslateContext ----------
    Public ReadOnly Property CurrentDb As String Implements ITranslateContext.CurrentDb
        Get
            Return Db
        End Get
    End Property
    Public Function DbAlias(name As String) As String Implements ITranslateContext.DbAlias
        Return Canon(name)
    End Function
    Public Function IsTempView(name As String) As Boolean Implements ITranslateContext.IsTempView
        Return TempViews.Contains(name)
    End Function
    Public Function IsDateColumn(name As String) As Boolean Implements ITranslateContext.IsDateColumn
        If DateCols Is Nothing Then
            DateCols = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each n In {"main"}.Concat(DbNames.Where(Function(x) x <> Db AndAlso File.Exists(DbFile(x))).Select(Function(x) "[" & x & "]"))
                For Each tb In Query("SELECT name FROM " & n & ".sqlite_master WHERE type = 'table'", Nothing)
                    For Each c In Query("PRAGMA " & n & ".table_info([" & CStr(tb(0)) & "])", Nothing)
                        If Regex.IsMatch(Convert.ToString(c(2)), "^(datetime|date|smalldatetime|datetime2)\b", RegexOptions.IgnoreCase) Then DateCols.Add(CStr(c(1)))
                    Next
                Next
            Next
        End If
        Return DateCols.Contains(name)
    End Function
    Private DateCols As HashSet(Of String)
    Public Function IsStringVar(name As String) As Boolean Implements ITranslateContext.IsStringVar
        Dim t As String = Nothing
        If VarTypes.TryGetValue(name, t) Then Return t.ToLowerInvariant().Contains("char") OrElse t.ToLowerInvariant().Contains("text")
        Dim v As Object = Nothing
        Return Vars.TryGetValue(name, v) AndAlso TypeOf v Is String
    End Function

    ' {name, type, notnull, pk} of a table in the current or an attached database.
    Public Function TableColumns(table As String) As List(Of String()) Implements ITranslateContext.TableColumns
        Return TableColumnsIn(Nothing, table)
    End Function

    Public Function TableColumnsIn(dbq As String, table As String) As List(Of String())
        Dim key = dbq & "." & table
        Dim r As List(Of String()) = Nothing
        If ColCache.TryGetValue(key, r) Then Return r
        Dim schemas = If(dbq IsNot Nothing, {dbq}, {"temp", "main"}.Concat(DbNames.Where(Function(n) n <> Db AndAlso File.Exists(DbFile(n))).Select(Function(n) "[" & n & "]")).ToArray())
        For Each s In schemas
            Dim rows = Query("PRAGMA " & s & ".table_info([" & table & "])", Nothing)
            If rows.Count > 0 Then
                r = rows.Select(Function(x) New String() {CStr(x(1)), Convert.ToString(x(2)), Convert.ToString(x(3)), Convert.ToString(x(5))}).ToList()
                Exit For
            End If
        Next
        ColCache(key) = r
        Return r
    End Function

    ' ---------- SQLite access ----------
    Private Function Bind(cmd As SqliteCommand, sql As String, extra As Dictionary(Of String, Object)) As SqliteCommand
        Dim plain = Regex.Replace(sql, "'([^']|'')*'", "''")
        For Each m As Match In Regex.Matches(plain, "@[A-Za-z0-9_]+")
            Dim n = m.Value
            If cmd.Parameters.Contains(n) Then Continue For
            Dim v As Object = Nothing
            Select Case n.ToLowerInvariant()
                Case "@__identity" : v = LastIdentity
                Case "@__rowcount" : v = RowCount
                Case "@__trancount" : v = CLng(TranCount)
                Case Else
                    If extra Is Nothing OrElse Not extra.TryGetValue(n, v) Then
                        If Not Vars.TryGetValue(n, v) Then Throw New SqlError("Must declare the scalar variable """ & n & """.", 137)
                    End If
            End Select
            cmd.Parameters.Add(New SqliteParameter(n, ToDb(v)))
        Next
        Return cmd
    End Function

    Public Function Query(sql As String, extra As Dictionary(Of String, Object)) As List(Of Object())
        Dim rows As New List(Of Object())
        Using cmd = Bind(New SqliteCommand(sql, Conn), sql, extra), rd = cmd.ExecuteReader()
            While rd.Read()
                Dim a(rd.FieldCount - 1) As Object
                For i = 0 To rd.FieldCount - 1 : a(i) = SafeGet(rd, i) : Next
                rows.Add(a)
            End While
        End Using
        Return rows
    End Function

    Public Shared Function LastLine(s As String) As String
        Return s.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Last()
    End Function

    Private Shared Function SafeGet(rd As SqliteDataReader, i As Integer) As Object
        Try
            Return rd.GetValue(i)
        Catch
        End Try
        Try
            Return rd.GetString(i)
        Catch
        End Try
        Try
            Return rd.GetDouble(i)
        Catch
            Return DBNull.Value
        End Try
    End Function

    Public Function Scalar(sql As String) As Object
        Dim rows = Query(sql, Nothing)
        Return If(rows.Count > 0 AndAlso rows(0).Length > 0, rows(0)(0), DBNull.Value)
    End Function

    Private Function NonQuery(sql As String) As Integer
        Using cmd = Bind(New SqliteCommand(sql, Conn), sql, Nothing)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ' ---------- batches and blocks ----------
    Public Sub RunBatch(sql As String)
        Dim t = Tokenize(sql)
        ExecBlock(t, 0, t.Count)
    End Sub

    Private Function IsBlockBegin(t As List(Of Tok), i As Integer) As Boolean
        If Not t(i).Is_("BEGIN") Then Return False
        If i + 1 >= t.Count Then Return True
        Dim n = t(i + 1).Text.ToUpperInvariant()
        Return Not (n = "TRAN" OrElse n = "TRANSACTION" OrElse n = "DISTRIBUTED" OrElse n = "TRY" OrElse n = "CATCH")
    End Function

    Private Function MatchEnd(t As List(Of Tok), i As Integer, b As Integer) As Integer
        Dim d = 0
        For k = i To b - 1
            If IsBlockBegin(t, k) OrElse t(k).Is_("CASE") Then d += 1
            If t(k).Is_("END") Then
                d -= 1
                If d = 0 Then Return k
            End If
        Next
        Throw New SqlError("Incorrect syntax: BEGIN without END.", 102)
    End Function

    Private Function CondEnd(t As List(Of Tok), s As Integer, b As Integer) As Integer
        Dim d = 0, cs = 0
        For k = s To b - 1
            If t(k).IsSym("(") Then d += 1
            If t(k).IsSym(")") Then d -= 1
            If d <> 0 Then Continue For
            If t(k).Is_("CASE") Then cs += 1
            If t(k).Is_("END") AndAlso cs > 0 Then cs -= 1 : Continue For
            If cs = 0 AndAlso k > s AndAlso t(k).Kind = TK.Word AndAlso {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "EXEC", "EXECUTE", "BEGIN", "RETURN", "PRINT", "RAISERROR", "IF", "DROP", "CREATE", "TRUNCATE", "WHILE"}.Contains(t(k).Text.ToUpperInvariant()) Then Return k
        Next
        Return b
    End Function

    Private Function UnitEnd(t As List(Of Tok), s As Integer, b As Integer) As Integer
        If s >= b Then Return b
        If IsBlockBegin(t, s) Then Return MatchEnd(t, s, b) + 1
        If t(s).Is_("IF") OrElse t(s).Is_("WHILE") Then
            Dim ce = CondEnd(t, s + 1, b)
            Dim te = UnitEnd(t, ce, b)
            Dim k = te
            While k < b AndAlso t(k).IsSym(";") : k += 1 : End While
            If t(s).Is_("IF") AndAlso k < b AndAlso t(k).Is_("ELSE") Then Return UnitEnd(t, k + 1, b)
            Return te
        End If
        Return Math.Min(StatementEnd(t, s), b)
    End Function

    ' Runs tokens a..b; True when RETURN was reached.
    Public Function ExecBlock(t As List(Of Tok), a As Integer, b As Integer) As Boolean
        Dim i = a
        While i < b
            If t(i).IsSym(";") OrElse t(i).Is_("GO") Then i += 1 : Continue While
            If IsBlockBegin(t, i) Then
                Dim e = MatchEnd(t, i, b)
                If ExecBlock(t, i + 1, e) Then Return True
                i = e + 1 : Continue While
            End If
            If t(i).Is_("IF") OrElse t(i).Is_("WHILE") Then
                Dim ce = CondEnd(t, i + 1, b)
                Dim te = UnitEnd(t, ce, b)
                Dim k = te
                While k < b AndAlso t(k).IsSym(";") : k += 1 : End While
                Dim hasElse = t(i).Is_("IF") AndAlso k < b AndAlso t(k).Is_("ELSE")
                Dim ee = If(hasElse, UnitEnd(t, k + 1, b), te)
                If t(i).Is_("WHILE") Then
                    Dim guard = 0
                    ' Each WHILE stops after 100000 passes even while its condition still holds,
                    ' whereas SQL Server sets no such limit.
                    While Cond(t.GetRange(i + 1, ce - i - 1)) AndAlso guard < 100000
                        If ExecBlock(t, ce, te) Then Return True
                        guard += 1
                    End While
                ElseIf Cond(t.GetRange(i + 1, ce - i - 1)) Then
                    If ExecBlock(t, ce, te) Then Return True
                ElseIf hasElse Then
                    If ExecBlock(t, k + 1, ee) Then Return True
                End If
                i = ee : Continue While
            End If
            If t(i).Is_("RETURN") Then
                Dim e = Math.Min(StatementEnd(t, i), b)
                If e > i + 1 Then ReturnStatus = CInt(Eval(t.GetRange(i + 1, e - i - 1)))
                Return True
            End If
            Dim se = Math.Min(StatementEnd(t, i), b)
            ExecStatement(t.GetRange(i, se - i))
            i = se
        End While
        Return False
    End Function

    Private Function Cond(c As List(Of Tok)) As Boolean
        Dim q As New List(Of Tok)(Tokenize("SELECT CASE WHEN ("))
        q.AddRange(c) : q.AddRange(Tokenize(") THEN 1 ELSE 0 END"))
        Return CLng(Scalar(Translate(ObjectId(q), Me))) = 1
    End Function

    Private Function Eval(e As List(Of Tok)) As Object
        Dim q As New List(Of Tok)(Tokenize("SELECT"))
        q.AddRange(e)
        Return Scalar(Translate(ObjectId(q), Me))
    End Function

    ' OBJECT_ID('name') as used in schema scripts: a lookup in sqlite_master.
    Private Function ObjectId(t As List(Of Tok)) As List(Of Tok)
        For i = 0 To t.Count - 3
            If t(i).Is_("OBJECT_ID") AndAlso t(i + 1).IsSym("(") AndAlso t(i + 2).Kind = TK.Str Then
                Dim nm = t(i + 2).Text.Split("."c).Last().Trim("["c, "]"c)
                Dim e = MatchParen(t, i + 1)
                ' OBJECT_ID here gives the SQLite rowid of any object of that name in the current
                ' database and drops a type argument unread. SQL Server returns the object's id
                ' and filters by the type when one is given.
                Dim r = Scalar("SELECT rowid FROM sqlite_master WHERE name = '" & nm.Replace("'", "''") & "' COLLATE NOCASE")
                t.RemoveRange(i, e - i + 1)
                t.Insert(i, If(TypeOf r Is DBNull, New Tok(TK.Word, "NULL"), New Tok(TK.Num, CStr(r))))
            End If
        Next
        Return t
    End Function

    Private Sub Done(curCmd As UShort, count As Long, hasCount As Boolean)
        Out.Done(If(InProc > 0, &HFF, &HFD), CUShort(1 Or If(hasCount AndAlso Not NoCount, &H10, 0)), curCmd, count)
    End Sub

    ' ---------- one statement ----------
    Public Sub ExecStatement(t As List(Of Tok))
        If t.Count = 0 Then Return
        Dim u = t(0).Text.ToUpperInvariant()
        Select Case u
            Case "SET" : ExecSet(t) : Return
            Case "DECLARE" : ExecDeclare(t) : Done(0, 0, False) : Return
            Case "USE"
                Dim nd = Canon(t(1).Text)
                If nd Is Nothing Then Throw New SqlError("Database '" & t(1).Text & "' does not exist. Make sure that the name is entered correctly.", 911)
                If nd <> Db Then
                    Dim old = Db
                    Open(nd)
                    Out.EnvChange(1, nd, old)
                End If
                Done(0, 0, False) : Return
            Case "BEGIN"
                If TranCount = 0 Then Exec1(Conn, "BEGIN")
                TranCount += 1 : Done(0, 0, False) : Return
            Case "COMMIT"
                If TranCount = 1 Then Exec1(Conn, "COMMIT")
                TranCount = Math.Max(0, TranCount - 1) : Done(0, 0, False) : Return
            Case "ROLLBACK"
                If TranCount > 0 Then Exec1(Conn, "ROLLBACK")
                TranCount = 0 : Done(0, 0, False) : Return
            ' PRINT returns nothing here, while SQL Server sends its text to the client as an
            ' informational message.
            Case "PRINT", "END", "ELSE" : Return
            Case "RAISERROR"
                ' RAISERROR always throws error 50000 with the unformatted message text, or
                ' "Error" for a numbered message, and ignores severity, state and arguments. In
                ' SQL Server a severity of 10 or lower only sends an informational message and
                ' execution goes on.
                Dim msg = If(t.Count > 2 AndAlso t(2).Kind = TK.Str, t(2).Text, "Error")
                Throw New SqlError(msg)
            Case "EXEC", "EXECUTE" : ExecExec(t) : Return
            Case "CREATE", "ALTER", "DROP"
                If Not FmtOnly Then Ddl(t)
                ColCache.Clear() : DateCols = Nothing
                Done(0, 0, False) : Return
        End Select
        If u = "SELECT" AndAlso t.Count > 2 AndAlso t(1).Kind = TK.Word AndAlso t(1).Text.StartsWith("@") AndAlso Not t(1).Text.StartsWith("@@") AndAlso t(2).IsSym("=") Then
            SelectAssign(t) : Return
        End If
        If u = "INSERT" AndAlso t.Count > 2 AndAlso t(1).Is_("BULK") Then
            BulkTable = t : Done(0, 0, False) : Return
        End If
        If u = "SELECT" OrElse u = "WITH" Then
            RunSelect(t) : Return
        End If
        If FmtOnly Then Done(0, 0, False) : Return
        Dim sql = Translate(t, Me)
        Dim n As Integer
        Try
            n = NonQuery(sql)
        Catch ex As SqliteException
            ' Any SQLite failure of these statements is reported under the one number 8114 with
            ' the translated SQL appended, whereas SQL Server gives each kind of error its own
            ' number and message.
            Throw New SqlError(LastLine(ex.Message) & " [" & sql & "]", 8114)
        End Try
        RowCount = n
        If u = "INSERT" AndAlso n > 0 Then SetIdentity(t)
        Done(CUShort(If(u = "INSERT", &HC3, If(u = "DELETE", &HC4, If(u = "UPDATE", &HC5, 0)))), n, u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE")
    End Sub

    Public BulkTable As List(Of Tok)

    Private Sub SetIdentity(t As List(Of Tok))
        Dim k = If(t(1).Is_("INTO"), 2, 1)
        Dim parts As New List(Of String) From {t(k).Text}
        While k + 2 < t.Count AndAlso t(k + 1).IsSym(".")
            k += 2 : parts.Add(t(k).Text)
        End While
        parts.RemoveAll(Function(p) p.Equals("dbo", StringComparison.OrdinalIgnoreCase) OrElse p = ".")
        Dim table = parts.Last()
        Dim dbq As String = Nothing
        If parts.Count > 1 AndAlso Canon(parts(0)) IsNot Nothing Then dbq = If(Canon(parts(0)) = Db, "main", "[" & Canon(parts(0)) & "]")
        Dim cols = TableColumnsIn(dbq, table)
        Dim idc = cols?.FirstOrDefault(Function(c) IsIdentityType(c(1)))
        ' An INSERT into a table without an identity column leaves @@IDENTITY at its earlier value
        ' here; SQL Server sets it to NULL then.
        If idc Is Nothing Then Return
        LastIdentity = Scalar("SELECT [" & idc(0) & "] FROM " & If(dbq IsNot Nothing, dbq & ".", "") & "[" & table & "] WHERE rowid = last_insert_rowid()")
    End Sub

    Private Sub ExecSet(t As List(Of Tok))
        If t.Count > 2 AndAlso t(1).Text.StartsWith("@") AndAlso t(2).IsSym("=") Then
            Vars(SanParam(t(1).Text)) = Eval(t.GetRange(3, t.Count - 3))
        ElseIf t.Count > 2 Then
            Dim onoff = t(t.Count - 1).Is_("ON")
            ' Every other SET option, such as XACT_ABORT, DATEFORMAT, IDENTITY_INSERT or the ANSI
            ' settings, is accepted and has no effect here, unlike SQL Server, which applies it.
            Select Case t(1).Text.ToUpperInvariant()
                Case "FMTONLY" : FmtOnly = onoff
                Case "NO_BROWSETABLE" : Browse = onoff
                Case "NOCOUNT" : NoCount = onoff
            End Select
        End If
        Done(0, 0, False)
    End Sub

    Private Sub ExecDeclare(t As List(Of Tok))
        Dim i = 1
        While i < t.Count
            Dim c = i, d = 0
            While c < t.Count
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            Dim name = SanParam(t(i).Text)
            Dim eq = i + 1
            While eq < c AndAlso Not t(eq).IsSym("=") : eq += 1 : End While
            Dim k = If(i + 1 < c AndAlso t(i + 1).Is_("AS"), i + 2, i + 1)
            VarTypes(name) = String.Join("", t.GetRange(k, eq - k).Select(Function(x) x.Text))
            ' The declared type is only recorded and the value keeps whatever type the expression
            ' produced. So DECLARE @n int = '5' holds text here, where SQL Server converts it to
            ' int.
            Vars(name) = If(eq < c, Eval(t.GetRange(eq + 1, c - eq - 1)), DBNull.Value)
            i = c + 1
        End While
    End Sub

    Private Sub SelectAssign(t As List(Of Tok))
        ' SELECT @a = expr, @b = expr [FROM ...]: run the select and assign from its last row
        Dim f = FindTop(t, "FROM", 1, t.Count)
        Dim q As New List(Of Tok) From {t(0)}
        Dim names As New List(Of String)
        Dim i = 1, e = If(f < 0, t.Count, f)
        While i < e
            Dim c = i, d = 0
            While c < e
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            names.Add(SanParam(t(i).Text))
            If q.Count > 1 Then q.Add(New Tok(TK.Sym, ","))
            q.AddRange(t.GetRange(i + 2, c - i - 2))
            i = c + 1
        End While
        If f >= 0 Then q.AddRange(t.GetRange(f, t.Count - f))
        Dim rows = Query(Translate(q, Me), Nothing)
        If rows.Count > 0 Then
            For n = 0 To names.Count - 1 : Vars(names(n)) = rows.Last()(n) : Next
        End If
        RowCount = rows.Count
        Done(&HC1, rows.Count, False)
    End Sub

    ' ---------- SELECT with typed result sets ----------
    Private Sub RunSelect(t As List(Of Tok))
        Dim bt As String = Nothing, bcols As List(Of String()) = Nothing, nHidden = 0
        If Browse Then
            Dim f = FindTop(t, "FROM", 1, t.Count)
            If f > 0 AndAlso f + 1 < t.Count Then
                Dim ne = f + 1
                While ne + 1 < t.Count AndAlso t(ne + 1).IsSym(".") : ne += 2 : End While
                Dim ae = ne + 1
                If ae < t.Count AndAlso t(ae).Is_("AS") Then ae += 1
                Dim qual As String = Nothing
                If ae < t.Count AndAlso t(ae).IsName AndAlso Not {"WHERE", "ORDER", "GROUP", "HAVING", "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "OUTER", "UNION"}.Contains(t(ae).Text.ToUpperInvariant()) Then qual = t(ae).Text : ae += 1 Else ae = ne + 1
                Dim after = If(ae < t.Count, t(ae), Nothing)
                Dim single_ = after Is Nothing OrElse {"WHERE", "ORDER", "GROUP", "HAVING"}.Contains(after.Text.ToUpperInvariant()) OrElse after.IsSym(";")
                If single_ AndAlso t(ne).IsName Then
                    bt = t(ne).Text
                    bcols = TableColumns(bt)
                    If bcols IsNot Nothing Then
                        ' add the key columns the select list lacks as hidden columns
                        Dim items = SelectNames(t, f)
                        Dim keys = bcols.Where(Function(c) c(3) <> "0").ToList()
                        If keys.Count = 0 Then keys = bcols.Where(Function(c) IsIdentityType(c(1))).ToList()
                        Dim missing = If(items Is Nothing, New List(Of String()), keys.Where(Function(c) Not items.Contains(c(0), StringComparer.OrdinalIgnoreCase)).ToList())
                        If missing.Count > 0 Then
                            t = New List(Of Tok)(t)
                            For Each c In missing
                                t.InsertRange(f, {New Tok(TK.Sym, ","), New Tok(TK.Quoted, If(qual, bt)), New Tok(TK.Sym, "."), New Tok(TK.Quoted, c(0))})
                            Next
                            nHidden = missing.Count
                        End If
                    End If
                End If
            End If
        End If
        Dim sql = Translate(t, Me)
        Dim cols As New List(Of ColInfo), rows As New List(Of Object())
        Try
            Using cmd = Bind(New SqliteCommand(sql, Conn), sql, Nothing), rd = cmd.ExecuteReader()
                Dim decl(rd.FieldCount - 1) As String
                For i = 0 To rd.FieldCount - 1
                    Dim c As New ColInfo With {.Name = rd.GetName(i)}
                    If c.Name.Contains("(") OrElse c.Name.StartsWith("'") OrElse IsNumeric(c.Name) = 1 Then c.Name = ""
                    decl(i) = rd.GetDataTypeName(i)
                    cols.Add(c)
                Next
                If Not FmtOnly Then
                    While rd.Read()
                        Dim a(rd.FieldCount - 1) As Object
                        For i = 0 To rd.FieldCount - 1 : a(i) = SafeGet(rd, i) : Next
                        rows.Add(a)
                    End While
                End If
                For i = 0 To cols.Count - 1
                    Dim ix = i
                    SetType(cols(i), decl(i), rows.Select(Function(r) r(ix)))
                Next
            End Using
        Catch ex As SqliteException
            ' As with other statements, every SQLite error of a SELECT carries one fixed number
            ' here rather than the specific number SQL Server would give.
            Throw New SqlError(LastLine(ex.Message) & " [" & sql & "]", 207)
        End Try
        If bt IsNot Nothing AndAlso bcols IsNot Nothing Then
            For i = 0 To cols.Count - 1
                Dim c = cols(i)
                Dim bc = bcols.FirstOrDefault(Function(x) x(0).Equals(c.Name, StringComparison.OrdinalIgnoreCase))
                If bc IsNot Nothing AndAlso c.Updatable OrElse (bc IsNot Nothing AndAlso c.Identity) Then
                    c.TableNum = 1
                    c.IsKey = bc(3) <> "0" OrElse (IsIdentityType(bc(1)) AndAlso Not bcols.Any(Function(x) x(3) <> "0"))
                    c.Nullable = bc(2) = "0" AndAlso Not IsIdentityType(bc(1))
                    c.Hidden = i >= cols.Count - nHidden
                Else
                    c.IsExpr = True : c.Updatable = False
                End If
            Next
        End If
        RowCount = rows.Count
        Out.Result(cols, rows, If(bcols IsNot Nothing, bt, Nothing))
        Done(&HC1, rows.Count, Not FmtOnly)
    End Sub

    ' Output names of a select list, Nothing when it has *.
    Private Function SelectNames(t As List(Of Tok), f As Integer) As List(Of String)
        Dim r As New List(Of String)
        Dim i = 1
        If t(i).Is_("DISTINCT") OrElse t(i).Is_("ALL") Then i += 1
        If t(i).Is_("TOP") Then i += If(t(i + 1).IsSym("("), MatchParen(t, i + 1) - i + 1, 2)
        While i < f
            Dim c = i, d = 0
            While c < f
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            Dim last = t(c - 1)
            If last.IsSym("*") Then Return Nothing
            If last.IsName Then r.Add(last.Text)
            i = c + 1
        End While
        Return r
    End Function

    Public Shared Sub SetType(c As ColInfo, decl As String, values As IEnumerable(Of Object))
        Dim d = If(decl, "").ToLowerInvariant()
        c.Identity = d.Contains("identity")
        c.Updatable = d <> "" AndAlso Not c.Identity
        Dim m = Regex.Match(d, "^\s*(\w+)\s*(\(\s*(\w+)\s*(,\s*(\d+)\s*)?\))?")
        Dim name = m.Groups(1).Value
        Dim n As Integer = 0
        Integer.TryParse(m.Groups(3).Value, n)
        Select Case name
            Case "bigint" : c.TType = &H26 : c.Len = 8
            Case "int" : c.TType = &H26 : c.Len = 4
            Case "smallint" : c.TType = &H26 : c.Len = 2
            Case "tinyint" : c.TType = &H26 : c.Len = 1
            Case "bit" : c.TType = &H68 : c.Len = 1
            Case "decimal", "numeric"
                c.TType = &H6A : c.Len = 17 : c.Prec = CByte(If(n > 0, Math.Min(n, 38), 18))
                Dim s As Integer = 0
                Integer.TryParse(m.Groups(5).Value, s)
                c.Scale = CByte(s)
            Case "money", "smallmoney" : c.TType = &H6E : c.Len = 8
            Case "float", "real", "double" : c.TType = &H6D : c.Len = 8
            Case "datetime", "date", "smalldatetime", "datetime2" : c.TType = &H6F : c.Len = 8
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "varchar_max", "nvarchar_max", "uniqueidentifier", "time", "xml", "sysname"
                c.TType = &HE7
                c.Len = If(name.EndsWith("max") OrElse name.Contains("text") OrElse name = "xml" OrElse n > 4000, &HFFFF, If(n > 0, n * 2, If(name = "uniqueidentifier", 72, 8000)))
            Case "varbinary", "binary", "image", "varbinary_max", "blob"
                c.TType = &HA5 : c.Len = If(n > 0 AndAlso n <= 8000, n, &HFFFF)
            Case Else
                ' an expression: the type follows the values
                Dim vals = values.Where(Function(v) Not TypeOf v Is DBNull).ToList()
                If vals.Count = 0 Then
                    c.TType = If(d = "text", CByte(&HE7), CByte(&H26)) : c.Len = If(d = "text", 8000, 4)
                ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then
                    c.TType = &H26 : c.Len = If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), 4, 8)
                ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal) Then
                    c.TType = &H6D : c.Len = 8
                ElseIf vals.All(Function(v) IsDateText(v) OrElse TypeOf v Is DateTime) Then
                    c.TType = &H6F : c.Len = 8
                ElseIf vals.All(Function(v) TypeOf v Is Byte()) Then
                    c.TType = &HA5 : c.Len = &HFFFF
                Else
                    c.TType = &HE7
                    c.Len = If(vals.Any(Function(v) AsText(v).Length > 4000), &HFFFF, 8000)
                End If
        End Select
    End Sub

    ' ---------- EXEC and stored procedures ----------
    Private Sub ExecExec(t As List(Of Tok))
        Dim i = 1
        Dim retVar As String = Nothing
        If t.Count > 3 AndAlso t(1).Text.StartsWith("@") AndAlso t(2).IsSym("=") Then retVar = SanParam(t(1).Text) : i = 3
        Dim j = i
        While j + 1 < t.Count AndAlso t(j + 1).IsSym(".") : j += 2 : End While
        If j < t.Count AndAlso t(j).IsSym(".") Then j += 1
        Dim name = t(j).Text
        Dim args As New List(Of (String, List(Of Tok), Boolean))
        Dim k = j + 1
        While k < t.Count
            Dim c = k, d = 0
            While c < t.Count
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            Dim a = t.GetRange(k, c - k)
            Dim pn As String = Nothing
            If a.Count > 2 AndAlso a(0).Text.StartsWith("@") AndAlso a(1).IsSym("=") Then pn = a(0).Text : a = a.GetRange(2, a.Count - 2)
            Dim isOut = a.Count > 1 AndAlso (a.Last().Is_("OUTPUT") OrElse a.Last().Is_("OUT"))
            If isOut Then a = a.GetRange(0, a.Count - 1)
            args.Add((pn, a, isOut))
            k = c + 1
        End While
        If name.Equals("sp_tablecollations_100", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("sp_tablecollations_90", StringComparison.OrdinalIgnoreCase) Then
            TableCollations(args(0).Item2(0).Text) : Return
        End If
        ' With FMTONLY ON the procedure is not run at all, so no result-set metadata comes back.
        ' SQL Server runs it in metadata-only mode and returns the shapes of its result sets.
        If FmtOnly Then Done(0, 0, False) : Return
        Dim ps As New List(Of RpcParam)
        For Each a In args
            ps.Add(New RpcParam With {.Name = a.Item1, .Value = Eval(a.Item2), .IsOutput = a.Item3, .VarName = If(a.Item3 AndAlso a.Item2.Count = 1, a.Item2(0).Text, Nothing)})
        Next
        Dim st = RunProc(name, ps, False)
        For Each p In ps.Where(Function(x) x.VarName IsNot Nothing)
            Vars(SanParam(p.VarName)) = p.Value
        Next
        If retVar IsNot Nothing Then Vars(retVar) = CLng(st)
    End Sub

    Private Sub TableCollations(arg As String)
        Dim table = arg.Split("."c).Last().Trim("["c, "]"c)
        Dim cols = TableColumns(table)
        If cols Is Nothing Then Throw New SqlError("Invalid object name '" & table & "'.", 208)
        Dim info As New List(Of ColInfo) From {
            New ColInfo With {.Name = "colid", .TType = &H26, .Len = 4},
            New ColInfo With {.Name = "name", .TType = &HE7, .Len = 256},
            New ColInfo With {.Name = "tds_collation", .TType = &HA5, .Len = 5},
            New ColInfo With {.Name = "collation", .TType = &HE7, .Len = 256}}
        ' The two collation columns are always NULL here, whereas SQL Server fills them for
        ' character columns.
        Dim rows = cols.Select(Function(c, n) New Object() {n + 1, c(0), DBNull.Value, DBNull.Value}).ToList()
        Out.Result(info, rows, Nothing)
        Done(&HC1, rows.Count, True)
    End Sub

    Public Function ProcDefinition(name As String) As String
        Dim nm = name.Split("."c).Last().Trim("["c, "]"c)
        For Each n In {Db}.Concat(DbNames.Where(Function(x) x <> Db AndAlso File.Exists(DbFile(x))))
            Dim q = If(n = Db, "main", "[" & n & "]")
            Dim r = Scalar("SELECT definition FROM " & q & ".__procs WHERE name = '" & nm.Replace("'", "''") & "'")
            If Not TypeOf r Is DBNull Then Return CStr(r)
        Next
        Return Nothing
    End Function

    ' Runs a stored procedure; output values are written back into ps. Returns the return status.
    Public Function RunProc(name As String, ps As List(Of RpcParam), rpc As Boolean) As Integer
        Dim def = ProcDefinition(name)
        If def Is Nothing Then Throw New SqlError("Could not find stored procedure '" & name & "'.", 2812)
        Dim t = Tokenize(def)
        ' CREATE PROC[EDURE] name [(] params [)] AS body
        Dim i = 2
        While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
        i += 1
        Dim asAt = FindTop(t, "AS", i, t.Count)
        Dim saved = (Vars, VarTypes, ReturnStatus, NoCount)
        Vars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        VarTypes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        ReturnStatus = 0
        Dim decls As New List(Of String)
        Dim p = i
        If p < asAt AndAlso t(p).IsSym("(") AndAlso MatchParen(t, p) = asAt - 1 Then p += 1
        Dim pe = If(t(asAt - 1).IsSym(")") AndAlso p > i, asAt - 1, asAt)
        Dim pos = 0
        While p < pe
            Dim c = p, d = 0
            While c < pe
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            Dim pn = SanParam(t(p).Text)
            Dim eq = p + 1
            While eq < c AndAlso Not t(eq).IsSym("=") : eq += 1 : End While
            Dim te = eq
            While te > p + 1 AndAlso (t(te - 1).Is_("OUTPUT") OrElse t(te - 1).Is_("OUT") OrElse t(te - 1).Is_("READONLY")) : te -= 1 : End While
            VarTypes(pn) = String.Join("", t.GetRange(p + 1, te - p - 1).Select(Function(x) x.Text))
            Dim given = ps.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso SanParam(x.Name).Equals(pn, StringComparison.OrdinalIgnoreCase))
            If given Is Nothing AndAlso pos < ps.Count AndAlso String.IsNullOrEmpty(ps(pos).Name) Then given = ps(pos)
            If given IsNot Nothing Then
                Vars(pn) = ToDb(given.Value)
                given.VarName = pn
            Else
                ' A parameter that is neither passed nor has a default becomes NULL here, where
                ' SQL Server fails the call because the parameter was not supplied. Likewise, a
                ' named argument that matches no parameter is silently ignored rather than raising
                ' an error.
                Dim dv As Object = DBNull.Value
                If eq < c Then
                    Dim dt = t.GetRange(eq + 1, c - eq - 1)
                    dv = If(dt.Count = 1 AndAlso dt(0).Kind = TK.Str, dt(0).Text, Eval(dt))
                End If
                Vars(pn) = dv
            End If
            pos += 1
            p = c + 1
        End While
        InProc += 1
        Try
            ExecBlock(t, asAt + 1, t.Count)
            For Each x In ps.Where(Function(z) z.IsOutput AndAlso z.VarName IsNot Nothing)
                If Vars.ContainsKey(SanParam(x.VarName)) Then x.Value = Vars(SanParam(x.VarName))
            Next
            Return ReturnStatus
        Finally
            InProc -= 1
            Dim st = ReturnStatus
            Vars = saved.Item1 : VarTypes = saved.Item2 : ReturnStatus = saved.Item3 : NoCount = saved.Item4
            If Not rpc Then Out.ReturnStatus(st) : Out.Done(&HFE, 1, 0, 0)
        End Try
    End Function

    ' sp_executesql: the statement with its parameters as variables.
    Public Sub ExecuteSql(stmt As String, ps As List(Of RpcParam))
        Dim saved = (Vars, VarTypes, FmtOnly, Browse)
        Vars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        VarTypes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each p In ps
            Vars(SanParam(p.Name)) = ToDb(p.Value)
            p.VarName = p.Name
        Next
        InProc += 1
        Try
            RunBatch(stmt)
            For Each p In ps.Where(Function(z) z.IsOutput)
                p.Value = Vars(SanParam(p.Name))
            Next
        Finally
            InProc -= 1
            ' As in SQL Server, SET options made inside sp_executesql end with the call.
            Vars = saved.Item1 : VarTypes = saved.Item2 : FmtOnly = saved.Item3 : Browse = saved.Item4
        End Try
    End Sub

    ' ---------- DDL ----------
    Private Sub Ddl(t As List(Of Tok))
        Dim kind = t(1).Text.ToUpperInvariant()
        If t(0).Is_("CREATE") AndAlso kind = "TABLE" Then CreateTable(t) : Return
        If t(0).Is_("CREATE") AndAlso (kind = "PROC" OrElse kind = "PROCEDURE") Then
            Dim i = 2
            While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
            ' INSERT OR REPLACE lets CREATE PROCEDURE overwrite an existing procedure of the same
            ' name, where SQL Server raises an error unless the procedure is dropped first.
            Using cmd As New SqliteCommand("INSERT OR REPLACE INTO main.__procs (name, definition) VALUES (@n, @d)", Conn)
                cmd.Parameters.Add(New SqliteParameter("@n", t(i).Text))
                cmd.Parameters.Add(New SqliteParameter("@d", Join(t)))
                cmd.ExecuteNonQuery()
            End Using
            Return
        End If
        If t(0).Is_("CREATE") AndAlso kind = "VIEW" Then
            Dim i = 2
            While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
            Dim name = t(i).Text
            Dim a = FindTop(t, "AS", i, t.Count)
            Dim body = t.GetRange(a + 1, t.Count - a - 1)
            Try
                Exec1(Conn, "CREATE VIEW [" & name & "] AS " & Translate(New List(Of Tok)(body), Me))
            Catch ex As SqliteException When ex.Message.Contains("cannot reference objects in database")
                Dim saveDb = Db
                Db = ""   ' translate with every database named explicitly
                Dim sql = Translate(New List(Of Tok)(body), Me)
                Db = saveDb
                Using cmd As New SqliteCommand("INSERT OR REPLACE INTO main.__tempviews (name, definition) VALUES (@n, @d)", Conn)
                    cmd.Parameters.Add(New SqliteParameter("@n", name))
                    cmd.Parameters.Add(New SqliteParameter("@d", sql))
                    cmd.ExecuteNonQuery()
                End Using
                Exec1(Conn, "CREATE TEMP VIEW [" & name & "] AS " & sql)
                TempViews.Add(name)
            End Try
            Return
        End If
        If t(0).Is_("CREATE") AndAlso (kind = "INDEX" OrElse kind = "UNIQUE" OrElse kind = "NONCLUSTERED" OrElse kind = "CLUSTERED") Then
            Dim on_ = FindTop(t, "ON", 2, t.Count)
            Dim tbl = t(on_ + 1)
            Dim k = on_ + 1
            While k + 1 < t.Count AndAlso t(k + 1).IsSym(".") : k += 2 : tbl = t(k) : End While
            Dim op = k + 1
            Dim cp = MatchParen(t, op)
            Dim idx = t(on_ - 1).Text
            ' IF NOT EXISTS turns a repeated index name on the same table into a silent no-op, and
            ' CLUSTERED or NONCLUSTERED both give a plain SQLite index. SQL Server rejects the
            ' duplicate name and stores a clustered index as the table's row order.
            Exec1(Conn, "CREATE " & If(t.Take(on_).Any(Function(x) x.Is_("UNIQUE")), "UNIQUE ", "") & "INDEX IF NOT EXISTS [" & tbl.Text & "_" & idx & "] ON [" & tbl.Text & "] " & Join(t.GetRange(op, cp - op + 1)))
            Return
        End If
        If t(0).Is_("DROP") Then
            Dim i = 2
            Dim ifx = t.Count > 3 AndAlso t(2).Is_("IF") AndAlso t(3).Is_("EXISTS")
            If ifx Then i = 4
            While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
            If kind = "PROC" OrElse kind = "PROCEDURE" Then
                ' Dropping a procedure that does not exist deletes nothing and raises no error
                ' here; SQL Server raises an error unless IF EXISTS is given.
                Exec1(Conn, "DELETE FROM main.__procs WHERE name = '" & t(i).Text.Replace("'", "''") & "'")
            ElseIf kind = "TABLE" OrElse kind = "VIEW" Then
                Dim nm = t(i).Text
                If TempViews.Contains(nm) Then
                    Exec1(Conn, "DROP VIEW temp.[" & nm & "]") : TempViews.Remove(nm)
                    Exec1(Conn, "DELETE FROM main.__tempviews WHERE name = '" & nm.Replace("'", "''") & "'")
                Else
                    Exec1(Conn, "DROP " & kind & If(ifx, " IF EXISTS", "") & " [" & nm & "]")
                End If
            End If
            Return
        End If
        ' ALTER PROCEDURE and ALTER VIEW reach none of these branches and change nothing. Of ALTER
        ' TABLE, only ADD of a column is carried out, so ALTER COLUMN and DROP COLUMN are ignored,
        ' while SQL Server applies all of them.
        If t(0).Is_("ALTER") AndAlso kind = "TABLE" Then
            ' ALTER TABLE t ADD col type ... ; constraints are left out
            Dim i = 2
            While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
            If i + 2 < t.Count AndAlso t(i + 1).Is_("ADD") AndAlso Not {"CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "DEFAULT"}.Contains(t(i + 2).Text.ToUpperInvariant()) Then
                Exec1(Conn, "ALTER TABLE [" & t(i).Text & "] ADD COLUMN " & ColumnDef(t.GetRange(i + 2, t.Count - i - 2), Nothing))
            End If
            Return
        End If
        ' other DDL (functions, triggers, databases, logins) is not kept
    End Sub

    Private Sub CreateTable(t As List(Of Tok))
        Dim i = 2
        While i + 1 < t.Count AndAlso t(i + 1).IsSym(".") : i += 2 : End While
        Dim name = t(i).Text
        ' A # table becomes a SQLite TEMP table that lives until the connection closes, so one
        ' created inside a procedure survives the call, where SQL Server drops it when the
        ' procedure ends.
        Dim temp = name.StartsWith("#")
        Dim op = i + 1
        Dim cp = MatchParen(t, op)
        Dim defs As New List(Of String), norms As New List(Of String()), ident As String = Nothing
        Dim k = op + 1
        While k < cp
            Dim c = k, d = 0
            While c < cp
                If t(c).IsSym("(") Then d += 1
                If t(c).IsSym(")") Then d -= 1
                If d = 0 AndAlso t(c).IsSym(",") Then Exit While
                c += 1
            End While
            Dim part = t.GetRange(k, c - k)
            If part(0).Is_("CONSTRAINT") Then part = part.GetRange(2, part.Count - 2)
            Dim u = part(0).Text.ToUpperInvariant()
            If part(0).Kind = TK.Word AndAlso (u = "PRIMARY" OrElse u = "UNIQUE") Then
                Dim p = part.FindIndex(Function(x) x.IsSym("("))
                defs.Add(If(u = "PRIMARY", "PRIMARY KEY ", "UNIQUE ") & Join(part.GetRange(p, MatchParen(part, p) - p + 1)))
            ElseIf part(0).Kind = TK.Word AndAlso (u = "FOREIGN" OrElse u = "CHECK" OrElse u = "INDEX") Then
                ' not enforced
            Else
                Dim info(1) As String
                defs.Add(ColumnDef(part, info))
                If info(0) IsNot Nothing Then norms.Add({part(0).Text, info(0)})
                If info(1) = "identity" Then ident = part(0).Text
            End If
            k = c + 1
        End While
        Exec1(Conn, "CREATE " & If(temp, "TEMP ", "") & "TABLE [" & name & "] (" & String.Join(", ", defs) & ")")
        If ident IsNot Nothing Then
            ' Identity values come from this trigger as the current maximum plus one, ignoring
            ' IDENTITY(seed, increment), so a deleted highest value is handed out again. SQL
            ' Server starts at the seed, steps by the increment and does not reuse values. An
            ' explicit value in the identity column is also kept here without SET IDENTITY_INSERT,
            ' which SQL Server would reject.
            Exec1(Conn, "CREATE " & If(temp, "TEMP ", "") & "TRIGGER [" & name & "__identity] AFTER INSERT ON [" & name & "] WHEN NEW.[" & ident & "] IS NULL BEGIN UPDATE [" & name & "] SET [" & ident & "] = (SELECT ifnull(max([" & ident & "]), 0) + 1 FROM [" & name & "]) WHERE rowid = NEW.rowid; END")
        End If
        If norms.Count > 0 Then
            ' stored values take the column's form: dates as sortable text, decimals rounded to their scale
            Dim sets = String.Join(", ", norms.Select(Function(x) "[" & x(0) & "] = " & x(1)))
            Exec1(Conn, "CREATE " & If(temp, "TEMP ", "") & "TRIGGER [" & name & "__norm_i] AFTER INSERT ON [" & name & "] BEGIN UPDATE [" & name & "] SET " & sets & " WHERE rowid = NEW.rowid; END")
            Exec1(Conn, "CREATE " & If(temp, "TEMP ", "") & "TRIGGER [" & name & "__norm_u] AFTER UPDATE OF " & String.Join(", ", norms.Select(Function(x) "[" & x(0) & "]")) & " ON [" & name & "] BEGIN UPDATE [" & name & "] SET " & sets & " WHERE rowid = NEW.rowid; END")
        End If
    End Sub

    ' A T-SQL column definition as SQLite text; info(0) = the expression that normalises a stored value, info(1) = "identity".
    Private Function ColumnDef(part As List(Of Tok), info As String()) As String
        Dim sb As New StringBuilder("[" & part(0).Text & "] ")
        Dim tn = part(1).Text.ToLowerInvariant()
        Dim k = 2
        Dim typ = tn
        If k < part.Count AndAlso part(k).IsSym("(") Then
            Dim e = MatchParen(part, k)
            Dim args = String.Join("", part.GetRange(k + 1, e - k - 1).Select(Function(x) x.Text))
            typ = If(args.ToLowerInvariant() = "max", tn & "_max", tn & "(" & args & ")")
            k = e + 1
        End If
        If part(1).Is_("AS") Then Return "[" & part(0).Text & "] AS (" & Translate(part.GetRange(2, part.Count - 2), Me) & ")"
        Dim isText = tn.Contains("char") OrElse tn.Contains("text") OrElse tn = "sysname"
        Dim c = "[" & part(0).Text & "]"
        If info IsNot Nothing AndAlso {"datetime", "date", "smalldatetime", "datetime2"}.Contains(tn) Then info(0) = "tsql_dt(" & c & ", " & If(tn = "date", 1, 0) & ")"
        Dim sc = If(tn = "money" OrElse tn = "smallmoney", "4", If((tn = "decimal" OrElse tn = "numeric") AndAlso typ.Contains(","), typ.Split(","c)(1).TrimEnd(")"c), If(tn = "decimal" OrElse tn = "numeric", "0", Nothing)))
        ' Only rounding to the scale is applied and precision is never checked, so a value too
        ' large for decimal(5,2) is stored as given, where SQL Server raises an overflow error.
        If info IsNot Nothing AndAlso sc IsNot Nothing Then info(0) = "CASE WHEN typeof(" & c & ") = 'real' THEN round(" & c & ", " & sc & ") ELSE " & c & " END"
        Dim rest As New StringBuilder
        While k < part.Count
            Dim x = part(k)
            Dim u = x.Text.ToUpperInvariant()
            If x.Is_("IDENTITY") Then
                typ &= " identity"
                If info IsNot Nothing Then info(1) = "identity"
                If k + 1 < part.Count AndAlso part(k + 1).IsSym("(") Then k = MatchParen(part, k + 1)
            ElseIf x.Is_("NOT") AndAlso k + 1 < part.Count AndAlso part(k + 1).Is_("NULL") Then
                If Not typ.EndsWith("identity") Then rest.Append(" NOT NULL")
                k += 1
            ElseIf x.Is_("PRIMARY") Then
                rest.Append(" PRIMARY KEY") : k += 1
            ElseIf x.Is_("UNIQUE") Then
                rest.Append(" UNIQUE")
            ElseIf x.Is_("DEFAULT") Then
                Dim e = k + 1
                If part(e).IsSym("-") Then
                    e += 1
                ElseIf part(e).IsSym("(") Then
                    e = MatchParen(part, e)
                ElseIf e + 1 < part.Count AndAlso part(e + 1).IsSym("(") Then
                    e = MatchParen(part, e + 1)
                End If
                rest.Append(" DEFAULT (" & Translate(part.GetRange(k + 1, e - k), Me) & ")")
                k = e
            ElseIf x.Is_("CONSTRAINT") OrElse x.Is_("COLLATE") Then
                k += 1
            ElseIf x.Is_("REFERENCES") OrElse x.Is_("CHECK") Then
                If k + 1 < part.Count AndAlso part(k + 1).IsSym("(") Then k = MatchParen(part, k + 1)
                If k + 2 < part.Count AndAlso part(k + 2).IsSym("(") Then k = MatchParen(part, k + 2)
            End If
            k += 1
        End While
        ' Lengths such as varchar(10) survive only as declared text and SQLite does not enforce
        ' them, so a longer string is stored whole, where SQL Server rejects it.
        Return sb.ToString() & typ & rest.ToString() & If(isText, " COLLATE NOCASE", "")
    End Function
End Class

Public Class RpcParam
    Public Name As String
    Public Value As Object
    Public IsOutput As Boolean
    Public Type As ColInfo
    Public VarName As String
End Class
