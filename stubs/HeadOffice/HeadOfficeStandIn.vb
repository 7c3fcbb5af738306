' Head-office server stand-in for the SmartPosSocketService that ZenroTro talks to, written for this
' project; it is NOT the real server. It serves POST /bin on http://127.0.0.1:<port>/ in the wire
' format of the RemObjects client stand-in (stubs/RemObjects, WireFormat) and keeps its data in the HQ
' database (schema: HQ.sql beside this file), reached with System.Data.SqlClient.
'   mono HeadOfficeStandIn.exe <port> "<connection string to the HQ database>" [compatibleVersion]
' Methods: LicenseType (always an evaluation licence), ServerSocketVersion,
' ClientSocketCompatibleVersion, GetData (logical table = HQ table of that name, where-expression →
' parameterised WHERE), ExecuteCommand (Insert_X / Delete_X on table X; other names accepted, 0),
' SQLExecuteCommand and SQLGetData (the SQL text runs as it is).
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text
Imports RemObjects.SDK
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema

Module Program
    Private ConnStr As String
    Private CompatibleVersion As String = "2014.2 Build 0007"
    Private Const ServerVersion As String = "2014.2 Build 0007"
    Private Const LicenceText As String = "EVALUATION"

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono HeadOfficeStandIn.exe <port> ""<HQ connection string>"" [compatibleVersion]")
            Return 2
        End If
        Dim port As Integer = Integer.Parse(args(0))
        ConnStr = args(1)
        If args.Length > 2 Then CompatibleVersion = args(2)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("HeadOfficeStandIn listening on http://127.0.0.1:" & port & "/bin")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.Error.WriteLine("request failed: " & ex.ToString())
            End Try
        Loop
    End Function

    Private Sub Handle(ctx As HttpListenerContext)
        Dim status As Integer = 200
        Dim body As Byte()
        If ctx.Request.HttpMethod <> "POST" OrElse Not ctx.Request.Url.AbsolutePath.TrimEnd("/"c).Equals("/bin", StringComparison.OrdinalIgnoreCase) Then
            status = 404 : body = Encoding.UTF8.GetBytes("Only POST /bin is served.")
        Else
            Try
                Dim req As New BinMessage()
                Dim input As New MemoryStream()
                ctx.Request.InputStream.CopyTo(input)
                input.Position = 0
                req.ReadFromStream(input)
                Dim answer As New BinMessage()
                answer.InitializeRequestMessage(Nothing, req.LibraryName, req.InterfaceName, req.MessageName)
                answer.Write("Result", Invoke(req))
                Dim ms As New MemoryStream()
                answer.WriteToStream(ms)
                body = ms.ToArray()
            Catch ex As Exception
                Console.Error.WriteLine("error: " & ex.GetType().Name & ": " & ex.Message)
                status = 500 : body = Encoding.UTF8.GetBytes(ex.GetType().Name & ": " & ex.Message)
            End Try
        End If
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = If(status = 200, "application/octet-stream", "text/plain; charset=utf-8")
        ctx.Response.ContentLength64 = body.Length
        ctx.Response.OutputStream.Write(body, 0, body.Length)
        ctx.Response.OutputStream.Close()
        ctx.Response.Close()
    End Sub

    Private Function Invoke(m As Message) As Object
        Select Case m.MessageName
            Case "LicenseType" : Return LicenceText
            Case "ServerSocketVersion" : Return ServerVersion
            Case "ClientSocketCompatibleVersion" : Return CompatibleVersion
            Case "GetData" : Return GetData(CType(m.Read("aTableNameArray"), Object()), CType(m.Read("aTableRequestInfoArray"), Object()))
            Case "ExecuteCommand"
                Dim p As Object = If(m.Has("aParameterArray"), m.Read("aParameterArray"), Nothing)
                Return ExecuteCommand(m.ReadAnsiString("aCommandName"), TryCast(p, IList(Of KeyValuePair(Of String, Object))))
            Case "SQLExecuteCommand" : Return SQLExecuteCommand(m.ReadAnsiString("aSQLText"))
            Case "SQLGetData" : Return SQLGetData(m.ReadAnsiString("aSQLText"), m.ReadInt32("aMaxRecords"))
            Case Else
                Throw New NotSupportedException("Unknown method '" & m.MessageName & "'.")
        End Select
    End Function

    Private Function Open() As SqlConnection
        Dim c As New SqlConnection(ConnStr)
        c.Open()
        Return c
    End Function

    Private Function Q(name As String) As String
        Return "[" & name.Trim().Replace("]", "]]") & "]"
    End Function

    ' ---- GetData ----
    Private Function GetData(names As Object(), wheres As Object()) As Types.Binary
        Dim tables As New List(Of DataTable)
        Using conn = Open()
            For i As Integer = 0 To names.Length - 1
                Dim name As String = CStr(names(i))
                Using cmd As New SqlCommand("", conn)
                    Dim sql As String = "SELECT * FROM " & Q(name)
                    Dim w As WhereExpression = If(wheres IsNot Nothing AndAlso i < wheres.Length, TryCast(wheres(i), WhereExpression), Nothing)
                    If w IsNot Nothing Then sql &= " WHERE " & WhereToSql(w, cmd)
                    cmd.CommandText = sql
                    Dim dt As New DataTable(name)
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dt)
                    End Using
                    tables.Add(dt)
                End Using
            Next
        End Using
        Return New Types.Binary(WireFormat.TablesToBytes(tables))
    End Function

    Private Function WhereToSql(e As WhereExpression, cmd As SqlCommand) As String
        If TypeOf e Is BinaryExpression Then
            Dim b As BinaryExpression = CType(e, BinaryExpression)
            Dim op As String
            Select Case b.Operator
                Case BinaryOperator.And : op = "AND"
                Case BinaryOperator.Or : op = "OR"
                Case BinaryOperator.Equal : op = "="
                Case BinaryOperator.NotEqual : op = "<>"
                Case BinaryOperator.Greater : op = ">"
                Case BinaryOperator.GreaterOrEqual : op = ">="
                Case BinaryOperator.LessOrEqual : op = "<="
                Case Else : Throw New NotSupportedException("Operator " & b.Operator.ToString())
            End Select
            Return "(" & WhereToSql(b.Left, cmd) & " " & op & " " & WhereToSql(b.Right, cmd) & ")"
        ElseIf TypeOf e Is FieldExpression Then
            Return Q(CType(e, FieldExpression).FieldName)
        Else
            Dim c As ConstantExpression = CType(e, ConstantExpression)
            Dim p As New SqlParameter("@w" & cmd.Parameters.Count, DBNull.Value)
            Dim v As Object = c.Value
            Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case c.DataType
                Case DataType.DateTime, DataType.dtDateTime
                    p.SqlDbType = SqlDbType.DateTime
                    If Not isNull Then
                        Dim d As DateTime = CDate(v)
                        If d < New DateTime(1753, 1, 1) Then d = New DateTime(1753, 1, 1)
                        p.Value = d
                    End If
                Case DataType.Integer
                    p.SqlDbType = SqlDbType.Int
                    If Not isNull Then p.Value = CInt(v)
                Case Else
                    p.SqlDbType = SqlDbType.NVarChar
                    If Not isNull Then p.Value = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            End Select
            If p.SqlDbType = SqlDbType.NVarChar Then p.Size = Math.Max(1, If(isNull, 1, CStr(p.Value).Length))
            cmd.Parameters.Add(p)
            Return p.ParameterName
        End If
    End Function

    ' ---- ExecuteCommand ----
    Private Function ExecuteCommand(name As String, params As IList(Of KeyValuePair(Of String, Object))) As Integer
        If params Is Nothing Then params = New List(Of KeyValuePair(Of String, Object))
        Dim isInsert As Boolean = name.StartsWith("Insert_", StringComparison.OrdinalIgnoreCase)
        Dim isDelete As Boolean = name.StartsWith("Delete_", StringComparison.OrdinalIgnoreCase)
        If Not isInsert AndAlso Not isDelete Then
            Console.WriteLine("command '" & name & "' accepted without effect")
            Return 0
        End If
        Dim table As String = name.Substring(7)
        Using conn = Open()
            ' Columns of table X and their types.
            Dim cols As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)
            Dim colNames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqlCommand("SELECT * FROM " & Q(table) & " WHERE 1 = 0", conn)
                Using r = cmd.ExecuteReader()
                    For i As Integer = 0 To r.FieldCount - 1
                        cols(r.GetName(i)) = r.GetFieldType(i)
                        colNames(r.GetName(i)) = r.GetName(i)
                    Next
                End Using
            End Using
            Using cmd As New SqlCommand("", conn)
                Dim names As New List(Of String), conds As New List(Of String)
                For Each p In params
                    Dim key As String = If(p.Key, "")
                    If Not cols.ContainsKey(key) OrElse names.Contains(colNames(key), StringComparer.OrdinalIgnoreCase) Then Continue For
                    Dim v As Object = If(p.Value, DBNull.Value)
                    Try
                        v = WireFormat.ConvertTo(v, cols(key))
                    Catch
                        ' Keep the value as sent; the database converts or refuses it.
                    End Try
                    names.Add(colNames(key))
                    If isDelete AndAlso TypeOf v Is DBNull Then
                        conds.Add(Q(colNames(key)) & " IS NULL")
                    Else
                        Dim pn As String = "@p" & cmd.Parameters.Count
                        cmd.Parameters.AddWithValue(pn, v)
                        conds.Add(Q(colNames(key)) & " = " & pn)
                    End If
                Next
                If isInsert Then
                    If names.Count = 0 Then Return 0
                    cmd.CommandText = "INSERT INTO " & Q(table) & " (" & String.Join(", ", names.Select(Function(n) Q(n))) &
                        ") VALUES (" & String.Join(", ", cmd.Parameters.Cast(Of SqlParameter)().Select(Function(p) p.ParameterName)) & ")"
                Else
                    If params.Count > 0 AndAlso conds.Count = 0 Then Return 0
                    cmd.CommandText = "DELETE FROM " & Q(table) & If(conds.Count > 0, " WHERE " & String.Join(" AND ", conds), "")
                End If
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ' ---- SQL texts ----
    Private Function SQLExecuteCommand(sql As String) As Integer
        Using conn = Open()
            Using cmd As New SqlCommand(sql, conn)
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Private Function SQLGetData(sql As String, maxRecords As Integer) As Types.Binary
        Dim dt As New DataTable("SQLResult")
        Using conn = Open()
            Using da As New SqlDataAdapter(sql, conn)
                If maxRecords > 0 Then da.Fill(0, maxRecords, dt) Else da.Fill(dt)
            End Using
        End Using
        Return New Types.Binary(WireFormat.TablesToBytes({dt}))
    End Function
End Module
