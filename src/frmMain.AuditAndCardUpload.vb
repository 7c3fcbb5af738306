' Pushes locally recorded rows from four SQL Server tables (the audit track, the audit trail
' header and detail, and new customer cards) to a remote service, one row per remote call, and
' flags each sent row locally as synced. Each upload method reads its pending rows into a
' DataTable through a SqlDataAdapter on sConnStr. For each row it calls RemoteCommand1.Execute
' with a named remote command plus parallel arrays of parameter names and values. It then runs an
' Update through ExecuteSQLStmt that sets IsSync to 'Y'. A failure on one row is written to lstLog
' and the loop moves on, so the remaining rows are still tried; CheckOneEz separately logs a
' message and returns True for iRockey values 5 and 6.
Imports RemObjects.SDK
Imports RemObjects.DataAbstract
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports DBOperations
Imports System
Imports System.ServiceProcess
Imports System.Security.Cryptography


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uploads each AcAuditTrack row not yet flagged as synced. Unlike UploadAcCard, it does not
    ''' assign RemoteCommand1.RemoteService or set up the request, so it uses RemoteCommand1 as
    ''' earlier code left it.
    ''' </summary>
    Private Sub UploadAuditTrack()
        Dim sSQLStr As String
        Dim sdaUpdate As SqlClient.SqlDataAdapter
        Dim dtUpdate As DataTable
        Dim drUpdate As DataRow

        ' IsNull(IsSync,'N') treats a null flag the same as 'N', so rows written without a flag
        ' are picked up too, while rows already at 'Y' are skipped.
        sSQLStr = "Select * From AcAuditTrack Where IsNull(IsSync,'N')='N'"
        sdaUpdate = New SqlClient.SqlDataAdapter(sSQLStr, sConnStr)

        dtUpdate = New DataTable
        ' Fill opens and closes the connection itself. It sits outside the Try, so a failing query
        ' escapes this method instead of being logged, and no row is sent.
        sdaUpdate.Fill(dtUpdate)
        sdaUpdate.Dispose()

        ' Each row gets its own Try, so a failed remote call or update is logged and the loop
        ' continues with the next row.
        For Each drUpdate In dtUpdate.Rows
            Try
                ' The two arrays pair by position: the n-th name goes with the n-th value, so
                ' adding or moving a field means editing both lists at the same index. Counter is
                ' always sent as sUpCounter rather than the row's own Counter column. DocumentDate
                ' and EditDate go as the raw cell objects, so a null stays DBNull, while every
                ' other field goes through ToString, which turns a null into an empty string.
                RemoteCommand1.Execute("Insert_AcAuditTrack", New String() {"Counter", _
                                                                           "Terminal", _
                                                                           "DocumentDate", _
                                                                           "DocumentNo", _
                                                                           "ItemNo", _
                                                                           "Barcode", _
                                                                           "TableType", _
                                                                           "ModifyType", _
                                                                           "BeforeQty", _
                                                                           "AfterQty", _
                                                                           "BeforePrice", _
                                                                           "AfterPrice", _
                                                                           "BeforeDiscount", _
                                                                           "AfterDiscount", _
                                                                           "BeforeTax", _
                                                                           "AfterTax", _
                                                                           "BeforeCashier", _
                                                                           "AfterCashier", _
                                                                           "BeforeCustomer", _
                                                                           "AfterCustomer", _
                                                                           "BeforeSalesPerson", _
                                                                           "AfterSalesPerson", _
                                                                           "BeforeTableNo", _
                                                                           "AfterTableNo", _
                                                                           "EditBy", _
                                                                           "EditDate"}, _
                                                                            New Object() {sUpCounter, _
                                                                                          drUpdate.Item("Terminal").ToString, _
                                                                                          drUpdate.Item("DocumentDate"), _
                                                                                          drUpdate.Item("DocumentNo").ToString, _
                                                                                          drUpdate.Item("ItemNo").ToString, _
                                                                                          drUpdate.Item("Barcode").ToString, _
                                                                                          drUpdate.Item("TableType").ToString, _
                                                                                          drUpdate.Item("ModifyType").ToString, _
                                                                                          drUpdate.Item("BeforeQty").ToString, _
                                                                                          drUpdate.Item("AfterQty").ToString, _
                                                                                          drUpdate.Item("BeforePrice").ToString, _
                                                                                          drUpdate.Item("AfterPrice").ToString, _
                                                                                          drUpdate.Item("BeforeDiscount").ToString, _
                                                                                          drUpdate.Item("AfterDiscount").ToString, _
                                                                                          drUpdate.Item("BeforeTax").ToString, _
                                                                                          drUpdate.Item("AfterTax").ToString, _
                                                                                          drUpdate.Item("BeforeCashier").ToString, _
                                                                                          drUpdate.Item("AfterCashier").ToString, _
                                                                                          drUpdate.Item("BeforeCustomer").ToString, _
                                                                                          drUpdate.Item("AfterCustomer").ToString, _
                                                                                          drUpdate.Item("BeforeSalesPerson").ToString, _
                                                                                          drUpdate.Item("AfterSalesPerson").ToString, _
                                                                                          drUpdate.Item("BeforeTableNo").ToString, _
                                                                                          drUpdate.Item("AfterTableNo").ToString, _
                                                                                          drUpdate.Item("EditBy").ToString, _
                                                                                          drUpdate.Item("EditDate")})
                ' Runs only after Execute returns without an exception, so a row the server
                ' rejected stays 'N' and is sent again next run. The row is matched on DocumentNo,
                ' ItemNo and EditDate together. A null EditDate is matched with Is Null.
                ExecuteSQLStmt("Update AcAuditTrack set IsSync = 'Y' Where DocumentNo = " & stQuotedStr(drUpdate.Item("DocumentNo").ToString) & " And ItemNo=" _
                & drUpdate.Item("ItemNo").ToString & " And " & If(IsDBNull(drUpdate.Item("EditDate")), "EditDate Is Null", "EditDate = " & stSqlDateTime(CDate(drUpdate.Item("EditDate")))))
            Catch ex As Exception
                ' The Catch covers both the remote call and the local Update. If Execute succeeded
                ' but the Update then threw, the remote side already has the row while it stays
                ' unsynced locally, so the next run sends it again. ItemNo goes into that Update
                ' unquoted, so it has to read as a number for the statement to run.
                lstLog.Items.Add("Upload Error on Audit Track Record - " & ex.ToString)
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Uploads pending AcAuditTrailM header rows through Insert_AcAuditTrailM, using the same read,
    ''' send, mark and log steps as UploadAuditTrack.
    ''' </summary>
    Private Sub UploadAuditTrailMaster()
        Dim sSQLStr As String
        Dim sdaUpdate As SqlClient.SqlDataAdapter
        Dim dtUpdate As DataTable
        Dim drUpdate As DataRow

        ' Uses the same null-as-'N' pending filter as the audit track query, so rows with no flag
        ' are sent too.
        sSQLStr = "Select * From AcAuditTrailM Where IsNull(IsSync,'N')='N'"
        sdaUpdate = New SqlClient.SqlDataAdapter(sSQLStr, sConnStr)

        dtUpdate = New DataTable
        sdaUpdate.Fill(dtUpdate)
        sdaUpdate.Dispose()

        For Each drUpdate In dtUpdate.Rows
            Try
                ' As with the audit track, Counter is replaced by sUpCounter. DocumentDate,
                ' DocumentTime and AuditDate pass as raw cell objects, and every other field is
                ' sent as a string, with nulls becoming empty strings.
                RemoteCommand1.Execute("Insert_AcAuditTrailM", New String() {"DocumentType", _
                                                                             "DocumentNo", _
                                                                             "CardID", _
                                                                             "DocumentDate", _
                                                                             "DocumentTime", _
                                                                             "SalesPerson", _
                                                                             "Cashier", _
                                                                             "Counter", _
                                                                             "Terminal", _
                                                                             "Area", _
                                                                             "TableNo", _
                                                                             "AuditDate", _
                                                                             "UserCode"}, _
                                                                             New Object() {drUpdate.Item("DocumentType").ToString, _
                                                                                           drUpdate.Item("DocumentNo").ToString, _
                                                                                           drUpdate.Item("CardID").ToString, _
                                                                                           drUpdate.Item("DocumentDate"), _
                                                                                           drUpdate.Item("DocumentTime"), _
                                                                                           drUpdate.Item("SalesPerson").ToString, _
                                                                                           drUpdate.Item("Cashier").ToString, _
                                                                                           sUpCounter, _
                                                                                           drUpdate.Item("Terminal").ToString, _
                                                                                           drUpdate.Item("Area").ToString, _
                                                                                           drUpdate.Item("TableNo").ToString, _
                                                                                           drUpdate.Item("AuditDate"), _
                                                                                           drUpdate.Item("UserCode").ToString})
                ' Marks by DocumentNo alone, so every header row sharing that number becomes 'Y'
                ' at once. Rows already loaded into dtUpdate are still sent. For example, with two
                ' pending rows for document D1, the first success flags both, yet the loop still
                ' calls Execute for the second row and runs this Update again on the same rows.
                ExecuteSQLStmt("Update AcAuditTrailM set IsSync = 'Y' Where DocumentNo = " & stQuotedStr(drUpdate.Item("DocumentNo").ToString))
            Catch ex As Exception
                ' Logs the full exception text, stack trace included, then carries on with the
                ' next header row; the failed row keeps its flag unless the Update had already
                ' run.
                lstLog.Items.Add("Upload Error on Audit Trail Record - " & ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Sends unsynced audit-trail detail rows through Insert_AcAuditTrailD and marks them synced by
    ''' DocumentNo and ItemNo. Its error log line uses the same text as the header upload.
    ''' </summary>
    Private Sub UploadAuditTrailDetail()
        Dim sSQLStr As String
        Dim sdaUpdate As SqlClient.SqlDataAdapter
        Dim dtUpdate As DataTable
        Dim drUpdate As DataRow

        ' Uses the same null-as-'N' pending filter as the other two audit uploads.
        sSQLStr = "Select * From AcAuditTrailD Where IsNull(IsSync,'N')='N'"
        sdaUpdate = New SqlClient.SqlDataAdapter(sSQLStr, sConnStr)

        dtUpdate = New DataTable
        sdaUpdate.Fill(dtUpdate)
        sdaUpdate.Dispose()

        For Each drUpdate In dtUpdate.Rows
            Try
                ' Unlike the header and track uploads, every field here, CreateDate included, goes
                ' through ToString. The remote side therefore receives CreateDate as text in the
                ' local culture's date format, and a null CreateDate as an empty string. As
                ' elsewhere, names and values pair by array position.
                RemoteCommand1.Execute("Insert_AcAuditTrailD", New String() {"DocumentNo", _
                                                                             "ItemNo", _
                                                                             "StockID", _
                                                                             "UomQty", _
                                                                             "Qty", _
                                                                             "Cost", _
                                                                             "Price", _
                                                                             "Discount", _
                                                                             "UOM", _
                                                                             "Barcode", _
                                                                             "DeleteType", _
                                                                             "CreateDate", _
                                                                             "UserCode"}, _
                                                                              New Object() {drUpdate.Item("DocumentNo").ToString, _
                                                                                            drUpdate.Item("ItemNo").ToString, _
                                                                                            drUpdate.Item("StockID").ToString, _
                                                                                            drUpdate.Item("UomQty").ToString, _
                                                                                            drUpdate.Item("Qty").ToString, _
                                                                                            drUpdate.Item("Cost").ToString, _
                                                                                            drUpdate.Item("Price").ToString, _
                                                                                            drUpdate.Item("Discount").ToString, _
                                                                                            drUpdate.Item("UOM").ToString, _
                                                                                            drUpdate.Item("Barcode").ToString, _
                                                                                            drUpdate.Item("DeleteType").ToString, _
                                                                                            drUpdate.Item("CreateDate").ToString, _
                                                                                            drUpdate.Item("UserCode").ToString})
                ' Matches on DocumentNo and ItemNo together, so only this document's detail row
                ' with this ItemNo is marked.
                ExecuteSQLStmt("Update AcAuditTrailD Set IsSync = 'Y' Where DocumentNo = " & stQuotedStr(drUpdate.Item("DocumentNo").ToString) & " And Itemno= " & stQuotedStr(drUpdate.Item("Itemno").ToString))
            Catch ex As Exception
                ' A failure here leaves the detail row's flag as it was and the loop moves on to
                ' the next row.
                lstLog.Items.Add("Upload Error on Audit Trail Record - " & ex.ToString)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Returns True and writes a log line when iRockey is 5 or 6, each with its own message. Any
    ''' other value, including 0, returns False with nothing logged. It only reports: it reads and
    ''' sends nothing and does not itself stop an upload.
    ''' </summary>
    Private Function CheckOneEz() As Boolean
        If iRockey = 5 Then
            lstLog.Items.Add("Smart OneEZ License Detected, Download or Upload Not Allow.")
            CheckOneEz = True
        ElseIf iRockey = 6 Then
            lstLog.Items.Add("Smart OneF&B License Detected, Download or Upload Not Allow.")
            CheckOneEz = True
        Else
            CheckOneEz = False
        End If
    End Function

    ''' <summary>
    ''' Uploads customer cards marked new and not yet synced through Insert_AcCard. Unlike the audit
    ''' uploads, it first points RemoteCommand1 at remoteService and resets its request, so the
    ''' Execute calls below go through that service.
    ''' </summary>
    Private Sub UploadAcCard()
        Dim sSQLStr As String
        Dim sdaUpdate As SqlClient.SqlDataAdapter
        Dim dtUpdate As DataTable
        Dim drUpdate As DataRow

        ' These two lines and the start log line run before the chkICenter check, so
        ' RemoteCommand1 is reconfigured and the message is logged even when the upload is then
        ' skipped.
        RemoteCommand1.RemoteService = remoteService
        RemoteCommand1.ExecuteCall.SetupDefaultRequest()

        lstLog.Items.Add("Upload Customer Record.." & Now.ToLongTimeString)

        ' When chkICenter is ticked the method stops here: no rows are read or sent and no IsSync
        ' flag changes.
        If chkICenter.Checked = True Then Exit Sub

        ' Requires IsNew='Y' and IsSync='N' with plain equality, so, unlike the audit queries, a
        ' card whose IsSync is null is not picked up. Nulls are replaced before sending: text
        ' becomes '', DOB becomes 1899-01-01, the five other dates become the server's current
        ' time, PointMethod and the discounts become 0, PriceCode becomes 1, and Active becomes
        ' 'Y'. For example, a card with no DOB and no PriceCode is sent with DOB 1899-01-01 and
        ' PriceCode "1".
        sSQLStr = "select code,isnull(name,'') as name,Isnull(Address1,'') as Address1,IsNull(Address2,'') as Address2, IsNull(address3,'') as Address3,IsNull(Address4,'') as Address4,IsNull(Contact1,'') as Contact1,Isnull(Contact2,'') as Contact2,Isnull(Area,'') as Area,Isnull(Tel1,'') as Tel1,Isnull(Tel2,'') as Tel2,isnull(Fax,'') as Fax,Isnull(Email,'') as Email,IsNull(Race,'') as Race,IsNull(DOB,'1899-01-01 00:00:00.000') as DOB,IsNull(Occupation,'') as Occupation,IsNull(MaritalStatus,'') as MaritalStatus,Isnull(IncomeCode,'') as IncomeCode,Isnull(CreateBy,'') as CreateBy,Isnull(CreateDate,Getdate()) as CreateDate,Isnull(EditBy,'') as EditBy,  isnull(EditDate,GetDate()) as EditDate,Isnull(SalesPerson,'') as SalesPerson,IsNull(Gender,'') as Gender,IsNull(Name1,'') as Name1,IsNull(HandPhone,'') as HandPhone,IsNull(ICNo,'') as ICNo,Isnull(MemberNo,'') as MemberNo,Isnull(PointMethod,0) as PointMethod,Isnull(PriceCode,1) as PriceCode,Isnull(CustomerDiscount1,0) as Customerdiscount1,  isnull(CustomerDiscount2,0) as CustomerDiscount2,Isnull(CustomerDiscount3,0) as CustomerDiscount3,IsNull(CustomerDiscount4,0) as CustomerDiscount4,IsNull(CardGroup,'') as CardGroup,IsNull(CustomerTermId,'') as CustomerTermID,IsNull(JoinDate,GetDate()) as JoinDate,Isnull(ExpireDate,GetDate()) as ExpireDate,Isnull(MarriageDate,GetDate()) as MarriageDate,Isnull(Notes,'') as Notes,Isnull(Active,'Y') as Active,Isnull(Currency,'') as Currency from AcCard Where IsNew = " & stQuotedStr("Y") & " and IsSync = " & stQuotedStr("N")
        ' Like the audit uploads, this Fill is outside any Try, so a failed query ends the method
        ' with an exception instead of a log line.
        sdaUpdate = New SqlClient.SqlDataAdapter(sSQLStr, sConnStr)
        dtUpdate = New DataTable
        sdaUpdate.Fill(dtUpdate)
        sdaUpdate.Dispose()
        ' Each card has its own Try, so one failure is logged and the other cards are still sent.
        For Each drUpdate In dtUpdate.Rows
            Try
                ' The name list puts Contact1 and Contact2 before Address3 and Address4, unlike
                ' the Select. Pairing works only by array position, so both lists must keep the
                ' same order. Lookups such as "Handphone", "NoteS" and "CustomerTermId" differ in
                ' case from the Select aliases, but DataRow falls back to a case-insensitive
                ' column match, so they still resolve. DOB and the five other date columns pass as
                ' raw cell objects, and every other value is sent as a string.
                RemoteCommand1.Execute("Insert_AcCard", New String() {"Code", _
                                        "Name", _
                                        "Address1", _
                                        "Address2", _
                                        "Contact1", _
                                        "Contact2", _
                                        "Address3", _
                                        "Address4", _
                                        "Area", _
                                        "Tel1", _
                                        "Tel2", _
                                        "Fax", _
                                        "Email", _
                                        "Race", _
                                        "DOB", _
                                        "Occupation", _
                                        "MaritalStatus", _
                                        "IncomeCode", _
                                        "CreateBy", _
                                        "CreateDate", _
                                        "EditBy", _
                                        "EditDate", _
                                        "SalesPerson", _
                                        "Gender", _
                                        "Name1", _
                                        "HandPhone", _
                                        "ICNo", _
                                        "MemberNo", _
                                        "PointMethod", _
                                        "PriceCode", _
                                        "CustomerDiscount1", _
                                        "CustomerDiscount2", _
                                        "CustomerDiscount3", _
                                        "CustomerDiscount4", _
                                        "CardGroup", _
                                        "CustomerTermID", _
                                        "JoinDate", _
                                        "ExpireDate", _
                                         "MarriageDate", _
                                        "Notes", _
                                        "Active", _
                                        "Currency"}, _
                                        New Object() {drUpdate.Item("Code").ToString, _
                                        drUpdate.Item("Name").ToString, _
                                        drUpdate.Item("Address1").ToString, _
                                        drUpdate.Item("Address2").ToString, _
                                        drUpdate.Item("Contact1").ToString, _
                                        drUpdate.Item("Contact2").ToString, _
                                        drUpdate.Item("Address3").ToString, _
                                        drUpdate.Item("Address4").ToString, _
                                        drUpdate.Item("Area").ToString, _
                                        drUpdate.Item("Tel1").ToString, _
                                        drUpdate.Item("Tel2").ToString, _
                                        drUpdate.Item("Fax").ToString, _
                                        drUpdate.Item("Email").ToString, _
                                        drUpdate.Item("Race").ToString, _
                                        drUpdate.Item("DOB"), _
                                        drUpdate.Item("Occupation").ToString, _
                                        drUpdate.Item("MaritalStatus").ToString, _
                                        drUpdate.Item("IncomeCode").ToString, _
                                        drUpdate.Item("CreateBy").ToString, _
                                        drUpdate.Item("CreateDate"), _
                                        drUpdate.Item("EditBy").ToString, _
                                        drUpdate.Item("EditDate"), _
                                        drUpdate.Item("SalesPerson").ToString, _
                                        drUpdate.Item("Gender").ToString, _
                                        drUpdate.Item("Name1").ToString, _
                                        drUpdate.Item("Handphone").ToString, _
                                        drUpdate.Item("ICNo").ToString, _
                                        drUpdate.Item("MemberNo").ToString, _
                                        drUpdate.Item("PointMethod").ToString, _
                                        drUpdate.Item("PriceCode").ToString, _
                                        drUpdate.Item("CustomerDiscount1").ToString, _
                                        drUpdate.Item("CustomerDiscount2").ToString, _
                                        drUpdate.Item("CustomerDiscount3").ToString, _
                                        drUpdate.Item("CustomerDiscount4").ToString, _
                                        drUpdate.Item("CardGroup").ToString, _
                                        drUpdate.Item("CustomerTermId").ToString, _
                                        drUpdate.Item("JoinDate"), _
                                        drUpdate.Item("ExpireDate"), _
                                        drUpdate.Item("MarriageDate"), _
                                        drUpdate.Item("NoteS").ToString, _
                                        drUpdate.Item("Active").ToString, _
                                        drUpdate.Item("Currency").ToString})
                ' Runs only when Execute returned without an exception, and flags every AcCard row
                ' with this Code. IsNew is left as it is, and the IsSync='N' test in the query is
                ' what stops the card from being sent again.
                ExecuteSQLStmt("Update AcCard set IsSync = 'Y' Where code = " & stQuotedStr(drUpdate.Item("Code").ToString))

            Catch ex As Exception
                ' Logs only the exception text, with no prefix naming the table, unlike the audit
                ' uploads. If Execute failed, the card keeps IsSync 'N' and is picked up on the
                ' next run.
                lstLog.Items.Add(ex.ToString)
            End Try
        Next
    End Sub

End Class
