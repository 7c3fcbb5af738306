' Pushes new cashier and supervisor records from the local AcPersonal table to the remote service
' through RemoteCommand1. Rows flagged IsNew = 'Y' are each sent with their SysmoduleUser module
' rights, then flagged 'N' locally. The branch depends on chkICenter. The I-Center path also needs
' sICenterUploadUser to be "Y", and it builds per-counter rows in AcPersonalCounter for each
' uploaded user.
Imports RemObjects.SDK
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region
    Private a As String
    Private Sub UploadAcPersonal()
        ' The remote service and a default request must be set before any Execute call below,
        ' because every upload in both branches goes through RemoteCommand1.
        RemoteCommand1.RemoteService = remoteService
        RemoteCommand1.ExecuteCall.SetupDefaultRequest()

        lstLog.Items.Add("Upload Cashier and Supervisor Record.." + Now.ToLongTimeString)

        ' An unchecked I-Center box selects the online path. The two paths differ in the remote
        ' method used for module rights and in the counter rows that only the I-Center path
        ' creates.
        If Not chkICenter.Checked Then
            'Online Module
            Dim strSQL As String = "select * from AcPersonal Where IsNew = " & stQuotedStr("Y")

            Dim da As New SqlDataAdapter(strSQL, sConnStr)
            Dim dt As New DataTable
            Dim dtAcPersonalU As New DataTable
            da.Fill(dt)
            da.Dispose()

            ' Each user is wrapped in its own Try, so a failed upload is logged and the loop moves
            ' on to the next user. That user stays at IsNew = 'Y' and is picked up again on a
            ' later run.
            For Each dr As DataRow In dt.Rows
                Try
                    'DRATAZO to FNP
                    RemoteCommand1.Execute("Insert_AcPersonal", _
                                            New String() {"Code", "Name", "Password", "FNBPassword", "IsSupervisor", "Active", "CreateBy", "CreateDate", "EditBy", "EditDate", "MaxDiscPercD"}, _
                                            New Object() {dr("Code").ToString, dr("Name").ToString, "", dr("FNBPassword").ToString, dr("IsSupervisor").ToString, dr("Active").ToString, dr("CreateBy").ToString, dr("CreateDate"), dr("EditBy").ToString, dr("EditDate"), dr("MaxDiscPercD").ToString})

                    strSQL = "Select * from SysmoduleUser where UserCode = @UserCode"
                    Dim davv As New SqlDataAdapter(strSQL, sConnStr)
                    davv.SelectCommand.Parameters.AddWithValue("@UserCode", dr("Code").ToString)
                    ' The table is reused for every user, so it is cleared first. Otherwise Fill
                    ' would append this user's rights to the previous user's rows and send them
                    ' again.
                    dtAcPersonalU.Clear()
                    davv.Fill(dtAcPersonalU)
                    davv.Dispose()
                    For Each drAcPersonalU As DataRow In dtAcPersonalU.Rows
                        'DRATAZO to FNP
                        RemoteCommand1.Execute("Insert_AcPosSysModuleUser", _
                                                New String() {"TranID", "UserCode"}, _
                                                New Object() {drAcPersonalU("TranID"), drAcPersonalU("UserCode").ToString})
                    Next
                    ' The user is marked 'N' only after the user and all module-right inserts have
                    ' succeeded. Any exception above skips this line.
                    ExecuteSQLStmt("Update AcPersonal set IsNew = 'N' Where code = " & stQuotedStr(dr("Code").ToString))


                Catch ex As Exception
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next

        Else
            'I-Center Module
            GetUpdateiCenterRequest()
            ' The flag is read right after GetUpdateiCenterRequest runs. Any value other than "Y"
            ' means this call uploads nothing.
            If sICenterUploadUser = "Y" Then

                Dim strSQL As String = "select * from AcPersonal Where isNew = " & stQuotedStr("Y")

                Dim da As New SqlDataAdapter(strSQL, sConnStr)
                Dim dt As New DataTable
                Dim dtUser As New DataTable
                da.Fill(dt)
                da.Dispose()
                For Each dr As DataRow In dt.Rows
                    Try
                        RemoteCommand1.Execute("Insert_AcPersonal", _
                                                New String() {"Code", "Name", "Password", "FNBPassword", "IsSupervisor", "Active", "CreateBy", "CreateDate", "EditBy", "EditDate", "MaxDiscPercD"}, _
                                                New Object() {dr("Code").ToString, dr("Name").ToString, "", dr("FNBPassword").ToString, dr("IsSupervisor").ToString, dr("Active").ToString, dr("CreateBy").ToString, dr("CreateDate"), dr("EditBy").ToString, dr("EditDate"), dr("MaxDiscPercD").ToString})


                        strSQL = "Select * from SysmoduleUser where UserCode = @UserCode"
                        Dim davv As New SqlDataAdapter(strSQL, sConnStr)
                        davv.SelectCommand.Parameters.AddWithValue("@UserCode", dr("Code").ToString)
                        dtUser.Clear()
                        davv.Fill(dtUser)
                        davv.Dispose()
                        ' Module rights go to Insert_TCPosSysModuleUser here, while the online
                        ' path uses Insert_AcPosSysModuleUser.
                        For Each drUser As DataRow In dtUser.Rows
                            'DRATAZO to FNP
                            RemoteCommand1.Execute("Insert_TCPosSysModuleUser", _
                                                    New String() {"TranID", "UserCode"}, _
                                                    New Object() {drUser("TranID"), drUser("UserCode").ToString})
                        Next
                        ' The user is marked 'N' before the counter statements run. If those
                        ' statements throw, the user is not picked up again on a later run.
                        ExecuteSQLStmt("Update AcPersonal set IsNew = 'N' Where code = " & stQuotedStr(dr("Code").ToString))


                        ' The comma join with AcStkCt, filtered to one user code, inserts one
                        ' inactive row per counter. For example, three counters give three rows,
                        ' all with Active 'N'.
                        Dim strSqlX As String = "Insert Into AcPersonalCounter(UserCode, Counter, Active, CreateBy, CreateDate, EditBy, EditDate) " & _
                                                    " Select a.Code, b.Code, 'N', a.CreateBy, a.CreateDate, a.EditBy, a.EditDate From AcPersonal a, AcStkCt b" & _
                                                    " Where a.Code=" + stQuotedStr(dr("Code").ToString)
                        ExecServerSQLCommand(strSqlX)
                        ' Only the row for sUpCounter is then switched to 'Y'. With three
                        ' counters, that leaves one active row and two inactive ones.
                        ExecServerSQLCommand("Update AcPersonalCounter Set Active ='Y' Where UserCode=" + stQuotedStr(dr("Code").ToString) + " And Counter=" + stQuotedStr(sUpCounter))

                    Catch ex As Exception
                        lstLog.Items.Add(ex.ToString)
                    End Try
                Next
            End If
        End If
    End Sub
End Class
