' Pulls cashier/supervisor, salesperson, default-setting and card-type records from a remote Data
' Abstract service into local datasets, then writes them into the local SQL Server database
' through the shared connection conn. UpdateMiscData drives the whole sequence and logs progress
' to lstLog, and ExecuteSQLParams is its helper for statements with positional parameters.
' chkDownloadAll chooses between a full reload, which truncates and reinserts, and an incremental
' pass, which filters by EditDate and deletes then inserts each key. chkICenter adds counter-based
' removals and swaps the default-settings step for a card-only update from another table. Each
' statement opens and closes conn itself, so conn must be closed whenever one starts.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Controls
Imports RemObjects.DataAbstract.Data
Imports RemObjects.DataAbstract.Linq
Imports RemObjects.DataAbstract.Schema.Types
Imports RemObjects.DataAbstract.SimpleObjects
Imports RemObjects.DataAbstract.Utils


Imports System.ServiceProcess
Imports System.Configuration
Imports System.Configuration.AppSettingsReader
Imports System.Configuration.ConfigurationSettings

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form




    Private Sub ExecuteSQLParams(ByVal sQuery As String, ByVal ParamArray oValues() As Object)
        Using cmdParams As New SqlCommand(sQuery, conn)
            For n As Integer = 0 To oValues.Length - 1
                cmdParams.Parameters.AddWithValue("@p" & n.ToString, oValues(n))
            Next
            ' The Finally closes the shared connection even when the statement throws, leaving it
            ' closed for the next caller. The Using block disposes only the command, not conn.
            conn.Open()
            Try
                cmdParams.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Runs the uploads, then cashiers, counter checks, salespeople, default settings and card
    ''' types, strictly in that order. Every exception not caught in the two counter blocks ends the
    ''' run. Each statement commits on its own, so rows written before a failure stay written.
    ''' </summary>
    Private Sub UpdateMiscData()
        'Update
        Try

            ' Both calls come before any local table is truncated or rewritten below.
            UploadAcPersonal()
            uploadAcStkCt()
            ' ================  Download Micsellaneous Data

            Dim sSQL As String = ""
            Dim sSQL1 As String = ""
            Dim i As Integer = 0

            ' Incremental filter for cashier rows: EditDate >= dPersonalDate. Because the operator
            ' is GreaterOrEqual, a record edited exactly at the cutoff is fetched again. The same
            ' variable is rebuilt later with dSMDate for salespeople.
            Dim exp As RemObjects.DataAbstract.Expressions.WhereExpression = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), New RemObjects.DataAbstract.Expressions.ConstantExpression(dPersonalDate, RemObjects.DataAbstract.Schema.DataType.dtDateTime), RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            Dim cmd As SqlClient.SqlCommand
            Dim ra As System.Data.DataRow
            Dim rd As System.Data.DataRow
            Dim iCount As Integer
            lstLog.Items.Add("Download Cashier/Supervisor Record from Server..." & Now.ToLongTimeString)
            ' Refresh repaints the form so the new log line shows before the blocking database
            ' work that follows.
            Refresh()

            ' Cleared first so the row count and loop below cover only this download.
            POSMisc.AcPersonal.Clear()
            ' Full reload: fetch every row, then truncate both local tables. Truncation comes
            ' after the fill, so a failed fill throws to the outer Catch and leaves the local
            ' tables intact. Because the tables are empty, the per-row delete in the loop is
            ' skipped.
            If chkDownloadAll.Checked = True Then
                remoteDataAdapter.Fill(POSMisc, "AcPersonal")
                ExecuteSQLStmt("Truncate Table AcPersonal")
                ExecuteSQLStmt("Truncate Table SysmoduleUser")
            Else
                ' Only rows whose EditDate is at or after the cutoff are fetched.
                remoteDataAdapter.Fill(POSMisc, New String() {"AcPersonal"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {exp})
            End If

            iCount = POSMisc.Tables("AcPersonal").Rows.Count
            lstLog.Items.Add("Total Cashier/Supervisor Record downloaded and to be update :" & iCount.ToString)

            lstLog.Items.Add("Updating Cashier/Supervisor Record..." & Now.ToLongTimeString)

            Refresh()
            ' With zero rows, the loop and the Active clean-up below are both skipped.
            If iCount > 0 Then
                For Each ra In POSMisc.Tables("AcPersonal").Rows
                    i = i + 1
                    ' Delete  
                    If chkDownloadAll.Checked = False Then
                        ' Removes the existing local copy by code so the insert below replaces it
                        ' instead of adding a second row.
                        ExecuteSQLParams("Delete From AcPersonal Where code = @p0", ra("Code").ToString)
                    End If

                    ' sSQL is appended to here and reset after execution, so each command holds
                    ' exactly one insert.
                    sSQL = sSQL & " Insert Into AcPersonal(code, Name,CreateDate,CreateBy,EditDate,EditBy,FNBPassword,Active,IsNew,IsSupervisor,MaxDiscPercD)"
                    sSQL = sSQL & "Values(@code, @Name,@CreateDate,@CreateBy,@EditDate,@EditBy,@FNBPassword,@Active,@IsNew,@IsSupervisor,@MaxDiscPercD)"

                    ' Named, explicitly typed parameters are used here instead of
                    ' ExecuteSQLParams. For VarChar, SqlClient sends at most Size characters, so a
                    ' server Name longer than 50 characters arrives cut to 50.
                    cmd = New SqlCommand(sSQL, conn)
                    cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    cmd.Parameters("@code").Value = ra("Code").ToString
                    cmd.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 50))
                    cmd.Parameters("@Name").Value = ra("Name").ToString
                    cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    ' CDate throws InvalidCastException on a DBNull date. That lands in the outer
                    ' Catch and stops every later section; CDec at MaxDiscPercD behaves the same
                    ' way.
                    cmd.Parameters("@CreateDate").Value = CDate(ra("CreateDate"))
                    cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CreateBy").Value = ra("CreateBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EditDate").Value = CDate(ra("EditDate"))
                    cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@EditBy").Value = ra("EditBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@FNBPassword", SqlDbType.VarChar, 20))
                    cmd.Parameters("@FNBPassword").Value = ra("FNBPassword").ToString
                    cmd.Parameters.Add(New SqlParameter("@Active", SqlDbType.VarChar, 1))
                    cmd.Parameters("@Active").Value = ra("Active").ToString
                    cmd.Parameters.Add(New SqlParameter("@IsNew", SqlDbType.VarChar, 1))
                    ' IsNew is stored as "N" whatever the server row holds.
                    cmd.Parameters("@IsNew").Value = "N"
                    cmd.Parameters.Add(New SqlParameter("@IsSupervisor", SqlDbType.VarChar, 1))
                    cmd.Parameters("@IsSupervisor").Value = ra("IsSupervisor").ToString
                    cmd.Parameters.Add(New SqlParameter("@MaxDiscPercD", SqlDbType.Decimal, 5))
                    cmd.Parameters("@MaxDiscPercD").Value = CDec(ra("MaxDiscPercD"))

                    ' conn is opened just for this insert and closed in the Finally, matching the
                    ' pattern ExecuteSQLParams uses.
                    conn.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try
                    sSQL = ""
                    ' Filter UserCode = this cashier's code, so module-user rows are fetched with
                    ' one remote call per downloaded cashier.
                    Dim exp1 As RemObjects.DataAbstract.Expressions.WhereExpression = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("UserCode"), New RemObjects.DataAbstract.Expressions.ConstantExpression(ra("Code").ToString, RemObjects.DataAbstract.Schema.DataType.dtString), RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)
                    ' Cleared before each fill so the inner loop sees only this cashier's rows.
                    POSMisc.AcPosSysModuleUser.Clear()
                    remoteDataAdapter.Fill(POSMisc, New String() {"AcPosSysModuleUser"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {exp1})
                    For Each rd In POSMisc.Tables("AcPosSysmoduleUser").Rows
                        ' A single batch that deletes and then reinserts the same TranId/UserCode
                        ' pair, with both statements reading @p0 and @p1. Repeated downloads
                        ' therefore keep one row per pair. In incremental mode, local pairs the
                        ' server no longer returns are left in place.
                        ExecuteSQLParams(" Delete From SysModuleUser Where TranId = @p0 and UserCode = @p1" & _
                                    " Insert into SysModuleUser(TranId,UserCode)Values(@p0,@p1)", _
                                    rd("TranId").ToString, rd("Usercode").ToString)
                    Next
                Next
                ' A null Active on the server becomes "" through ToString and is stored as ''.
                ' This statement then turns every blank Active into 'N'.
                ExecuteSQLStmt("Update AcPersonal Set Active = 'N' where Active = ''")
                lstLog.Items.Add("Update  Cashier/Supervisor Completed..." & Now.ToLongTimeString)

                Refresh()
            End If

            '################################################### Counter Cashier Setting ########################################
            If chkICenter.Checked = True Then
                ' Matches counter rows where Active = 'N' and Counter = sDownCounter exactly. Each
                ' matching UserCode is deleted from local AcPersonal.
                Dim expCounter As RemObjects.DataAbstract.Expressions.WhereExpression = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.FieldExpression("Active"), _
                                     New RemObjects.DataAbstract.Expressions.ConstantExpression("N", RemObjects.DataAbstract.Schema.DataType.dtString), _
                                     RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), _
                                     New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), _
                                     New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.dtString), _
                                     RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), RemObjects.DataAbstract.Expressions.BinaryOperator.And)
                lstLog.Items.Add("Counter User Validation..." & Now.ToLongTimeString)

                Refresh()

                POSTCC.TCAcPersonalCounter.Clear()
                ' Errors in this block are logged and swallowed, so a failed counter lookup does
                ' not stop the salesperson download.
                Try
                    remoteDataAdapter.Fill(POSTCC, New String() {"TCAcPersonalCounter"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {expCounter})
                    If POSTCC.TCAcPersonalCounter.Count > 0 Then
                        For Each ra In POSTCC.Tables("TCAcPersonalCounter").Rows
                            ExecuteSQLParams("Delete From AcPersonal Where Code = @p0", ra("UserCode").ToString)
                        Next
                    End If

                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
                ' Called after the inner Try, so it runs even when the counter lookup failed.
                UpdatePosModuleUser()
            End If

            '################################################### Sales Person ########################################
            sSQL = ""
            i = 0
            ' Same >= EditDate rule as for cashiers, but using the dSMDate cutoff.
            exp = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("EditDate"), New RemObjects.DataAbstract.Expressions.ConstantExpression(dSMDate, RemObjects.DataAbstract.Schema.DataType.dtDateTime), RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual)
            lstLog.Items.Add("Download Sales Person Record from Server..." & Now.ToLongTimeString)

            Refresh()
            POSMisc.AcSm.Clear()
            If chkDownloadAll.Checked = True Then
                ' Full reload mirrors the cashier section: fetch everything, then truncate local
                ' AcSM.
                remoteDataAdapter.Fill(POSMisc, "AcSM")
                ExecuteSQLStmt("Truncate Table AcSM")
            Else
                remoteDataAdapter.Fill(POSMisc, New String() {"AcSm"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {exp})
            End If

            sSQL1 = ""
            sSQL = ""
            ' iCount is reused, and a zero count skips the whole insert loop.
            iCount = POSMisc.Tables("AcSM").Rows.Count
            lstLog.Items.Add("Total Sales Person Record downloaded and to be update :" & iCount.ToString)

            lstLog.Items.Add("Updating Sales Person Record..." & Now.ToLongTimeString)

            Refresh()
            If iCount > 0 Then
                For Each ra In POSMisc.Tables("AcSM").Rows
                    i = i + 1
                    ' Delete
                    If chkDownloadAll.Checked = False Then
                        ' Incremental mode deletes by code first so the insert acts as a replace.
                        ExecuteSQLParams("Delete From AcSM Where code = @p0", ra("Code").ToString)
                    End If

                    sSQL = sSQL & " Insert Into AcSM(code, Name,CreateDate,CreateBy,EditDate,EditBy,Commission,IsNew,Active)"
                    sSQL = sSQL & " VALUES(@code, @Name,@CreateDate,@CreateBy,@EditDate,@EditBy,@Commission,@IsNew,@Active)"


                    cmd = New SqlCommand(sSQL, conn)

                    cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    cmd.Parameters("@code").Value = ra("Code").ToString
                    cmd.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 100))
                    cmd.Parameters("@Name").Value = ra("Name").ToString
                    cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@CreateDate").Value = CDate(ra("CreateDate"))
                    cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CreateBy").Value = ra("CreateBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EditDate").Value = CDate(ra("EditDate"))
                    cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@EditBy").Value = ra("EditBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@Commission", SqlDbType.Float, 6))
                    ' CDbl throws on a DBNull Commission, which aborts the remaining sections the
                    ' same way the date conversions do.
                    cmd.Parameters("@Commission").Value = CDbl(ra("Commission"))
                    cmd.Parameters.Add(New SqlParameter("@IsNew", SqlDbType.VarChar, 10))
                    ' IsNew is stored as "N" whatever the server holds, as with cashiers.
                    cmd.Parameters("@IsNew").Value = "N"
                    cmd.Parameters.Add(New SqlParameter("@Active", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Active").Value = ra("Active").ToString

                    ' Each salesperson insert opens and closes conn around one statement.
                    conn.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try

                    sSQL = ""
                Next
                lstLog.Items.Add("Update Sales Person Completed..." & Now.ToLongTimeString)
                Refresh()
            End If

            ' Update for Counter 
            If chkICenter.Checked = True Then
                ' Unlike the cashier filter, this one uses Active <> 'Y'. So a counter row whose
                ' Active is "" or any value other than Y also matches, and its salesperson is
                ' deleted locally.
                Dim expCount As RemObjects.DataAbstract.Expressions.WhereExpression = New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.FieldExpression("Active"), _
                                     New RemObjects.DataAbstract.Expressions.ConstantExpression("Y", RemObjects.DataAbstract.Schema.DataType.dtString), _
                                     RemObjects.DataAbstract.Expressions.BinaryOperator.NotEqual), _
                                     New RemObjects.DataAbstract.Expressions.BinaryExpression( _
                                     New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), _
                                     New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.dtString), _
                                     RemObjects.DataAbstract.Expressions.BinaryOperator.Equal), RemObjects.DataAbstract.Expressions.BinaryOperator.And)
                lstLog.Items.Add("Counter Sales Person Validation..." & Now.ToLongTimeString)

                Refresh()
                POSTCC.TCAcSmCounter.Clear()
                ' Failures are logged locally and processing continues with the default settings.
                Try
                    remoteDataAdapter.Fill(POSTCC, New String() {"TCAcSmCounter"}, New RemObjects.DataAbstract.Expressions.WhereExpression() {expCount})
                    If POSTCC.TCAcSmCounter.Count > 0 Then
                        For Each ra In POSTCC.Tables("TCAcSmCounter").Rows
                            ' The local key is matched against the counter row's SalesPersonCode
                            ' column.
                            ExecuteSQLParams("Delete From AcSm Where Code = @p0", ra("SalesPersonCode").ToString)
                        Next
                    End If

                Catch ex As Exception
                    lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
                End Try
            End If


            '#########################################################################################################
            sSQL = ""
            i = 0
            lstLog.Items.Add("Download Default Setting from Server..." & Now.ToLongTimeString)
            Refresh()

            ' Default settings come from AcDefAcc only when chkICenter is unchecked; otherwise
            ' only card columns come from TCSysSetting.
            If chkICenter.Checked = False Then
                If chkDownloadAll.Checked = True Then
                    ' In download-all mode the dataset is cleared before filling.
                    AcDefacc.Clear()
                    remoteDataAdapter.Fill(AcDefacc, "AcDefAcc")
                    For Each rf As System.Data.DataRow In AcDefacc.Tables("AcDefacc").Rows
                        ' The UPDATE has no WHERE, so every local AcDefacc row receives these
                        ' values. If the server returns several rows, the last one processed is
                        ' what remains.
                        sSQL = " Update AcDefacc Set PwpGrp1 = @p0,PwpGrp2 = @p1,"
                        sSQL = sSQL & "PwpGrp3 = @p2 ,PointAmount = @p3,"
                        sSQL = sSQL & "Points = @p4 ,AllowPoint = @p5,"
                        sSQL = sSQL & "Card1Account = @p6,Card1 = @p7,"
                        sSQL = sSQL & "Card2Account = @p8,Card2 = @p9,"
                        sSQL = sSQL & "Card3Account = @p10,Card3 = @p11,"
                        sSQL = sSQL & "Card4Account = @p12,Card4 = @p13,"
                        sSQL = sSQL & "Card5Account = @p14,Card5 = @p15,"
                        sSQL = sSQL & "PointMethod = @p16,"

                        sSQL = sSQL & "fGSTRate= @p17,fGSTAccount= @p18,"
                        sSQL = sSQL & "nonfGSTRate = @p19,NonfGSTAccount= @p20,"
                        sSQL = sSQL & "sDefaultDepartment= @p21,CashAccount = @p22,"
                        sSQL = sSQL & "Currency = @p23,"
                        sSQL = sSQL & "GstSalesTaxCode = @p24,"
                        sSQL = sSQL & "GstNonTaxCode = @p25"

                        ' 26 positional values for @p0 to @p25, whose order must match the SET
                        ' list. Server names map to other local columns: Card1 goes to
                        ' Card1Account, Card1Desc to Card1, GSTAccount to fGSTAccount, fNonGSTRate
                        ' to nonfGSTRate, Cash to CashAccount. PointAmount and Points pass through
                        ' raw, so DBNull becomes NULL, while CDec on the GST rates throws on
                        ' DBNull.
                        ExecuteSQLParams(sSQL, rf("PWpGrp1").ToString, rf("PwpGrp2").ToString, rf("PWpGrp3").ToString, _
                                         rf("PointAmount"), rf("Points"), rf("AllowPoint").ToString, _
                                         rf("Card1").ToString, rf("Card1Desc").ToString, rf("Card2").ToString, rf("Card2Desc").ToString, _
                                         rf("Card3").ToString, rf("Card3Desc").ToString, rf("Card4").ToString, rf("Card4Desc").ToString, _
                                         rf("Card5").ToString, rf("Card5Desc").ToString, rf("PointMethod").ToString, _
                                         CDec(rf("fGSTRate")), rf("GSTAccount").ToString, CDec(rf("fNonGSTRate")), rf("NonGstAccount").ToString, _
                                         rf("DefaultDepartment").ToString, rf("Cash").ToString, rf("Currency").ToString, _
                                         rf("GstSalesTaxCode").ToString, rf("GstNonTaxCode").ToString)
                    Next

                End If

                ' This fill and update run whether or not download-all is checked.
                remoteDataAdapter.Fill(AcDefacc, "AcDefAcc")
                For Each rf As System.Data.DataRow In AcDefacc.Tables("AcDefacc").Rows
                    sSQL = " Update AcDefacc Set PwpGrp1 = @p0,PwpGrp2 = @p1,"
                    sSQL = sSQL & "PwpGrp3 = @p2 ,PointAmount = @p3,"
                    sSQL = sSQL & "Points = @p4 ,  AllowPoint = @p5,"
                    sSQL = sSQL & "Card1Account = @p6,Card1 = @p7,"
                    sSQL = sSQL & "Card2Account = @p8,Card2 = @p9,"
                    sSQL = sSQL & "Card3Account = @p10,Card3 = @p11,"
                    sSQL = sSQL & "Card4Account = @p12,Card4 = @p13,"
                    sSQL = sSQL & "Card5Account = @p14,Card5 = @p15,"
                    sSQL = sSQL & "PointMethod = @p16,"

                    sSQL = sSQL & "fGSTRate= @p17,fGSTAccount= @p18,"
                    sSQL = sSQL & "nonfGSTRate = @p19,NonfGSTAccount= @p20,"
                    sSQL = sSQL & "sDefaultDepartment= @p21,CashAccount = @p22,"
                    sSQL = sSQL & "Currency = @p23,"
                    sSQL = sSQL & "GstSalesTaxCode = @p24,"
                    sSQL = sSQL & "GstNonTaxCode = @p25"

                    ' The argument order and column mapping are identical to the download-all
                    ' block above.
                    ExecuteSQLParams(sSQL, rf("PWpGrp1").ToString, rf("PwpGrp2").ToString, rf("PWpGrp3").ToString, _
                                     rf("PointAmount"), rf("Points"), rf("AllowPoint").ToString, _
                                     rf("Card1").ToString, rf("Card1Desc").ToString, rf("Card2").ToString, rf("Card2Desc").ToString, _
                                     rf("Card3").ToString, rf("Card3Desc").ToString, rf("Card4").ToString, rf("Card4Desc").ToString, _
                                     rf("Card5").ToString, rf("Card5Desc").ToString, rf("PointMethod").ToString, _
                                     CDec(rf("fGSTRate")), rf("GSTAccount").ToString, CDec(rf("fNonGSTRate")), rf("NonGstAccount").ToString, _
                                     rf("DefaultDepartment").ToString, rf("Cash").ToString, rf("Currency").ToString, _
                                     rf("GstSalesTaxCode").ToString, rf("GstNonTaxCode").ToString)

                Next


                ' The same AcDefAcc data also feeds the GST switch and its effective date into
                ' SysSetting.
                remoteDataAdapter.Fill(AcDefacc, "AcDefAcc")
                For Each rf As System.Data.DataRow In AcDefacc.Tables("AcDefacc").Rows

                    ' No WHERE clause, so every SysSetting row is updated.
                    sSQL = "Update SysSetting Set GSTEffectiveDate = @p0" & _
                                   ",IsGSTEnable = @p1"
                    ' The date is sent as year-month-day text, so the text does not depend on the
                    ' machine's culture. CDate throws if GSTEffectiveDate is DBNull.
                    ExecuteSQLParams(sSQL, CDate(rf("GSTEffectiveDate")).ToString("yyyy-MM-dd"), rf("sIsGST").ToString)
                Next
            Else
                ' Only the five card account/description pairs are updated here. PWP, points, GST
                ' and the other AcDefacc columns keep their local values.
                POSTCC.TCSysSetting.Clear()
                remoteDataAdapter.Fill(POSTCC, "TCSysSetting")
                For Each rs As System.Data.DataRow In POSTCC.Tables("TCSysSetting").Rows
                    sSQL = " Update AcDefacc Set Card1Account = @p0,Card1 = @p1,"
                    sSQL = sSQL & "Card2Account = @p2,Card2 = @p3,"
                    sSQL = sSQL & "Card3Account = @p4,Card3 = @p5,"
                    sSQL = sSQL & "Card4Account = @p6,Card4 = @p7,"
                    sSQL = sSQL & "Card5Account = @p8,Card5 = @p9"
                    ' Same mapping as the other branch: Card1 fills Card1Account and Card1Desc
                    ' fills Card1.
                    ExecuteSQLParams(sSQL, rs("Card1").ToString, rs("Card1Desc").ToString, rs("Card2").ToString, rs("Card2Desc").ToString, _
                                     rs("Card3").ToString, rs("Card3Desc").ToString, rs("Card4").ToString, rs("Card4Desc").ToString, _
                                     rs("Card5").ToString, rs("Card5Desc").ToString)

                Next
            End If
            ' This line is logged whichever default-settings branch ran.
            lstLog.Items.Add("Update Default Setting Completed..." & Now.ToLongTimeString)

            ' Credit card types are downloaded only when chkICenter is unchecked.
            If chkICenter.Checked = False Then

                '' ================  Download Credit Account Type

                lstLog.Items.Add("Download Credit Card Account from Server..." & Now.ToLongTimeString)
                Refresh()

                ' There is no date filter, so the whole card-type table is fetched on each run.
                POSMisc.AcGHLCardType.Clear()
                remoteDataAdapter.Fill(POSMisc, "AcGHLCardType")
                iCount = POSMisc.Tables("AcGHLCardType").Rows.Count
                lstLog.Items.Add("Total Credit Card Account Record downloaded and to be update :" & iCount.ToString)

                lstLog.Items.Add("Updating Credit Card Account Record..." & Now.ToLongTimeString)

                For Each cr As System.Data.DataRow In POSMisc.Tables("AcGHLCardType").Rows
                    ' Each ID is deleted and then reinserted, so server values replace local ones.
                    ' Local IDs the server does not return stay untouched.
                    ExecuteSQLParams("Delete From AcGHLCardType Where GHLCardTypeID= @p0", cr("GHLCardTypeID").ToString)
                    sSQL = " Insert Into AcGHLCardType(GHLCardTypeID,GHLCardTypeDesc,CardAccount) "
                    sSQL = sSQL & "VALUES(@p0,@p1,"
                    sSQL = sSQL & "@p2)"
                    ExecuteSQLParams(sSQL, cr("GHLCardTypeID").ToString, cr("GHLCardTypeDesc").ToString, cr("CardAccount").ToString)
                Next
            End If

            ' Reached only when no exception escaped the sections above.
            lstLog.Items.Add("Download Data Completed." & Now.ToLongTimeString)
        Catch ex As Exception
            ' The exception is logged and not rethrown. Sections after the failing step do not
            ' run, and earlier writes remain.
            lstLog.Items.Add("Error Update Misc Data " & ex.Message)
        End Try
    End Sub


End Class
