' Stand-in for Microsoft SQL Server used only for running and testing this project.
' A small T-SQL tokenizer, statement splitter and rewriter to the SQLite dialect.

Imports System.Text.RegularExpressions

''' <summary>
''' Turns T-SQL text into SQLite-ready SQL. Tokenize breaks text into Tok records that keep their
''' source offsets. SplitStatements groups those tokens into statements. Rewrite, RewriteCreateTable
''' and LowerParams then map one statement's tokens onto SQLite functions and syntax, and Join turns
''' tokens back into a space-separated string. SplitGo works on raw script text and cuts it into
''' batches. MatchParen and SplitArgs are shared helpers that the rewriters use to find a call's
''' closing parenthesis and its top-level arguments.
''' </summary>
Public Enum TokKind
    Word        ' keyword, identifier, @variable, @@function
    Bracketed   ' [name]
    Quoted      ' "name"
    Str         ' 'text' (or N'text')
    Number
    Symbol
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Pos As Integer      ' offset in the source text
    Public EndPos As Integer
    Public Sub New(k As TokKind, t As String, p As Integer, e As Integer)
        Kind = k : Text = t : Pos = p : EndPos = e
    End Sub
    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), Text)
        End Get
    End Property
    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    ''' Name without brackets/quotes.
    Public ReadOnly Property Name As String
        Get
            If Kind = TokKind.Bracketed OrElse Kind = TokKind.Quoted Then Return Text.Substring(1, Text.Length - 2)
            Return Text
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Module TSql

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1 : Continue While
            End If
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2) : Continue While
            End If
            Dim st = i
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            i += 2 : Continue While
                        End If
                        Exit While
                    End If
                    i += 1
                End While
                i = Math.Min(i + 1, n)
                r.Add(New Tok(TokKind.Str, sql.Substring(st, i - st), st, i)) : Continue While
            End If
            If c = "["c Then
                Dim e = sql.IndexOf("]"c, i + 1)
                While e >= 0 AndAlso e + 1 < n AndAlso sql(e + 1) = "]"c
                    e = sql.IndexOf("]"c, e + 2)
                End While
                i = If(e < 0, n, e + 1)
                r.Add(New Tok(TokKind.Bracketed, sql.Substring(st, i - st), st, i)) : Continue While
            End If
            If c = """"c Then
                ' The identifier ends at the next double quote. SQL Server reads a doubled ""
                ' inside a quoted identifier as one embedded quote, so here such a name is cut
                ' short at that point.
                Dim e = sql.IndexOf(""""c, i + 1)
                i = If(e < 0, n, e + 1)
                r.Add(New Tok(TokKind.Quoted, sql.Substring(st, i - st), st, i)) : Continue While
            End If
            If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                If c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                Else
                    While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                        i += 2
                        While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                    End If
                End If
                r.Add(New Tok(TokKind.Number, sql.Substring(st, i - st), st, i)) : Continue While
            End If
            If Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                r.Add(New Tok(TokKind.Word, sql.Substring(st, i - st), st, i)) : Continue While
            End If
            Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
            If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                i += 2
            Else
                i += 1
            End If
            r.Add(New Tok(TokKind.Symbol, sql.Substring(st, i - st), st, i))
        End While
        Return r
    End Function

    ''' Splits a batch into statements (";" and T-SQL statement keywords). BEGIN/END blocks are
    ''' flattened. CREATE PROCEDURE / TRIGGER / FUNCTION take the rest of the batch.
    Public Function SplitStatements(sql As String) As List(Of List(Of Tok))
        Dim toks = Tokenize(sql)
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0, caseDepth = 0
        Dim sawValues = False, sawSet = False
        Dim i = 0
        Dim flush = Sub()
                        If cur.Count > 0 Then res.Add(cur)
                        cur = New List(Of Tok)
                        depth = 0 : caseDepth = 0 : sawValues = False : sawSet = False
                    End Sub
        While i < toks.Count
            Dim t = toks(i)
            If cur.Count >= 2 AndAlso cur(0).IsWord("CREATE", "ALTER") AndAlso
               cur.Take(4).Any(Function(x) x.IsWord("PROCEDURE", "PROC", "TRIGGER", "FUNCTION")) Then
                cur.Add(t) : i += 1 : Continue While
            End If
            If depth = 0 AndAlso t.Kind = TokKind.Symbol AndAlso t.Text = ";" Then
                flush() : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Symbol Then
                If t.Text = "(" Then depth += 1
                If t.Text = ")" Then depth -= 1
                cur.Add(t) : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Word AndAlso depth = 0 Then
                Dim u = t.Upper
                Dim prev = If(cur.Count > 0, cur(cur.Count - 1).Upper, "")
                Dim first = If(cur.Count > 0, cur(0).Upper, "")
                If u = "CASE" Then caseDepth += 1
                If u = "END" AndAlso caseDepth > 0 Then
                    caseDepth -= 1 : cur.Add(t) : i += 1 : Continue While
                End If
                If u = "END" Then
                    flush() : i += 1 : Continue While
                End If
                If u = "BEGIN" Then
                    Dim nx = If(i + 1 < toks.Count, toks(i + 1).Upper, "")
                    If nx = "TRAN" OrElse nx = "TRANSACTION" OrElse nx = "DISTRIBUTED" Then
                        flush() : cur.Add(t) : i += 1 : Continue While
                    End If
                    flush() : i += 1 : Continue While
                End If
                If u = "VALUES" Then sawValues = True
                Dim split = False
                Select Case u
                    Case "INSERT", "UPDATE", "DELETE"
                        split = Not (prev = "ON" OrElse prev = "FOR" OrElse prev = "AFTER" OrElse prev = "OF" OrElse prev = "," OrElse prev = "INSTEAD" OrElse
                                     (first = "WITH"))
                    Case "SELECT"
                        split = Not (prev = "UNION" OrElse prev = "ALL" OrElse prev = "EXCEPT" OrElse prev = "INTERSECT" OrElse prev = "AS" OrElse
                                     (first = "INSERT" AndAlso Not sawValues) OrElse first = "WITH" OrElse prev = "EXISTS")
                    Case "SET"
                        split = Not ((first = "UPDATE" AndAlso Not sawSet) OrElse prev = "DELETE" OrElse prev = "UPDATE")
                        If first = "UPDATE" Then sawSet = True
                    Case "CREATE", "ALTER", "DROP", "EXEC", "EXECUTE", "DECLARE", "USE", "PRINT", "COMMIT", "ROLLBACK",
                         "RETURN", "IF", "ELSE", "WHILE", "TRUNCATE", "GRANT", "DENY", "REVOKE"
                        split = Not (prev = "ON" OrElse prev = "WITH" OrElse (first = "ALTER" AndAlso u = "DROP"))
                        If u = "ALTER" AndAlso prev = "ON" Then split = False
                    Case "GO"
                        flush() : i += 1 : Continue While
                End Select
                If split AndAlso cur.Count > 0 AndAlso caseDepth = 0 Then flush()
            End If
            cur.Add(t) : i += 1
        End While
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Public Function Join(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder()
        For Each t In toks
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(t.Text)
        Next
        Return sb.ToString()
    End Function

    ''' Strips brackets, quotes and a dbo./schema prefix from a (possibly multi-part) name.
    Public Function CleanName(s As String) As String
        Dim parts = Tokenize(s).Where(Function(t) Not (t.Kind = TokKind.Symbol AndAlso t.Text = ".")).Select(Function(t) t.Name).ToList()
        If parts.Count = 0 Then Return s
        Return parts(parts.Count - 1)
    End Function

    Private Function W(text As String) As Tok
        Return New Tok(TokKind.Word, text, -1, -1)
    End Function
    Private Function Sym(text As String) As Tok
        Return New Tok(TokKind.Symbol, text, -1, -1)
    End Function

    Public Const NowExpr As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

    Private ReadOnly DateTypes As String() = {"DATETIME", "SMALLDATETIME", "DATE", "DATETIME2", "DATETIMEOFFSET"}

    ''' Index of the ")" closing the "(" at index open.
    Public Function MatchParen(toks As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For k = open To toks.Count - 1
            If toks(k).Kind = TokKind.Symbol Then
                If toks(k).Text = "(" Then d += 1
                If toks(k).Text = ")" Then
                    d -= 1
                    If d = 0 Then Return k
                End If
            End If
        Next
        Return toks.Count - 1
    End Function

    ''' Splits toks(from..to) on top-level commas.
    Public Function SplitArgs(toks As List(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim d = 0
        For k = from To [to]
            Dim t = toks(k)
            If t.Kind = TokKind.Symbol Then
                If t.Text = "(" Then d += 1
                If t.Text = ")" Then d -= 1
                If t.Text = "," AndAlso d = 0 Then
                    res.Add(cur) : cur = New List(Of Tok) : Continue For
                End If
            End If
            cur.Add(t)
        Next
        If cur.Count > 0 OrElse res.Count > 0 Then res.Add(cur)
        Return res
    End Function

    ''' Rewrites one T-SQL statement (tokens) into SQLite SQL tokens.
    Public Function Rewrite(src As List(Of Tok)) As List(Of Tok)
        Dim toks As New List(Of Tok)(src)
        Dim o As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            Dim t = toks(i)
            Dim nx = If(i + 1 < toks.Count, toks(i + 1), Nothing)
            ' schema prefixes: dbo.X, [dbo].X, db.dbo.X, db..X
            If (t.Kind = TokKind.Word OrElse t.Kind = TokKind.Bracketed) AndAlso t.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso
               nx IsNot Nothing AndAlso nx.Text = "." Then
                If o.Count >= 2 AndAlso o(o.Count - 1).Text = "." AndAlso (o(o.Count - 2).Kind = TokKind.Word OrElse o(o.Count - 2).Kind = TokKind.Bracketed) Then
                    o.RemoveRange(o.Count - 2, 2) ' database name
                End If
                i += 2 : Continue While
            End If
            If t.Kind = TokKind.Str AndAlso (t.Text.StartsWith("N") OrElse t.Text.StartsWith("n")) Then
                o.Add(New Tok(TokKind.Str, t.Text.Substring(1), t.Pos, t.EndPos)) : i += 1 : Continue While
            End If
            If t.Kind = TokKind.Word Then
                Dim u = t.Upper
                Dim isCall = nx IsNot Nothing AndAlso nx.Text = "("
                If u = "SCOPE_IDENTITY" AndAlso isCall Then
                    Dim e = MatchParen(toks, i + 1)
                    o.Add(W("last_insert_rowid")) : o.Add(Sym("(")) : o.Add(Sym(")"))
                    i = e + 1 : Continue While
                End If
                If u = "@@IDENTITY" Then
                    o.Add(W("last_insert_rowid")) : o.Add(Sym("(")) : o.Add(Sym(")")) : i += 1 : Continue While
                End If
                If u = "@@ROWCOUNT" Then
                    ' SQLite changes() counts only rows changed by the last INSERT, UPDATE or
                    ' DELETE. SQL Server's @@ROWCOUNT also reports the rows a SELECT returned, so
                    ' after a SELECT the two differ.
                    o.Add(W("changes")) : o.Add(Sym("(")) : o.Add(Sym(")")) : i += 1 : Continue While
                End If
                If (u = "GETDATE" OrElse u = "SYSDATETIME" OrElse u = "GETUTCDATE") AndAlso isCall Then
                    Dim e = MatchParen(toks, i + 1)
                    o.AddRange(Tokenize(If(u = "GETUTCDATE", NowExpr.Replace(",'localtime'", ""), NowExpr)))
                    i = e + 1 : Continue While
                End If
                If u = "CURRENT_TIMESTAMP" Then
                    o.AddRange(Tokenize(NowExpr)) : i += 1 : Continue While
                End If
                If u = "ISNULL" AndAlso isCall Then
                    o.Add(W("IFNULL")) : i += 1 : Continue While
                End If
                If u = "LEN" AndAlso isCall Then
                    ' SQLite LENGTH counts trailing spaces, while SQL Server LEN leaves them out,
                    ' so LEN('ab ') gives 2 in SQL Server but 3 here.
                    o.Add(W("LENGTH")) : i += 1 : Continue While
                End If
                If u = "CONVERT" AndAlso isCall Then
                    Dim e = MatchParen(toks, i + 1)
                    ' Only the type and the expression are used. A third style argument, which in
                    ' SQL Server picks the text format of a date or number, is dropped. A date
                    ' target type passes the inner value through unchanged instead of converting
                    ' it.
                    Dim args = SplitArgs(toks, i + 2, e - 1)
                    If args.Count >= 2 AndAlso args(0).Count > 0 Then
                        Dim typ = args(0)(0).Name.ToUpperInvariant()
                        Dim inner = Rewrite(args(1))
                        If DateTypes.Contains(typ) Then
                            o.Add(Sym("(")) : o.AddRange(inner) : o.Add(Sym(")"))
                        ElseIf typ.Contains("CHAR") OrElse typ.Contains("TEXT") Then
                            o.Add(W("CAST")) : o.Add(Sym("(")) : o.AddRange(inner) : o.Add(W("AS")) : o.Add(W("TEXT")) : o.Add(Sym(")"))
                        ElseIf typ.Contains("INT") OrElse typ = "BIT" Then
                            o.Add(W("CAST")) : o.Add(Sym("(")) : o.AddRange(inner) : o.Add(W("AS")) : o.Add(W("INTEGER")) : o.Add(Sym(")"))
                        ElseIf typ = "FLOAT" OrElse typ = "REAL" OrElse typ = "DECIMAL" OrElse typ = "NUMERIC" OrElse typ = "MONEY" Then
                            o.Add(W("CAST")) : o.Add(Sym("(")) : o.AddRange(inner) : o.Add(W("AS")) : o.Add(W("REAL")) : o.Add(Sym(")"))
                        Else
                            o.Add(Sym("(")) : o.AddRange(inner) : o.Add(Sym(")"))
                        End If
                        i = e + 1 : Continue While
                    End If
                End If
                If u = "CAST" AndAlso isCall Then
                    Dim e = MatchParen(toks, i + 1)
                    ' find top-level AS
                    Dim d = 0, asAt = -1
                    For k = i + 2 To e - 1
                        If toks(k).Text = "(" Then d += 1
                        If toks(k).Text = ")" Then d -= 1
                        If d = 0 AndAlso toks(k).IsWord("AS") Then asAt = k
                    Next
                    If asAt > 0 AndAlso asAt + 1 < e AndAlso DateTypes.Contains(toks(asAt + 1).Name.ToUpperInvariant()) Then
                        o.Add(Sym("(")) : o.AddRange(Rewrite(toks.GetRange(i + 2, asAt - i - 2))) : o.Add(Sym(")"))
                        i = e + 1 : Continue While
                    End If
                End If
                ' table hints WITH (NOLOCK)
                If u = "WITH" AndAlso nx IsNot Nothing AndAlso nx.Text = "(" AndAlso i + 2 < toks.Count AndAlso
                   toks(i + 2).IsWord("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READUNCOMMITTED", "TABLOCK", "TABLOCKX", "READPAST", "PAGLOCK") Then
                    i = MatchParen(toks, i + 1) + 1 : Continue While
                End If
                If u = "NOLOCK" AndAlso o.Count > 0 AndAlso o(o.Count - 1).Text = "(" Then
                    ' "(NOLOCK)" without WITH
                    o.RemoveAt(o.Count - 1) : i += 2 : Continue While
                End If
                ' SELECT [DISTINCT] TOP n / TOP (n)  ->  ... LIMIT n
                If u = "TOP" AndAlso o.Count > 0 AndAlso (o(o.Count - 1).IsWord("SELECT", "DISTINCT", "ALL")) Then
                    Dim nTok As List(Of Tok)
                    Dim after As Integer
                    If nx IsNot Nothing AndAlso nx.Text = "(" Then
                        Dim e = MatchParen(toks, i + 1)
                        nTok = toks.GetRange(i + 2, e - i - 2)
                        after = e + 1
                    Else
                        nTok = New List(Of Tok) From {nx}
                        after = i + 2
                    End If
                    ' PERCENT and WITH TIES are skipped. So TOP 10 PERCENT becomes LIMIT 10 rows,
                    ' and rows tied with the last one are not added, unlike in SQL Server.
                    Dim pct = after < toks.Count AndAlso toks(after).IsWord("PERCENT")
                    If pct Then after += 1
                    If after < toks.Count AndAlso toks(after).IsWord("WITH") AndAlso after + 1 < toks.Count AndAlso toks(after + 1).IsWord("TIES") Then after += 2
                    ' end of this SELECT: first ")" closing the level we are on, or end
                    Dim d = 0, endAt = toks.Count
                    For k = after To toks.Count - 1
                        If toks(k).Text = "(" Then d += 1
                        If toks(k).Text = ")" Then
                            If d = 0 Then endAt = k : Exit For
                            d -= 1
                        End If
                    Next
                    Dim rest = Rewrite(toks.GetRange(after, endAt - after))
                    o.AddRange(rest)
                    o.Add(W("LIMIT")) : o.AddRange(Rewrite(nTok))
                    i = endAt : Continue While
                End If
            End If
            ' "+" next to a string literal is concatenation
            If t.Kind = TokKind.Symbol AndAlso t.Text = "+" Then
                Dim prevStr = o.Count > 0 AndAlso o(o.Count - 1).Kind = TokKind.Str
                Dim nextStr = nx IsNot Nothing AndAlso nx.Kind = TokKind.Str
                If prevStr OrElse nextStr Then
                    o.Add(Sym("||")) : i += 1 : Continue While
                End If
            End If
            o.Add(t) : i += 1
        End While
        Return o
    End Function

    ''' Lower-cases @parameter names so binding is case-insensitive like SQL Server.
    Public Sub LowerParams(toks As List(Of Tok))
        For k = 0 To toks.Count - 1
            Dim t = toks(k)
            If t.Kind = TokKind.Word AndAlso t.Text.StartsWith("@") AndAlso Not t.Text.StartsWith("@@") Then
                toks(k) = New Tok(TokKind.Word, t.Text.ToLowerInvariant(), t.Pos, t.EndPos)
            End If
        Next
    End Sub

    Private ReadOnly KnownTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "int", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "money", "smallmoney", "float", "real",
        "datetime", "smalldatetime", "date", "time", "datetime2", "datetimeoffset", "char", "varchar", "text", "nchar",
        "nvarchar", "ntext", "binary", "varbinary", "image", "uniqueidentifier", "xml", "timestamp", "rowversion", "sql_variant"}

    ''' CREATE TABLE: IDENTITY -> INTEGER PRIMARY KEY AUTOINCREMENT, (max) dropped, storage clauses dropped,
    ''' bracketed type names unbracketed, character columns COLLATE NOCASE (SQL Server default collation is CI).
    Public Function RewriteCreateTable(src As List(Of Tok)) As List(Of Tok)
        Dim toks = Rewrite(src)
        Dim open = toks.FindIndex(Function(t) t.Text = "(")
        If open < 0 Then Return toks
        Dim close = MatchParen(toks, open)
        Dim head = toks.GetRange(0, open)
        Dim defs = SplitArgs(toks, open + 1, close - 1)
        Dim identCol As String = Nothing
        Dim outDefs As New List(Of List(Of Tok))
        For Each d In defs
            If d.Count = 0 Then Continue For
            Dim isConstraint = d(0).IsWord("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "INDEX")
            Dim nd As New List(Of Tok)
            Dim k = 0
            While k < d.Count
                Dim t = d(k)
                If t.IsWord("CLUSTERED", "NONCLUSTERED") Then k += 1 : Continue While
                If t.IsWord("NOT") AndAlso k + 2 < d.Count AndAlso d(k + 1).IsWord("FOR") AndAlso d(k + 2).IsWord("REPLICATION") Then k += 3 : Continue While
                If t.IsWord("WITH") AndAlso k + 1 < d.Count AndAlso d(k + 1).Text = "(" Then k = MatchParen(d, k + 1) + 1 : Continue While
                If t.IsWord("ON") AndAlso k + 1 < d.Count AndAlso (d(k + 1).Name.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase)) Then k += 2 : Continue While
                If t.IsWord("ASC", "DESC") AndAlso isConstraint Then k += 1 : Continue While
                If t.IsWord("ROWGUIDCOL", "SPARSE") Then k += 1 : Continue While
                If t.Kind = TokKind.Symbol AndAlso t.Text = "(" AndAlso k + 2 < d.Count AndAlso d(k + 1).IsWord("MAX") AndAlso d(k + 2).Text = ")" Then k += 3 : Continue While
                If t.IsWord("COLLATE") AndAlso k + 1 < d.Count Then k += 2 : Continue While
                If Not isConstraint AndAlso k = 1 AndAlso (t.Kind = TokKind.Bracketed OrElse t.Kind = TokKind.Word) AndAlso KnownTypes.Contains(t.Name) Then
                    nd.Add(New Tok(TokKind.Word, t.Name.ToLowerInvariant(), t.Pos, t.EndPos)) : k += 1 : Continue While
                End If
                nd.Add(t) : k += 1
            End While
            If Not isConstraint AndAlso nd.Any(Function(t) t.IsWord("IDENTITY")) Then
                identCol = nd(0).Name
                nd = New List(Of Tok) From {nd(0), W("INTEGER"), W("PRIMARY"), W("KEY"), W("AUTOINCREMENT")}
            ElseIf Not isConstraint AndAlso nd.Count >= 2 Then
                Dim typ = nd(1).Text.ToLowerInvariant()
                If typ.Contains("char") OrElse typ = "text" OrElse typ = "ntext" Then
                    ' COLLATE NOCASE goes right after the type (and its length)
                    Dim at = 2
                    If at < nd.Count AndAlso nd(at).Text = "(" Then at = MatchParen(nd, at) + 1
                    nd.InsertRange(at, {W("COLLATE"), W("NOCASE")})
                End If
            End If
            outDefs.Add(nd)
        Next
        ' drop a separate PRIMARY KEY on the identity column
        If identCol IsNot Nothing Then
            outDefs.RemoveAll(Function(d)
                                  Dim p = d.FindIndex(Function(t) t.IsWord("PRIMARY"))
                                  If p < 0 OrElse Not (d(0).IsWord("CONSTRAINT", "PRIMARY")) Then Return False
                                  Dim cols = d.Skip(p).Where(Function(t) t.Kind = TokKind.Word OrElse t.Kind = TokKind.Bracketed).Select(Function(t) t.Name).Where(Function(nm) Not nm.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) AndAlso Not nm.Equals("KEY", StringComparison.OrdinalIgnoreCase)).ToList()
                                  Return cols.Count = 1 AndAlso cols(0).Equals(identCol, StringComparison.OrdinalIgnoreCase)
                              End Function)
        End If
        Dim res As New List(Of Tok)(head)
        res.Add(Sym("("))
        For j = 0 To outDefs.Count - 1
            If j > 0 Then res.Add(Sym(","))
            res.AddRange(outDefs(j))
        Next
        res.Add(Sym(")"))
        ' anything after the closing paren is storage clauses (ON [PRIMARY] TEXTIMAGE_ON ...): dropped
        Return res
    End Function

    ''' Splits a script on lines holding only GO, as sqlcmd does.
    Public Function SplitGo(script As String) As List(Of String)
        Dim res As New List(Of String)
        Dim sb As New StringBuilder()
        For Each line In script.Replace(vbCrLf, vbLf).Split(ChrW(10))
            Dim m = Regex.Match(line, "^\s*GO(\s+(\d+))?\s*$", RegexOptions.IgnoreCase)
            If m.Success Then
                Dim times = If(m.Groups(2).Success, Integer.Parse(m.Groups(2).Value), 1)
                For k = 1 To times : res.Add(sb.ToString()) : Next
                sb.Clear()
            Else
                sb.Append(line).Append(vbLf)
            End If
        Next
        If sb.ToString().Trim().Length > 0 Then res.Add(sb.ToString())
        Return res
    End Function
End Module
