' Describes this client program to an external updater and checks whether its version may run. The
' name, version and build constants, together with the executable path, are packed into a
' semicolon-separated key=value argument string. OpenSmartUpdater passes that string when it
' starts the updater, after first killing any running copy. IsVersionCompatible gets a minimum
' version from the remote service and then from the SysParam table. It compares each against this
' program's own version through CompareVersionText, which compares runs of digits numerically.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class SmartUpdaterInfo
    ''' <summary>
    ''' Backs Instance. The constructor is Protected, so outside code reaches the object only
    ''' through Instance.
    ''' </summary>
    Private Shared FInstance As SmartUpdaterInfo

    ''' <summary>
    ''' Keys used in the argument string built by getProgramCommand.
    ''' </summary>
    Public Const ParamProgramName As String = "ProgramName"
    Public Const ParamProgramVersion As String = "ProgramVersion"
    Public Const ParamProgramBuildNo As String = "ProgramBuild"
    Public Const ParamProgramPath As String = "ProgramPath"

    Public Const SmartUpdaterPath As String = "C:\EldeNix\SmartUpdater\SmartUpdater.exe"
    Public Const DEBUG_SmartUpdaterPath As String = "E:\Working Directory\SmartUpdater\SmartUpdater\bin\Debug\SmartUpdater.exe"

    Public Const ProductName As String = "TouchNPOSClientSocket"
    ''' <summary>
    ''' IsVersionCompatible compares against these number by number, for example "2014.2 Build 0007".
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

    ''' <summary>
    ''' Captures the running executable's path when the shared instance is first created.
    ''' </summary>
    Protected Sub New()
        ProgramPath = Application.ExecutablePath
    End Sub

    Public Shared Function Instance() As SmartUpdaterInfo
        If FInstance Is Nothing Then
            FInstance = New SmartUpdaterInfo
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' Example: with the constants shown, the string begins
    ''' ProgramName=TouchNPOSClientSocket;ProgramVersion=2014.2;ProgramBuild=0007;ProgramPath=
    ''' followed by the path. The CoverYearVersion value comes from the shared SmartLicenseReader
    ''' that InitLicenseInfo refreshes.
    ''' </summary>
    Public Function getProgramCommand() As String
        Return String.Format("{0}={1};{2}={3};{4}={5};{6}={7};CoverYearVersion={8}", ParamProgramName, ProgramName, ParamProgramVersion, ProgramVersion, ParamProgramBuildNo, ProgramBuildNo, ParamProgramPath, ProgramPath, SmartLicenseReader.Instance.CoverYearVersion.ToString())

    End Function

    ''' <summary>
    ''' Ends every process named SmartUpdater and waits for each one to exit before returning.
    ''' </summary>
    Public Shared Sub KillSmartUpdater()
        Dim P() As Process
        P = Process.GetProcessesByName("SmartUpdater")
        Dim xProcess As Process
        For Each xProcess In P
            xProcess.Kill()
            xProcess.WaitForExit()
        Next
    End Sub
    Public Shared Sub OpenSmartUpdater()
        ' Any running updater is stopped first, so the one started next receives this program's
        ' command.
        KillSmartUpdater()

        Try
            Process.Start(SmartUpdaterPath, Instance.getProgramCommand)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SmartUpdater.exe Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False at the first failing check and sets strError; on success strError is emptied.
    ''' The server is checked first, so a server rejection hides any database problem.
    ''' </summary>
    Public Function IsVersionCompatible(ByRef strError As String) As Boolean
        Dim strWebServerVersion = frmMain._SmartRemoteService.ClientSocketCompatibleVersion()
        ' A positive result means the server's minimum is newer than this program; an equal
        ' version passes.
        If CompareVersionText(strWebServerVersion, Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo) > 0 Then
            IsVersionCompatible = False
            strError = "Version Not Compatible with Server Socket." & vbCrLf & "Please upgrade to version " & strWebServerVersion
            Exit Function
        End If

        Dim db As DataTable = StdFunc.OpenSql("Select ClientSocketCompatibleVersion From SysParam")
        If db.Rows.Count > 0 Then
            Dim strDatabaseVersion = db.Rows(0)("ClientSocketCompatibleVersion").ToString()
            ' Compared number by number against e.g. "2014.2 Build 0007". A
            ' greater stored version means a newer client is required.
            If CompareVersionText(strDatabaseVersion, Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo) > 0 Then
                IsVersionCompatible = False
                strError = "Version Not Compatible with TouchNPOS database." & vbCrLf & "Please upgrade to version " & strDatabaseVersion
                Exit Function
            End If
        Else
            IsVersionCompatible = False
            strError = "Error Reading SysParam."
            Exit Function
        End If
        IsVersionCompatible = True
        strError = String.Empty
    End Function

    ''' <summary>
    ''' Splits both strings into runs of digits and compares them pair by pair. Leading zeros are
    ''' dropped, then the longer run is larger, and runs of equal length compare ordinally. This
    ''' orders runs numerically without parsing, so runs too long for an Integer still work.
    ''' Example: 2014.10 against 2014.2 Build 0007 reaches 10 against 2, a length of 2 against 1, so
    ''' the result is positive.
    ''' </summary>
    Private Shared Function CompareVersionText(ByVal strLeft As String, ByVal strRight As String) As Integer
        Dim aLeft As MatchCollection = Regex.Matches(If(strLeft, String.Empty), "\d+")
        Dim aRight As MatchCollection = Regex.Matches(If(strRight, String.Empty), "\d+")
        For i As Integer = 0 To Math.Min(aLeft.Count, aRight.Count) - 1
            Dim sLeft As String = aLeft(i).Value.TrimStart("0"c)
            Dim sRight As String = aRight(i).Value.TrimStart("0"c)
            Dim nCmp As Integer = sLeft.Length.CompareTo(sRight.Length)
            If nCmp = 0 Then nCmp = String.CompareOrdinal(sLeft, sRight)
            If nCmp <> 0 Then Return nCmp
        Next
        ' All shared runs were equal, so the side with more runs is greater. For example, 2014.2
        ' against 2014.2 Build 0007 is 2 runs against 3, which gives a negative result.
        Return aLeft.Count.CompareTo(aRight.Count)
    End Function
End Class
