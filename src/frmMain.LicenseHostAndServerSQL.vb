Imports ZenroTro.SmartPosSocketLibrary
Imports System.Drawing.Printing
Imports System
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Extra Function"
    ''' <summary>
    ''' Runs a query through a newly created remote service and decodes the returned binary into a
    ''' table; aRecordCount is passed straight to SQLGetData.
    ''' </summary>
    Private Function getTableFromSQL(ByVal aSql As String, ByVal aRecordCount As Integer) As DataTable

        ' Each method here rebuilds the shared _SmartRemoteService from message and clientChannel
        ' before use, so no call relies on a proxy left by an earlier one.
        _SmartRemoteService = Nothing
        _SmartRemoteService = CoSmartPosSocketService.Create(message, clientChannel)

        Dim result As DataTable = New DataTable("TB")
        Try
            Dim ret As RemObjects.SDK.Types.Binary = _SmartRemoteService.SQLGetData(aSql, True, aRecordCount)
            binDataStreamer.ReadDataTable(ret, "SQLResult", result, True, True)
        Catch ex As Exception

            ' On failure the user sees the message and the caller still gets the empty table named
            ' "TB", never Nothing.
            MessageBox.Show("Exception with message:" & vbCrLf & ex.Message)

        End Try
        Return result
    End Function
    Private Function CheckLicense(ByVal sDownUpHost As String) As Boolean
        _SmartRemoteService = Nothing
        _SmartRemoteService = CoSmartPosSocketService.Create(message, clientChannel)

        Dim data As New DataTable
        Try

            ' The license type is compared in upper case, so "lan" and "LAN" both take the LAN
            ' branch; any other type is accepted as evaluation.
            Select Case _SmartRemoteService.LicenseType().ToUpper
                Case "ONLINE"
                    lblLicense.Text = "Online"
                    Return True

                Case "LAN"
                    lblLicense.Text = "Lan"
                    ' A LAN license passes only if CheckIPSetting accepts the host.
                    If CheckIPSetting(sDownUpHost) = False Then
                        lstLog.Items.Add("LAN License Detected, Please Check the Host Name or IP Address.")
                        Return False
                    End If

                    Return True
                Case Else
                    lblLicense.Text = "Online - Evaluation"

                    Return True
            End Select
            



        Catch ex As Exception
            ' If the license query throws, acceptance falls back to IsVersionCompatible; otherwise
            ' False is returned.
            lblLicense.Text = "Online - Evaluation"
            data = StdFunc.OpenSql("Select IsNull(Count(DocumentNo),0) as icount from Accsm")
            If IsVersionCompatible() = True Then

                Return True
            End If

        End Try

        Return False
    End Function
    Private Function CheckIPSetting(ByVal sDownUpHost As String) As Boolean

        If sDownUpHost.ToLower = "localhost" Or sDownUpHost = "127.0.0.1" Then
            Return True
        End If


        Dim sLocalIP As String = StdFunc.GetIP(System.Net.Dns.GetHostName())
        Dim sDowUpIP As String = StdFunc.GetIP(sDownUpHost)

        If sLocalIP.Substring(1, 6) <> sDowUpIP.Substring(1, 6) Then
            Return False
        End If

        Return True

    End Function
#End Region

#Region "SQL DATA"

    Private Function ExecServerSQLCommand(ByVal aSQL As String) As Integer
        _SmartRemoteService = Nothing
        _SmartRemoteService = CoSmartPosSocketService.Create(message, clientChannel)

        Dim ecount As Integer = 0

        Try
            ecount = _SmartRemoteService.SQLExecuteCommand(aSQL)
        Catch ex As Exception
            lstLog.Items.Add(ex.ToString)
            ' A failed command is logged and reported as 0, the same as a command that affected no
            ' rows.
            ecount = 0
        End Try

        Return ecount

    End Function



#End Region


End Class
