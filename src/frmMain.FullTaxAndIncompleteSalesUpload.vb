Imports System.Data.SqlClient
Imports RemObjects.DataAbstract

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Upload Extra Columns, Full Tax Invoice, Incomplete Cash Sales"
    ''' <summary>
    ''' Adds to the local AcCSD the GST-era line columns that SelectAcCSD reads and an older
    ''' database lacks. A current database is left as it is.
    ''' </summary>
    Private Sub CreateAcCSDColumn()
        AddMissingColumns("AcCSD", New String() {"fGSTAmt money", "fGSTRate decimal(18,4)", "sIsGSTCom nvarchar(1)", _
                                                 "GSTPrice money", "sIsGST nvarchar(1)", "PriceWGST money", "PriceWOGST money", _
                                                 "DiscWGST money", "DiscWOGST money", "ItemTotalWGST money", "GSTComAmt money", _
                                                 "GSTAccD varchar(10)", "GSTDeptD varchar(10)", "IsGstTaxExc nvarchar(1)", _
                                                 "AcGstTaxCode varchar(10)", "PriceInput money", "IsTradeIn nvarchar(1)"})
    End Sub

    ''' <summary>
    ''' Adds to the local AcCSM the deposit, GST and invoice header columns that SelectAcCSM reads
    ''' and an older database lacks. A current database is left as it is.
    ''' </summary>
    Private Sub CreateAcCSMcolumn()
        AddMissingColumns("AcCSM", New String() {"DepositNo varchar(20)", "ReSync nvarchar(1)", "fGSTAmt money", _
                                                 "fGSTRate decimal(18,4)", "IsCheque nvarchar(1)", "GSTAcc varchar(10)", _
                                                 "NonGSTAcc varchar(10)", "GSTDept varchar(10)", "IsGSTReg nvarchar(1)", _
                                                 "RefHoldSales varchar(20)", "fGSTAmtExc money", "Tax1fGSTAmt money", _
                                                 "Tax1WGST money", "IsTax1CompoundTax nvarchar(1)", "fGSTAmtDep money", _
                                                 "Tax1AcGSTTaxCode varchar(10)", "Tax1WOGST money", "IsInv nvarchar(1)", _
                                                 "IsGSTFullTaxInv nvarchar(1)"})
    End Sub

    ''' <summary>
    ''' Reads the table's columns with a zero-row query and adds each listed column ("Name type")
    ''' the table does not have. Column lookup ignores case.
    ''' </summary>
    Private Sub AddMissingColumns(ByVal sTable As String, ByVal sColumns() As String)
        ' Top 0 returns the table's columns with no rows, so only the schema is read. sTable is
        ' joined into the SQL text, so it must be a table name the caller supplies, not outside
        ' input.
        Dim adapt As New SqlDataAdapter("Select Top 0 * From " & sTable, sConnStr)
        Dim dt As New DataTable

        ' Fill opens and closes the connection itself; the adapter is no longer needed once dt
        ' holds the schema.
        adapt.Fill(dt)
        adapt.Dispose()

        ' Columns are added in the order listed. A second call finds them all present and runs no
        ' Alter Table.
        For Each sColumn As String In sColumns
            ' The column name is the text before the first space, e.g. "fGSTRate decimal(18,4)" is
            ' checked as "fGSTRate".
            If Not dt.Columns.Contains(sColumn.Split(" "c)(0)) Then
                ' dt is read once, so the check sees only the columns that existed before this
                ' call. Each name is expected once in the list. For example, "GSTAccD varchar(10)"
                ' on AcCSD runs "Alter Table AcCSD Add GSTAccD varchar(10)".
                ExecuteSQLStmt("Alter Table " & sTable & " Add " & sColumn)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates the local AcCSMFullTaxInv table, the buyer's details of a sale printed as a GST full
    ''' tax invoice (AcCSM.IsGSTFullTaxInv = 'Y'), when the database does not have it yet.
    ''' </summary>
    Private Sub CreateAcCSMFullTaxInvTable()
        Dim iCount As Integer

        ' The Using blocks close the connection and dispose the command even when the query
        ' throws.
        Using cn As New SqlConnection(sConnStr)
            ' TABLE_NAME is matched without a schema, so a table of this name in any schema counts
            ' as present.
            Using cmd As New SqlCommand("Select Count(*) From INFORMATION_SCHEMA.TABLES Where TABLE_NAME = @TableName", cn)
                cmd.Parameters.AddWithValue("@TableName", "AcCSMFullTaxInv")
                cn.Open()
                iCount = CInt(cmd.ExecuteScalar())
            End Using
        End Using

        ' A count of zero means the table is missing. Any other count leaves the existing table
        ' untouched.
        If iCount = 0 Then
            ' DocumentNo is the primary key, so a sale has at most one full tax invoice row.
            ' IsSync starts null, which UploadAcCSMFullTaxInv reads as 'N'.
            ExecuteSQLStmt("Create Table AcCSMFullTaxInv (DocumentNo varchar(20) NOT NULL, Name nvarchar(100), " & _
                           "Address1 nvarchar(50), Address2 nvarchar(50), Address3 nvarchar(50), Address4 nvarchar(50), " & _
                           "GSTRegNo varchar(30), IsSync nvarchar(1), PRIMARY KEY (DocumentNo))")
        End If
    End Sub

    ''' <summary>
    ''' Sends the unsynced full-tax-invoice rows of sales marked IsGSTFullTaxInv = 'Y' through
    ''' Insert_AcCSMFullTaxInv and marks each synced by DocumentNo. A failed row is logged and stays
    ''' unsynced for the next run.
    ''' </summary>
    Private Sub UploadAcCSMFullTaxInv()
        Dim sdaUpdate As SqlDataAdapter
        Dim dtUpdate As DataTable
        Dim drUpdate As DataRow

        ' The inner join drops any invoice row with no AcCSM header, or whose header is not
        ' flagged 'Y'. Such a row is never sent. IsNull treats a new row's null IsSync as
        ' unsynced.
        sdaUpdate = New SqlDataAdapter("Select F.DocumentNo, F.Name, F.Address1, F.Address2, F.Address3, F.Address4, F.GSTRegNo " & _
                                       "From AcCSMFullTaxInv F Inner Join AcCSM M On F.DocumentNo = M.DocumentNo " & _
                                       "Where IsNull(F.IsSync,'N') = @IsSync And M.IsGSTFullTaxInv = @IsGSTFullTaxInv", sConnStr)
        sdaUpdate.SelectCommand.Parameters.AddWithValue("@IsSync", "N")
        sdaUpdate.SelectCommand.Parameters.AddWithValue("@IsGSTFullTaxInv", "Y")

        dtUpdate = New DataTable
        ' All pending rows are loaded before any server call, and the local connection is released
        ' before the remote work starts.
        sdaUpdate.Fill(dtUpdate)
        sdaUpdate.Dispose()

        For Each drUpdate In dtUpdate.Rows
            Try
                ' Parameter names and values are paired by position. ToString sends a null column
                ' as an empty string rather than DBNull.
                RemoteCommand1.Execute("Insert_AcCSMFullTaxInv", New String() {"DocumentNo", "Name", "Address1", "Address2", _
                                                                               "Address3", "Address4", "GSTRegNo"}, _
                                       New Object() {drUpdate("DocumentNo").ToString, drUpdate("Name").ToString, _
                                                     drUpdate("Address1").ToString, drUpdate("Address2").ToString, _
                                                     drUpdate("Address3").ToString, drUpdate("Address4").ToString, _
                                                     drUpdate("GSTRegNo").ToString})

                ' The local flag is set only after the server call returns without error. A row
                ' the server rejects is picked up again on the next run.
                ExecuteSQLParams("Update AcCSMFullTaxInv Set IsSync = @p0 Where DocumentNo = @p1", "Y", drUpdate("DocumentNo").ToString)
            Catch ex As Exception
                ' ex.ToString writes the full exception to the log. The loop then goes on to the
                ' next invoice row.
                lstLog.Items.Add("Upload Error on Full Tax Invoice No = " & drUpdate("DocumentNo").ToString & " : " & ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Uploads the unsynced sales UploadCashSales leaves behind, those whose Status is not 'C', as
    ''' held sales: every line through Insert_AccstempDUpload, then the header through
    ''' Insert_AcCsTempMUpload, and only then marks the local header synced. A sale a deposit
    ''' matches is left out, as UploadDeposit sends it. A failure is logged, the held-sale rows
    ''' already sent for that sale are deleted on the server, and the sale stays unsynced.
    ''' </summary>
    Private Sub UploadIncompleteCashSales()
        Dim adapt As SqlDataAdapter
        Dim dt, dtDetl As DataTable
        Dim row, rowDetl As DataRow

        ' SelectAcCSM supplies the column list; the filter is appended here. A null Status counts
        ' as not 'C'. isSync must equal 'N' exactly, with no IsNull. Not Exists drops a sale whose
        ' DocumentNo or ReceiptNo is a deposit's MatchDocument. Sales are sent oldest DocumentDate
        ' first.
        adapt = New SqlDataAdapter(SelectAcCSM & " Where IsNull(Status,'') <> @Status And isSync = @IsSync" & _
                                   " And Not Exists (Select MatchDocument From AcDeposit Where MatchDocument = AcCSM.DocumentNo Or MatchDocument = AcCSM.ReceiptNo)" & _
                                   " Order By DocumentDate", sConnStr)
        adapt.SelectCommand.Parameters.AddWithValue("@Status", "C")
        adapt.SelectCommand.Parameters.AddWithValue("@IsSync", "N")

        dt = New DataTable
        ' One detail table is reused for every sale. Clear below empties it before each fill, so
        ' lines of one sale never reach the next.
        dtDetl = New DataTable
        adapt.Fill(dt)
        adapt.Dispose()

        For Each row In dt.Rows
            Try
                ' A new adapter per sale fetches only that sale's lines, by DocumentNo.
                adapt = New SqlDataAdapter(SelectAcCSD & " Where DocumentNo = @DocumentNo", sConnStr)
                adapt.SelectCommand.Parameters.AddWithValue("@DocumentNo", row("DocumentNo").ToString)
                dtDetl.Clear()
                adapt.Fill(dtDetl)
                adapt.Dispose()

                For Each rowDetl In dtDetl.Rows
                    ' The 27 names pair with the 27 values by position. DocumentDate and
                    ' OnHoldDate both take the line's CreateDate, and StockCode takes StockID.
                    ' Numeric columns are passed as read and may be DBNull; text columns go
                    ' through ToString. A throw on any line skips the header and goes to the
                    ' Catch.
                    RemoteCommand1.Execute("Insert_AccstempDUpload", _
                                           New String() {"DocumentNo", "ItemNo", "DocumentDate", "StockID", "Qty", "Cost" _
                                              , "Price", "Discount", "Notes", "StockCode", "Uom", "UomQty", "ItemAmount" _
                                              , "ItemTotal", "NegativeQtyLogin", "SmCode", "fGSTAmt", "sIsGSTCom" _
                                              , "DiscountLogin", "OnHoldDate", "PriceWGST", "PriceWOGST", "DiscWGST" _
                                              , "DiscWOGST", "ItemTotalWGST", "AcGstTaxCode", "PriceInput"}, _
                                           New Object() {rowDetl("DocumentNo").ToString, rowDetl("ItemNo"), rowDetl("CreateDate") _
                                              , rowDetl("StockID").ToString, rowDetl("Qty"), rowDetl("Cost"), rowDetl("Price") _
                                              , rowDetl("Discount"), rowDetl("Notes").ToString, rowDetl("StockID").ToString _
                                              , rowDetl("UOM").ToString, rowDetl("UomQty"), rowDetl("ItemAmount") _
                                              , rowDetl("ItemTotal"), rowDetl("NegativeQtyLogin").ToString, rowDetl("SmCode").ToString _
                                              , rowDetl("fGSTAmt"), rowDetl("sIsGSTCom").ToString, rowDetl("DiscountLogin").ToString _
                                              , rowDetl("CreateDate"), rowDetl("PriceWGST"), rowDetl("PriceWOGST"), rowDetl("DiscWGST") _
                                              , rowDetl("DiscWOGST"), rowDetl("ItemTotalWGST"), rowDetl("AcGstTaxCode").ToString _
                                              , rowDetl("PriceInput")})
                Next

                ' The header is sent only after every line succeeds. MatchDocument takes the local
                ' DepositNo, IsVoid takes the Void column, and isSync is always sent as "N".
                RemoteCommand1.Execute("Insert_AcCsTempMUpload", _
                                       New String() {"DocumentNo", "MatchDocument", "DocumentDate", "CardID", "SalesPerson" _
                                          , "Amount", "Discount", "Tax", "Remark", "Terminal", "Cash", "Card", "Other" _
                                          , "Cashier", "CardNo", "ApprovalCode", "CardType", "CardAccount", "IsVoid" _
                                          , "TableNo", "Counter", "Tax1", "DocumentTime", "isSync", "fGSTAmt", "fGSTRate" _
                                          , "VoidLogin", "DeleteLogin", "JobNo", "IsGSTReg", "RefHoldSales", "fGSTAmtDep" _
                                          , "Tax1AcGstTaxCode"}, _
                                       New Object() {row("DocumentNo").ToString, row("DepositNo").ToString, row("DocumentDate") _
                                          , row("CardID").ToString, row("SalesPerson").ToString, row("Amount"), row("Discount") _
                                          , row("Tax"), row("Remark").ToString, row("Terminal").ToString, row("Cash"), row("Card") _
                                          , row("Other"), row("Cashier").ToString, row("CardNo").ToString, row("ApprovalCode").ToString _
                                          , row("CardType").ToString, row("CardAccount").ToString, row("Void").ToString _
                                          , row("TableNo").ToString, row("Counter").ToString, row("Tax1"), row("DocumentTime"), "N" _
                                          , row("fGSTAmt"), row("fGSTRate"), row("VoidLogin").ToString, row("DeleteLogin").ToString _
                                          , row("JobNo").ToString, row("IsGSTReg").ToString, row("RefHoldSales").ToString _
                                          , row("fGSTAmtDep"), row("Tax1AcGSTTaxCode").ToString})

                ' This is reached only when all lines and the header were accepted. A failure
                ' before this leaves the sale at 'N' for the next run.
                ExecuteSQLParams("Update AcCSM Set IsSync = @p0 Where DocumentNo = @p1", "Y", row("DocumentNo").ToString)
            Catch ex As Exception
                ' This catches a failure of any line, the header or the local update, and logs it
                ' with the sale's DocumentNo.
                lstLog.Items.Add("Upload Error on Incomplete CashSales No = " & row("DocumentNo").ToString & " : " & ex.ToString)
                Try
                    ' The header and the lines are removed by DocumentNo, so the next run can send
                    ' the whole sale again. If the local update was what failed, this also removes
                    ' rows the server had fully accepted.
                    RemoteCommand1.Execute("Delete_AcCsTempMUpload", New String() {"DocumentNo"}, New Object() {row("DocumentNo").ToString})
                    RemoteCommand1.Execute("Delete_AccstempDUpload", New String() {"DocumentNo"}, New Object() {row("DocumentNo").ToString})
                Catch exDelete As Exception
                    ' A failed delete is only logged. The nested Try keeps the loop going with the
                    ' next sale.
                    lstLog.Items.Add(exDelete.ToString)
                End Try
            End Try
        Next
    End Sub
#End Region

End Class
