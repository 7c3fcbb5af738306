' Three routines pull promotion and user-access data from the remote server and rewrite the
' matching local SQL Server tables. Each one follows the same order: build a WhereExpression that
' always includes Counter = sDownCounter, clear its table in the POSTCC dataset, Fill that table
' through remoteDataAdapter, and count the rows. Only when the count is above zero does it wipe
' the local target and write the downloaded rows back. Progress goes to lstLog, and Refresh after
' each log line lets the form repaint while the thread is blocked. Each routine catches and logs
' its own exceptions instead of raising them.
Imports System.Data.SqlClient

Imports ZenroTro.SocketComp

Imports RemObjects.SDK
Imports RemObjects.SDK.IO
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.DataAbstract.Utils
Imports RemObjects.DataAbstract.Data
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.DataStore
Imports RemObjects.DataAbstract.DataSnap
Imports RemObjects.DataAbstract.Tools
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.data

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Declaration"


#End Region

    ''' <summary>
    ''' Copies today's stock promotions into AcStkAll. Every stock's promo fields are reset first,
    ''' then only the downloaded rows get their price and times back.
    ''' </summary>
    Private Sub UpdateStockPromo()
        Try
            ' Date.Today has no time part. For example, a promotion with DateStart today at 09:00
            ' is later than today 00:00, so it fails the DateStart <= tNow test until tomorrow. A
            ' DateEnd of today 00:00 still passes.
            Dim tNow As Date = Date.Today
            Dim tQuery As String = ""
            Dim tTran As Integer = 0
            Dim tExpression1 As WhereExpression
            Dim dr As DataRow

            ' The nesting is left-deep, so the result is six conditions joined by AND. Each new
            ' condition wraps everything built so far as its left operand. Adding a condition
            ' means one more outer BinaryExpression with BinaryOperator.And.
            tExpression1 = New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                               New BinaryExpression(
                               New BinaryExpression(
                                   New FieldExpression("Counter"),
                                   New ConstantExpression(sDownCounter, DataType.String),
                                   BinaryOperator.Equal),
                                   New BinaryExpression(
                                   New FieldExpression("DocumentType"),
                                   New ConstantExpression("STKPROMO", DataType.String), BinaryOperator.Equal),
                                   BinaryOperator.And),
                                   New BinaryExpression(
                                   New FieldExpression("Confirmation"),
                                   New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                                   BinaryOperator.And),
                                   New BinaryExpression(
                                   New FieldExpression("Active"),
                                   New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                                   BinaryOperator.And),
                                   New BinaryExpression(
                                   New FieldExpression("DateStart"),
                                   New ConstantExpression(tNow, DataType.DateTime), BinaryOperator.LessOrEqual),
                                   BinaryOperator.And),
                                   New BinaryExpression(
                                   New FieldExpression("DateEnd"),
                                   New ConstantExpression(tNow, DataType.DateTime), BinaryOperator.GreaterOrEqual),
                                   BinaryOperator.And)

            lstLog.Items.Add("Download Stock Promotion Record from Server..." + Now.ToLongTimeString)
            Refresh()
            ' Clearing first means the row count below reflects only this download.
            POSTCC.TCAcDrataZoStockPromo.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoStockPromo"}, New WhereExpression() {tExpression1})

            Dim iItemCount As Integer = POSTCC.Tables("TCAcDrataZoStockPromo").Rows.Count

            lstLog.Items.Add("Total Item downloaded and to be update :" & iItemCount.ToString)

            lstLog.Items.Add("Updating Stock Promotion Record Record..." + Now.ToLongTimeString)
            Refresh()
            ' When nothing is downloaded, AcStkAll keeps whatever promo values it already had.
            If iItemCount > 0 Then

                ' Stocks missing from the download end up with PromoPrice 0 and the 1899 times.
                ' Discount is zeroed here, but the per-row update below does not set it again.
                ExecuteSQLStmt("Update AcStkAll Set PromoPrice = 0, Discount=0,PromoStaTime='1899-01-01 00:00:00.000',PromoEndTime='1899-01-01 00:00:00.000'")

                For Each dr In POSTCC.Tables("TCAcDrataZoStockPromo").Rows
                    tTran += 1
                    ' Rows are matched on both Code and Uom, so one stock sold in several units
                    ' needs one downloaded row per unit. If two rows target the same Code and Uom,
                    ' the later row in table order overwrites the earlier one.
                    tQuery = " Update AcStkAll Set PromoStaTime = " & stSqlDateTime(dr("DateStart")) & ",PromoEndTime = " & stSqlDateTime(dr("DateEnd")) & ","
                    tQuery += " PromoPrice = " & stQuotedStr(dr.Item("PromoPrice").ToString)
                    tQuery += " WHERE Code = " & stQuotedStr(dr.Item("StockID").ToString) & " AND Uom = " & stQuotedStr(dr.Item("Uom").ToString)
                    ExecuteSQLStmt(tQuery)
                Next
            End If

            lstLog.Items.Add("Update Stock Promotion Completed..." + Now.ToLongTimeString)
        Catch ex As Exception
            ' If an exception occurs after the reset, the stocks already updated keep their new
            ' values and the rest stay reset.
            lstLog.Items.Add("Error Stock Promotion Download" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces SysModuleUser with the downloaded user-to-module access rows. Each row is inserted
    ''' through its own parameterised SqlCommand on conn.
    ''' </summary>
    Private Sub UpdatePosModuleUser()
        Try
            Dim tQuery As String = ""
            Dim tCondition As String = ""
            Dim tTran As Integer = 0
            Dim tExpression1 As WhereExpression
            Dim dr As DataRow
            Dim SqlComm As SqlCommand

            ' Three conditions joined by AND: Active = 'Y', Counter = sDownCounter, and
            ' POSSyncModuleAccess = 'Y'.
            tExpression1 = New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New FieldExpression("Active"),
                           New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                           New BinaryExpression(
                               New FieldExpression("Counter"),
                               New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal),
                               BinaryOperator.And),
                           New BinaryExpression(
                               New FieldExpression("POSSyncModuleAccess"),
                               New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                               BinaryOperator.And)


            lstLog.Items.Add("Download User Access Right from Server..." + Now.ToLongTimeString)
            Refresh()
            POSTCC.TCPosSysModuleUser.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCPosSysmoduleUser"}, New WhereExpression() {tExpression1})

            Dim iItemCount As Integer = POSTCC.Tables("TCPosSysmoduleUser").Rows.Count

            lstLog.Items.Add("Total Item downloaded and to be update :" & iItemCount.ToString)

            lstLog.Items.Add("Updating User Access Right Record..." + Now.ToLongTimeString)
            Refresh()
            If iItemCount > 0 Then
                ' The truncate runs only when rows came back, so an empty download leaves the
                ' existing access rights in place.
                ExecuteSQLStmt("Truncate Table SysModuleUser")

                For Each dr In POSTCC.Tables("TCPosSysmoduleUser").Rows
                    tTran += 1

                    ' tQuery is built with +=, which is why it is reset at the end of each pass.
                    ' Without the reset, the second command would carry two INSERT texts.
                    tQuery += " Insert Into SysModuleUser(TranID,UserCode)"
                    tQuery += " VALUES(@TranID, @UserCode)"

                    ' Each pass builds a new command bound to conn and disposes of it in the
                    ' Finally below.
                    SqlComm = New SqlCommand(tQuery, conn)
                    SqlComm.Parameters.Add(New SqlParameter("@UserCode", SqlDbType.VarChar, 20))
                    SqlComm.Parameters("@UserCode").Value = dr.Item("UserCode").ToString
                    SqlComm.Parameters.Add(New SqlParameter("@TranID", SqlDbType.Int, 8))
                    ' The TranID text is converted to an int when the command runs. A non-numeric
                    ' value throws at ExecuteNonQuery.
                    SqlComm.Parameters("@TranID").Value = dr.Item("TranID").ToString
                    Refresh()

                    Try
                        ' conn must be closed when this runs, because opening an already open
                        ' SqlConnection throws. The Finally closes it even when the insert fails.
                        ' The exception then leaves the loop for the outer Catch, and
                        ' SysModuleUser holds only the rows inserted before the failure.
                        SqlComm.Connection.Open()
                        SqlComm.ExecuteNonQuery()
                    Finally
                        SqlComm.Connection.Close()
                        SqlComm.Dispose()
                    End Try
                    tQuery = ""
                Next
                ' The completion line is logged only when rows were downloaded.
                lstLog.Items.Add("Update User Access Right Completed..." + Now.ToLongTimeString)
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update User Access Right Data " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Downloads free-item promotions into AcDrataZoPromoFreeItem. It then marks the matching main
    ''' and free stocks in AcStkAll with their promotion dates.
    ''' </summary>
    Private Sub UpdateFreeDiffItem()
        Try
            Dim tNow As Date = Date.Today
            Dim tCondition As String = ""

            Dim tExpression1 As WhereExpression
            Dim dr As DataRow

            Dim tQuery As String = ""
            Dim tTran As Integer = 0


            ' Eight conditions joined by AND, left-deep as in UpdateStockPromo: counter, document
            ' type QTYDISC, QtyDiscType 1, QtyFreeStockType 2, confirmed, active, and started on
            ' or before today and ending on or after today.
            tExpression1 = New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                           New BinaryExpression(
                               New FieldExpression("Counter"),
                               New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal),
                               New BinaryExpression(
                               New FieldExpression("DocumentType"),
                               New ConstantExpression("QTYDISC", DataType.String), BinaryOperator.Equal),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("QtyDiscType"),
                               New ConstantExpression(1, DataType.Integer), BinaryOperator.Equal),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("QtyFreeStockType"),
                               New ConstantExpression(2, DataType.Integer), BinaryOperator.Equal),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("Confirmation"),
                               New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("Active"),
                               New ConstantExpression("Y", DataType.String), BinaryOperator.Equal),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("DateStart"),
                               New ConstantExpression(tNow, DataType.DateTime), BinaryOperator.LessOrEqual),
                               BinaryOperator.And),
                               New BinaryExpression(
                               New FieldExpression("DateEnd"),
                               New ConstantExpression(tNow, DataType.DateTime), BinaryOperator.GreaterOrEqual),
                               BinaryOperator.And)

            lstLog.Items.Add("Download Free Item Promotion Record from Server..." + Now.ToLongTimeString)
            Refresh()
            POSTCC.TCAcDrataZoPromoFreeDiffItem.Clear()
            ' This fills TCAcDrataZoPromoFreeDiffItem, whose rows feed the inserts below.
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoFreeDiffItem"}, New WhereExpression() {tExpression1})

            Dim iItemCount As Integer = POSTCC.Tables("TCAcDrataZoPromoFreeDiffItem").Rows.Count

            lstLog.Items.Add("Total Item downloaded and to be update :" & iItemCount.ToString)

            lstLog.Items.Add("Updating Free Item Promotion Record..." + Now.ToLongTimeString)
            Refresh()
            If iItemCount > 0 Then

                ' Only the two flags are reset here. The four promotion date columns keep their
                ' old values until the joins below overwrite them for the stocks that match.
                ExecuteSQLStmt("Update AcStkAll Set IsStkGiveFreeDiffItem='N', IsFreeDiffItem='N'")
                ExecuteSQLStmt("Truncate Table AcDrataZoPromoFreeItem")

                For Each dr In POSTCC.Tables("TCAcDrataZoPromoFreeDiffItem").Rows
                    tTran += 1

                    tQuery = ""
                    ' Text columns pass through stQuotedStr and dates through stSqlDateTime.
                    ' PurchaseQty and FreeQty are appended as their ToString text with no quoting.
                    tQuery = "Insert Into AcDrataZoPromoFreeItem(" + _
                                "DocumentNo, MainStockID, MainStockUom, FreeStockID, FreeStockUom, StaDate, EndDate, PurchaseQty, FreeQty" + _
                                ")  VALUES(" + stQuotedStr(dr("DocumentNo").ToString) + ", " + stQuotedStr(dr("MainStockID").ToString) + ", " + _
                                stQuotedStr(dr("MainStockUom").ToString) + ", " + stQuotedStr(dr("FreeStockID").ToString) + ", " + _
                                stQuotedStr(dr("FreeStockUom").ToString) + ", " + _
                                  stSqlDateTime(dr("DateStart")) + ", " + stSqlDateTime(dr("DateEnd")) + _
                                ", " + dr("PurchaseQty").ToString + ", " + dr("FreeQty").ToString + _
                                ") "
                    ExecuteSQLStmt(tQuery)
                Next

            End If

            ' This step and the next run even when nothing was downloaded. In that case they
            ' re-apply the flags from whatever AcDrataZoPromoFreeItem already holds from an
            ' earlier run.
            tQuery = ""
            ' This joins on the main stock's Code and Uom. If several promotion rows share the
            ' same main stock, SQL Server's UPDATE FROM writes the dates of only one of them, and
            ' which one is not defined.
            tQuery = "Update a Set " + _
            "a.GiveFreeDiffItemStaDate = b.StaDate, " + _
            "GiveFreeDiffItemEndDate = b.EndDate, " + _
            "IsStkGiveFreeDiffItem = 'Y' " + _
            "From AcStkAll a, AcDrataZoPromoFreeItem b " + _
            "Where a.Code = b.MainStockID And a.Uom = b.MainStockUom "

            ExecuteSQLStmt(tQuery)

            tQuery = ""
            ' This is the same join on the free stock side. A stock that is the main item of one
            ' promotion and the free item of another ends up with both flags set to 'Y'.
            tQuery = "Update a Set " + _
            "a.FreeDiffItemStaDate = b.StaDate, " + _
            "FreeDiffItemEndDate = b.EndDate, " + _
            "IsFreeDiffItem ='Y' " + _
            "From AcStkAll a, AcDrataZoPromoFreeItem b " + _
            "Where a.Code = b.FreeStockID And a.Uom = b.FreeStockUom "

            ExecuteSQLStmt(tQuery)

            lstLog.Items.Add("Update Free Item Promotion Completed..." + Now.ToLongTimeString)
        Catch ex As Exception
            ' A failure during the inserts leaves AcDrataZoPromoFreeItem partly filled, with the
            ' flags already reset to 'N', and skips the two joins.
            lstLog.Items.Add("Error Update Free Item Promotion " & ex.Message)
        End Try
    End Sub


End Class
