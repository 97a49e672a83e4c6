' Stand-in for Microsoft SQL Server used only for running and testing this project.
' Runs T-SQL batches, sp_executesql and stored procedures against one SQLite database and
' writes the TDS result tokens (COLMETADATA, ROW, DONE*, ERROR).

Imports System.Globalization
Imports System.Data

''' An error to report to the client as a SQL Server ERROR token.
Public Class TSqlError
    Inherits Exception
    Public Number As Integer
    Public Severity As Integer
    Public State As Integer = 1
    Public Sub New(number As Integer, message As String, Optional severity As Integer = 16)
        MyBase.New(message)
        Me.Number = number : Me.Severity = severity
    End Sub
End Class

Public Enum ColKind
    Int1
    Int2
    Int4
    Int8
    Bit
    DateTime
    Float
    NVarChar
    NVarCharMax
    VarBinary
    VarBinaryMax
End Enum

Public Class ColInfo
    Public Name As String
    Public Kind As ColKind
    Public MaxLen As Integer   ' characters for NVarChar, bytes for VarBinary
    Public Nullable As Boolean = True
    Public Identity As Boolean
End Class

Public Class ProcParam
    Public Name As String      ' lower case, with @
    Public TypeName As String  ' lower case
    Public DefaultValue As Object
    Public HasDefault As Boolean
    Public IsOutput As Boolean
End Class

Public Class Engine
    Public ReadOnly Db As SqliteConnection
    Public ReadOnly DbName As String
    Public W As TdsWriter
    Public NoCount As Boolean
    Public LogErrors As Boolean

    Private _pendTok As Integer = -1, _pendStatus As Integer, _pendCmd As Integer, _pendCount As Long
    Private _declCache As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private _returned As Boolean

    Public Sub New(db As SqliteConnection, dbName As String, w As TdsWriter)
        Me.Db = db : Me.DbName = dbName : Me.W = w
    End Sub

    Public Shared Function Open(path As String) As SqliteConnection
        Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Pooling = False, .DefaultTimeout = 30}.ToString())
        c.Open()
        Using cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA foreign_keys = ON; PRAGMA busy_timeout = 30000; " &
                "CREATE TABLE IF NOT EXISTS __procs(name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT);"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    ' ---------------- DONE bookkeeping ----------------
    Private Sub Done(tok As Integer, status As Integer, cmd As Integer, count As Long)
        FlushPending(True)
        _pendTok = tok : _pendStatus = status : _pendCmd = cmd : _pendCount = count
    End Sub
    Private Sub FlushPending(more As Boolean)
        If _pendTok < 0 Then Return
        W.Done(CByte(_pendTok), _pendStatus Or If(more, DONE_MORE, 0), _pendCmd, _pendCount)
        _pendTok = -1
    End Sub

    Private Sub WriteError(e As TSqlError, Optional procName As String = "")
        If LogErrors Then Console.Error.WriteLine($"[{DbName}] error {e.Number}: {e.Message}")
        W.Message(True, e.Number, e.State, e.Severity, e.Message, procName)
    End Sub

    ''' A SQL batch request.
    Public Sub RunBatch(sql As String)
        Dim ok = True
        Try
            RunStatements(sql, New Dictionary(Of String, Object), &HFD)
        Catch e As TSqlError
            WriteError(e)
            FlushPending(True)
            W.Done(&HFD, DONE_ERROR, 0, 0)
            ok = False
        End Try
        If ok Then
            If _pendTok >= 0 Then FlushPending(False) Else W.Done(&HFD, DONE_FINAL, 0, 0)
        End If
    End Sub

    ''' One RPC: sp_executesql or a stored procedure.
    Public Sub RunRpc(name As String, args As List(Of KeyValuePair(Of String, Object)))
        Dim status = 0
        Dim clean = TSql.CleanName(name)
        Try
            If clean.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                If args.Count = 0 Then Throw New TSqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
                Dim stmt = CStr(args(0).Value)
                Dim ps As New Dictionary(Of String, Object)
                Dim declNames As New List(Of String)
                If args.Count > 1 AndAlso args(1).Value IsNot DBNull.Value Then
                    For Each d In ParseParamDecls(CStr(args(1).Value)) : declNames.Add(d.Name) : Next
                End If
                For k = 2 To args.Count - 1
                    Dim nm = args(k).Key
                    If String.IsNullOrEmpty(nm) AndAlso k - 2 < declNames.Count Then nm = declNames(k - 2)
                    If Not String.IsNullOrEmpty(nm) Then ps(nm.ToLowerInvariant()) = args(k).Value
                Next
                RunStatements(stmt, ps, &HFF)
            Else
                CallProc(clean, args)
            End If
        Catch e As TSqlError
            WriteError(e, clean)
            FlushPending(True)
            W.Done(&HFF, DONE_ERROR Or DONE_MORE, 0, 0)
            status = DONE_ERROR
        End Try
        FlushPending(True)
        ' &H79 is the RETURNSTATUS token. Unlike SQL Server, the value given to RETURN in a
        ' procedure is never sent: the status is 0 after success and -6 after a reported error. No
        ' RETURNVALUE tokens are written either, so OUTPUT parameters never reach the client.
        W.U8(&H79) : W.I32(If(status = 0, 0, -6))
        W.Done(&HFE, status, 0, 0)
    End Sub

    ' ---------------- statements ----------------
    Public Sub RunStatements(sql As String, ps As Dictionary(Of String, Object), doneTok As Integer)
        _returned = False
        For Each st In TSql.SplitStatements(sql)
            If _returned Then Exit For
            RunStatement(sql, st, ps, doneTok)
        Next
    End Sub

    Private Sub RunStatement(src As String, st As List(Of Tok), ps As Dictionary(Of String, Object), doneTok As Integer)
        Dim first = st(0).Upper
        Dim second = If(st.Count > 1, st(1).Upper, "")
        Select Case first
            Case "SET"
                If second = "NOCOUNT" AndAlso st.Count > 2 Then NoCount = st(2).IsWord("ON")
                Return ' other SET options are accepted and ignored
            ' These do nothing here, where SQL Server acts on each: USE keeps the one SQLite
            ' database, PRINT sends no message, and GRANT, DENY and REVOKE change no permissions.
            Case "USE", "PRINT", "GRANT", "DENY", "REVOKE"
                Return
            Case "RETURN"
                _returned = True : Return
            Case "BEGIN"
                ' Any name after BEGIN is dropped, and SQLite does not nest transactions. A BEGIN
                ' inside an open transaction therefore fails here, where SQL Server would raise
                ' @@TRANCOUNT.
                ExecRaw("BEGIN") : Done(doneTok, 0, 0, 0) : Return
            Case "COMMIT"
                ExecRaw("COMMIT") : Done(doneTok, 0, 0, 0) : Return
            Case "ROLLBACK"
                ExecRaw("ROLLBACK") : Done(doneTok, 0, 0, 0) : Return
            Case "EXEC", "EXECUTE"
                ExecStatement(st, ps) : Return
            Case "DECLARE", "IF", "ELSE", "WHILE"
                Throw New TSqlError(40000, $"The SQL Server stand-in does not support '{first}' statements.")
            Case "CREATE", "ALTER"
                Dim kindIdx = st.FindIndex(Function(t) t.IsWord("PROCEDURE", "PROC", "TABLE", "VIEW", "INDEX", "TRIGGER", "FUNCTION"))
                Dim kind = If(kindIdx >= 0, st(kindIdx).Upper, "")
                If kind = "PROCEDURE" OrElse kind = "PROC" Then
                    DefineProc(src, st, kindIdx) : Return
                End If
                _declCache.Clear()
                If kind = "TABLE" AndAlso first = "CREATE" Then
                    ExecSql(TSql.RewriteCreateTable(st), ps, doneTok, 0) : Return
                End If
                If kind = "TABLE" AndAlso first = "ALTER" Then
                    AlterTable(st) : Return
                End If
                If kind = "INDEX" Then
                    ExecSql(st.Where(Function(t) Not t.IsWord("CLUSTERED", "NONCLUSTERED")).ToList(), ps, doneTok, 0, True) : Return
                End If
            Case "DROP"
                _declCache.Clear()
                If st.Count > 1 AndAlso st(1).IsWord("PROCEDURE", "PROC") Then
                    Dim nm = TSql.CleanName(TSql.Join(st.Skip(2)))
                    Using c = Db.CreateCommand()
                        c.CommandText = "DELETE FROM __procs WHERE name = @n"
                        c.Parameters.AddWithValue("@n", nm)
                        If c.ExecuteNonQuery() = 0 Then Throw New TSqlError(3701, $"Cannot drop the procedure '{nm}', because it does not exist or you do not have permission.", 11)
                    End Using
                    Return
                End If
            Case "TRUNCATE"
                ' TRUNCATE TABLE x -> DELETE FROM x
                Dim rest = st.Skip(2).ToList()
                ' SQL Server refuses TRUNCATE on a table that a foreign key references, but this
                ' DELETE runs and checks the key row by row.
                rest.InsertRange(0, TSql.Tokenize("DELETE FROM"))
                ExecSql(rest, ps, doneTok, 0) : Return
        End Select
        Dim cmd = 0
        Select Case first
            Case "SELECT", "WITH" : cmd = CMD_SELECT
            Case "INSERT" : cmd = CMD_INSERT
            Case "UPDATE" : cmd = CMD_UPDATE
            Case "DELETE" : cmd = CMD_DELETE
        End Select
        ExecSql(st, ps, doneTok, cmd)
    End Sub

    Private Sub ExecRaw(sql As String)
        Try
            Using c = Db.CreateCommand()
                c.CommandText = sql
                c.ExecuteNonQuery()
            End Using
        Catch ex As SqliteException
            If sql = "COMMIT" OrElse sql = "ROLLBACK" Then
                Throw New TSqlError(3902, $"The {sql} TRANSACTION request has no corresponding BEGIN TRANSACTION.")
            End If
            Throw MapError(ex, sql)
        End Try
    End Sub

    Private Sub ExecSql(st As List(Of Tok), ps As Dictionary(Of String, Object), doneTok As Integer, cmdKind As Integer, Optional noRewrite As Boolean = False)
        Dim toks = If(noRewrite, New List(Of Tok)(st), TSql.Rewrite(st))
        If st(0).IsWord("CREATE") AndAlso st.Count > 1 AndAlso st(1).IsWord("TABLE") Then toks = st ' already rewritten
        TSql.LowerParams(toks)
        Dim sql = TSql.Join(toks)
        Using c = Db.CreateCommand()
            c.CommandText = sql
            For Each nm In toks.Where(Function(t) t.Kind = TokKind.Word AndAlso t.Text.StartsWith("@") AndAlso Not t.Text.StartsWith("@@")).Select(Function(t) t.Text).Distinct()
                Dim v As Object = Nothing
                If Not ps.TryGetValue(nm, v) Then Throw New TSqlError(137, $"Must declare the scalar variable ""{nm}"".", 15)
                c.Parameters.AddWithValue(nm, ToDb(v))
            Next
            Try
                Using r = c.ExecuteReader()
                    If r.FieldCount > 0 Then
                        Dim n = SendResultSet(r)
                        r.Close()
                        Done(doneTok, If(NoCount, 0, DONE_COUNT), CMD_SELECT, n)
                        Return
                    End If
                    r.Close()
                    Dim affected = Math.Max(0, r.RecordsAffected)
                    If cmdKind = CMD_INSERT OrElse cmdKind = CMD_UPDATE OrElse cmdKind = CMD_DELETE Then
                        Done(doneTok, If(NoCount, 0, DONE_COUNT), cmdKind, affected)
                    Else
                        Done(doneTok, 0, cmdKind, 0)
                    End If
                End Using
            Catch ex As SqliteException
                Throw MapError(ex, st(0).Upper)
            End Try
        End Using
    End Sub

    ' ---------------- errors ----------------
    Private Function MapError(ex As SqliteException, verb As String) As TSqlError
        Dim msg = ex.Message
        Dim m = System.Text.RegularExpressions.Regex.Match(msg, "SQLite Error \d+: '(.*)'\.?$", System.Text.RegularExpressions.RegexOptions.Singleline)
        Dim inner = If(m.Success, m.Groups(1).Value, msg)
        Dim ext = ex.SqliteExtendedErrorCode
        Dim e As TSqlError
        Select Case ext
            Case 787 ' SQLITE_CONSTRAINT_FOREIGNKEY
                If verb = "DELETE" OrElse verb = "UPDATE" AndAlso False Then
                    e = New TSqlError(547, $"The DELETE statement conflicted with the REFERENCE constraint. The conflict occurred in database ""{DbName}"". ({inner})")
                Else
                    e = New TSqlError(547, $"The {verb} statement conflicted with the FOREIGN KEY constraint. The conflict occurred in database ""{DbName}"". ({inner})")
                End If
            Case 1555, 2067
                Dim kind = If(ext = 1555, "PRIMARY KEY", "UNIQUE KEY")
                e = New TSqlError(If(ext = 1555, 2627, 2601), $"Violation of {kind} constraint. Cannot insert duplicate key. ({inner})", 14)
            Case 1299
                Dim col = inner.Substring(inner.LastIndexOf(":"c) + 1).Trim()
                Dim parts = col.Split("."c)
                e = New TSqlError(515, $"Cannot insert the value NULL into column '{parts.Last()}', table '{DbName}.dbo.{parts.First()}'; column does not allow nulls. {verb} fails.")
            Case 275
                e = New TSqlError(547, $"The {verb} statement conflicted with the CHECK constraint. ({inner})")
            Case Else
                If inner.StartsWith("no such table: ") Then
                    e = New TSqlError(208, $"Invalid object name '{inner.Substring(15)}'.")
                ElseIf inner.StartsWith("no such column: ") Then
                    e = New TSqlError(207, $"Invalid column name '{inner.Substring(16)}'.")
                ElseIf inner.Contains("syntax error") Then
                    e = New TSqlError(102, $"Incorrect syntax: {inner}", 15)
                ElseIf inner.StartsWith("table ") AndAlso inner.Contains("already exists") Then
                    e = New TSqlError(2714, $"There is already an object named '{inner.Split(" "c)(1)}' in the database.")
                ElseIf ex.SqliteErrorCode = 5 OrElse ex.SqliteErrorCode = 6 Then
                    e = New TSqlError(1222, $"Lock request time out period exceeded. ({inner})")
                Else
                    e = New TSqlError(50000, inner)
                End If
        End Select
        If ext = 787 OrElse ext = 1555 OrElse ext = 2067 OrElse ext = 1299 OrElse ext = 275 Then
            ' SQL Server follows a constraint failure with an informational "statement terminated".
            W.Message(False, 3621, 0, 0, "The statement has been terminated.")
        End If
        Return e
    End Function

    ' ---------------- values ----------------
    Public Shared Function FormatDate(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Public Shared Function ToDb(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        ' Dates are stored as text with full milliseconds, where SQL Server's datetime would round
        ' them to steps of 1/300 second on storing; here they are rounded only when WriteValue
        ' sends them back.
        If TypeOf v Is Date Then Return FormatDate(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        ' Decimal becomes Double here, so values beyond about 15 significant digits can lose
        ' precision that SQL Server's decimal and money types keep.
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Single Then Return CDbl(v)
        Return v
    End Function

    ' ---------------- result sets ----------------
    Private Function DeclaredTypes(table As String) As Dictionary(Of String, String)
        Dim d As Dictionary(Of String, String) = Nothing
        If _declCache.TryGetValue(table, d) Then Return d
        d = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using c = Db.CreateCommand()
            c.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
            c.Parameters.AddWithValue("@t", table)
            Using r = c.ExecuteReader()
                While r.Read()
                    d(r.GetString(0)) = r.GetString(1)
                End While
            End Using
        End Using
        _declCache(table) = d
        Return d
    End Function

    Private Function SendResultSet(r As SqliteDataReader) As Long
        Dim n = r.FieldCount
        Dim cols(n - 1) As ColInfo
        Dim decl(n - 1) As String
        Dim schema As DataTable = Nothing
        Try
            schema = r.GetSchemaTable()
        Catch
        End Try
        For i = 0 To n - 1
            cols(i) = New ColInfo With {.Name = r.GetName(i)}
            If schema IsNot Nothing Then
                Dim row = schema.Rows(i)
                Dim bt = TryCast(row("BaseTableName"), String)
                Dim bc = TryCast(row("BaseColumnName"), String)
                If Not String.IsNullOrEmpty(bt) AndAlso Not String.IsNullOrEmpty(bc) Then
                    Dim types = DeclaredTypes(bt)
                    Dim t As String = Nothing
                    If types.TryGetValue(bc, t) Then decl(i) = t
                    If row("IsAutoIncrement") IsNot DBNull.Value AndAlso CBool(row("IsAutoIncrement")) Then cols(i).Identity = True
                    If row("AllowDBNull") IsNot DBNull.Value AndAlso Not CBool(row("AllowDBNull")) Then cols(i).Nullable = False
                End If
            End If
            If decl(i) Is Nothing Then
                Dim t = r.GetDataTypeName(i)
                ' Microsoft.Data.Sqlite reports the value's storage class when nothing is declared
                If Not {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(t) Then decl(i) = t
            End If
            If decl(i) Is Nothing AndAlso cols(i).Name.IndexOfAny({"("c, " "c, "*"c}) >= 0 Then cols(i).Name = ""
        Next
        Dim rows As New List(Of Object())
        While r.Read()
            Dim vals(n - 1) As Object
            r.GetValues(vals)
            rows.Add(vals)
        End While
        For i = 0 To n - 1
            DecideType(cols(i), decl(i), rows, i)
        Next
        ' COLMETADATA
        W.U8(&H81) : W.U16(n)
        For Each c In cols
            W.U32(0)
            Dim flags = 1 Or &H8 Or If(c.Identity, &H10, 0)
            W.U16(flags)
            Select Case c.Kind
                Case ColKind.Int1 : W.U8(&H26) : W.U8(1)
                Case ColKind.Int2 : W.U8(&H26) : W.U8(2)
                Case ColKind.Int4 : W.U8(&H26) : W.U8(4)
                Case ColKind.Int8 : W.U8(&H26) : W.U8(8)
                Case ColKind.Bit : W.U8(&H68) : W.U8(1)
                Case ColKind.DateTime : W.U8(&H6F) : W.U8(8)
                Case ColKind.Float : W.U8(&H6D) : W.U8(8)
                Case ColKind.NVarChar : W.U8(&HE7) : W.U16(c.MaxLen * 2) : W.Bytes(Collation)
                Case ColKind.NVarCharMax : W.U8(&HE7) : W.U16(&HFFFF) : W.Bytes(Collation)
                Case ColKind.VarBinary : W.U8(&HA5) : W.U16(c.MaxLen)
                Case ColKind.VarBinaryMax : W.U8(&HA5) : W.U16(&HFFFF)
            End Select
            W.BVarChar(c.Name)
        Next
        For Each vals In rows
            W.U8(&HD1)
            For i = 0 To n - 1
                WriteValue(cols(i), vals(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Shared Function ParseLen(decl As String) As Integer
        Dim m = System.Text.RegularExpressions.Regex.Match(decl, "\(\s*(\d+)")
        If m.Success Then Return Integer.Parse(m.Groups(1).Value)
        Return -1
    End Function

    Private Shared Sub DecideType(c As ColInfo, decl As String, rows As List(Of Object()), i As Integer)
        Dim d = If(decl, "").ToLowerInvariant().Replace("[", "").Replace("]", "").Trim()
        Dim baseT = d
        Dim p = baseT.IndexOf("("c)
        If p >= 0 Then baseT = baseT.Substring(0, p).Trim()
        Dim maxTextLen = 0, maxBinLen = 0
        Dim firstVal As Object = Nothing
        Dim allInt32 = True
        For Each row In rows
            Dim v = row(i)
            If v Is DBNull.Value OrElse v Is Nothing Then Continue For
            If firstVal Is Nothing Then firstVal = v
            If TypeOf v Is String Then maxTextLen = Math.Max(maxTextLen, CStr(v).Length)
            If TypeOf v Is Byte() Then maxBinLen = Math.Max(maxBinLen, CType(v, Byte()).Length)
            If TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then allInt32 = False
        Next
        ' Declared type names decide the TDS type. A column with no known declared type, such as
        ' an expression, takes its type from its first non-null value below, and an all-null one
        ' becomes INT, where SQL Server reports the expression's own type.
        Select Case baseT
            Case "int", "integer", "int identity"
                c.Kind = If(allInt32, ColKind.Int4, ColKind.Int8) : Return
            Case "bigint" : c.Kind = ColKind.Int8 : Return
            Case "smallint" : c.Kind = ColKind.Int2 : Return
            Case "tinyint" : c.Kind = ColKind.Int1 : Return
            Case "bit", "boolean" : c.Kind = ColKind.Bit : Return
            ' All of these go out as an 8-byte DATETIME, whereas SQL Server sends date, datetime2
            ' and datetimeoffset as their own types.
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset", "timestamp"
                c.Kind = ColKind.DateTime : Return
            ' Decimal, numeric and money columns are sent as FLOAT rather than as SQL Server's
            ' exact types, so clients get Double values.
            Case "float", "real", "double", "decimal", "numeric", "money", "smallmoney"
                c.Kind = ColKind.Float : Return
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "uniqueidentifier", "xml", "sysname"
                Dim n = ParseLen(d)
                If baseT = "uniqueidentifier" Then n = 36
                If baseT = "sysname" Then n = 128
                ' The length sent is the larger of the declared length and the longest value,
                ' because SQLite, unlike SQL Server, stores values longer than the declared
                ' length.
                If n > 0 AndAlso n <= 4000 AndAlso maxTextLen <= 4000 Then
                    c.Kind = ColKind.NVarChar : c.MaxLen = Math.Max(n, maxTextLen)
                Else
                    c.Kind = ColKind.NVarCharMax
                End If
                Return
            Case "varbinary", "binary", "image", "blob"
                Dim n = ParseLen(d)
                If n > 0 AndAlso n <= 8000 AndAlso maxBinLen <= 8000 Then
                    c.Kind = ColKind.VarBinary : c.MaxLen = Math.Max(n, maxBinLen)
                Else
                    c.Kind = ColKind.VarBinaryMax
                End If
                Return
        End Select
        ' no (known) declared type: from the values
        If TypeOf firstVal Is Long Then
            c.Kind = If(allInt32, ColKind.Int4, ColKind.Int8)
        ElseIf TypeOf firstVal Is Double Then
            c.Kind = ColKind.Float
        ElseIf TypeOf firstVal Is String Then
            If maxTextLen <= 4000 Then c.Kind = ColKind.NVarChar : c.MaxLen = 4000 Else c.Kind = ColKind.NVarCharMax
        ElseIf TypeOf firstVal Is Byte() Then
            c.Kind = ColKind.VarBinaryMax
        Else
            c.Kind = ColKind.Int4
        End If
    End Sub

    Private Shared Function AsLong(v As Object, ByRef ok As Boolean) As Long
        ok = True
        If TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
        Dim l As Long
        If TypeOf v Is String Then
            If Long.TryParse(CStr(v), NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return l
            Dim dd As Double
            If Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, dd) Then Return CLng(Math.Truncate(dd))
            If String.Equals(CStr(v), "true", StringComparison.OrdinalIgnoreCase) Then Return 1
            If String.Equals(CStr(v), "false", StringComparison.OrdinalIgnoreCase) Then Return 0
        End If
        ok = False
        Return 0
    End Function

    Public Shared Function ParseDate(v As Object, ByRef d As Date) As Boolean
        If TypeOf v Is String Then
            Return Date.TryParse(CStr(v), CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d)
        End If
        If TypeOf v Is Double OrElse TypeOf v Is Long Then
            ' Julian day number
            d = New Date(1858, 11, 17).AddDays(CDbl(v) - 2400000.5)
            Return True
        End If
        Return False
    End Function

    Private Sub WriteValue(c As ColInfo, v As Object)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        Select Case c.Kind
            Case ColKind.Int1, ColKind.Int2, ColKind.Int4, ColKind.Int8, ColKind.Bit
                Dim ok As Boolean
                Dim l = If(isNull, 0L, AsLong(v, ok))
                If isNull OrElse Not ok Then W.U8(0) : Return
                Select Case c.Kind
                    Case ColKind.Int1 : W.U8(1) : W.U8(CInt(l And &HFF))
                    Case ColKind.Int2 : W.U8(2) : W.U16(CInt(l And &HFFFF))
                    Case ColKind.Int4 : W.U8(4) : W.I32(CInt(l))
                    Case ColKind.Int8 : W.U8(8) : W.I64(l)
                    Case ColKind.Bit : W.U8(1) : W.U8(If(l <> 0, 1, 0))
                End Select
            Case ColKind.DateTime
                Dim d As Date
                If isNull OrElse Not ParseDate(v, d) Then W.U8(0) : Return
                Dim days = CInt(Math.Floor((d.Date - New Date(1900, 1, 1)).TotalDays))
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000L Then days += 1 : ticks = 0
                W.U8(8) : W.I32(days) : W.U32(CUInt(ticks))
            Case ColKind.Float
                If isNull Then W.U8(0) : Return
                Dim dbl As Double
                If TypeOf v Is Double Then
                    dbl = CDbl(v)
                ElseIf TypeOf v Is Long Then
                    dbl = CLng(v)
                ElseIf Not Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, dbl) Then
                    W.U8(0) : Return
                End If
                W.U8(8) : W.Bytes(BitConverter.GetBytes(dbl))
            Case ColKind.NVarChar, ColKind.NVarCharMax
                If isNull Then
                    If c.Kind = ColKind.NVarChar Then W.U16(&HFFFF) Else W.I64(-1)
                    Return
                End If
                Dim s As String
                If TypeOf v Is Byte() Then
                    s = Encoding.UTF8.GetString(CType(v, Byte()))
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString("R", CultureInfo.InvariantCulture)
                Else
                    s = Convert.ToString(v, CultureInfo.InvariantCulture)
                End If
                Dim b = Encoding.Unicode.GetBytes(s)
                If c.Kind = ColKind.NVarChar Then W.U16(b.Length) : W.Bytes(b) Else WritePlp(b)
            Case ColKind.VarBinary, ColKind.VarBinaryMax
                If isNull Then
                    If c.Kind = ColKind.VarBinary Then W.U16(&HFFFF) Else W.I64(-1)
                    Return
                End If
                Dim b = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture)))
                If c.Kind = ColKind.VarBinary Then W.U16(b.Length) : W.Bytes(b) Else WritePlp(b)
        End Select
    End Sub

    Private Sub WritePlp(b As Byte())
        W.I64(b.Length)
        Dim pos = 0
        While pos < b.Length
            Dim n = Math.Min(b.Length - pos, 1 << 20)
            W.I32(n) : W.Buf.Write(b, pos, n)
            pos += n
        End While
        W.I32(0)
    End Sub

    ' ---------------- stored procedures ----------------
    Public Shared Function ParseParamDecls(text As String) As List(Of ProcParam)
        Dim res As New List(Of ProcParam)
        Dim toks = TSql.Tokenize(text)
        If toks.Count = 0 Then Return res
        If toks(0).Text = "(" AndAlso TSql.MatchParen(toks, 0) = toks.Count - 1 Then toks = toks.GetRange(1, toks.Count - 2)
        For Each a In TSql.SplitArgs(toks, 0, toks.Count - 1)
            If a.Count = 0 OrElse Not a(0).Text.StartsWith("@") Then Continue For
            Dim p As New ProcParam With {.Name = a(0).Text.ToLowerInvariant()}
            Dim k = 1
            If k < a.Count AndAlso a(k).IsWord("AS") Then k += 1
            If k < a.Count Then p.TypeName = a(k).Name.ToLowerInvariant() : k += 1
            If k < a.Count AndAlso a(k).Text = "(" Then k = TSql.MatchParen(a, k) + 1
            While k < a.Count
                If a(k).Text = "=" AndAlso k + 1 < a.Count Then
                    Dim neg = a(k + 1).Text = "-"
                    If neg Then k += 1
                    p.DefaultValue = LiteralValue(a(k + 1), neg) : p.HasDefault = True : k += 2 : Continue While
                End If
                If a(k).IsWord("OUTPUT", "OUT") Then p.IsOutput = True
                k += 1
            End While
            res.Add(p)
        Next
        Return res
    End Function

    Public Shared Function LiteralValue(t As Tok, Optional neg As Boolean = False) As Object
        Select Case t.Kind
            Case TokKind.Str
                Dim s = t.Text
                If s.StartsWith("N") OrElse s.StartsWith("n") Then s = s.Substring(1)
                Return s.Substring(1, s.Length - 2).Replace("''", "'")
            Case TokKind.Number
                Dim l As Long
                If Long.TryParse(t.Text, NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return If(neg, -l, l)
                Dim d = Double.Parse(t.Text, CultureInfo.InvariantCulture)
                Return If(neg, -d, d)
            Case Else
                If t.IsWord("NULL") Then Return DBNull.Value
                Return t.Name
        End Select
    End Function

    Private Sub DefineProc(src As String, st As List(Of Tok), kindIdx As Integer)
        Dim k = kindIdx + 1
        Dim nameToks As New List(Of Tok)
        While k < st.Count AndAlso (st(k).Kind = TokKind.Word OrElse st(k).Kind = TokKind.Bracketed OrElse st(k).Text = ".") AndAlso Not st(k).Text.StartsWith("@") AndAlso Not st(k).IsWord("AS", "WITH")
            nameToks.Add(st(k)) : k += 1
            If nameToks.Count > 0 AndAlso nameToks.Last().Text <> "." AndAlso k < st.Count AndAlso st(k).Text <> "." Then Exit While
        End While
        Dim name = TSql.CleanName(TSql.Join(nameToks))
        Dim pStart = k
        Dim depth = 0
        While k < st.Count
            If st(k).Text = "(" Then depth += 1
            If st(k).Text = ")" Then depth -= 1
            If depth = 0 AndAlso st(k).IsWord("AS") Then Exit While
            k += 1
        End While
        If k >= st.Count Then Throw New TSqlError(102, "Incorrect syntax near the end of CREATE PROCEDURE: AS expected.", 15)
        Dim pEnd = k
        Dim paramToks = st.GetRange(pStart, pEnd - pStart)
        Dim withAt = paramToks.FindIndex(Function(t) t.IsWord("WITH"))
        ' Options after WITH, such as RECOMPILE, are dropped and have no effect.
        If withAt >= 0 Then paramToks = paramToks.GetRange(0, withAt)
        Dim paramText = If(paramToks.Count = 0, "", src.Substring(paramToks(0).Pos, paramToks.Last().EndPos - paramToks(0).Pos))
        Dim body = src.Substring(st(k).EndPos, st.Last().EndPos - st(k).EndPos)
        ' An ALTER of a procedure that does not exist creates it here, where SQL Server reports an
        ' error.
        Dim replace = st(0).IsWord("ALTER") OrElse (st.Count > 2 AndAlso st(1).IsWord("OR"))
        Using c = Db.CreateCommand()
            c.CommandText = If(replace, "INSERT OR REPLACE", "INSERT") & " INTO __procs(name, params, body) VALUES (@n, @p, @b)"
            c.Parameters.AddWithValue("@n", name)
            c.Parameters.AddWithValue("@p", paramText)
            c.Parameters.AddWithValue("@b", body)
            Try
                c.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New TSqlError(2714, $"There is already an object named '{name}' in the database.")
            End Try
        End Using
    End Sub

    ''' EXEC [@rc =] name [@p =] value [OUTPUT], ...
    Private Sub ExecStatement(st As List(Of Tok), ps As Dictionary(Of String, Object))
        Dim k = 1
        ' A leading @rc = is skipped, and the called procedure's return value is never stored into
        ' that variable.
        If k + 1 < st.Count AndAlso st(k).Text.StartsWith("@") AndAlso st(k + 1).Text = "=" Then k += 2
        If k < st.Count AndAlso (st(k).Text = "(" OrElse st(k).Kind = TokKind.Str) Then
            Throw New TSqlError(40000, "The SQL Server stand-in does not support dynamic EXEC(string).")
        End If
        Dim nameToks As New List(Of Tok)
        While k < st.Count AndAlso (st(k).Kind = TokKind.Word OrElse st(k).Kind = TokKind.Bracketed OrElse st(k).Text = ".") AndAlso Not st(k).Text.StartsWith("@")
            nameToks.Add(st(k)) : k += 1
            If nameToks.Last().Text <> "." AndAlso (k >= st.Count OrElse st(k).Text <> ".") Then Exit While
        End While
        Dim name = TSql.CleanName(TSql.Join(nameToks))
        Dim args As New List(Of KeyValuePair(Of String, Object))
        If k < st.Count Then
            For Each a In TSql.SplitArgs(st, k, st.Count - 1)
                If a.Count = 0 Then Continue For
                Dim pname As String = ""
                Dim j = 0
                If a.Count >= 3 AndAlso a(0).Text.StartsWith("@") AndAlso a(1).Text = "=" Then pname = a(0).Text : j = 2
                Dim neg = a(j).Text = "-"
                If neg Then j += 1
                Dim t = a(j)
                Dim v As Object
                If t.IsWord("DEFAULT") Then Continue For
                If t.Kind = TokKind.Word AndAlso t.Text.StartsWith("@") Then
                    If Not ps.TryGetValue(t.Text.ToLowerInvariant(), v) Then Throw New TSqlError(137, $"Must declare the scalar variable ""{t.Text}"".", 15)
                Else
                    v = LiteralValue(t, neg)
                End If
                args.Add(New KeyValuePair(Of String, Object)(pname, v))
            Next
        End If
        Dim savedReturned = _returned
        CallProc(name, args)
        _returned = savedReturned
    End Sub

    Public Sub CallProc(name As String, args As List(Of KeyValuePair(Of String, Object)))
        Dim paramText As String = Nothing, body As String = Nothing, realName As String = Nothing
        Using c = Db.CreateCommand()
            c.CommandText = "SELECT name, params, body FROM __procs WHERE name = @n"
            c.Parameters.AddWithValue("@n", name)
            Using r = c.ExecuteReader()
                If Not r.Read() Then Throw New TSqlError(2812, $"Could not find stored procedure '{name}'.")
                realName = r.GetString(0) : paramText = r.GetString(1) : body = r.GetString(2)
            End Using
        End Using
        Dim decls = ParseParamDecls(paramText)
        Dim ps As New Dictionary(Of String, Object)
        Dim pos = 0
        For Each a In args
            Dim d As ProcParam
            If String.IsNullOrEmpty(a.Key) Then
                If pos >= decls.Count Then Throw New TSqlError(8144, $"Procedure or function {realName} has too many arguments specified.")
                d = decls(pos) : pos += 1
            Else
                Dim key = a.Key.ToLowerInvariant()
                If Not key.StartsWith("@") Then key = "@" & key
                d = decls.FirstOrDefault(Function(x) x.Name = key)
                If d Is Nothing Then
                    If args.Count > decls.Count Then Throw New TSqlError(8144, $"Procedure or function {realName} has too many arguments specified.")
                    Throw New TSqlError(8145, $"{a.Key} is not a parameter for procedure {realName}.")
                End If
            End If
            If ps.ContainsKey(d.Name) Then Throw New TSqlError(8143, $"Parameter '{d.Name}' was supplied multiple times.")
            ps(d.Name) = ConvertTo(a.Value, d.TypeName)
        Next
        For Each d In decls
            If Not ps.ContainsKey(d.Name) Then
                If d.HasDefault Then
                    ps(d.Name) = d.DefaultValue
                ElseIf d.IsOutput Then
                    ps(d.Name) = DBNull.Value
                Else
                    Throw New TSqlError(201, $"Procedure or function '{realName}' expects parameter '{d.Name}', which was not supplied.")
                End If
            End If
        Next
        Dim savedNoCount = NoCount
        Try
            RunStatements(body, ps, &HFF)
        Finally
            NoCount = savedNoCount
            _returned = False
        End Try
    End Sub

    Private Shared Function ConvertTo(v As Object, typeName As String) As Object
        ' A string that does not convert to the declared int, bit or date type is passed on
        ' unchanged, where SQL Server would fail with a conversion error.
        If v Is Nothing OrElse v Is DBNull.Value OrElse typeName Is Nothing Then Return v
        If TypeOf v Is String Then
            Dim s = CStr(v)
            If typeName.Contains("int") OrElse typeName = "bit" Then
                Dim l As Long
                If Long.TryParse(s.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return l
            ElseIf typeName.Contains("date") Then
                Dim d As Date
                If ParseDate(s, d) Then Return FormatDate(d)
            End If
        End If
        If (typeName.Contains("char") OrElse typeName.Contains("text")) AndAlso (TypeOf v Is Long OrElse TypeOf v Is Integer) Then Return v.ToString()
        Return v
    End Function

    ' ---------------- ALTER TABLE ----------------
    Private Sub AlterTable(st As List(Of Tok))
        ' ALTER TABLE name [WITH CHECK|NOCHECK] ADD CONSTRAINT x FOREIGN KEY (...) REFERENCES ... -> stored into the table SQL
        ' ALTER TABLE name [NO]CHECK CONSTRAINT x -> ignored
        ' ALTER TABLE name ADD CONSTRAINT x DEFAULT ... FOR col -> ignored
        ' other forms (ADD column, DROP COLUMN, RENAME) go to SQLite.
        Dim toks = TSql.Rewrite(st)
        Dim table = toks(2).Name
        Dim k = 3
        If k < toks.Count AndAlso toks(k).IsWord("WITH") Then k += 2
        ' NOCHECK is ignored, so a foreign key stays enforced where SQL Server would stop checking
        ' it.
        If k < toks.Count AndAlso toks(k).IsWord("CHECK", "NOCHECK") Then Return
        If k + 1 < toks.Count AndAlso toks(k).IsWord("ADD") AndAlso toks.Skip(k).Any(Function(t) t.IsWord("FOREIGN", "PRIMARY", "UNIQUE", "CHECK", "DEFAULT")) AndAlso
           (toks(k + 1).IsWord("CONSTRAINT", "FOREIGN", "PRIMARY", "UNIQUE", "CHECK")) Then
            ' The default is dropped, so an insert that leaves out the column does not get this
            ' default.
            If toks.Skip(k).Any(Function(t) t.IsWord("DEFAULT")) Then Return
            If toks.Skip(k).Any(Function(t) t.IsWord("PRIMARY", "UNIQUE")) AndAlso Not toks.Skip(k).Any(Function(t) t.IsWord("FOREIGN")) Then
                ' PRIMARY KEY / UNIQUE -> unique index
                Dim open = toks.FindIndex(k, Function(t) t.Text = "(")
                Dim close = TSql.MatchParen(toks, open)
                Dim cols = TSql.Join(toks.GetRange(open, close - open + 1).Where(Function(t) Not t.IsWord("ASC", "DESC")))
                ' The constraint's name is replaced by a random index name. SQLite's unique index
                ' also allows several NULLs, where a SQL Server UNIQUE constraint allows one NULL
                ' and a PRIMARY KEY none.
                ExecRaw($"CREATE UNIQUE INDEX IF NOT EXISTS ""ux_{table}_{Guid.NewGuid():N}"" ON ""{table}"" {cols}")
                Return
            End If
            Dim clause = TSql.Join(toks.Skip(k + 1).Where(Function(t) Not t.IsWord("CLUSTERED", "NONCLUSTERED")))
            Dim sqlText As String
            Using c = Db.CreateCommand()
                c.CommandText = "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @t COLLATE NOCASE"
                c.Parameters.AddWithValue("@t", table)
                sqlText = TryCast(c.ExecuteScalar(), String)
            End Using
            If sqlText Is Nothing Then Throw New TSqlError(4902, $"Cannot find the object ""{table}"" because it does not exist or you do not have permissions.")
            Dim at = sqlText.LastIndexOf(")"c)
            ' The clause is written into the stored table SQL without checking existing rows
            ' against it, unlike SQL Server's default WITH CHECK, which rejects a constraint that
            ' existing rows break.
            Dim newSql = sqlText.Substring(0, at) & ", " & clause & sqlText.Substring(at)
            Using c = Db.CreateCommand()
                c.CommandText = "PRAGMA schema_version"
                Dim ver = CLng(c.ExecuteScalar())
                c.CommandText = "PRAGMA writable_schema = ON"
                c.ExecuteNonQuery()
                c.CommandText = "UPDATE sqlite_master SET sql = @s WHERE type = 'table' AND name = @t COLLATE NOCASE"
                c.Parameters.AddWithValue("@s", newSql)
                c.Parameters.AddWithValue("@t", table)
                c.ExecuteNonQuery()
                c.Parameters.Clear()
                c.CommandText = $"PRAGMA schema_version = {ver + 1}"
                c.ExecuteNonQuery()
                c.CommandText = "PRAGMA writable_schema = OFF"
                c.ExecuteNonQuery()
            End Using
            Return
        End If
        ' ALTER TABLE t ADD col type -> same in SQLite
        TSql.LowerParams(toks)
        Try
            ExecRaw(TSql.Join(toks))
        Catch ex As SqliteException
            Throw MapError(ex, "ALTER TABLE")
        End Try
    End Sub
End Class
