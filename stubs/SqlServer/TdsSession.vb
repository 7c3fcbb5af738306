' SQL Server stand-in (not the real product): one client connection speaking TDS 7.4 the way Mono's
' System.Data.SqlClient does it (PRELOGIN without encryption, LOGIN7, SQLBatch, RPC sp_executesql,
' transaction manager requests), running every statement on the connection's SQLite database and answering
' with result sets, row counts or errors.
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

''' <summary>
''' Serves one client connection. Run reads each message, clears the shared reply buffer, dispatches
''' on the message type, then flushes the writer and sends the buffer back in packets. Every handler
''' writes its tokens into that one buffer and ends with a DONE token. The SQLite connection is
''' opened only in Login, so batches, RPCs and transaction requests rely on a login having come
''' first. The transaction flag and counter persist from one message to the next.
''' </summary>
Friend Class TdsSession
    Private ReadOnly client As TcpClient, ns As NetworkStream, dataDir As String
    Private db As SqliteConnection
    Private transactionId As Long, inTransaction As Boolean
    Private ReadOnly buf As New MemoryStream
    Private ReadOnly w As New BinaryWriter(buf, Encoding.Unicode)
    ' SQL_Latin1_General_CP1_CI_AS: LCID 1033, ignore case/kana/width, sort id 52 (code page 1252)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = GetAnsi()
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private Enum Kind
        Int4
        Int8
        Bit
        Flt
        Dec
        DateT
        NVar
        NVarMax
    End Enum

    Sub New(c As TcpClient, dir As String)
        client = c : ns = c.GetStream() : dataDir = dir
    End Sub

    Private Shared Function GetAnsi() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                buf.SetLength(0)
                Select Case type
                    Case 18 : PreLogin()
                    Case 16 : Login(msg)
                    Case 1
                        Dim hdr = BitConverter.ToInt32(msg, 0)
                        Execute(Encoding.Unicode.GetString(msg, hdr, msg.Length - hdr), Nothing, False)
                    Case 3 : Rpc(msg)
                    ' An attention request is acknowledged at once and cancels nothing, because
                    ' each request is answered in full before the next message is read; SQL Server
                    ' stops the running request instead.
                    Case 6 : Done(&HFD, &H20, 0)
                    Case 14 : TransactionRequest(msg)
                    Case Else : Done(&HFD, 0, 0)
                End Select
                w.Flush()
                Send(buf.ToArray())
            Loop
        Catch ex As Exception                                 ' connection closed or broken
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            ms.Write(ReadExact((h(2) * 256 + h(3)) - 8), 0, (h(2) * 256 + h(3)) - 8)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = ns.Read(b, got, n - got)
            If k <= 0 Then
                If got = 0 AndAlso n = 8 Then Return Nothing
                Throw New IOException("connection closed")
            End If
            got += k
        End While
        Return b
    End Function

    Private Sub Send(data As Byte())
        Const Size = 4096
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(Size - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255) : p(6) = id
            Array.Copy(data, pos, p, 8, n)
            ns.Write(p, 0, p.Length)
            pos += n : id = CByte((id + 1) And 255)
            If last Then Exit Do
        Loop
    End Sub

    ' ---------------------------------------------------------------- login
    Private Sub PreLogin()
        ' options VERSION, ENCRYPTION = NOT_SUP, INSTOPT, MARS = off
        Dim opts = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        ' Encryption is always refused, so the session stays unencrypted, while SQL Server can
        ' negotiate encryption at this step.
        Dim tokens = {0, 1, 2, 4}
        Dim offset = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            w.Write(CByte(tokens(i))) : WriteBE16(offset) : WriteBE16(opts(i).Length)
            offset += opts(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o In opts : w.Write(o) : Next
    End Sub

    Private Sub Login(m As Byte())
        ' No user name or password is read or checked, so any login succeeds, whereas SQL Server
        ' authenticates it.
        Dim packetSize = BitConverter.ToInt32(m, 8)
        Dim dbName = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        If dbName = "" Then dbName = "master"
        db = Program.OpenDb(dataDir, dbName)
        EnvChange(1, dbName, "master")
        ' collation
        w.Write(CByte(&HE3)) : w.Write(CUShort(1 + 1 + 5 + 1)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4}) : WriteB(prog) : w.Write(New Byte() {11, 0, 8, &H34})
        ' The requested packet size is confirmed to the client, but Send always splits replies at
        ' 4096 bytes, unlike SQL Server, which uses the negotiated size.
        EnvChange(4, packetSize.ToString(Inv), "4096")
        Done(&HFD, 0, 0)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(1 + 2 + (newValue.Length + oldValue.Length) * 2))
        w.Write(type) : WriteB(newValue) : WriteB(oldValue)
    End Sub

    ' ---------------------------------------------------------------- transactions
    ''' <summary>
    ''' SqlTransaction's begin, commit and rollback arrive as transaction manager requests: they run
    ''' BEGIN, COMMIT or ROLLBACK on the SQLite database and answer with the ENVCHANGE that carries the
    ''' transaction's 8-byte descriptor.
    ''' </summary>
    Private Sub TransactionRequest(m As Byte())
        Dim request = BitConverter.ToUInt16(m, BitConverter.ToInt32(m, 0))  ' after ALL_HEADERS
        ' Only begin, commit and rollback take effect; other requests, such as save points, change
        ' nothing and get a bare DONE, while SQL Server carries them out.
        Dim sql = If(request = 5, "BEGIN", If(request = 7, "COMMIT", If(request = 8, "ROLLBACK", "")))
        Try
            If sql <> "" AndAlso (request = 5) <> inTransaction Then
                Using cmd As New SqliteCommand(sql, db)
                    cmd.ExecuteNonQuery()
                End Using
                inTransaction = (request = 5)
            End If
        Catch ex As Exception
            WriteError(ex.Message)
            Done(&HFD, 2, 0)
            Return
        End Try
        If sql <> "" Then
            If request = 5 Then transactionId += 1
            Dim id = BitConverter.GetBytes(transactionId)
            w.Write(CByte(&HE3)) : w.Write(CUShort(1 + 1 + 8 + 1)) : w.Write(CByte(If(request = 5, 8, request + 2)))
            If request = 5 Then w.Write(CByte(8)) : w.Write(id) : w.Write(CByte(0)) Else w.Write(CByte(0)) : w.Write(CByte(8)) : w.Write(id)
        End If
        Done(&HFD, 0, 0)
    End Sub

    ' ---------------------------------------------------------------- RPC
    Private Sub Rpc(m As Byte())
        Dim r As New BinaryReader(New MemoryStream(m))
        r.ReadBytes(r.ReadInt32() - 4)                        ' ALL_HEADERS
        Dim nameLen = r.ReadUInt16(), proc As String
        If nameLen = &HFFFF Then
            proc = If(r.ReadUInt16() = 10, "sp_executesql", "")
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
        End If
        r.ReadUInt16()                                        ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.BaseStream.Position < m.Length
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()                                  ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch ex As NotSupportedException
            WriteError(ex.Message)
            Done(&HFE, 2, 0)
            Return
        End Try
        If proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso values.Count > 0 Then
            Execute(CStr(values(0).Value), values.Skip(2).ToList(), True)
        Else                                                  ' other procedures: accepted, nothing done
            ' SQL Server would run the named procedure or report it missing; here the call only
            ' returns status 0.
            w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, 0, 0)
        End If
    End Sub

    ''' <summary>Reads TYPE_INFO and the value of one RPC parameter; NULL is Nothing.</summary>
    Private Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F                 ' INTN BITN FLTN MONEYN DATETIMN
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return Nothing
                Select Case t
                    Case &H26 : Return If(n = 1, CLng(r.ReadByte()), If(n = 2, CLng(r.ReadInt16()), If(n = 4, CLng(r.ReadInt32()), r.ReadInt64())))
                    Case &H68 : Return If(r.ReadByte() <> 0, 1L, 0L)
                    Case &H6D : Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6E
                        If n = 4 Then Return r.ReadInt32() / 10000.0
                        Dim hi As Long = r.ReadInt32()
                        Return CDbl(CDec((hi << 32) Or r.ReadUInt32()) / 10000D)
                    Case Else
                        Dim d As DateTime
                        If n = 4 Then
                            d = BaseDate.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                        Else
                            d = BaseDate.AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() * 10 / 3.0))
                        End If
                        Return d.ToString(TSqlTranslator.DateFormat, Inv)
                End Select
            Case &H6A, &H6C                                   ' DECIMALN NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale = r.ReadByte(), n = r.ReadByte()
                If n = 0 Then Return Nothing
                Dim positive = r.ReadByte() = 1
                ' Decimal and money parameters become Double, so values beyond about 15
                ' significant digits lose precision, unlike the exact decimals of SQL Server.
                Dim mag = r.ReadBytes(n - 1), v As Double = 0
                For i = mag.Length - 1 To 0 Step -1 : v = v * 256 + mag(i) : Next
                Return If(positive, 1, -1) * v / Math.Pow(10, scale)
            Case &HE7, &HA7, &HAF, &HEF                       ' NVARCHAR VARCHAR CHAR NCHAR
                Dim maxLen = r.ReadUInt16()
                r.ReadBytes(5)
                Dim enc = If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Ansi)
                If maxLen = &HFFFF Then Return ReadPlp(r, enc)
                Dim n = r.ReadUInt16()
                Return If(n = &HFFFF, Nothing, enc.GetString(r.ReadBytes(n)))
            Case &H23, &H63                                   ' TEXT NTEXT
                r.ReadInt32() : r.ReadBytes(5)
                Dim n = r.ReadInt32()
                Return If(n = -1, Nothing, If(t = &H63, Encoding.Unicode, Ansi).GetString(r.ReadBytes(n)))
        End Select
        ' Binary, GUID and the newer date and time parameter types end up here as an error,
        ' whereas SQL Server accepts them.
        Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported by the SQL Server stand-in")
    End Function

    Private Shared Function ReadPlp(r As BinaryReader, enc As Encoding) As String
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
        Return enc.GetString(ms.ToArray())
    End Function

    ' ---------------------------------------------------------------- execution
    ''' <summary>Translates and runs a batch; writes a result set or a row count per statement, then the final DONE.</summary>
    Private Sub Execute(sql As String, prms As List(Of KeyValuePair(Of String, Object)), inProc As Boolean)
        Dim doneTok As Byte = If(inProc, &HFF, &HFD), failed = False
        Dim st = sql, mark = 0L
        Try
            For Each st In Program.SplitStatements(TSqlTranslator.Translate(sql))
                w.Flush() : mark = buf.Length
                RunStatement(st, prms, doneTok)
            Next
        Catch ex As Exception
            w.Flush() : buf.SetLength(mark) : buf.Position = mark  ' drop a half-written result set
            WriteError(Regex.Replace(ex.Message, "\s+", " ") & " [statement: " & st.Trim() & "]")
            failed = True
        End Try
        If inProc Then
            w.Write(CByte(&H79)) : w.Write(If(failed, -6, 0))
            Done(&HFE, If(failed, 2, 0), 0)
        Else
            Done(&HFD, If(failed, 2, 0), 0)
        End If
    End Sub

    Private Shared ReadOnly fActive As FieldInfo = GetType(SqliteDataReader).GetField("_activeStatement", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Sub RunStatement(st As String, prms As List(Of KeyValuePair(Of String, Object)), doneTok As Byte)
        Using cmd As New SqliteCommand(st, db)
            If prms IsNot Nothing Then
                For Each m As Match In Regex.Matches(st, "@[A-Za-z_][\w@#$]*")
                    If cmd.Parameters.Contains(m.Value) Then Continue For
                    Dim p = prms.FindIndex(Function(kv) String.Equals(kv.Key, m.Value, StringComparison.OrdinalIgnoreCase))
                    If p >= 0 Then cmd.Parameters.Add(New SqliteParameter(m.Value, If(prms(p).Value, DBNull.Value)))
                Next
            End If
            Using rdr = cmd.ExecuteReader()
                If rdr.FieldCount = 0 Then
                    Done(doneTok, &H11, Math.Max(0, rdr.RecordsAffected))
                    Return
                End If
                ' raw SQLite values and declared types, read from the statement handle itself
                Dim stmt = fActive.GetValue(rdr)
                Dim hObj = stmt.GetType().GetField("_sqlite_stmt", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(stmt)
                Dim h = CType(GetType(CriticalHandle).GetField("handle", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(hObj), IntPtr)
                Dim nCols = rdr.FieldCount
                Dim names(nCols - 1) As String, decl(nCols - 1) As String
                For i = 0 To nCols - 1
                    names(i) = rdr.GetName(i)
                    Dim p = sqlite3_column_decltype(h, i)
                    decl(i) = If(p = IntPtr.Zero, "", Marshal.PtrToStringAnsi(p).ToLowerInvariant())
                    If decl(i) = "" AndAlso Regex.IsMatch(names(i), "[()*+\-/',.=<>|]") Then names(i) = ""  ' unnamed expression
                Next
                Dim rows As New List(Of Object())
                While rdr.Read()
                    Dim row(nCols - 1) As Object
                    For i = 0 To nCols - 1
                        Select Case sqlite3_column_type(h, i)
                            Case 1 : row(i) = sqlite3_column_int64(h, i)
                            Case 2 : row(i) = sqlite3_column_double(h, i)
                            Case 3, 4 : row(i) = Marshal.PtrToStringUni(sqlite3_column_text16(h, i), sqlite3_column_bytes16(h, i) \ 2)
                            Case Else : row(i) = Nothing
                        End Select
                    Next
                    rows.Add(row)
                End While
                WriteResultSet(names, decl, rows)
                Done(doneTok, &H11, rows.Count)
            End Using
        End Using
    End Sub

    ' ---------------------------------------------------------------- result sets
    Private Sub WriteResultSet(names As String(), decl As String(), rows As List(Of Object()))
        Dim n = names.Length
        Dim kinds(n - 1) As Kind, scales(n - 1) As Integer
        For i = 0 To n - 1
            kinds(i) = ColumnKind(decl(i), rows, i, scales(i))
        Next
        w.Write(CByte(&H81)) : w.Write(CUShort(n))
        For i = 0 To n - 1
            w.Write(0) : w.Write(CUShort(1))                 ' user type, flags: nullable
            Select Case kinds(i)
                Case Kind.Int4 : w.Write(New Byte() {&H26, 4})
                Case Kind.Int8 : w.Write(New Byte() {&H26, 8})
                Case Kind.Bit : w.Write(New Byte() {&H68, 1})
                Case Kind.Flt : w.Write(New Byte() {&H6D, 8})
                Case Kind.Dec : w.Write(New Byte() {&H6A, 17, 38, CByte(scales(i))})
                Case Kind.DateT : w.Write(New Byte() {&H6F, 8})
                Case Kind.NVar : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
                Case Kind.NVarMax : w.Write(CByte(&HE7)) : w.Write(CUShort(&HFFFF)) : w.Write(Collation)
            End Select
            WriteB(If(names(i).Length > 128, names(i).Substring(0, 128), names(i)))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                WriteValue(kinds(i), scales(i), row(i))
            Next
        Next
    End Sub

    Private Shared ReadOnly DateText As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d{1,7})?$")

    ''' <summary>Wire type of a column: from its declared type when known, else from the values of the rows.</summary>
    Private Shared Function ColumnKind(d As String, rows As List(Of Object()), i As Integer, ByRef scale As Integer) As Kind
        Dim vals = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing).ToList()
        Dim longText = vals.Any(Function(v) TypeOf v Is String AndAlso CStr(v).Length > 4000)
        scale = 4
        If d.Contains("int") Then
            Return If(d.StartsWith("bigint") OrElse vals.Any(Function(v) TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)), Kind.Int8, Kind.Int4)
        ElseIf d.StartsWith("bit") OrElse d = "boolean" Then
            Return Kind.Bit
        ElseIf d.Contains("money") Then
            ' Money columns are sent as DECIMAL with scale 4, not as the MONEY type that SQL
            ' Server sends.
            Return Kind.Dec
        ElseIf d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then
            Dim m = Regex.Match(d, "\(\s*\d+\s*(,\s*(\d+))?")
            If m.Success Then scale = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
            Return Kind.Dec
        ElseIf d.Contains("float") OrElse d.Contains("real") OrElse d.Contains("double") Then
            Return Kind.Flt
        ElseIf d.Contains("date") OrElse d.Contains("time") Then
            Return Kind.DateT
        ElseIf d.Contains("char") OrElse d.Contains("text") OrElse d.Contains("clob") Then
            Return If(longText, Kind.NVarMax, Kind.NVar)
        End If
        ' no declared type: look at the values
        If vals.Count = 0 Then Return Kind.NVar
        If vals.All(Function(v) TypeOf v Is Long) Then
            Return If(vals.All(Function(v) CLng(v) <= Integer.MaxValue AndAlso CLng(v) >= Integer.MinValue), Kind.Int4, Kind.Int8)
        End If
        If vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return Kind.Flt
        If vals.Any(Function(v) TypeOf v Is String AndAlso DateText.IsMatch(CStr(v))) AndAlso
           vals.All(Function(v) Not TypeOf v Is String OrElse CStr(v) = "" OrElse DateText.IsMatch(CStr(v))) Then Return Kind.DateT
        Return If(longText, Kind.NVarMax, Kind.NVar)
    End Function

    Private Sub WriteValue(k As Kind, scale As Integer, v As Object)
        If k = Kind.DateT AndAlso v IsNot Nothing Then v = ToDate(v)
        If v Is Nothing Then
            Select Case k
                Case Kind.NVar : w.Write(CUShort(&HFFFF))
                Case Kind.NVarMax : w.Write(&HFFFFFFFFFFFFFFFFUL)
                Case Else : w.Write(CByte(0))
            End Select
            Return
        End If
        Select Case k
            Case Kind.Int4 : w.Write(CByte(4)) : w.Write(CInt(ToNumber(v)))
            Case Kind.Int8 : w.Write(CByte(8)) : w.Write(CLng(ToNumber(v)))
            Case Kind.Bit : w.Write(CByte(1)) : w.Write(CByte(If(ToNumber(v) <> 0, 1, 0)))
            Case Kind.Flt : w.Write(CByte(8)) : w.Write(ToNumber(v))
            Case Kind.Dec
                Dim d As Decimal
                If TypeOf v Is Long Then
                    d = CLng(v)
                ElseIf TypeOf v Is Double Then
                    d = CDec(CDbl(v))
                ElseIf Not Decimal.TryParse(CStr(v), NumberStyles.Float, Inv, d) Then
                    d = 0
                End If
                Dim bits = Decimal.GetBits(Decimal.Truncate(Decimal.Round(Math.Abs(d), scale) * CDec(Math.Pow(10, scale))))
                w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            Case Kind.DateT
                Dim d = CDate(v)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000000.0 * 300))
                Dim days = (d.Date - BaseDate).Days
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case Else
                Dim s = If(TypeOf v Is Double, CDbl(v).ToString("R", Inv), Convert.ToString(v, Inv))
                If k = Kind.NVar Then
                    w.Write(CUShort(s.Length * 2)) : w.Write(s.ToCharArray())
                Else
                    w.Write(CULng(s.Length * 2)) : w.Write(s.Length * 2) : w.Write(s.ToCharArray()) : w.Write(0)
                End If
        End Select
    End Sub

    Private Shared Function ToNumber(v As Object) As Double
        If TypeOf v Is String Then
            Dim d As Double
            If Double.TryParse(CStr(v), NumberStyles.Float, Inv, d) Then Return d
            Dim s = CStr(v).Trim().ToLowerInvariant()
            Return If(s = "true" OrElse s = "y", 1, 0)
        End If
        Return CDbl(v)
    End Function

    ''' <summary>A stored value as a date (SQL Server range), or Nothing when it is not one.</summary>
    Private Shared Function ToDate(v As Object) As Object
        Dim d As DateTime
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s = "" Then Return BaseDate
            If Not DateTime.TryParseExact(s, {TSqlTranslator.DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-M-d H:m:s", "yyyy-M-d H:m:s.FFF"}, Inv, DateTimeStyles.None, d) AndAlso
               Not DateTime.TryParse(s, Inv, DateTimeStyles.None, d) AndAlso Not DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return Nothing
        Else
            d = BaseDate.AddDays(CDbl(v))
        End If
        ' Earlier dates are raised to the lowest datetime value, where SQL Server would reject a
        ' datetime out of range.
        If d.Year < 1753 Then d = New DateTime(1753, 1, 1)
        Return d
    End Function

    ' ---------------------------------------------------------------- tokens
    Private Sub WriteError(msg As String)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + 1 + 4))
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(msg.Length)) : w.Write(msg.ToCharArray()) : w.Write(CByte(0)) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    Private Sub Done(token As Byte, status As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
    End Sub

    Private Sub WriteB(s As String)
        w.Write(CByte(s.Length)) : w.Write(s.ToCharArray())
    End Sub

    Private Sub WriteBE16(v As Integer)
        w.Write(CByte(v >> 8)) : w.Write(CByte(v And 255))
    End Sub

    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_type(stmt As IntPtr, i As Integer) As Integer
    End Function
    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_int64(stmt As IntPtr, i As Integer) As Long
    End Function
    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_double(stmt As IntPtr, i As Integer) As Double
    End Function
    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_text16(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_bytes16(stmt As IntPtr, i As Integer) As Integer
    End Function
    <DllImport("sqlite3", CallingConvention:=CallingConvention.Cdecl)> Private Shared Function sqlite3_column_decltype(stmt As IntPtr, i As Integer) As IntPtr
    End Function
End Class
