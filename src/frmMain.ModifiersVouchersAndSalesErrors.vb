' These routines keep a point-of-sale terminal's local SQL Server tables in step with a central
' server through a Data Abstract remote adapter, and push local voucher transactions back up. Most
' download routines follow one path: clear a typed table in POSTCC or POSMisc, fill it from the
' server, and then write each row into the matching local table with a parameterized insert on the
' shared conn, opening and closing it per row. Progress and errors go to lstLog, with Me.Refresh
' calls so the list repaints during long loops. Several routines end by stamping a column of
' SysItemUpdateDate with a date held in a form field. Download routines wrap their work in one Try
' and log the message instead of throwing, while UploadVoucher catches errors per row.
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Expressions

Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Voucher "
    ''' <summary>
    ''' Replaces local AcModifierGroup and then AcModifier with the server copies. A local table is
    ''' truncated only when the download returned at least one row, so an empty server result leaves
    ''' the local rows untouched. One Try covers both tables, so an error in the group part skips
    ''' the modifier part and the ModifierMenu stamp.
    ''' </summary>
    Private Sub UpdateTerminalModifier() 'update modifiergroup and modifier table
        Dim iTotal As Integer
        Try
            Dim dr As DataRow
            Dim cmd As SqlCommand
            Dim sSql As String
            Dim iRow As Integer

            iTotal = 0
            lstLog.Items.Add("Download POS Modifier Group from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Clearing before Fill makes the row count below describe only this download, not rows
            ' left from an earlier run.
            POSTCC.TCAcModifierGroup.Clear()
            remoteDataAdapter.Fill(POSTCC, "TCAcModifierGroup")
            iRow = POSTCC.Tables("TCAcModifierGroup").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)

            lstLog.Items.Add("Updating POS Modifier Group Record..." & Now.ToLongTimeString)
            Me.Refresh()
            ' If an insert throws partway through, the loop stops with the table truncated and
            ' holding only the rows inserted so far.
            If iRow > 0 Then
                ExecuteSQLStmt("Truncate Table AcModifierGroup")
                For Each dr In POSTCC.Tables("TCAcModifierGroup").Rows
                    iTotal = iTotal + 1
                    sSql = " Insert into AcModifierGroup (Code, Printer) values (@Code, @Printer)"
                    ' Each row gets its own command on the shared connection. The Finally closes
                    ' it even when the insert throws, because a later Open on a connection left
                    ' open would raise an error.
                    cmd = New SqlCommand(sSql, conn)
                    cmd.Parameters.AddWithValue("@Code", dr("Code").ToString)
                    ' Printer is passed as the raw column value, so AddWithValue infers its SQL
                    ' type from the downloaded data and DBNull goes through as NULL.
                    cmd.Parameters.AddWithValue("@Printer", dr("Printer"))
                    cmd.Connection.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                Next
            End If
            lstLog.Items.Add("Update POS Modifier Group Completed..." & Now.ToLongTimeString)

            '********************************************
            iTotal = 0
            lstLog.Items.Add("Download POS Modifier from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcModifier.Clear()
            remoteDataAdapter.Fill(POSTCC, "TCAcModifier")
            iRow = POSTCC.Tables("TCAcModifier").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)

            lstLog.Items.Add("Updating POS Modifier Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iRow > 0 Then
                ExecuteSQLStmt("Truncate Table AcModifier")
                For Each dr In POSTCC.Tables("TCAcModifier").Rows
                    iTotal = iTotal + 1
                    sSql = " Insert into AcModifier(ModifierGroup, Modifier, IsStk, Price, Barcode) values (@ModifierGroup, @Modifier, @IsStk, @Price, @Barcode)"
                    cmd = New SqlCommand(sSql, conn)
                    cmd.Parameters.AddWithValue("@ModifierGroup", dr("ModifierGroup").ToString)
                    cmd.Parameters.AddWithValue("@Modifier", dr("Modifier").ToString)
                    cmd.Parameters.AddWithValue("@IsStk", dr("IsStk").ToString)
                    cmd.Parameters.AddWithValue("@Price", dr("Price"))
                    cmd.Parameters.AddWithValue("@Barcode", dr("Barcode").ToString)
                    cmd.Connection.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                Next
            End If
            lstLog.Items.Add("Update POS Modifier Completed..." & Now.ToLongTimeString)
            ' Reached only when both tables were processed without an exception, so the
            ' ModifierMenu stamp is written only after a completed run.
            ExecuteSQLStmt("Update SysItemUpdateDate Set ModifierMenu=" & stSqlDateTime(dICenterModifierMenu))
        Catch ex As Exception
            lstLog.Items.Add("Error POS Modifier Download" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same truncate-and-reinsert path as the modifier routine, applied to AcModifierItem alone and
    ''' ending with the ItemModifier stamp.
    ''' </summary>
    Private Sub UpdateTerminalModifierItem() 'update modifieritem table
        Dim iTotal As Integer
        Try
            Dim dr As DataRow
            Dim cmd As SqlCommand
            Dim sSql As String
            Dim iRow As Integer

            iTotal = 0
            lstLog.Items.Add("Download POS Modifier Item from Server..." & Now.ToLongTimeString)


            '********************************************
            iTotal = 0
            lstLog.Items.Add("Download POS Modifier Item from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcModifierItem.Clear()
            remoteDataAdapter.Fill(POSTCC, "TCAcModifierItem")
            iRow = POSTCC.Tables("TCAcModifierItem").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)

            lstLog.Items.Add("Updating POS Modifier Item Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iRow > 0 Then
                ExecuteSQLStmt("Truncate Table AcModifierItem")
                For Each dr In POSTCC.Tables("TCAcModifierItem").Rows
                    iTotal = iTotal + 1
                    sSql = " Insert into AcModifierItem(Barcode, ModifierGroup, ModifierGroupQty, NextModifierGroup) values (@Barcode, @ModifierGroup, @ModifierGroupQty, @NextModifierGroup)"
                    cmd = New SqlCommand(sSql, conn)
                    cmd.Parameters.AddWithValue("@Barcode", dr("Barcode").ToString)
                    cmd.Parameters.AddWithValue("@ModifierGroup", dr("ModifierGroup").ToString)
                    ' ModifierGroupQty is passed untouched so its numeric type comes from the
                    ' downloaded column rather than from a string.
                    cmd.Parameters.AddWithValue("@ModifierGroupQty", dr("ModifierGroupQty"))
                    cmd.Parameters.AddWithValue("@NextModifierGroup", dr("NextModifierGroup").ToString)
                    cmd.Connection.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                Next
            End If
            lstLog.Items.Add("Update POS Modifier Item Completed..." & Now.ToLongTimeString)
            ExecuteSQLStmt("Update SysItemUpdateDate Set ItemModifier=" & stSqlDateTime(dICenterItemModifier))

        Catch ex As Exception
            lstLog.Items.Add("Error POS Modifier Item Download" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads only the card group discounts in effect today, rebuilds the local promo card-group
    ''' table from them, and sets each card's IsCardGroupDisc flag to match.
    ''' </summary>
    Private Sub UpdateCardGroupDiscountFromSmartSQL()
        Try
            Dim dr As DataRow
            Dim cmd As SqlCommand
            Dim sSqlField As String
            Dim sSql As String
            Dim iRow As Integer
            Dim dToday As Date = Date.Today
            Dim iTotal As Integer
            Dim DateRange As RemObjects.DataAbstract.Expressions.WhereExpression
            ' Filter is DiscFrom <= today AND DiscTo >= today, with today at midnight. For
            ' example, a row whose DiscFrom is yesterday and DiscTo is tomorrow passes, a row
            ' whose DiscTo is today at midnight passes, and a row whose DiscTo is yesterday is
            ' dropped.
            DateRange = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("DiscFrom"), New RemObjects.DataAbstract.Expressions.ConstantExpression(dToday, RemObjects.DataAbstract.Schema.DataType.DateTime), RemObjects.DataAbstract.Expressions.BinaryOperator.LessOrEqual), New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("DiscTo"), New RemObjects.DataAbstract.Expressions.ConstantExpression(dToday, RemObjects.DataAbstract.Schema.DataType.DateTime), RemObjects.DataAbstract.Expressions.BinaryOperator.GreaterOrEqual), RemObjects.DataAbstract.Expressions.BinaryOperator.And)


            sSql = ""
            sSqlField = ""
            iTotal = 0

            lstLog.Items.Add("Download Card Group Discount Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSMisc.AcCardGroupDisc.Clear()
            ' The table-name array and the where-expression array are matched by position, so
            ' DateRange applies to AcCardGroupDisc and the filtering happens on the server.
            remoteDataAdapter.Fill(POSMisc, New String() {"AcCardGroupDisc"}, New WhereExpression() {DateRange})
            iRow = POSMisc.Tables("AcCardGroupDisc").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)

            lstLog.Items.Add("Updating Card Group Discount Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' With no discounts in effect today, nothing is reset, and the local table and card
            ' flags keep their previous values.
            If iRow > 0 Then
                ExecuteSQLStmt("Truncate Table AcDrataZoPromoCardGroup")
                ' All cards are first set to 'N', and each inserted row then flags its group 'Y',
                ' so a card group with no discount today ends up 'N'.
                ExecuteSQLStmt("Update AcCard Set IsCardGroupDisc='N'")
                For Each dr In POSMisc.Tables("AcCardGroupDisc").Rows
                    iTotal = iTotal + 1

                    ' The statement is built with += and emptied again after each row, so every
                    ' command holds exactly one insert. Without the reset, the text would pick up
                    ' one more insert per row.
                    sSql += " Insert Into AcDrataZoPromoCardGroup(CardGroup, DiscountType, DiscountTypeDesc, Discount, StartDate, EndDate, StartTime, EndTime)"
                    sSql += " VALUES(@CardGroup, @DiscountType, @DiscountTypeDesc, @Discount, @StartDate, @EndDate, @StartTime, @EndTime)"

                    cmd = New SqlCommand(sSql, conn)

                    cmd.Parameters.Add(New SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CardGroup").Value = dr("CardGrpID").ToString
                    cmd.Parameters.Add(New SqlParameter("@DiscountType", SqlDbType.VarChar, 10))
                    cmd.Parameters("@DiscountType").Value = dr("DiscountType").ToString
                    cmd.Parameters.Add(New SqlParameter("@DiscountTypeDesc", SqlDbType.VarChar, 10))
                    cmd.Parameters("@DiscountTypeDesc").Value = dr("DiscountTypeDesc").ToString
                    cmd.Parameters.Add(New SqlParameter("@Discount", SqlDbType.Decimal, 5))
                    cmd.Parameters("@Discount").Value = CDec(dr("Discount"))
                    cmd.Parameters.Add(New SqlParameter("@StartDate", SqlDbType.DateTime, 4))
                    ' CDate throws on DBNull, so a row with a missing date ends the loop, and the
                    ' Catch logs the error.
                    cmd.Parameters("@StartDate").Value = CDate(dr("StartDate"))
                    cmd.Parameters.Add(New SqlParameter("@EndDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EndDate").Value = CDate(dr("EndDate"))
                    cmd.Parameters.Add(New SqlParameter("@StartTime", SqlDbType.DateTime, 4))
                    cmd.Parameters("@StartTime").Value = CDate(dr("StartTime"))
                    cmd.Parameters.Add(New SqlParameter("@EndTime", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EndTime").Value = CDate(dr("EndTime"))

                    Me.Refresh()
                    cmd.Connection.Open()
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                    sSql = ""
                    ' Runs once per discount row, so a group with several rows is set to 'Y' more
                    ' than once, with the same result.
                    ExecuteSQLStmt("Update AcCard Set IsCardGroupDisc='Y' Where CardGroup=" & stQuotedStr(dr("CardGrpID").ToString))
                Next
                lstLog.Items.Add("Update Card Group Discount Completed..." & Now.ToLongTimeString)
            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Update Card Group Discount Data " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes AcVoucherMain in two modes. With chkDownloadAll checked, the table is truncated
    ''' and every downloaded voucher whose DetailActive is 'Y' is inserted. Unchecked, each
    ''' downloaded voucher's local row is deleted first and put back only if still active. The
    ''' routine then removes documents marked inactive on the server and vouchers already expired by
    ''' server time.
    ''' </summary>
    Private Sub UpdateVoucher()
        Try
            Dim dr As DataRow
            Dim cmd As SqlCommand
            Dim sSqlField As String
            Dim sSql As String
            Dim iRow As Integer
            Dim iTotal As Integer
            Dim drInActive As DataRow
            Dim drExpired As DataRow
            Dim InActiveRange As RemObjects.DataAbstract.Expressions.WhereExpression

            sSql = ""
            sSqlField = ""
            iTotal = 0
            InActiveRange = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("MasterActive"), New RemObjects.DataAbstract.Expressions.ConstantExpression("Y", RemObjects.DataAbstract.Schema.DataType.String), RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)

            lstLog.Items.Add("Download Voucher from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcVoucherMain.Clear()
            remoteDataAdapter.Fill(POSTCC, "TCAcVoucherMain")
            ' Unlike the modifier routines, this truncate runs even when the download is empty, so
            ' a full download that returns no rows leaves AcVoucherMain empty.
            If chkDownloadAll.Checked = True Then
                ExecuteSQLStmt("Truncate Table AcVoucherMain")
            End If
            iRow = POSTCC.Tables("TCAcVoucherMain").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)

            lstLog.Items.Add("Updating Voucher Record..." & Now.ToLongTimeString)
            Me.Refresh()
            If iRow > 0 Then
                For Each dr In POSTCC.Tables("TCAcVoucherMain").Rows
                    iTotal = iTotal + 1

                    ' Deleting by DocumentNo and VoucherNo before the conditional insert acts as
                    ' an upsert. For example, a voucher the server now reports with DetailActive
                    ' 'N' is deleted here and skipped below, so it disappears locally.
                    If chkDownloadAll.Checked = False Then
                        sSqlField = "Delete From AcVoucherMain Where DocumentNo=" & stQuotedStr(dr("DocumentNo").ToString) & " And VoucherNo=" & stQuotedStr(dr("VoucherNo").ToString)
                        ExecuteSQLStmt(sSqlField)
                    End If

                    If dr("DetailActive").ToString = "Y" Then
                        sSql += " Insert Into AcVoucherMain(DocumentNo, VoucherNo, Amount, ExpiredDate, VoucherType, IsUse)"
                        sSql += " VALUES(@DocumentNo, @VoucherNo, @Amount, @ExpiredDate, @VoucherType, @IsUse)"

                        cmd = New SqlCommand(sSql, conn)

                        cmd.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
                        cmd.Parameters("@DocumentNo").Value = dr("DocumentNo").ToString
                        cmd.Parameters.Add(New SqlParameter("@VoucherNo", SqlDbType.VarChar, 50))
                        cmd.Parameters("@VoucherNo").Value = dr("VoucherNo").ToString
                        cmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Decimal, 5))
                        cmd.Parameters("@Amount").Value = CDec(dr("Amount"))
                        cmd.Parameters.Add(New SqlParameter("@ExpiredDate", SqlDbType.DateTime, 4))
                        cmd.Parameters("@ExpiredDate").Value = CDate(dr("ExpiredDate"))
                        cmd.Parameters.Add(New SqlParameter("@VoucherType", SqlDbType.Int, 8))
                        cmd.Parameters("@VoucherType").Value = CInt(dr("VoucherType"))
                        cmd.Parameters.Add(New SqlParameter("@IsUse", SqlDbType.VarChar, 1))
                        cmd.Parameters("@IsUse").Value = dr("IsUse").ToString

                        cmd.Connection.Open()
                        Try
                            cmd.ExecuteNonQuery()
                        Finally
                            cmd.Connection.Close()
                        End Try
                        ' Resetting sSql keeps the next row's += from appending a second insert to
                        ' this one.
                        sSql = ""
                    End If
                Next
            End If

            ' Every document returned with Active 'N' loses all its local vouchers, whether or not
            ' it appeared in the voucher download above.
            InActiveRange = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("Active"), New RemObjects.DataAbstract.Expressions.ConstantExpression("N", RemObjects.DataAbstract.Schema.DataType.String), RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)
            POSTCC.TCAcVoucherInActive.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcVoucherInActive"}, New WhereExpression() {InActiveRange})
            For Each drInActive In POSTCC.Tables("TCAcVoucherInActive").Rows
                ExecuteSQLStmt("Delete From AcVoucherMain Where DocumentNo=" & stQuotedStr(drInActive("DocumentNo").ToString))
            Next

            ' Expiry is judged against the server's date instead of the terminal clock. Each
            ' returned row issues its own delete.
            POSMisc.POSGetServerDate.Clear()
            remoteDataAdapter.Fill(POSMisc, "POSGetServerDate")
            For Each drExpired In POSMisc.Tables("POSGetServerDate").Rows
                ' The comparison is strict, so a voucher whose ExpiredDate equals the server date
                ' is kept.
                ExecuteSQLStmt("Delete From AcVoucherMain Where ExpiredDate < " & stSqlDateTime(CDate(drExpired("ServerDate"))))
            Next
            lstLog.Items.Add("Update Voucher Completed..." & Now.ToLongTimeString)
            ExecuteSQLStmt("Update SysItemUpdateDate Set VoucherMaintenance=" & stSqlDateTime(dICenterVoucherDate))

        Catch ex As Exception
            lstLog.Items.Add("Error Voucher Download" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends local voucher transactions not yet synced to the server, oldest first. A failing row
    ''' is logged and left with IsSync 'N', so it is retried on the next run. The local read is
    ''' outside any Try, so a failure there reaches the caller.
    ''' </summary>
    Private Sub UploadVoucher()
        Dim dr As DataRow

        Dim SQLstring As String
        Dim da As System.Data.SqlClient.SqlDataAdapter
        Dim dt As DataTable

        ' IsNull makes a NULL IsSync count as not synced, and the ordering by ReceiptDocDate sends
        ' older receipts first.
        SQLstring = "Select * From AcVoucherTrx Where IsNull(IsSync,'N')='N' Order By ReceiptDocDate"
        da = New SqlDataAdapter(SQLstring, sConnStr)
        dt = New DataTable
        da.Fill(dt)
        da.Dispose()
        For Each dr In dt.Rows
            Try
                ' The name and value arrays pair up by position. Counter always comes from
                ' sUpCounter rather than from the row.
                RemoteCommand1.Execute("Insert_AcVoucherTrx", New String() {"Counter", "Terminal", "ReceiptNo", "ReceiptDocDate", "VoucherNo", "DocumentNo", "CreateBy", "CreateDate", "ApprovalBy"}, New Object() {sUpCounter, dr("Terminal").ToString, dr("ReceiptNo").ToString, dr("ReceiptDocDate"), dr("VoucherNo").ToString, dr("DocumentNo").ToString, dr("CreateBy").ToString, dr("CreateDate"), dr("ApprovalBy").ToString})
                ' The row is marked only after the remote call returns. If the remote insert
                ' succeeds but this update fails, the row is sent again next time.
                ExecuteSQLStmt("Update AcVoucherTrx set IsSync = 'Y' Where ReceiptNo = " & stQuotedStr(dr("ReceiptNo").ToString) & " And VoucherNo=" & stQuotedStr(dr("VoucherNo").ToString))
            Catch ex As Exception
                lstLog.Items.Add("Upload Error on Voucher = " & stQuotedStr(dr("VoucherNo").ToString) & " : " & ex.ToString())
            End Try
        Next

    End Sub
#End Region

    ''' <summary>
    ''' Fetches this counter's upload error records (matched on sDownCounter) from the server and
    ''' sets IsSync back to 'N' on each matching local AcCSM document, so those documents count as
    ''' unsynced again.
    ''' </summary>
    Private Sub CheckUploadSalesError()
        Dim CounterField As RemObjects.DataAbstract.Expressions.WhereExpression

        CounterField = New RemObjects.DataAbstract.Expressions.BinaryExpression(New RemObjects.DataAbstract.Expressions.FieldExpression("Counter"), New RemObjects.DataAbstract.Expressions.ConstantExpression(sDownCounter, RemObjects.DataAbstract.Schema.DataType.String), RemObjects.DataAbstract.Expressions.BinaryOperator.Equal)
        '-----Update (E)Cash Sales ---------
        lstLog.Items.Add("Update (E)Cash Sales ..." & Now.ToLongTimeString)
        Me.Refresh()
        POSMisc.AcErrorCshUpload.Clear()
        Try
            remoteDataAdapter.Fill(POSMisc, New String() {"AcErrorCshUpload"}, New WhereExpression() {CounterField})
            ' A Count of zero means no errors were reported for this counter, and no local rows
            ' change.
            If POSMisc.AcErrorCshUpload.Count > 0 Then
                Dim dr As DataRow
                For Each dr In POSMisc.Tables("AcErrorCshUpload").Rows
                    ExecuteSQLStmt("Update AcCSM Set IsSync ='N' Where DocumentNo = " & stQuotedStr(dr("DocumentNo").ToString))
                Next
            End If
        Catch ex As Exception
            lstLog.Items.Add(ex.Message & Now.ToLongTimeString)
            ' An exception whose text names AcErrorCshUpload is taken as a sign that the server
            ' side lacks that table's definition, so an upgrade hint is logged in addition to the
            ' message.
            If ex.ToString.Contains("AcErrorCshUpload") Then
                lstLog.Items.Add("Please Run Upgrade Script For Backend And Replace Compatible Version for DrataZo Server Socket")
            End If
        End Try


    End Sub

End Class
