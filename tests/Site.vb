Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' One counter and its head office for a test: new POS and HQ databases (from src/Database/POS.sql
''' and stubs/HeadOffice/HQ.sql) on the SQL Server stand-in, which runs once for the whole test run,
''' a head-office stand-in of its own on a free loopback port (sysSetting points at it), and a new
''' working folder holding ConnStr.Dat, made the current directory as the program expects.
''' </summary>
Public NotInheritable Class Site
    Implements IDisposable

    ''' <summary>
    ''' Serializes the one-time server start and the increment of Made, so concurrent Sites never
    ''' share a database number and only the first Site starts the server.
    ''' </summary>
    Private Shared ReadOnly Gate As New Object
    ''' <summary>
    ''' Zero means the shared SQL server process has not been started; once set, every Site's
    ''' connection strings use this port.
    ''' </summary>
    Private Shared SqlPort As Integer
    ''' <summary>
    ''' The folder the shared server serves, and the folder each Load writes its new database into.
    ''' </summary>
    Private Shared DataFolder As String
    ''' <summary>
    ''' Counts the Sites made in this process; the value after the increment names the pair, so the
    ''' third Site gets pos3 and hq3.
    ''' </summary>
    Private Shared Made As Integer

    ''' <summary>
    ''' Field initializers run before the constructor body, so Root is already set when Load and
    ''' Launch resolve scripts and executables under it.
    ''' </summary>
    Public ReadOnly Root As String = FindRoot()
    Public ReadOnly Pos As String
    Public ReadOnly Hq As String
    Public ReadOnly Folder As String
    Public ReadOnly HqPort As Integer
    Private ReadOnly HeadOffice As Process

    ''' <summary>
    ''' compatibleVersion is passed unchanged as the head-office process's third argument.
    ''' </summary>
    Public Sub New(Optional ByVal compatibleVersion As String = "2014.2 Build 0007")
        Dim n As Integer
        SyncLock Gate
            If SqlPort = 0 Then StartSqlServer()
            Made += 1
            ' n is copied inside the lock; reading Made after leaving the lock could give two
            ' Sites the same number.
            n = Made
        End SyncLock
        ' Each script is loaded by a separate short-lived process against DataFolder, and Load
        ' throws on failure, so a Site never reaches the head-office start with a half-built
        ' database.
        Load("pos" & n, Path.Combine(Root, "src", "Database", "POS.sql"))
        Load("hq" & n, Path.Combine(Root, "stubs", "HeadOffice", "HQ.sql"))
        Pos = ConnectionTo("pos" & n)
        Hq = ConnectionTo("hq" & n)

        HqPort = FreePort()
        ' Arguments are the port, the HQ connection string and the version; the last two are
        ' quoted because they contain spaces and semicolons.
        HeadOffice = Launch(Path.Combine(Root, "stubs", "HeadOffice", "bin", "Debug", "net48", "HeadOfficeStandIn.exe"), _
                            HqPort & " """ & Hq & """ """ & compatibleVersion & """")
        ' The POS is pointed at the port only once something accepts connections on it, so a
        ' program started right after the constructor never finds nothing listening.
        WaitForPort(HqPort)
        ' Every sysSetting row gets the same loopback host and port for both download and upload;
        ' the port goes in as text.
        Execute(Pos, "Update sysSetting Set DownHost = @p0, UpHost = @p0, DownPort = @p1, UpPort = @p1", "127.0.0.1", HqPort.ToString)

        ' A new folder per Site keeps each Site's ConnStr.Dat separate.
        Folder = Path.Combine(Path.GetTempPath(), "zenrotro-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Path.Combine(Folder, "ConnStr.Dat"), Pos)
        ' The current directory is process-wide, so the most recently made Site decides which
        ' ConnStr.Dat the program reads.
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Runs a statement with its values as @p0, @p1, … parameters.</summary>
    Public Shared Sub Execute(ByVal connection As String, ByVal sql As String, ByVal ParamArray values As Object())
        ' Each call opens and closes its own connection; the parameters are bound before the
        ' connection opens.
        Using conn As New SqlConnection(connection), cmd As New SqlCommand(sql, conn)
            AddValues(cmd, values)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a query with its values as @p0, @p1, … parameters.</summary>
    Public Shared Function Query(ByVal connection As String, ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
        Dim result As New DataTable
        ' The adapter opens and closes the connection itself during Fill; a query with no rows
        ' still returns a table with its columns.
        Using da As New SqlDataAdapter(sql, connection)
            AddValues(da.SelectCommand, values)
            da.Fill(result)
        End Using
        Return result
    End Function

    ''' <summary>Starts the program as it starts: the default frmMain, loaded, then hidden to the tray.</summary>
    Public Function StartProgram() As ZenroTro.frmMain
        ' Ui.Run runs the block on the shared UI thread, so the form belongs to that thread;
        ' CloseMainForm first makes MainForm build and load a fresh frmMain, and Pump lets posted
        ' events run before the form is returned.
        Dim form As ZenroTro.frmMain = Nothing
        Ui.Run(Sub()
                   Ui.CloseMainForm()
                   form = Ui.MainForm()
                   form.Show()
                   Ui.Pump()
               End Sub)
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' Kill exceptions, such as for an already exited process, are ignored; the shared SQL
            ' server is killed only when the domain unloads.
            HeadOffice.Kill()
        Catch
        End Try
    End Sub

    Private Shared Sub AddValues(ByVal cmd As SqlCommand, ByVal values As Object())
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
    End Sub

    Private Shared Function ConnectionTo(ByVal database As String) As String
        ' Every database is on the one shared server; only the catalog name differs.
        Return "Data Source=127.0.0.1," & SqlPort & ";Initial Catalog=" & database & ";User ID=sa;Password=sa"
    End Function

    Private Sub StartSqlServer()
        DataFolder = Path.Combine(Path.GetTempPath(), "zenrotro-data-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataFolder)
        SqlPort = FreePort()
        Dim server As Process = Launch(SqlServerExe(), "serve " & SqlPort & " """ & DataFolder & """")
        ' Runs once, because StartSqlServer is called only while SqlPort is zero.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                            Try
                                                                server.Kill()
                                                            Catch
                                                            End Try
                                                        End Sub
        WaitForPort(SqlPort)
    End Sub

    Private Sub Load(ByVal database As String, ByVal script As String)
        ' Passing False leaves standard output redirected but undrained, so it can be read after
        ' exit for the error text.
        Dim p As Process = Launch(SqlServerExe(), "load """ & DataFolder & """ " & database & " """ & script & """", False)
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New InvalidOperationException("Loading " & script & " failed: " & p.StandardOutput.ReadToEnd())
    End Sub

    Private Function SqlServerExe() As String
        Return Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServerStandIn.exe")
    End Function

    ''' <summary>Starts a stand-in; a server's output is drained and dropped, a load's is kept for its error.</summary>
    Private Shared Function Launch(ByVal exe As String, ByVal arguments As String, Optional ByVal server As Boolean = True) As Process
        ' The executable path is quoted inside the mono command line, ahead of the arguments.
        Dim info As New ProcessStartInfo("mono", """" & exe & """ " & arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = server
        Dim p As Process = Process.Start(info)
        ' A server's output is read asynchronously and dropped, so the server never stalls on a
        ' full pipe.
        If server Then
            p.BeginOutputReadLine()
            p.BeginErrorReadLine()
        End If
        Return p
    End Function

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free loopback port; the listener is stopped so the process
        ' being launched can bind it.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Private Shared Sub WaitForPort(ByVal port As Integer)
        ' 200 attempts with a 50 ms pause each give about ten seconds before the TimeoutException.
        For i As Integer = 1 To 200
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch
                Threading.Thread.Sleep(50)
            End Try
        Next
        Throw New TimeoutException("Nothing listens on port " & port)
    End Sub

    Private Shared Function FindRoot() As String
        ' CodeBase is a URI; LocalPath turns it into the test assembly's file path, and
        ' GetDirectoryName gives its folder.
        Dim folder As String = Path.GetDirectoryName(New Uri(GetType(Site).Assembly.CodeBase).LocalPath)
        ' Walks up one folder at a time until the folder holding ZenroTro.slnx is found.
        Do Until File.Exists(Path.Combine(folder, "ZenroTro.slnx"))
            folder = Path.GetDirectoryName(folder)
        Loop
        Return folder
    End Function
End Class
