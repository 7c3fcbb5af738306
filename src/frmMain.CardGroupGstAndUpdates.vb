' Downloads card-group and GST tax rows from the remote data service into the POSMisc dataset and
' writes them into the matching local SQL Server tables. It also uploads new, unsynced local
' customer cards through a remote command, patches deposit rows on the server, decides whether the
' updater may open based on license cover state, and reports version compatibility. Both download
' routines follow the same path: build an EditDate cutoff filter, fill the dataset, then replay
' each row into the local table through the shared conn. When chkDownloadAll is checked they fetch
' every row and truncate the local table; otherwise they fetch only changed rows and delete then
' insert each one. Progress and errors go to lstLog, and Me.Refresh repaints the form during long
' loops.
Imports System.Data.SqlClient

Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.DataAbstract.Expressions

Imports SLR

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Data Update From Server (DRATAZO.Data Dll) to POSMisc Table local, and Update SQL Server Local same table"
#Region "CardGroup Table"
    ''' <summary>
    ''' Mirrors the server AcCardGroup table locally. Any exception, including a failed insert
    ''' partway through, ends the method with one log line. Rows written before the failure stay
    ''' written, because each statement runs and commits on its own.
    ''' </summary>
    Private Sub UpdateAcCardGroup()
        Dim Wc As WhereExpression
        Dim i As Integer
        Dim sSQL, sStmt As String, iRow As Integer
        Dim cmd As SqlCommand
        Dim dr As DataRow
        Try
            i = 0
            sStmt = ""
            sSQL = ""

            ' Keeps rows whose EditDate is on or after dCardGroupDate. With a cutoff at 10:00, a
            ' row edited at 09:59 is skipped and one edited at 10:00 is fetched. The filter is
            ' used only by the incremental branch.
            Wc = New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dCardGroupDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download Card Group Code Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Clears the dataset table first so the row count and the loop cover only this
            ' download, not rows left from an earlier run.
            POSMisc.AcCardGroup.Clear()

            If Me.chkDownloadAll.Checked Then
                Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcCardGroup"})
                ' The truncate runs after Fill returns. If the server fetch throws, control jumps
                ' to the Catch and the local table keeps its old rows.
                ExecuteSQLStmt("Truncate Table AcCardGroup")
            Else
                Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcCardGroup"}, New WhereExpression() {Wc})
            End If
            iRow = POSMisc.Tables("AcCardGroup").Rows.Count
            lstLog.Items.Add("Total Card Group Code Record downloaded and to be update :" & iRow.ToString)
            lstLog.Items.Add("Updating Card Group code Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iRow > 0 Then
                For Each dr In Me.POSMisc.Tables("AcCardGroup").Rows
                    i = i + 1

                    ' In incremental mode, deleting the local row with the same code first makes
                    ' the following insert act as a replace. In download-all mode the table was
                    ' already truncated, so sStmt stays empty and no delete is issued.
                    If chkDownloadAll.Checked = False Then
                        sStmt = "Delete From AcCardGroup Where code = " & stQuotedStr(dr("Code").ToString)
                    End If

                    If sStmt <> "" Then
                        ExecuteSQLStmt(sStmt)
                        sStmt = ""
                    End If

                    ' sSQL is reset to empty at the end of each pass, so each command holds
                    ' exactly one INSERT even though the text is built by appending.
                    sSQL = sSQL & " Insert Into AcCardGroup(code, Description,CreateDate,CreateBy,EditDate,EditBy)"
                    sSQL = sSQL & " VALUES(@code, @Description,@CreateDate,@CreateBy,@EditDate,@EditBy)"
                    cmd = New SqlCommand(sSQL, conn)
                    cmd.Parameters.Add(New SqlParameter("@code", SqlDbType.VarChar, 10))
                    cmd.Parameters("@code").Value = dr("Code").ToString
                    cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    cmd.Parameters("@Description").Value = dr("Description").ToString
                    cmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 4))
                    ' CDate throws on a DBNull or non-date value. That exception reaches the outer
                    ' Catch and stops the remaining rows.
                    cmd.Parameters("@CreateDate").Value = CDate(dr("CreateDate"))
                    cmd.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CreateBy").Value = dr("CreateBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EditDate").Value = CDate(dr("EditDate"))
                    cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@EditBy").Value = dr("EditBy").ToString
                    ' conn is opened per row and closed in the Finally, so a failed insert still
                    ' releases it. The connection must be closed on entry, because opening an
                    ' already open SqlConnection throws.
                    conn.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        conn.Close()
                    End Try
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Card Group Code Completed..." & Now.ToLongTimeString)
                Me.Refresh()
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Card Group Table Data " & ex.Message)
        End Try
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Runs only when chkICenter is checked. It reads local AcCard rows flagged IsNew='Y' and
    ''' IsSync='N', sends each to the server through the Insert_ICenterAcCard remote call, and then
    ''' flags that row IsSync='Y'. Each row has its own Try, so one failure logs the full exception
    ''' and the loop moves on. A row whose remote call throws is never flagged, so it is selected
    ''' again on the next run.
    ''' </summary>
    Private Sub UploadICenterAcCard()
        ' The remote service and default request must be set before any Execute call below.
        RemoteCommand1.RemoteService = Me.remoteService
        RemoteCommand1.ExecuteCall.SetupDefaultRequest()
        Me.lstLog.Items.Add("Upload Customer/ Member Record.." & Now.ToLongTimeString)

        Dim sSQL As String
        Dim dt As DataTable
        Dim da As SqlDataAdapter
        Dim dr As DataRow
        If chkICenter.Checked = True Then
            ' ISNULL replaces every nullable column with a default ('' for text, 0 or 1 for
            ' numbers, the current date or a fixed date for dates). This lets ToString and the
            ' remote call receive non-null values. Example: a NULL PriceCode arrives as 1.
            sSQL = "select code,isnull(name,'') as name,Isnull(Address1,'') as Address1,IsNull(Address2,'') as Address2, IsNull(address3,'') as Address3,IsNull(Address4,'') as Address4,IsNull(Contact1,'') as Contact1,Isnull(Contact2,'') as Contact2,Isnull(Area,'') as Area,Isnull(Tel1,'') as Tel1,Isnull(Tel2,'') as Tel2,isnull(Fax,'') as Fax,Isnull(Email,'') as Email,IsNull(Race,'') as Race,IsNull(DOB,'1899-01-01 00:00:00.000') as DOB,IsNull(Occupation,'') as Occupation,IsNull(MaritalStatus,'') as MaritalStatus,Isnull(IncomeCode,'') as IncomeCode,Isnull(CreateBy,'') as CreateBy,Isnull(CreateDate,Getdate()) as CreateDate,Isnull(EditBy,'') as EditBy,  isnull(EditDate,GetDate()) as EditDate,Isnull(SalesPerson,'') as SalesPerson,IsNull(Gender,'') as Gender,IsNull(Name1,'') as Name1,IsNull(HandPhone,'') as HandPhone,IsNull(ICNo,'') as ICNo,Isnull(MemberNo,'') as MemberNo,Isnull(PointMethod,0) as PointMethod,Isnull(PriceCode,1) as PriceCode,Isnull(CustomerDiscount1,0) as Customerdiscount1,  isnull(CustomerDiscount2,0) as CustomerDiscount2,Isnull(CustomerDiscount3,0) as CustomerDiscount3,IsNull(CustomerDiscount4,0) as CustomerDiscount4,IsNull(CardGroup,'') as CardGroup,IsNull(CustomerTermId,'') as CustomerTermID,IsNull(JoinDate,GetDate()) as JoinDate,Isnull(ExpireDate,GetDate()) as ExpireDate,Isnull(MarriageDate,GetDate()) as MarriageDate,Isnull(Notes,'') as Notes,Isnull(Active,'Y') as Active"
            sSQL = sSQL & " from AcCard WITH (NoLock) Where IsNew = " & stQuotedStr("Y") & " and IsSync = " & stQuotedStr("N")
            da = New SqlDataAdapter(sSQL, sConnStr)
            dt = New DataTable()
            da.Fill(dt)
            da.Dispose()
            For Each dr In dt.Rows
                Try
                    ' The name array and value array pair up by position, so both must be changed
                    ' together. Their order differs from the SELECT list (Contact1/Contact2 come
                    ' before Address3), which is harmless because values are read by column name.
                    ' Date columns are passed as objects, while numeric columns are sent as
                    ' strings.
                    RemoteCommand1.Execute("Insert_ICenterAcCard", New String() {"Code", "Name", "Address1", "Address2", "Contact1", "Contact2", "Address3", "Address4", "Area", "Tel1", "Tel2", "Fax", "Email", "Race", "DOB", "Occupation", "MaritalStatus", "IncomeCode", "CreateBy", "CreateDate", "EditBy", "EditDate", "SalesPerson", "Gender", "Name1", "HandPhone", "ICNo", "MemberNo", "PointMethod", "PriceCode", "CustomerDiscount1", "CustomerDiscount2", "CustomerDiscount3", "CustomerDiscount4", "CardGroup", "CustomerTermID", "JoinDate", "ExpireDate", "MarriageDate", "Notes", "Active"}, New Object() {dr("Code").ToString, dr("Name").ToString, dr("Address1").ToString, dr("Address2").ToString, dr("Contact1").ToString, dr("Contact2").ToString, dr("Address3").ToString, dr("Address4").ToString, dr("Area").ToString, dr("Tel1").ToString, dr("Tel2").ToString, dr("Fax").ToString, dr("Email").ToString, dr("Race").ToString, dr("DOB"), dr("Occupation").ToString, dr("MaritalStatus").ToString, dr("IncomeCode").ToString, dr("CreateBy").ToString, dr("CreateDate"), dr("EditBy").ToString, dr("EditDate"), dr("SalesPerson").ToString, dr("Gender").ToString, dr("Name1").ToString, dr("Handphone").ToString, dr("ICNo").ToString, dr("MemberNo").ToString, dr("PointMethod").ToString, dr("PriceCode").ToString, dr("CustomerDiscount1").ToString, dr("CustomerDiscount2").ToString, dr("CustomerDiscount3").ToString, dr("CustomerDiscount4").ToString, dr("CardGroup").ToString, dr("CustomerTermId").ToString, dr("JoinDate"), dr("ExpireDate"), dr("MarriageDate"), dr("NoteS").ToString, dr("Active").ToString})
                    ExecuteSQLStmt("Update AcCard set IsSync = 'Y' Where code = " & stQuotedStr(dr("Code").ToString))
                Catch ex As Exception
                    lstLog.Items.Add(ex.ToString)
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Marks as paid the server AccsTempMUpload rows whose MatchDocument equals the deposit number,
    ''' and stamps them with the document and receipt numbers. Only when at least one row was
    ''' affected does it rewrite DocumentNo on the AccsTempDUpload rows still carrying the receipt
    ''' number. Single quotes are doubled for the SQL literals, so a receipt O'1 becomes 'O''1'.
    ''' </summary>
    Private Sub UploadDepositCompleteSale(ByVal dr As DataRow)
        lstLog.Items.Add("Updating Cash Sales With Deposit...")
        If ExecServerSQLCommand("Update AccsTempMUpload Set IsPaid='Y',DocumentNo='" & dr("DocumentNo").ToString.Replace("'", "''") & "',RefHoldSales='" & dr("ReceiptNo").ToString.Replace("'", "''") & "' Where MatchDocument='" & dr("DepositNo").ToString.Replace("'", "''") & "'") > 0 Then
            ExecServerSQLCommand("Update AccsTempDUpload Set DocumentNo='" & dr("DocumentNo").ToString.Replace("'", "''") & "' Where DocumentNO='" & dr("ReceiptNo").ToString.Replace("'", "''") & "'")
        End If
    End Sub

    ''' <summary>
    ''' Decides whether to open the updater from the license reader's state. When cover is
    ''' subscribed with days left, an online validity check decides: open the updater, or warn. With
    ''' no serial key and no subscription, the updater opens directly. The second If then warns
    ''' separately when a serial exists without a subscription, or when the cover days are negative.
    ''' </summary>
    Private Sub btnCheckUpdates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheckUpdates.Click
        Dim dtStock As New DataTable
        Dim strLic As String
        ' dtStock is filled but not read again in this handler.
        dtStock = OpenSql("Select IsNull(Count(DocumentNo),0) as icount from Accsm")
        Dim SLR As SmartLicenseReader = SmartLicenseReader.Instance()
        strLic = SLR.ProductSerialKey
        ' Both operands of And on Booleans are always evaluated, so CoverDaysToExpire is read even
        ' when CoverIsSubscribe is False.
        If (SLR.CoverIsSubscribe And SLR.CoverDaysToExpire > 0) = True Then
            Try
                Dim agent As New SmartLicenseAgent
                If agent.CheckIsCoverDateValid(SLR.CoverSerialKey) = True Then
                    SmartUpdaterInfo.OpenSmartUpdater()
                Else
                    MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        ElseIf strLic = "" And SLR.CoverIsSubscribe = False Then
            SmartUpdaterInfo.OpenSmartUpdater()
        End If

        If strLic <> "" And SLR.CoverIsSubscribe = False Then
            Try
                MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        ElseIf SLR.CoverDaysToExpire < 0 Then
            Try
                MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Smart Cover Expired. Please renew Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        End If

        SLR = Nothing
    End Sub

    ''' <summary>
    ''' Returns the updater's compatibility verdict and shows its error text in
    ''' lblVersionCompatibleStatus when incompatible, hiding the label otherwise. If an exception is
    ''' caught, the function falls through to End Function and returns False, the default Boolean
    ''' value, after logging the exception.
    ''' </summary>
    Private Function IsVersionCompatible() As Boolean
        Dim errMessage As String = String.Empty
        Try

            Dim updater As SmartUpdaterInfo = SmartUpdaterInfo.Instance()
            Dim isCompatible As Boolean = updater.IsVersionCompatible(errMessage)
            If isCompatible = False Then
                lblVersionCompatibleStatus.Text = errMessage
                lblVersionCompatibleStatus.Visible = True
                Return False
            Else
                lblVersionCompatibleStatus.Text = String.Empty
                lblVersionCompatibleStatus.Visible = False
                Return True
            End If
        Catch ex As Exception
            lstLog.Items.Add("Cannot connect to DRATAZO Server Socket." & vbCrLf & ex.ToString)
        End Try
    End Function

    Private Sub lstLog_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLog.SelectedIndexChanged

    End Sub

