Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports RemObjects.SDK
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.SDK.HTTP

Imports SLR

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pushes locally flagged records to the server in a fixed order: sales persons, cash in/out,
    ''' then cash counts, then cash sales, then the optional menu tables. Each row is sent in its
    ''' own Try, so a failing row is written to lstLog and the loop goes on. The local Fill calls
    ''' sit outside any Try, so an error there leaves UploadMiscData and skips every later step.
    ''' </summary>
    Private Sub UploadMiscData()
        ' The command is bound to remoteService and its request set up once, before any of the
        ' Execute calls below reuse it.
        RemoteCommand1.RemoteService = remoteService
        RemoteCommand1.ExecuteCall.SetupDefaultRequest()

        lstLog.Items.Add("Upload Sales Person Record.." + Now.ToLongTimeString)
        Dim sSQL As String

        Dim drMI As DataRow
        ' With ICenter unchecked, sales persons always upload. With it checked, they upload only
        ' when sICenterUploadSM is "Y", which also creates their counter rows. In any other case
        ' this step is skipped.
        If chkICenter.Checked = False Then
            sSQL = "select * from Acsm Where isNew = " + stQuotedStr("Y")
            Dim dataAdapter As SqlDataAdapter = New SqlDataAdapter(sSQL, sConnStr)
            Dim Dt As DataTable = New DataTable
            ' Dt holds every local sales person still flagged isNew 'Y'. An empty table simply
            ' skips the loop.
            dataAdapter.Fill(Dt)
            dataAdapter.Dispose()

            For Each drMI In Dt.Rows
                Try
                    Dim WhereExpr As WhereExpression
                    WhereExpr = New BinaryExpression(New FieldExpression("Code"), New ConstantExpression(drMI("Code").ToString, DataType.String), BinaryOperator.Equal)
                    ' Clearing first makes the row count below reflect only the server lookup for
                    ' this one Code.
                    POSMisc.AcSm.Clear()
                    Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcSm"}, New WhereExpression() {WhereExpr})
                    ' Insert happens only when the server has no row with this Code. An existing
                    ' server record is left as it is, and its local changes are not sent.
                    If POSMisc.AcSm.Rows.Count <= 0 Then
                        Me.RemoteCommand1.Execute("Insert_Acsm", New String() {"Code", "Name", "CreateBy", "CreateDate", "EditBy", "EditDate", "Active"}, New Object() {drMI("Code").ToString, drMI("Name").ToString, drMI("CreateBy").ToString, drMI("createDate"), drMI("EditBy").ToString, drMI("EditDate"), drMI("Active").ToString})
                    End If
                    ' The flag turns to 'N' whether the record was inserted or already existed. If
                    ' Insert_Acsm throws, this line is skipped and the row stays 'Y' for the next
                    ' run.
                    ExecuteSQLStmt("Update AcSM set IsNew = '" + "N" + "' Where code = " + stQuotedStr(drMI("Code").ToString))
                Catch ex As Exception
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next
        ElseIf sICenterUploadSM = "Y" Then
            sSQL = "select * from Acsm Where isNew = " + stQuotedStr("Y")
            Dim wc2 As SqlDataAdapter = New SqlDataAdapter(sSQL, sConnStr)
            Dim Dtci As DataTable = New DataTable
            wc2.Fill(Dtci)
            wc2.Dispose()

            Dim drMMI As DataRow
            For Each drMMI In Dtci.Rows
                Try
                    Dim WhereExpr As WhereExpression
                    WhereExpr = New BinaryExpression(New FieldExpression("Code"), New ConstantExpression(drMMI("Code").ToString, DataType.String), BinaryOperator.Equal)
                    POSMisc.AcSm.Clear()
                    ' Same lookup as the non-ICenter branch. The server AcSm is filtered to this
                    ' Code after clearing the local copy.
                    Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcSm"}, New WhereExpression() {WhereExpr})
                    If POSMisc.AcSm.Rows.Count <= 0 Then
                        Me.RemoteCommand1.Execute("Insert_Acsm", New String() {"Code", "Name", "CreateBy", "CreateDate", "EditBy", "EditDate", "Active"}, New Object() {drMMI("Code").ToString, drMMI("Name").ToString, drMMI("CreateBy").ToString, drMMI("createDate"), drMMI("EditBy").ToString, drMMI("EditDate"), drMMI("Active").ToString})
                    End If
                    ' The flag is set before the counter rows are created. If the two statements
                    ' below fail, the sales person is still marked 'N' and those counter rows are
                    ' not retried on a later run.
                    ExecuteSQLStmt("Update AcSM set IsNew = '" + "N" + "' Where code = " + stQuotedStr(drMMI("Code").ToString))

                    'insert acsmcounter start here

                    Dim sSQLICenterStmt As String = "Insert Into AcSMCounter(SalesPersonCode, Counter, Active, CreateBy, CreateDate, EditBy, EditDate) " & _
                         " Select a.Code, b.Code, 'N', a.CreateBy, a.CreateDate, a.EditBy, a.EditDate From AcSM a, AcStkCt b Where a.Code=" + stQuotedStr(drMMI("Code").ToString)
                    ' The join has no condition on b, so one AcSMCounter row is inserted for each
                    ' AcStkCt row, all with Active 'N'. For example, three counters give three
                    ' rows for this Code.
                    ExecServerSQLCommand(sSQLICenterStmt)

                    ' Of those rows, only the one for sUpCounter is switched to Active 'Y'.
                    ExecServerSQLCommand("Update AcSMCounter Set Active ='" + "Y" + "' Where SalesPersonCode=" + stQuotedStr(drMMI("Code").ToString) + " And Counter=" + stQuotedStr(sUpCounter))

                Catch ex As Exception

                    ' The exception is logged and the next sales person is tried.
                    lstLog.Items.Add(ex.ToString)

                End Try

            Next

        End If

        'Upload Cash In/ Cash Out
        lstLog.Items.Add("Upload Cash In/ Cash Out Record.." + Now.ToLongTimeString)
        ' Unsynced cash in/out records are uploaded in both modes.
        sSQL = "select * from AcCshinOut Where isSync = " + stQuotedStr("N")
        Dim adapter As SqlDataAdapter = New SqlDataAdapter(sSQL, sConnStr)
        Dim dt1 As DataTable = New DataTable
        adapter.Fill(dt1)
        adapter.Dispose()

        Dim drCI As DataRow
        For Each drCI In dt1.Rows
            Try

                ' Every unsynced record is inserted with no server existence check. Text columns
                ' pass through ToString, which turns DBNull into an empty string, while dates and
                ' Amount pass as raw values.
                Me.RemoteCommand1.Execute("Insert_AcCshInOut", New String() {"DocumentNo", "DocumentDate", "DocumentTime", "CashierId", "SupervisorId", "Amount", "CshInOut", "Terminal", "Notes", "CreateBy", "CreateDate", "EditBy", "EditDate", "Counter"}, New Object() {drCI("DocumentNo").ToString, drCI("DocumentDate"), drCI("DocumentTime"), drCI("CashierId").ToString, drCI("SupervisorId").ToString, drCI("Amount"), drCI("CshInOut").ToString, drCI("Terminal").ToString, drCI("Notes").ToString, drCI("CreateBy").ToString, drCI("CreateDate"), drCI("EditBy").ToString, drCI("EditDate"), drCI("Counter").ToString})
                ' IsSync becomes 'Y' only after the insert succeeds. If this update fails after a
                ' good insert, the record stays 'N' and is sent again on the next run.
                ExecuteSQLStmt("Update AcCshInOut set IsSync = '" + "Y" + "' Where Documentno = " + stQuotedStr(drCI("DocumentNo").ToString))
            Catch ex As Exception
                lstLog.Items.Add(ex.ToString)
            End Try
        Next

        lstLog.Items.Add("Upload Cash In/Out Record.." + Now.ToLongTimeString)
        ' In ICenter mode cash counts go through UploadCashCountToICenter. Otherwise the closed
        ' local counts are sent with Insert_AcCshCnt below.
        If chkICenter.Checked = True Then
            UploadCashCountToICenter()
        Else

            'Upload Cash Count
            Dim adapter1 As SqlDataAdapter = New SqlDataAdapter("select DocumentNo,DocumentTime,CashierId,Terminal,DocumentDate,IsNull(Qty100,0) As Qty100,IsNull(Qty50,0) As Qty50, IsNull(Qty10,0) As Qty10,IsNull(Qty5,0) As Qty5,IsNull(Qty2,0) As Qty2,IsNull(Qty1,0) As Qty1,IsNull(Qty05,0) As Qty05,IsNull(Qty02,0) As Qty02,IsNull(Qty01,0) As Qty01,IsNull(Qty005,0) As Qty005,IsNull(Qty001,0) As Qty001,IsNull(Amt100,0) As Amt100,IsNull(Amt50,0) As Amt50,IsNull(Amt10,0) As Amt10,IsNull(Amt5,0) As Amt5,IsNull(Amt2,0) As Amt2,IsNull(Amt1,0) As Amt1,IsNull(Amt05,0) As Amt05, IsNull(Amt02,0) As Amt02, IsNull(Amt01,0) As Amt01,IsNull(Amt005,0) As Amt005,IsNull(Amt001,0) As Amt001,IsNull(CountTotal,0) As CountTotal,IsNull(OpeningAmt,0) As OpeningAmt,CashIn,CashOut,TotalSales+CentBalance As TotalSales,IsNull(Balance,0) As Balance, IsNull(Amt20,0) As Amt20, IsNull(Qty20,0) As Qty20,IsNull(CashDeposit,0) As CashDeposit,IsNull(CardDeposit,0) As CardDeposit,IsNull(CardReceived,0) As CardReceived,IsNull(OtherDeposit,0) As OtherDeposit,IsNull(OtherReceived,0) As OtherReceived,IsNull(CashIn+CashDeposit+cashreceived+OpeningAmt+BankChargesCash+CashOut,0) As SumCash, IsNull(SumOther,0) As SumOther,IsNull(CashReceived,0) As CashReceived,StartDateTime,EndDateTime,IsNull(BankChargesCash,0) As BankChargesCash,Counter,IsNull(AmtVoucher,0) As AmtVoucher,IsNull(AmtCoupon,0) As AmtCoupon,IsNull(AmtCardMaster,0) As AmtCardMaster,IsNull(AmtCardVisa,0) As AmtCardVisa, IsNull(AmtCardOther,0) As AmtCardOther,IsNull(TotalVoucher,0) As TotalVoucher,IsNull(TotalCoupon,0) As TotalCoupon,IsNull(TotalCardVisa,0) As TotalCardVisa,IsNull(TotalCardMaster,0) As TotalCardMaster,IsNull(TotalCardOther,0) As TotalCardOther,Type,IsClosed,IsVoid,DefaultType from AcCshcnt Where isClosed = 'Y' and isSync = " + stQuotedStr("N"), sConnStr)
            Dim Dtt As DataTable = New DataTable
            ' Only closed ('Y'), unsynced counts are read. IsNull turns missing quantities and
            ' amounts into 0. SumCash adds six columns inside one IsNull, so it becomes 0 when any
            ' of them is null. For example, CashIn 100, CashDeposit 50, CashReceived 20,
            ' OpeningAmt 200, BankChargesCash 0 and CashOut 30 give 400. TotalSales already
            ' includes CentBalance.
            adapter1.Fill(Dtt)
            adapter1.Dispose()

            Dim drCC As DataRow
            For Each drCC In Dtt.Rows
                Try
                    ' Names and values are matched by position, so a new column must go into both
                    ' arrays at the same place.
                    Me.RemoteCommand1.Execute("Insert_AcCshCnt", New String() {"DocumentNo", "DocumentTime", "CashierId", "Terminal", "DocumentDate", "Qty100", "Qty50", "Qty10", "Qty5", "Qty2", "Qty1", "Qty05", "Qty02", "Qty01", "Qty005", "Qty001", "Amt100", "Amt50", "Amt10", "Amt5", "Amt2", "Amt1", "Amt05", "Amt02", "Amt01", "Amt005", "Amt001", "CountTotal", "OpeningAmt", "CashIn", "CashOut", "TotalSales", "Balance", "Amt20", "Qty20", "CashDeposit", "CardDeposit", "CardReceived", "OtherDeposit", "OtherReceived", "SumCash", "SumOther", "CashReceived", "StartDateTime", "EndDateTime", "BankChargesCash", "Counter", "AmtVoucher", "AmtCoupon", "AmtCardMaster", "AmtCardVisa", "AmtCardOther", "TotalVoucher", "TotalCoupon", "TotalCardVisa", "TotalCardMaster", "TotalCardOther", "Type", "IsClosed", "IsVoid", "DefaultType"}, New Object() {drCC("DocumentNo").ToString, drCC("DocumentTime"), drCC("CashierId").ToString, drCC("Terminal").ToString, drCC("DocumentDate"), drCC("Qty100"), drCC("Qty50"), drCC("Qty10"), drCC("Qty5"), drCC("Qty2"), drCC("Qty1"), drCC("Qty05"), drCC("Qty02"), drCC("Qty01"), drCC("Qty005"), drCC("Qty001"), drCC("Amt100"), drCC("Amt50"), drCC("Amt10"), drCC("Amt5"), drCC("Amt2"), drCC("Amt1"), drCC("Amt05"), drCC("Amt02"), drCC("Amt01"), drCC("Amt005"), drCC("Amt001"), drCC("CountTotal"), drCC("OpeningAmt"), drCC("CashIn"), drCC("CashOut"), drCC("TotalSales"), drCC("Balance"), drCC("Amt20"), drCC("Qty20"), drCC("CashDeposit"), drCC("CardDeposit"), drCC("CardReceived"), drCC("OtherDeposit"), drCC("OtherReceived"), drCC("SumCash"), drCC("SumOther"), drCC("CashReceived"), drCC("StartDateTime"), drCC("EndDateTime"), drCC("BankChargesCash"), drCC("Counter").ToString, drCC("AmtVoucher"), drCC("AmtCoupon"), drCC("AmtCardMaster"), drCC("AmtCardVisa"), drCC("AmtCardOther"), drCC("TotalVoucher"), drCC("TotalCoupon"), drCC("TotalCardVisa"), drCC("TotalCardMaster"), drCC("TotalCardOther"), drCC("Type").ToString, drCC("IsClosed").ToString, drCC("IsVoid").ToString, drCC("DefaultType").ToString})
                    ' The same sync rule applies. Only a count whose insert succeeded is marked
                    ' 'Y'.
                    ExecuteSQLStmt("Update AcCshCnt set IsSync = '" + "Y" + "' Where Documentno = " + stQuotedStr(drCC("DocumentNo").ToString))
                Catch ex As Exception
                    ' A failed count keeps IsSync 'N' and is retried on the next run.
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next

        End If

        'Upload CashSales
        lstLog.Items.Add("Upload Cash Sales Record.." + Now.ToLongTimeString)

        ' UploadCashSales runs in both modes, after cash counts.
        Call UploadCashSales()

        'Upload PosMenu
        If chkMenu.Checked = True And chkICenter.Checked = False Then

            ' Menu tables upload only when chkMenu is checked and ICenter is not.
            lstLog.Items.Add("Upload Pos Menu Record.." + Now.ToLongTimeString)
            Dim sSQLMenu As String = "select * from AcPosMenu"
            Dim da As SqlDataAdapter = New SqlDataAdapter(sSQLMenu, sConnStr)
            Dim dtMenu As DataTable = New DataTable
            da.Fill(dtMenu)
            da.Dispose()

            ' The server menus are deleted only when at least one local menu exists, so an empty
            ' local table leaves them in place. After the delete, any insert that fails leaves
            ' that menu missing on the server.
            If dtMenu.Rows.Count > 0 Then
                Me.RemoteCommand1.Execute("Delete_PosMenu")
            End If

            Dim drPM As DataRow

            For Each drPM In dtMenu.Rows

                Try

                    ' Each menu is inserted separately, and a failure affects only that row.
                    Me.RemoteCommand1.Execute("Insert_AcPosMenu", New String() {"Code", "Description"}, New Object() {drPM("Code").ToString, drPM("Description").ToString})

                Catch ex As Exception

                    lstLog.Items.Add(ex.ToString)

                End Try

            Next

            'Upload PosCatMenu
            Dim sSQL5 As String = "select * from AcPosCatMenu"
            ' Category menus have no delete step before their inserts, unlike AcPosMenu.
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(sSQL5, sConnStr)
            Dim dt2 As DataTable = New DataTable
            da2.Fill(dt2)
            da2.Dispose()

            Dim drPCM As DataRow

            For Each drPCM In dt2.Rows

                Try

                    ' Category is passed as the raw column value, while the other three fields are
                    ' converted to strings.
                    Me.RemoteCommand1.Execute("Insert_AcPosCatMenu", New String() {"Menu", "Page", "Position", "Category"}, New Object() {drPCM("Menu").ToString, drPCM("Page").ToString, drPCM("Position").ToString, drPCM("Category")})

                Catch ex As Exception

                    lstLog.Items.Add(ex.ToString)

                End Try

            Next

            'Upload PosItemMenu
            Dim sSQL6 As String = "select * from AcPosItemMenu"
            Dim da3 As SqlDataAdapter = New SqlDataAdapter(sSQL6, sConnStr)
            Dim dt3 As DataTable = New DataTable
            da3.Fill(dt3)
            da3.Dispose()

            Dim drPIM As DataRow

            For Each drPIM In dt3.Rows

                Try

                    ' Item menu rows are inserted one by one with all five fields as strings,
                    ' again without a prior delete.
                    Me.RemoteCommand1.Execute("Insert_AcPosItemMenu", New String() {"Barcode", "Menu", "Category", "Page", "Position"}, New Object() {drPIM("Barcode").ToString, drPIM("Menu").ToString, drPIM("Category").ToString, drPIM("Page").ToString, drPIM("Position").ToString})

                Catch ex As Exception

                    lstLog.Items.Add(ex.ToString)

                End Try

            Next

            Dim daModifierGroup As SqlDataAdapter = New SqlDataAdapter("select * from AcModifierGroup", sConnStr)
            Dim dt6 As DataTable = New DataTable
            daModifierGroup.Fill(dt6)
            daModifierGroup.Dispose()

            ' The truncate runs even when dt6 is empty, so an empty local AcModifierGroup clears
            ' the server table.
            ExecServerSQLCommand("Truncate Table AcPosModifierGroup")
            Dim drQ6 As DataRow
            For Each drQ6 In dt6.Rows
                Try
                    ' Each group code is quoted with stQuotedStr and inserted as its own
                    ' statement.
                    ExecServerSQLCommand("Insert into AcPosModifierGroup (Code)Values(" + stQuotedStr(drQ6("Code").ToString) + ")")
                Catch ex As Exception
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next

            Dim daModifier As SqlDataAdapter = New SqlDataAdapter("select * from AcModifier", sConnStr)
            Dim dt7 As DataTable = New DataTable
            daModifier.Fill(dt7)
            daModifier.Dispose()

            ' As with the groups, AcPosModifier is emptied on every menu upload before the local
            ' modifiers are reinserted.
            ExecServerSQLCommand("Truncate Table AcPosModifier")

            Dim drQ7 As DataRow
            For Each drQ7 In dt7.Rows
                Try
                    ' Price is appended unquoted as numeric text. A DBNull Price leaves an empty
                    ' value, so the statement fails and that modifier is logged and skipped.
                    ExecServerSQLCommand("Insert into AcPosModifier (ModifierGroup,Modifier,IsStk,Barcode,Price)Values(" + stQuotedStr(drQ7("ModifierGroup").ToString) + "," + stQuotedStr(drQ7("Modifier").ToString) + "," + stQuotedStr(drQ7("IsStk").ToString) + "," + stQuotedStr(drQ7("Barcode").ToString) + "," + drQ7("Price").ToString + ")")
                Catch ex As Exception
                    ' A failed modifier leaves the server table without that row until the next
                    ' upload truncates and refills it.
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next

        End If

    End Sub

End Class
