' SQL Server stand-in (not the real product). SQL Server cannot be had here, so this console program plays it:
'   serve <port> <dataDir>                      speaks TDS 7.4 to System.Data.SqlClient on 127.0.0.1:<port>
'   load <dataDir> <database> <script.sql>      runs a T-SQL script (batches split on GO lines) into a database
' Each database is the SQLite file <dataDir>/<database name in lower case>.db; T-SQL goes through TSqlTranslator.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

Module Program
    Function Main(args As String()) As Integer
        If args.Length = 3 AndAlso args(0) = "serve" Then
            Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
            listener.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(1))
            Do
                Dim client = listener.AcceptTcpClient()
                Dim t As New Thread(Sub() Call New TdsSession(client, args(2)).Run())
                t.IsBackground = True
                t.Start()
            Loop
        ElseIf args.Length = 4 AndAlso args(0) = "load" Then
            Return Load(args(1), args(2), args(3))
        End If
        Console.Error.WriteLine("usage: SqlServerStandIn serve <port> <dataDir> | load <dataDir> <database> <script.sql>")
        Return 2
    End Function

    Function Load(dataDir As String, database As String, script As String) As Integer
        Using conn = OpenDb(dataDir, database)
            Dim batches = Regex.Split(File.ReadAllText(script), "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each batch In batches
                If batch.Trim() = "" Then Continue For
                Try
                    For Each st In SplitStatements(TSqlTranslator.Translate(batch))
                        Using cmd As New SqliteCommand(st, conn)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Catch ex As Exception
                    Console.Error.WriteLine("error: " & ex.Message & vbLf & "in batch:" & vbLf & batch)
                    Return 1
                End Try
            Next
        End Using
        Return 0
    End Function

    ''' <summary>Opens (creating when missing) the SQLite file of a database.</summary>
    Function OpenDb(dataDir As String, database As String) As SqliteConnection
        Directory.CreateDirectory(dataDir)
        Dim conn As New SqliteConnection("Data Source=" & Path.Combine(dataDir, database.ToLowerInvariant() & ".db") & ";Version=3")
        conn.Open()
        Using cmd As New SqliteCommand("PRAGMA busy_timeout=30000", conn)
            cmd.ExecuteNonQuery()
        End Using
        Return conn
    End Function

    ''' <summary>Splits SQLite text on ";" outside quotes, brackets and comments; drops empty statements.</summary>
    Function SplitStatements(sql As String) As List(Of String)
        Dim list As New List(Of String), start = 0, i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = """"c OrElse c = "`"c OrElse c = "["c Then
                Dim close = If(c = "["c, "]"c, c)
                i = sql.IndexOf(close, i + 1)
                If i < 0 Then i = sql.Length
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                i = sql.IndexOf(vbLf, i)
                If i < 0 Then i = sql.Length
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                i = sql.IndexOf("*/", i + 2)
                i = If(i < 0, sql.Length, i + 1)
            ElseIf c = ";"c Then
                list.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
            i += 1
        End While
        If start < sql.Length Then list.Add(sql.Substring(start))
        Return list.Where(Function(s) Regex.Replace(s, "--[^\n]*|/\*.*?\*/", "", RegexOptions.Singleline).Trim() <> "").ToList()
    End Function
End Module
