Imports System.IO

''' <summary>
''' Builds the argument string for the external updater and checks this client's version against the
''' server and the database.
''' </summary>
Public Class SmartUpdaterInfo
    Private Shared FInstance As SmartUpdaterInfo

    ''' <summary>
    ''' Key names used in the argument string built by getProgramCommand.
    ''' </summary>
    Public Const ParamProgramName As String = "ProgramName"
    Public Const ParamProgramVersion As String = "ProgramVersion"
    Public Const ParamProgramBuildNo As String = "ProgramBuild"
    Public Const ParamProgramPath As String = "ProgramPath"

    ''' <summary>
    ''' OpenSmartUpdater starts the updater only from this fixed path.
    ''' </summary>
    Public Const SmartUpdaterPath As String = "C:\EldeNix\SmartUpdater\SmartUpdater.exe"
    Public Const DEBUG_SmartUpdaterPath As String = "E:\Working Directory\SmartUpdater\SmartUpdater\bin\Debug\SmartUpdater.exe"

    Public Const ProductName As String = "TouchNPOSClientSocket"
    ''' <summary>
    ''' IsVersionCompatible compares against these as text, for example "2014.2 Build 0007". Keep
    ''' the zero-padded build so the lengths line up.
    ''' </summary>
    Public Const ProductVersion As String = "2014.2"
    Public Const ProductBuild As String = "0007"

    Public ReadOnly Property ProgramName() As String
        Get
            Return ProductName
        End Get
    End Property

    Public ReadOnly Property ProgramVersion() As String
        Get
            Return ProductVersion
        End Get
    End Property

    Public ReadOnly Property ProgramBuildNo() As String
        Get
            Return ProductBuild
        End Get
    End Property

    Private FProgramPath As String
    Public Property ProgramPath() As String
        Get
            Return FProgramPath
        End Get
        Set(ByVal Value As String)
            FProgramPath = Value
        End Set
    End Property

    Protected Sub New()
        ' Full path of the running executable, including the file name.
        ProgramPath = Application.ExecutablePath
    End Sub

    Public Shared Function Instance() As SmartUpdaterInfo
        If FInstance Is Nothing Then
            FInstance = New SmartUpdaterInfo
        End If
        Return FInstance
    End Function

    Public Function getProgramCommand() As String
        ' Example:
        ' "ProgramName=TouchNPOSClientSocket;ProgramVersion=2014.2;ProgramBuild=0007;ProgramPath=<exe
        ' path>;CoverYearVersion=0". The string is passed as one argument string to Process.Start.
        Return String.Format("{0}={1};{2}={3};{4}={5};{6}={7};CoverYearVersion={8}", ParamProgramName, ProgramName, ParamProgramVersion, ProgramVersion, ParamProgramBuildNo, ProgramBuildNo, ParamProgramPath, ProgramPath, SmartLicenseReader.Instance.CoverYearVersion.ToString())

    End Function

    ''' <summary>
    ''' Kills every running process named SmartUpdater and waits for each to exit, so a new launch
    ''' never overlaps an old one.
    ''' </summary>
    Public Shared Sub KillSmartUpdater()
        Dim P() As Process
        P = Process.GetProcessesByName("SmartUpdater")
        Dim xProcess As New Process
        For Each xProcess In P
            xProcess.Kill()
            xProcess.WaitForExit()
        Next
    End Sub
    Public Shared Sub OpenSmartUpdater()
        KillSmartUpdater()

        Try
            ' Any failure to start is shown to the user here, not rethrown.
            Process.Start(SmartUpdaterPath, Instance.getProgramCommand)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SmartUpdater.exe Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The server check runs first, and the database is not queried if it fails. The result is True
    ''' with an empty error only when both checks pass.
    ''' </summary>
    Public Function IsVersionCompatible(ByRef strError As String) As Boolean
        Dim strWebServerVersion = frmMain._SmartRemoteService.ClientSocketCompatibleVersion()
        If strWebServerVersion > Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo Then
            IsVersionCompatible = False
            strError = "Version Not Compatible with Server Socket." & vbCrLf & "Please upgrade to version " & strWebServerVersion
            Exit Function
        End If

        Dim db As DataTable = StdFunc.OpenSql("Select ClientSocketCompatibleVersion From SysParam")
        If db.Rows.Count > 0 Then
            Dim strDatabaseVersion = db.Rows(0)("ClientSocketCompatibleVersion").ToString()
            ' Compared as text, character by character, against e.g. "2014.2 Build 0007". A
            ' greater stored string means a newer client is required.
            If strDatabaseVersion > Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo Then
                IsVersionCompatible = False
                strError = "Version Not Compatible with TouchNPOS database." & vbCrLf & "Please upgrade to version " & strDatabaseVersion
                Exit Function
            End If
        Else
            ' An empty SysParam table counts as incompatible.
            IsVersionCompatible = False
            strError = "Error Reading SysParam."
            Exit Function
        End If
        IsVersionCompatible = True
        strError = String.Empty
    End Function
End Class
