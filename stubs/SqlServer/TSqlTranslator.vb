' SQL Server stand-in (not the real product): turns each T-SQL batch that ZenroTro sends into SQLite statements (a tokenizer plus targeted rewrites).
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Public Module TSqlTranslator
    ''' <summary>Dates are stored as text in this one format, so text order is date order.</summary>
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ' SQLite text that yields the current local time in DateFormat, and a statement that does nothing.
    Private Const NowSql As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"
    Private Const NoOp As String = "PRAGMA tsql_noop"

    ''' <summary>
    ''' TABLE_SCHEMA is 'dbo' for every table, and this view has no TABLE_CATALOG column, which SQL
    ''' Server's INFORMATION_SCHEMA.TABLES includes.
    ''' </summary>
    Private Const InfoTables As String = "(SELECT name COLLATE NOCASE AS TABLE_NAME, 'dbo' AS TABLE_SCHEMA, " &
        "CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master " &
        "WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%')"
    ''' <summary>
    ''' DATA_TYPE is the column's declared type text as SQLite keeps it, length included (e.g.
    ''' nvarchar(50)). SQL Server gives only the bare type name and reports the length in
    ''' CHARACTER_MAXIMUM_LENGTH, a column this view does not have.
    ''' </summary>
    Private Const InfoColumns As String = "(SELECT m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, " &
        "'dbo' AS TABLE_SCHEMA, p.cid + 1 AS ORDINAL_POSITION, p.type AS DATA_TYPE, " &
        "CASE p.""notnull"" WHEN 0 THEN 'YES' ELSE 'NO' END AS IS_NULLABLE, p.dflt_value AS COLUMN_DEFAULT " &
        "FROM sqlite_master AS m JOIN pragma_table_info(m.name) AS p WHERE m.type = 'table')"

    Private ReadOnly CharTypes As String() = {"char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "uniqueidentifier"}
    Private ReadOnly LockHints As String() = {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READUNCOMMITTED", "READCOMMITTED",
        "READPAST", "PAGLOCK", "TABLOCK", "TABLOCKX", "XLOCK", "NOWAIT", "SERIALIZABLE", "REPEATABLEREAD", ","}
    Private ReadOnly DateLike As New Regex("^(\d{4}[-/]\d{1,2}[-/]\d{1,2}|\d{1,2}/\d{1,2}/\d{4})([ T]\d{1,2}:\d{1,2}(:\d{1,2}(\.\d{1,3})?)?( ?[AaPp][Mm])?)?$")
    Private ReadOnly DateFormats As String() = {"yyyy-M-d", "yyyy-M-d H:m", "yyyy-M-d H:m:s", "yyyy-M-d H:m:s.f", "yyyy-M-d H:m:s.ff",
        "yyyy-M-d H:m:s.fff", "yyyy-M-dTH:m:s", "yyyy-M-dTH:m:s.fff", "yyyy/M/d", "yyyy/M/d H:m:s", "M/d/yyyy", "M/d/yyyy H:m",
        "M/d/yyyy H:m:s", "M/d/yyyy h:m tt", "M/d/yyyy h:m:s tt", "M/d/yyyy h:m:stt"}

    ' Kind: W word, Q quoted identifier, S string literal, N number, P @parameter, O operator/punctuation, R ready SQLite text.
    Private Class Tok
        Public Kind As Char, Text As String, Sp As Boolean
        Public Sub New(ByVal k As Char, ByVal t As String, Optional ByVal s As Boolean = True)
            Kind = k : Text = t : Sp = s
        End Sub
    End Class

    ''' <summary>One T-SQL batch in, SQLite statements (separated by ";") out.</summary>
    Public Function Translate(ByVal sql As String) As String
        If sql Is Nothing Then Return NoOp
        sql = Regex.Replace(sql, "^\s*GO\s*$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Dim outs As New List(Of String)
        For Each s As List(Of Tok) In SplitStatements(Rewrite(Tokenize(sql)))
            Dim r As String = Statement(s)
            If r <> "" Then outs.Add(r)
        Next
        If outs.Count = 0 Then Return NoOp
        Return String.Join(";" & vbLf, outs.ToArray())
    End Function

    ' ---------------------------------------------------------------- tokens
    Private Function Tokenize(ByVal s As String) As List(Of Tok)
        Dim r As New List(Of Tok), i As Integer = 0, sp As Boolean = False
        While i < s.Length
            Dim c As Char = s(i), st As Integer = i
            If Char.IsWhiteSpace(c) Then
                sp = True : i += 1 : Continue While
            ElseIf c = "-"c AndAlso At(s, i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf : i += 1 : End While
                sp = True : Continue While
            ElseIf c = "/"c AndAlso At(s, i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2)
                i = If(e < 0, s.Length, e + 2) : sp = True : Continue While
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso At(s, i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim b As New StringBuilder("'")
                i += 1
                While i < s.Length
                    If s(i) = "'"c Then
                        If At(s, i + 1) = "'"c Then b.Append("''") : i += 2 : Continue While
                        Exit While
                    End If
                    b.Append(s(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok("S"c, b.Append("'").ToString(), sp))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c), b As New StringBuilder()
                i += 1
                While i < s.Length
                    If s(i) = close Then
                        If At(s, i + 1) = close Then b.Append(close) : i += 2 : Continue While
                        Exit While
                    End If
                    b.Append(s(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok("Q"c, b.ToString(), sp))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(At(s, i + 1)) AndAlso Not (r.Count > 0 AndAlso Not sp AndAlso (r(r.Count - 1).Kind = "W"c OrElse r(r.Count - 1).Kind = "Q"c))) Then
                Dim hex As Boolean = c = "0"c AndAlso (At(s, i + 1) = "x"c OrElse At(s, i + 1) = "X"c)
                If hex Then i += 2
                While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c OrElse (hex AndAlso Uri.IsHexDigit(s(i))) OrElse
                        ((s(i) = "e"c OrElse s(i) = "E"c) AndAlso (Char.IsDigit(At(s, i + 1)) OrElse "+-".IndexOf(At(s, i + 1)) >= 0)))
                    i += If(Char.IsDigit(s(i)) OrElse s(i) = "."c OrElse hex, 1, 2)
                End While
                r.Add(New Tok("N"c, s.Substring(st, i - st), sp))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                i += 1
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_#@$".IndexOf(s(i)) >= 0) : i += 1 : End While
                r.Add(New Tok(If(c = "@"c, "P"c, "W"c), s.Substring(st, i - st), sp))
            Else
                Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                If Array.IndexOf(New String() {"<>", "<=", ">=", "!=", "!<", "!>", "||"}, two) >= 0 Then i += 2 Else i += 1
                r.Add(New Tok("O"c, s.Substring(st, i - st), sp))
            End If
            sp = False
        End While
        Return r
    End Function

    Private Function At(ByVal s As String, ByVal i As Integer) As Char
        Return If(i < s.Length, s(i), ChrW(0))
    End Function

    Private Function Kw(ByVal t As Tok, ByVal ParamArray words() As String) As Boolean
        If t Is Nothing OrElse t.Kind <> "W"c Then Return False
        For Each w As String In words
            If String.Equals(t.Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Private Function IsName(ByVal t As Tok) As Boolean
        Return t IsNot Nothing AndAlso (t.Kind = "W"c OrElse t.Kind = "Q"c)
    End Function

    Private Function Sym(ByVal t As Tok, ByVal text As String) As Boolean
        Return t IsNot Nothing AndAlso t.Kind = "O"c AndAlso t.Text = text
    End Function

    Private Function Item(ByVal s As List(Of Tok), ByVal i As Integer) As Tok
        Return If(i >= 0 AndAlso i < s.Count, s(i), Nothing)
    End Function

    Private Function Render(ByVal t As Tok) As String
        Return If(t.Kind = "Q"c, """" & t.Text.Replace("""", """""") & """", t.Text)
    End Function

    Private Function Emit(ByVal s As List(Of Tok), Optional ByVal a As Integer = 0, Optional ByVal b As Integer = -1) As String
        If b < 0 Then b = s.Count
        Dim sb As New StringBuilder(), prevWord As Boolean = False
        For i As Integer = a To b - 1
            Dim w As Boolean = s(i).Kind <> "O"c
            If sb.Length > 0 AndAlso (s(i).Sp OrElse (w AndAlso prevWord)) Then sb.Append(" "c)
            sb.Append(Render(s(i))) : prevWord = w
        Next
        Return sb.ToString()
    End Function

    ' Index of the parenthesis that closes the one at i (or s.Count).
    Private Function CloseParen(ByVal s As List(Of Tok), ByVal i As Integer) As Integer
        Dim d As Integer = 0
        For k As Integer = i To s.Count - 1
            If Sym(s(k), "(") Then d += 1
            If Sym(s(k), ")") Then d -= 1 : If d = 0 Then Return k
        Next
        Return s.Count
    End Function

    ' First index >= a and < b on the same parenthesis level that is the keyword (or symbol) w.
    Private Function FindTop(ByVal s As List(Of Tok), ByVal a As Integer, ByVal b As Integer, ByVal ParamArray w() As String) As Integer
        Dim d As Integer = 0
        For k As Integer = a To Math.Min(b, s.Count) - 1
            If d = 0 AndAlso (Kw(s(k), w) OrElse (s(k).Kind = "O"c AndAlso Array.IndexOf(w, s(k).Text) >= 0)) Then Return k
            If Sym(s(k), "(") Then d += 1
            If Sym(s(k), ")") Then d -= 1 : If d < 0 Then Return -1
        Next
        Return -1
    End Function

    ' Splits s(a..b-1) at commas of its own level.
    Private Function SplitCommas(ByVal s As List(Of Tok), ByVal a As Integer, ByVal b As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)), cur As New List(Of Tok), d As Integer = 0
        For k As Integer = a To b - 1
            If Sym(s(k), "(") Then d += 1
            If Sym(s(k), ")") Then d -= 1
            If d = 0 AndAlso Sym(s(k), ",") Then r.Add(cur) : cur = New List(Of Tok) Else cur.Add(s(k))
        Next
        If cur.Count > 0 Then r.Add(cur)
        Return r
    End Function

    ' ---------------------------------------------------------------- rewrites on the whole batch
    Private Function Rewrite(ByVal s As List(Of Tok)) As List(Of Tok)
        Dim i As Integer = 0
        While i < s.Count
            Dim t As Tok = s(i)
            If IsName(t) AndAlso t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso Sym(Item(s, i + 1), ".") AndAlso IsName(Item(s, i + 2)) Then
                s(i + 2).Sp = t.Sp : s.RemoveRange(i, 2) : Continue While
            ElseIf IsName(t) AndAlso t.Text.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase) AndAlso Sym(Item(s, i + 1), ".") AndAlso IsName(Item(s, i + 2)) Then
                Dim v As String = s(i + 2).Text.ToUpperInvariant()
                If v = "TABLES" OrElse v = "COLUMNS" Then
                    s.RemoveRange(i, 3) : s.Insert(i, New Tok("R"c, If(v = "TABLES", InfoTables, InfoColumns), t.Sp))
                End If
            ElseIf Kw(t, "ISNULL") AndAlso Sym(Item(s, i + 1), "(") Then
                ' the result keeps SQL Server's case-insensitive comparison (IsNull(IsSync,'N')='N' also matches 'n')
                t.Text = "IFNULL"
                Dim e As Integer = CloseParen(s, i + 1)
                If e < s.Count Then s.Insert(e + 1, New Tok("W"c, "COLLATE")) : s.Insert(e + 2, New Tok("W"c, "NOCASE"))
            ElseIf Kw(t, "GETDATE") AndAlso Sym(Item(s, i + 1), "(") AndAlso Sym(Item(s, i + 2), ")") Then
                ' GETDATE() and CURRENT_TIMESTAMP give local time as text in DateFormat, not a
                ' datetime value as in SQL Server. They compare correctly with stored dates only
                ' because date literals are rewritten into the same text format below.
                s.RemoveRange(i, 3) : s.Insert(i, New Tok("R"c, NowSql, t.Sp))
            ElseIf Kw(t, "CURRENT_TIMESTAMP") Then
                s(i) = New Tok("R"c, NowSql, t.Sp)
            ElseIf t.Kind = "S"c Then
                Dim v As String = t.Text.Substring(1, t.Text.Length - 2).Trim(), d As DateTime
                ' Every string literal that parses as a date is rewritten, even when it is meant
                ' as plain text, such as a value for a varchar column. SQL Server would keep that
                ' text as written. Slash dates are always read month first (1/2/2020 becomes
                ' 2020-01-02), whatever the session's language or DATEFORMAT would make SQL Server
                ' do.
                If v.Length >= 8 AndAlso DateLike.IsMatch(v) AndAlso DateTime.TryParseExact(v, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then
                    t.Text = "'" & d.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
                End If
            ElseIf Sym(t, "(") AndAlso (Kw(Item(s, i - 1), "WITH") OrElse (IsName(Item(s, i - 1)) AndAlso Kw(Item(s, i + 1), "NOLOCK"))) Then
                ' table hints: WITH (NOLOCK), WITH (NoLock, ROWLOCK), old style t (NOLOCK)
                Dim e As Integer = CloseParen(s, i), ok As Boolean = e < s.Count AndAlso e > i + 1
                For k As Integer = i + 1 To e - 1
                    ' The lock hints are removed, not emulated, so NOLOCK, UPDLOCK, HOLDLOCK and
                    ' the others change no locking behaviour here, unlike in SQL Server.
                    If Not (Kw(s(k), LockHints) OrElse Sym(s(k), ",")) Then ok = False
                Next
                If ok Then
                    Dim a As Integer = If(Kw(Item(s, i - 1), "WITH"), i - 1, i)
                    s.RemoveRange(a, e - a + 1) : i = a : Continue While
                End If
            End If
            i += 1
        End While
        Return s
    End Function

    ' Cuts the batch into statements: at ";" and where a new statement starts without a separator (DELETE … INSERT …).
    Private Function SplitStatements(ByVal toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok)), cur As New List(Of Tok), d As Integer = 0
        Dim head As String = "", sawValues As Boolean = False, sawSet As Boolean = False
        For Each t As Tok In toks
            If d = 0 AndAlso Sym(t, ";") Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tok) : Continue For
            End If
            If Sym(t, "(") Then d += 1
            If Sym(t, ")") Then d = Math.Max(0, d - 1)
            Dim k As String = If(t.Kind = "W"c, t.Text.ToUpperInvariant(), "")
            If d = 0 AndAlso cur.Count > 0 AndAlso k <> "" Then
                Dim prev As String = cur(cur.Count - 1).Text.ToUpperInvariant(), starts As Boolean = False
                Select Case k
                    Case "INSERT", "DELETE", "UPDATE" : starts = prev <> "ON"
                    Case "TRUNCATE", "EXEC", "EXECUTE", "CREATE" : starts = head <> "INSERT" OrElse k = "CREATE" OrElse k = "TRUNCATE"
                    Case "ALTER", "DROP" : starts = head <> "ALTER"
                    Case "SELECT" : starts = Not ((head = "INSERT" AndAlso Not sawValues) OrElse head = "CREATE" OrElse
                                        prev = "UNION" OrElse prev = "ALL" OrElse prev = "EXCEPT" OrElse prev = "INTERSECT")
                    Case "SET" : starts = Not ((head = "UPDATE" AndAlso Not sawSet) OrElse prev = "DELETE" OrElse prev = "UPDATE")
                End Select
                If starts Then res.Add(cur) : cur = New List(Of Tok)
            End If
            If cur.Count = 0 Then head = k : sawValues = False : sawSet = False
            If k = "VALUES" Then sawValues = True
            If k = "SET" Then sawSet = True
            cur.Add(t)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    ' ---------------------------------------------------------------- one statement
    Private Function Statement(ByVal s As List(Of Tok)) As String
        FixTop(s)
        Select Case If(s(0).Kind = "W"c, s(0).Text.ToUpperInvariant(), "")
            ' Any statement that starts with SET returns nothing and runs nothing. Options such as
            ' SET IDENTITY_INSERT or SET DATEFORMAT therefore have no effect here, whereas SQL
            ' Server applies them for the session.
            Case "SET" : Return ""                              ' SET NOCOUNT ON and other options
            Case "EXEC", "EXECUTE" : Return NoOp                ' stored procedures exist only on a real server
            Case "TRUNCATE"
                ' TRUNCATE TABLE becomes a plain DELETE FROM. SQL Server's TRUNCATE resets an
                ' IDENTITY column's seed, but SQLite's DELETE leaves the AUTOINCREMENT counter as
                ' it was, so new rows keep numbering from the old highest value.
                If Kw(Item(s, 1), "TABLE") Then s(0).Text = "DELETE" : s(1).Text = "FROM"
            Case "DELETE"
                If Not Kw(Item(s, 1), "FROM") AndAlso IsName(Item(s, 1)) Then s.Insert(1, New Tok("W"c, "FROM"))
            Case "UPDATE" : FixUpdate(s)
            Case "CREATE"
                If Kw(Item(s, 1), "TABLE") Then Return CreateTable(s)
                DropStorageClauses(s)
            Case "ALTER" : If Kw(Item(s, 1), "TABLE") Then Return AlterTable(s)
        End Select
        Return Emit(s)
    End Function

    ' SELECT [DISTINCT] TOP n / TOP (n) … → SELECT [DISTINCT] … LIMIT n, at the end of that SELECT (its parenthesis or the statement).
    Private Sub FixTop(ByVal s As List(Of Tok))
        Dim i As Integer = 0
        While i < s.Count
            If Kw(s(i), "SELECT") Then
                Dim j As Integer = i + 1
                If Kw(Item(s, j), "DISTINCT", "ALL") Then j += 1
                If Kw(Item(s, j), "TOP") Then
                    Dim n As Tok, e As Integer = j + 2
                    If Sym(Item(s, j + 1), "(") Then n = s(j + 2) : e = CloseParen(s, j + 1) + 1 Else n = s(j + 1)
                    If Kw(Item(s, e), "PERCENT") Then e += 1
                    s.RemoveRange(j, e - j)
                    Dim stop_ As Integer = FindTop(s, i + 1, s.Count, ")")
                    If stop_ < 0 Then stop_ = s.Count
                    ' Only the row count is kept. With PERCENT, TOP 10 PERCENT turns into LIMIT
                    ' 10, so at most ten rows come back, unlike SQL Server, which returns ten
                    ' percent of the rows.
                    s.Insert(stop_, New Tok("W"c, "LIMIT")) : s.Insert(stop_ + 1, New Tok(n.Kind, n.Text))
                End If
            End If
            i += 1
        End While
    End Sub

    ' T-SQL UPDATE a SET a.x = …, y = … FROM T a, U b WHERE … → UPDATE T AS a SET x = …, y = … FROM U b WHERE …
    Private Sub FixUpdate(ByVal s As List(Of Tok))
        Dim setI As Integer = FindTop(s, 1, s.Count, "SET")
        If setI < 0 OrElse Not IsName(Item(s, 1)) Then Return
        Dim fromI As Integer = FindTop(s, setI + 1, s.Count, "FROM")
        Dim tName As Tok = Nothing, tAlias As Tok = Nothing
        If fromI >= 0 Then
            Dim fEnd As Integer = FindTop(s, fromI + 1, s.Count, "WHERE")
            If fEnd < 0 Then fEnd = s.Count
            Dim a As Integer = fromI + 1
            While a < fEnd
                Dim b As Integer = FindTop(s, a, fEnd, ",")
                If b < 0 Then b = fEnd
                Dim n As Integer = b - a, al As Tok = Nothing
                If n = 2 AndAlso IsName(s(a + 1)) Then al = s(a + 1)
                If n = 3 AndAlso Kw(s(a + 1), "AS") AndAlso IsName(s(a + 2)) Then al = s(a + 2)
                Dim target As String = s(1).Text
                If IsName(s(a)) AndAlso (n = 1 OrElse al IsNot Nothing) AndAlso
                        String.Equals(If(al IsNot Nothing, al.Text, s(a).Text), target, StringComparison.OrdinalIgnoreCase) Then
                    tName = s(a) : tAlias = al
                    If b < fEnd Then
                        s.RemoveRange(a, b - a + 1)                 ' item and the comma after it
                    ElseIf a - 1 > fromI Then
                        s.RemoveRange(a - 1, b - a + 1)             ' the comma before it and the item
                    Else
                        s.RemoveRange(fromI, b - fromI)             ' the only item: FROM goes too
                    End If
                    Exit While
                End If
                a = b + 1
            End While
        End If
        ' SET targets lose their qualifier (SQLite takes bare column names)
        Dim setEnd As Integer = FindTop(s, setI + 1, s.Count, "FROM", "WHERE")
        If setEnd < 0 Then setEnd = s.Count
        Dim k As Integer = setI + 1
        While k >= 0 AndAlso k < setEnd
            If IsName(s(k)) AndAlso Sym(Item(s, k + 1), ".") AndAlso IsName(Item(s, k + 2)) AndAlso Sym(Item(s, k + 3), "=") Then
                s(k + 2).Sp = s(k).Sp : s.RemoveRange(k, 2) : setEnd -= 2
            End If
            Dim c As Integer = FindTop(s, k, setEnd, ",")
            k = If(c < 0, -1, c + 1)
        End While
        If tName IsNot Nothing Then
            s(1) = New Tok(tName.Kind, tName.Text)
            If tAlias IsNot Nothing Then s.Insert(2, New Tok("W"c, "AS")) : s.Insert(3, New Tok(tAlias.Kind, tAlias.Text))
        End If
    End Sub

    ' CREATE TABLE with T-SQL types → SQLite, declared type names kept, COLLATE NOCASE on character columns.
    Private Function CreateTable(ByVal s As List(Of Tok)) As String
        Dim op As Integer = FindTop(s, 0, s.Count, "(")
        If op < 0 Then Return Emit(s)
        Dim defs As List(Of List(Of Tok)) = SplitCommas(s, op + 1, CloseParen(s, op))
        ' an IDENTITY column that is the whole primary key becomes INTEGER PRIMARY KEY AUTOINCREMENT
        Dim identCol As String = Nothing, pkCols As New List(Of String)
        For Each d As List(Of Tok) In defs
            If Not IsConstraint(d) AndAlso d.Exists(Function(t) Kw(t, "IDENTITY")) Then identCol = d(0).Text
            Dim p As Integer = d.FindIndex(Function(t) Kw(t, "PRIMARY"))
            If IsConstraint(d) AndAlso p >= 0 Then
                Dim o As Integer = FindTop(d, p, d.Count, "(")
                If o >= 0 Then
                    For Each c As List(Of Tok) In SplitCommas(d, o + 1, CloseParen(d, o)) : pkCols.Add(c(0).Text) : Next
                End If
            ElseIf p >= 0 Then
                pkCols.Add(d(0).Text)
            End If
        Next
        Dim identKey As Boolean = identCol IsNot Nothing AndAlso pkCols.Count = 1 AndAlso String.Equals(pkCols(0), identCol, StringComparison.OrdinalIgnoreCase)
        Dim outs As New List(Of String)
        For Each d As List(Of Tok) In defs
            If IsConstraint(d) Then
                If identKey AndAlso d.Exists(Function(t) Kw(t, "PRIMARY")) Then Continue For
                DropStorageClauses(d) : outs.Add(Emit(d))
            Else
                outs.Add(ColumnDef(d, identKey))
            End If
        Next
        Return Emit(s, 0, op) & " (" & String.Join(", ", outs.ToArray()) & ")"
    End Function

    Private Function IsConstraint(ByVal d As List(Of Tok)) As Boolean
        Return d.Count = 0 OrElse Kw(d(0), "CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX")
    End Function

    ' Removes SQL Server storage options: CLUSTERED/NONCLUSTERED, WITH (…), ON [PRIMARY], TEXTIMAGE_ON x.
    Private Sub DropStorageClauses(ByVal s As List(Of Tok))
        Dim i As Integer = 0
        While i < s.Count
            If Kw(s(i), "CLUSTERED", "NONCLUSTERED") Then
                s.RemoveAt(i) : Continue While
            ElseIf Kw(s(i), "WITH") AndAlso Sym(Item(s, i + 1), "(") Then
                s.RemoveRange(i, CloseParen(s, i + 1) - i + 1) : Continue While
            ElseIf (Kw(s(i), "ON", "TEXTIMAGE_ON") AndAlso IsName(Item(s, i + 1)) AndAlso (Kw(s(i), "TEXTIMAGE_ON") OrElse s(i + 1).Text.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase))) Then
                s.RemoveRange(i, 2) : Continue While
            End If
            i += 1
        End While
    End Sub

    ' One column definition: name, type (kept as declared), constraints.
    Private Function ColumnDef(ByVal d As List(Of Tok), ByVal identKey As Boolean) As String
        If d.Count < 2 Then Return Emit(d)
        Dim typeName As String = d(1).Text, j As Integer = 2
        If Sym(Item(d, 2), "(") Then
            Dim e As Integer = CloseParen(d, 2), args As New List(Of String)
            For k As Integer = 3 To e - 1
                ' MAX turns into 4000 for types starting with n and 8000 otherwise, and only the
                ' declared type text changes: SQLite does not enforce the length, so longer values
                ' are stored anyway.
                If Not Sym(d(k), ",") Then args.Add(If(Kw(d(k), "MAX"), If(typeName.ToLowerInvariant().StartsWith("n"), "4000", "8000"), d(k).Text))
            Next
            typeName &= "(" & String.Join(",", args.ToArray()) & ")" : j = e + 1
        End If
        Dim isChar As Boolean = Array.IndexOf(CharTypes, d(1).Text.ToLowerInvariant()) >= 0
        Dim ident As Boolean = d.Exists(Function(x) Kw(x, "IDENTITY")), pk As Boolean = False, rest As New List(Of Tok)
        While j < d.Count
            Dim t As Tok = d(j)
            If Kw(t, "IDENTITY") Then
                If Sym(Item(d, j + 1), "(") Then j = CloseParen(d, j + 1)
            ElseIf Kw(t, "PRIMARY") AndAlso Kw(Item(d, j + 1), "KEY") Then
                pk = True : j += 1
            ElseIf Kw(t, "COLLATE") Then
                j += 1
            ElseIf Kw(t, "NOT") AndAlso Kw(Item(d, j + 1), "FOR") Then
                j += 2
            ElseIf ident AndAlso Not identKey AndAlso Kw(t, "NOT") AndAlso Kw(Item(d, j + 1), "NULL") Then
                j += 1                                          ' a dropped IDENTITY gets no value, so it may be NULL
            ElseIf Kw(t, "CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE", "ASC", "DESC") Then
                ' dropped
            ElseIf Kw(t, "DEFAULT") AndAlso (Item(d, j + 1) IsNot Nothing AndAlso (d(j + 1).Kind = "R"c OrElse (d(j + 1).Kind = "W"c AndAlso Sym(Item(d, j + 2), "(")))) Then
                ' a function call as default must be parenthesised in SQLite
                Dim e As Integer = If(d(j + 1).Kind = "R"c, j + 1, CloseParen(d, j + 2))
                d(j + 1).Sp = False : rest.Add(t) : rest.Add(New Tok("O"c, "(")) : rest.AddRange(d.GetRange(j + 1, e - j)) : rest.Add(New Tok("O"c, ")", False))
                j = e
            Else
                rest.Add(t)
            End If
            j += 1
        End While
        Dim tail As String = If(rest.Count > 0, " " & Emit(rest), "")
        ' Only an IDENTITY column that is the whole primary key is numbered automatically. Any
        ' other IDENTITY column gets no value on insert, unlike SQL Server, which generates one.
        If ident AndAlso identKey Then Return Render(d(0)) & " INTEGER PRIMARY KEY AUTOINCREMENT" & tail
        Return Render(d(0)) & " " & typeName & If(pk, " PRIMARY KEY", "") & tail & If(isChar, " COLLATE NOCASE", "")
    End Function

    ' ALTER TABLE t ADD col type[, col2 type] → ALTER TABLE t ADD COLUMN col type (one statement per column).
    Private Function AlterTable(ByVal s As List(Of Tok)) As String
        Dim a As Integer = FindTop(s, 2, s.Count, "ADD", "ALTER")
        If a < 0 Then Return Emit(s)
        ' ALTER TABLE … ALTER COLUMN and ALTER TABLE … ADD CONSTRAINT succeed without changing the
        ' table, whereas SQL Server applies the change. A script that relies on them will seem to
        ' work here while its table keeps its old shape.
        If Kw(s(a), "ALTER") OrElse IsConstraint(s.GetRange(a + 1, s.Count - a - 1)) Then Return NoOp  ' not possible in SQLite
        Dim st As Integer = If(Kw(Item(s, a + 1), "COLUMN"), a + 2, a + 1), outs As New List(Of String)
        For Each d As List(Of Tok) In SplitCommas(s, st, s.Count)
            outs.Add(Emit(s, 0, a) & " ADD COLUMN " & ColumnDef(d, False))
        Next
        Return String.Join(";" & vbLf, outs.ToArray())
    End Function
End Module