#Region "AcGstTax Update From Server (DRATAZO.Data Dll) to POSMisc Table local, and Update SQL Server Local same table"
    ''' <summary>
    ''' Mirrors the server AcGstTax table locally using the same cutoff, truncate-or-delete, then
    ''' insert pattern as UpdateAcCardGroup, with dGstTaxDate as the cutoff. Any exception logs one
    ''' message and stops the remaining rows.
    ''' </summary>
    Private Sub UpdateAcGstTaxData()
        Dim Wc As WhereExpression
        Dim i As Integer
        Dim sSQL, sStmt As String, iRow As Integer
        Dim cmd, cmd2 As SqlCommand
        Dim dr As DataRow
        Try
            sSQL = ""
            sStmt = ""
            i = 0
            Wc = New BinaryExpression(New FieldExpression("EditDate"), New ConstantExpression(dGstTaxDate, DataType.DateTime), BinaryOperator.GreaterOrEqual)

            lstLog.Items.Add("Download AcGstTax Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Cleared so that only this download's rows are counted and replayed.
            POSMisc.AcGstTax.Clear()

            If Me.chkDownloadAll.Checked Then
                Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcGstTax"})
                ' As with card groups, the truncate happens only after the fill has returned
                ' without error.
                ExecuteSQLStmt("Truncate Table AcGstTax")
            Else
                Me.remoteDataAdapter.Fill(Me.POSMisc, New String() {"AcGstTax"}, New WhereExpression() {Wc})
            End If
            iRow = POSMisc.Tables("AcGstTax").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)
            lstLog.Items.Add("Updating AcGstTax Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iRow > 0 Then
                For Each dr In Me.POSMisc.Tables("AcGstTax").Rows
                    i = i + 1

                    If chkDownloadAll.Checked = False Then
                        ' Unlike the card-group routine, this delete passes the code as a
                        ' parameter, through a separate command on the same conn that is opened
                        ' and closed around it.
                        sStmt = "Delete From AcGstTax Where AcGstTaxCode = @AcGstTaxCode"
                        cmd2 = New SqlCommand(sStmt, conn)
                        cmd2.Parameters.Add(New SqlParameter("@AcGstTaxCode", SqlDbType.VarChar, 10))
                        cmd2.Parameters("@AcGstTaxCode").Value = dr("AcGstTaxCode").ToString
                        cmd2.Connection.Open()
                        cmd2.ExecuteNonQuery()
                        cmd2.Connection.Close()
                    End If

                    sSQL = sSQL & " Insert Into AcGstTax(AcGstTaxCode, AcGstTaxDesc,Account,Description,Department,GSTTax,TaxOption,EditBy,EditDate)"
                    sSQL = sSQL & " VALUES(@AcGstTaxCode, @AcGstTaxDesc,@Account,@Description,@Department,@GSTTax,@TaxOption,@EditBy,@EditDate)"
                    cmd = New SqlCommand(sSQL, conn)
                    cmd.Parameters.Add(New SqlParameter("@AcGstTaxCode", SqlDbType.VarChar, 10))
                    cmd.Parameters("@AcGstTaxCode").Value = dr("AcGstTaxCode").ToString
                    cmd.Parameters.Add(New SqlParameter("@AcGstTaxDesc", SqlDbType.VarChar, 100))
                    cmd.Parameters("@AcGstTaxDesc").Value = dr("AcGstTaxDesc").ToString
                    cmd.Parameters.Add(New SqlParameter("@Account", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Account").Value = dr("Account").ToString
                    cmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.VarChar, 100))
                    cmd.Parameters("@Description").Value = dr("Description").ToString
                    cmd.Parameters.Add(New SqlParameter("@Department", SqlDbType.VarChar, 10))
                    cmd.Parameters("@Department").Value = dr("Department").ToString
                    cmd.Parameters.Add(New SqlParameter("@GSTTax", SqlDbType.Decimal, 5))
                    ' CDec throws on DBNull, and the outer Catch then stops the loop.
                    cmd.Parameters("@GSTTax").Value = CDec(dr("GSTTax"))
                    cmd.Parameters.Add(New SqlParameter("@TaxOption", SqlDbType.VarChar, 10))
                    cmd.Parameters("@TaxOption").Value = dr("TaxOption").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
                    cmd.Parameters("@EditBy").Value = dr("EditBy").ToString
                    cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EditDate").Value = CDate(dr("EditDate"))
                    ' Repainting on every row keeps the form responsive-looking while many tax
                    ' rows are written.
                    Me.Refresh()
                    cmd.Connection.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                    sSQL = ""
                Next
                lstLog.Items.Add("Update Stock AcGstTax Completed..." & Now.ToLongTimeString)

            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update AcGstTax Data " & ex.Message)
        End Try
    End Sub
#End Region
End Class
