' Downloads this counter's purchase-with-purchase and card-group promotions from the head-office
' server through remoteDataAdapter into the POSTCC dataset, then applies them to the local
' database. Both routines build the same nested filter and differ only in DocumentType: Counter
' equals sDownCounter, Confirmation and Active are 'Y', and today lies between DateStart and
' DateEnd. Each routine clears its dataset table and fills it. Only when at least one row arrives
' does it reset the local state and rewrite it row by row. UpdatePWPDiscount sets columns of
' AcStkAll through ExecuteSQLParams, while UpdateCardGroupDiscount refills AcDrataZoPromoCardGroup
' with its own SqlCommand per row on conn and then flags AcCard.
Imports System.Data.DataRow
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads today's active, confirmed purchase-with-purchase (PWP) promotions of this counter
    ''' and writes them into AcStkAll. If nothing is downloaded, the existing PWP settings are left
    ''' untouched rather than cleared.
    ''' </summary>
    Private Sub UpdatePWPDiscount()
        Dim tr As DataRow
        Dim sUpStmt As String
        Dim dtDate As Date
        Dim wCond As WhereExpression
        Dim i As Integer
        Dim intCtr As Integer

        ' An exception anywhere below ends the routine at the Catch, and statements already sent,
        ' such as the reset of every PWP flag, stay in effect because nothing here undoes them.
        Try
            ' Both ends of the date range are inclusive, as in the other promotion downloads.
            dtDate = Date.Today

            i = 0
            '*       Get Record for download
            wCond = New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                 New BinaryExpression(New BinaryExpression(
                                              New BinaryExpression(
                                                   New FieldExpression("Counter"),
                                                   New ConstantExpression(sDownCounter, DataType.String),
                                                   BinaryOperator.Equal),
                                             New BinaryExpression(
                                                   New FieldExpression("DocumentType"),
                                                   New ConstantExpression("PWP", DataType.String),
                                                   BinaryOperator.Equal),
                                             BinaryOperator.And),
                                       New BinaryExpression(
                                             New FieldExpression("Confirmation"),
                                             New ConstantExpression("Y", DataType.String),
                                             BinaryOperator.Equal),
                                       BinaryOperator.And),
                                 New BinaryExpression(
                                       New FieldExpression("Active"),
                                       New ConstantExpression("Y", DataType.String),
                                       BinaryOperator.Equal),
                                 BinaryOperator.And),
                           New BinaryExpression(
                                 New FieldExpression("DateStart"),
                                 New ConstantExpression(dtDate, DataType.DateTime),
                                 BinaryOperator.LessOrEqual),
                           BinaryOperator.And),
                     New BinaryExpression(
                           New FieldExpression("DateEnd"),
                           New ConstantExpression(dtDate, DataType.DateTime),
                           BinaryOperator.GreaterOrEqual),
                     BinaryOperator.And)

            lstLog.Items.Add("Download Purchase With Purchase Promotion Record from Server..." & Now.ToLongTimeString)
            ' Refresh repaints the form at once, because the download that follows blocks the UI
            ' thread and the new log line would otherwise not show until it ends.
            Me.Refresh()

            ' Emptying the table first means the count and the loop below see only rows returned
            ' by this fill, not rows left from an earlier call.
            POSTCC.TCAcDrataZoPromoPWP.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoPWP"}, New WhereExpression() {wCond})

            intCtr = POSTCC.Tables("TCAcDrataZoPromoPWP").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & intCtr.ToString)
            lstLog.Items.Add("Updating Purchase With Purchase Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' An empty download leaves the current PWP flags unchanged.
            If intCtr > 0 Then
                ' Resetting every item first means only items in today's download end up with 'Y'.
                ' PwpDate, PwpEndDate, PosPwpPrice and PosPwpAmount are not reset.
                ExecuteSQLParams("Update AcStkAll Set PWP = @p0", "N")
                ' Each downloaded row gives one UPDATE. A StockID and UOM pair with no AcStkAll
                ' row matches nothing, so that promotion is not applied and no error is raised.
                For Each tr In POSTCC.Tables("TCAcDrataZoPromoPWP").Rows

                    i = i + 1
                    ' The same columns ImportPWPPromotion sets from its file, for the single
                    ' Code/Uom pair. If several rows share a StockID and UOM, the last one wins.
                    sUpStmt = "Update AcStkAll Set PWP=@p0,PwpDate=@p1,PwpEndDate=@p2,PosPwpPrice=@p3,PosPwpAmount=@p4" & _
                                  " WHERE Code=@p5 AND Uom=@p6"

                    ' The values follow the @p0 to @p6 order of the statement. CDate throws on a
                    ' DBNull DateStart or DateEnd, which ends the loop through the Catch with
                    ' earlier rows already written.
                    ExecuteSQLParams(sUpStmt, "Y", CDate(tr("DateStart")), CDate(tr("DateEnd")), tr("PWPPrice"), tr("PWPAmount"), _
                                     tr("StockID").ToString, tr("UOM").ToString)
                Next

                ' Logged only when rows arrived, so an empty download writes no completion line.
                lstLog.Items.Add("Update Purchase With Purchase Promotion Completed..." & Now.ToLongTimeString)

            End If
        Catch ex As Exception
            ' The error is only logged and the method returns normally, so the caller gets no sign
            ' of the failure.
            lstLog.Items.Add("Error Update Purchase With Purchase Promotion " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the local card-group promotions with today's active, confirmed card-group
    ''' discounts of this counter and flags each matching AcCard. If nothing is downloaded, the
    ''' table and the flags stay as they were.
    ''' </summary>
    Private Sub UpdateCardGroupDiscount()
        Dim dr As DataRow
        Dim cmd As SqlCommand
        Dim sSql As String
        Dim dtDate As Date
        Dim wCond As WhereExpression
        Dim iTotal As Integer
        Dim iRow As Integer

        Try
            ' Date.Today is midnight. With date-only columns, a promotion running from 1 March to
            ' 1 March is selected on 1 March (1 March ≤ 1 March ≤ 1 March) but not on 2 March,
            ' because its DateEnd is then earlier than today.
            dtDate = Date.Today

            iTotal = 0
            '*       Get Record for download
            wCond = New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                 New BinaryExpression(New BinaryExpression(
                                              New BinaryExpression(
                                                   New FieldExpression("Counter"),
                                                   New ConstantExpression(sDownCounter, DataType.String),
                                                   BinaryOperator.Equal),
                                             New BinaryExpression(
                                                   New FieldExpression("DocumentType"),
                                                   New ConstantExpression("CARDGROUP", DataType.String),
                                                   BinaryOperator.Equal),
                                             BinaryOperator.And),
                                       New BinaryExpression(
                                             New FieldExpression("Confirmation"),
                                             New ConstantExpression("Y", DataType.String),
                                             BinaryOperator.Equal),
                                       BinaryOperator.And),
                                 New BinaryExpression(
                                       New FieldExpression("Active"),
                                       New ConstantExpression("Y", DataType.String),
                                       BinaryOperator.Equal),
                                 BinaryOperator.And),
                           New BinaryExpression(
                                 New FieldExpression("DateStart"),
                                 New ConstantExpression(dtDate, DataType.DateTime),
                                 BinaryOperator.LessOrEqual),
                           BinaryOperator.And),
                     New BinaryExpression(
                           New FieldExpression("DateEnd"),
                           New ConstantExpression(dtDate, DataType.DateTime),
                           BinaryOperator.GreaterOrEqual),
                     BinaryOperator.And)

            lstLog.Items.Add("Download Card Group Discount Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()

            ' As in the PWP download, clearing keeps rows from an earlier fill out of the count
            ' and out of the rewrite.
            POSTCC.TCAcDrataZoPromoCardGroup.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoCardGroup"}, New WhereExpression() {wCond})

            iRow = POSTCC.Tables("TCAcDrataZoPromoCardGroup").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRow.ToString)
            lstLog.Items.Add("Updating Card Group Discount Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' With no rows, the truncate and the flag reset are skipped, so the previous
            ' card-group promotions stay in force.
            If iRow > 0 Then
                ' The table is cleared and every card flag is reset to 'N' before the loop, and
                ' only groups present in this download are set back to 'Y'.
                ExecuteSQLStmt("Truncate Table AcDrataZoPromoCardGroup")
                ' Cards whose group is in no downloaded row stay 'N'. A row that repeats a
                ' CardGroup inserts another promotion row and sets the same 'Y' again.
                ExecuteSQLParams("Update AcCard Set IsCardGroupDisc = @p0", "N")
                For Each dr In POSTCC.Tables("TCAcDrataZoPromoCardGroup").Rows
                    iTotal = iTotal + 1

                    sSql = " Insert Into AcDrataZoPromoCardGroup(CardGroup, DiscountType, DiscountTypeDesc, Discount, StartDate, EndDate, StartTime, EndTime)"
                    sSql += " VALUES(@CardGroup, @DiscountType, @DiscountTypeDesc, @Discount, @StartDate, @EndDate, @StartTime, @EndTime)"

                    ' A new command is created for every row on the shared conn. Because each
                    ' insert opens and closes conn itself, conn has to be closed when the loop
                    ' starts, or Open throws.
                    cmd = New SqlCommand(sSql, conn)

                    ' The VarChar parameters have size 10, so a longer string is cut to 10
                    ' characters when sent.
                    cmd.Parameters.Add(New SqlParameter("@CardGroup", SqlDbType.VarChar, 10))
                    cmd.Parameters("@CardGroup").Value = dr("CardGroup").ToString
                    cmd.Parameters.Add(New SqlParameter("@DiscountType", SqlDbType.VarChar, 10))
                    cmd.Parameters("@DiscountType").Value = dr("DiscountType").ToString
                    cmd.Parameters.Add(New SqlParameter("@DiscountTypeDesc", SqlDbType.VarChar, 10))
                    cmd.Parameters("@DiscountTypeDesc").Value = dr("DiscountTypeDesc").ToString
                    cmd.Parameters.Add(New SqlParameter("@Discount", SqlDbType.Decimal, 5))
                    ' CDec and the CDate calls below throw on DBNull, so a row missing any of
                    ' these values stops the loop with earlier rows already inserted and flagged.
                    cmd.Parameters("@Discount").Value = CDec(dr("Discount"))
                    cmd.Parameters.Add(New SqlParameter("@StartDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@StartDate").Value = CDate(dr("DateStart"))
                    cmd.Parameters.Add(New SqlParameter("@EndDate", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EndDate").Value = CDate(dr("DateEnd"))
                    cmd.Parameters.Add(New SqlParameter("@StartTime", SqlDbType.DateTime, 4))
                    cmd.Parameters("@StartTime").Value = CDate(dr("TimeStart"))
                    cmd.Parameters.Add(New SqlParameter("@EndTime", SqlDbType.DateTime, 4))
                    cmd.Parameters("@EndTime").Value = CDate(dr("TimeEnd"))

                    ' Repaints once per row so the form stays drawn during a long insert loop.
                    Me.Refresh()
                    cmd.Connection.Open()
                    ' The Finally closes conn even when the insert fails, so the exception reaches
                    ' the outer Catch with the connection closed again.
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Connection.Close()
                    End Try
                    ' The flag is set only after the promotion row has been inserted. A group with
                    ' no AcCard rows changes nothing.
                    ExecuteSQLParams("Update AcCard Set IsCardGroupDisc = @p0 Where CardGroup = @p1", "Y", dr("CardGroup").ToString)
                Next
                lstLog.Items.Add("Update Card Group Discount Completed..." & Now.ToLongTimeString)
            End If

        Catch ex As Exception
            ' As in the PWP download, the failure is only logged and the method returns normally.
            lstLog.Items.Add("Error Update Card Group Discount Data " & ex.Message)
        End Try
    End Sub

End Class
