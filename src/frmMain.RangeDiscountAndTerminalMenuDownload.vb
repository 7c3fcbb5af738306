Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema
Imports RemObjects.SDK

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Private sTextValue As String

    ''' <summary>
    ''' Downloads the RANGEDISC promotions of this counter that are confirmed, active and cover
    ''' today, replaces AcDrataZoPromoDiscRange with them and then flags the matching AcStkAll
    ''' items. Nothing local changes when the download is empty or fails.
    ''' </summary>
    Sub UpdateRangeDiscount()
        Dim datToday As Date = Date.Today
        Dim RangeFilter As WhereExpression
        Dim RowCount As Integer = 0
        Dim sCmd As String = ""
        Dim iRowTotal As Integer
        Dim sUpdCmd As String = ""
        Dim rsRangeDisc As DataRow

        ' arguments1 and filters1 are paired by index for remoteDataAdapter.Fill, so filters1(0)
        ' filters the table named in arguments1(0).
        Dim arguments1(0) As String
        arguments1(0) = "TCAcDrataZoPromoRangeDiscount"
        Dim filters1(0) As WhereExpression
        Try


            ' Built left-deep: ((((Counter AND DocumentType) AND Confirmation) AND Active) AND
            ' DateStart <= today) AND DateEnd >= today. Both date ends are inclusive, and
            ' Date.Today is midnight. For example, a row dated 1st to 10th matches on the 1st and
            ' on the 10th.
            RangeFilter = New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression(New BinaryExpression( _
                            New BinaryExpression(New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal), _
                            New BinaryExpression(New FieldExpression("DocumentType"), New ConstantExpression("RANGEDISC", DataType.String), BinaryOperator.Equal), BinaryOperator.And), _
                            New BinaryExpression(New FieldExpression("Confirmation"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), BinaryOperator.And), _
                            New BinaryExpression(New FieldExpression("Active"), New ConstantExpression("Y", DataType.String), BinaryOperator.Equal), BinaryOperator.And), _
                            New BinaryExpression(New FieldExpression("DateStart"), New ConstantExpression(datToday, DataType.DateTime), BinaryOperator.LessOrEqual), BinaryOperator.And), _
                            New BinaryExpression(New FieldExpression("DateEnd"), New ConstantExpression(datToday, DataType.DateTime), BinaryOperator.GreaterOrEqual), BinaryOperator.And)

            lstLog.Items.Add("Download Range Discount Promotion Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            ' Cleared before Fill so the row count and the loop see only this download.
            POSTCC.TCAcDrataZoPromoRangeDiscount.Clear()
            filters1(0) = RangeFilter
            remoteDataAdapter.Fill(POSTCC, arguments1, filters1)
            iRowTotal = POSTCC.Tables.Item("TCAcDrataZoPromoRangeDiscount").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRowTotal.ToString)

            lstLog.Items.Add("Updating Range Discount Promotion Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' An empty download leaves the range table and the AcStkAll flags as they were.
            If iRowTotal > 0 Then

                ' Truncated only after a non-empty download, so the table ends up holding exactly
                ' today's rows.
                ExecuteSQLStmt("Truncate Table AcDrataZoPromoDiscRange")

                For Each rsRangeDisc In POSTCC.Tables.Item("TCAcDrataZoPromoRangeDiscount").Rows
                    RowCount = RowCount + 1
                    ' The SQL is built as literal text. Text columns go through stQuotedStr, the
                    ' four date and time columns go through stSqlDateTime, and the thirty
                    ' RangeNFrom/To/Discount values are written unquoted as numbers. The column
                    ' list and the VALUES list must stay in the same order.
                    sCmd = "Insert Into AcDrataZoPromoDiscRange(DocumentNo,DiscountType,IsUsePercentage,StockID " & _
                            ",UOM, StartDate, EndDate, StartTime, EndTime" & _
                            ",Range1From,Range1To,Range1Discount " & _
                            ",Range2From,Range2To,Range2Discount " & _
                            ",Range3From,Range3To,Range3Discount " & _
                            ",Range4From,Range4To,Range4Discount " & _
                            ",Range5From,Range5To,Range5Discount " & _
                            ",Range6From,Range6To,Range6Discount " & _
                            ",Range7From,Range7To,Range7Discount " & _
                            ",Range8From,Range8To,Range8Discount " & _
                            ",Range9From,Range9To,Range9Discount " & _
                            ",Range10From,Range10To,Range10Discount) " & _
                            "VALUES(" & stQuotedStr(rsRangeDisc("DocumentNo").ToString) & _
                               ", " & stQuotedStr(rsRangeDisc("DiscountType").ToString) & _
                               ", " & stQuotedStr(rsRangeDisc("IsUsePercentage").ToString) & _
                               ", " & stQuotedStr(rsRangeDisc("StockID").ToString) & _
                               ", " & stQuotedStr(rsRangeDisc("UOM").ToString) & _
                               ", " & stSqlDateTime(CDate(rsRangeDisc("DateStart"))) & _
                               ", " & stSqlDateTime(CDate(rsRangeDisc("DateEnd"))) & _
                               ", " & stSqlDateTime(CDate(rsRangeDisc("TimeStart"))) & _
                               ", " & stSqlDateTime(CDate(rsRangeDisc("TimeEnd"))) & _
                               ", " & rsRangeDisc("Range1From").ToString & _
                               ", " & rsRangeDisc("Range1To").ToString & _
                               ", " & rsRangeDisc("Range1Discount").ToString & _
                               ", " & rsRangeDisc("Range2From").ToString & _
                               ", " & rsRangeDisc("Range2To").ToString & _
                               ", " & rsRangeDisc("Range2Discount").ToString & _
                               ", " & rsRangeDisc("Range3From").ToString & _
                               ", " & rsRangeDisc("Range3To").ToString & _
                               ", " & rsRangeDisc("Range3Discount").ToString & _
                               ", " & rsRangeDisc("Range4From").ToString & _
                               ", " & rsRangeDisc("Range4To").ToString & _
                               ", " & rsRangeDisc("Range4Discount").ToString & _
                               ", " & rsRangeDisc("Range5From").ToString & _
                               ", " & rsRangeDisc("Range5To").ToString & _
                               ", " & rsRangeDisc("Range5Discount").ToString & _
                               ", " & rsRangeDisc("Range6From").ToString & _
                               ", " & rsRangeDisc("Range6To").ToString & _
                               ", " & rsRangeDisc("Range6Discount").ToString & _
                               ", " & rsRangeDisc("Range7From").ToString & _
                               ", " & rsRangeDisc("Range7To").ToString & _
                               ", " & rsRangeDisc("Range7Discount").ToString & _
                               ", " & rsRangeDisc("Range8From").ToString & _
                               ", " & rsRangeDisc("Range8To").ToString & _
                               ", " & rsRangeDisc("Range8Discount").ToString & _
                               ", " & rsRangeDisc("Range9From").ToString & _
                               ", " & rsRangeDisc("Range9To").ToString & _
                               ", " & rsRangeDisc("Range9Discount").ToString & _
                               ", " & rsRangeDisc("Range10From").ToString & _
                               ", " & rsRangeDisc("Range10To").ToString & _
                               ", " & rsRangeDisc("Range10Discount").ToString & ")"
                    ' An exception here leaves the loop for the Catch. The table then keeps only
                    ' the rows inserted so far, and the AcStkAll update below is skipped.
                    ExecuteSQLStmt(sCmd)

                Next

                ' Joins each item to its range row on Code = StockID and on Uom, copying the row's
                ' dates. It only sets 'Y', so items absent from the table keep whatever
                ' IsRangeDisc they already had. If several range rows match one item, SQL Server's
                ' UPDATE ... FROM picks the dates of one of them without a defined order.
                sUpdCmd = "Update a " & _
                            "Set a.IsRangeDisc ='Y', a.RangeDiscStaDate = b.StartDate , a.RangeDiscEndDate = b.EndDate " & _
                            "From AcStkAll a, AcDrataZoPromoDiscRange b " & _
                            "Where a.Code = b.StockID " & _
                            "And a.Uom = b.Uom"

                ' Runs once after all inserts, so every range row is already in the table when the
                ' join is made.
                ExecuteSQLStmt(sUpdCmd)
                lstLog.Items.Add("Update Range Discount Promotion Completed..." & Now.ToLongTimeString)
            End If
        Catch ex As Exception
            lstLog.Items.Add("Error Update Range Discount Promotion " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the server's update timestamps into the shared dICenter* fields. The Update* methods
    ''' below write those fields to the local SysItemUpdateDate, so what they record is whatever
    ''' this method last read.
    ''' </summary>
    Sub GetICenterUpdateItemDate()
        Dim datToday As Date = Date.Today
        Dim RowCount As Integer = 0
        Dim iRowTotal As Integer
        Dim rsItem As DataRow
        Dim arguments1(0) As String
        arguments1(0) = "TCSysItemUpdateDate"

        Try
            Me.Refresh()
            POSTCC.TCSysItemUpdateDate.Clear()
            ' No filter is passed, so every TCSysItemUpdateDate row is downloaded.
            remoteDataAdapter.Fill(POSTCC, arguments1)
            iRowTotal = POSTCC.Tables.Item("TCSysItemUpdateDate").Rows.Count
            Me.Refresh()

            ' With no rows, the dICenter* fields keep their previous values.
            If iRowTotal > 0 Then

                ' Each row overwrites all seven fields, so with several rows the last one wins. If
                ' CDate meets a null column, it throws. The Catch then logs it, and the fields
                ' assigned before that column keep their new values.
                For Each rsItem In POSTCC.Tables.Item("TCSysItemUpdateDate").Rows
                    dICenterPosMenu = CDate(rsItem("POSMenu"))
                    dICenterPosCatPosition = CDate(rsItem("POSCatPosition"))
                    dICenterPosItemPosition = CDate(rsItem("POSItemPosition"))
                    dICenterTerminalMenu = CDate(rsItem("TerminalMenu"))
                    dICenterVoucherDate = CDate(rsItem("VoucherMaintenance"))
                    dICenterModifierMenu = CDate(rsItem("ModifierMenu"))
                    dICenterItemModifier = CDate(rsItem("ItemModifier"))
                Next
            End If

        Catch ex As Exception
            lstLog.Items.Add("Error Getting Smart-iCenter Update Item Value." & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets SysTerminalSetting.Menu for each terminal listed for this counter. Nothing is
    ''' truncated, so terminals missing from the download keep their current menu.
    ''' </summary>
    Sub UpdateTerminalMenu()
        Dim datToday As Date = Date.Today
        Dim RangeFilter As WhereExpression
        Dim sCmd As String = ""
        Dim RowCount As Integer = 0
        Dim iRowTotal As Integer
        Dim rsPOSCatMenu As DataRow
        Dim arguments1(0) As String
        arguments1(0) = "TCAcPosCounterMenu"
        Dim filters1(0) As WhereExpression

        Try
            ' Only Counter is filtered, with no date or active condition.
            RangeFilter = New BinaryExpression(New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal)
            lstLog.Items.Add("Download POS Menu from Server..." & Now.ToLongTimeString)
            Me.Refresh()

            POSTCC.TCAcPosCounterMenu.Clear()
            filters1(0) = RangeFilter
            remoteDataAdapter.Fill(POSTCC, arguments1, filters1)
            iRowTotal = POSTCC.Tables.Item("TCAcPosCounterMenu").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRowTotal.ToString)
            lstLog.Items.Add("Updating POS Menu Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If iRowTotal > 0 Then

                For Each rsPOSCatMenu In POSTCC.Tables.Item("TCAcPosCounterMenu").Rows
                    RowCount = RowCount + 1
                    ' A terminal with no SysTerminalSetting row is skipped silently, because the
                    ' UPDATE matches nothing.
                    sCmd = " Update SysTerminalSetting" & _
                            " Set Menu = " & stQuotedStr(rsPOSCatMenu("Menu").ToString)
                    sCmd = sCmd & " WHERE Terminal = " & stQuotedStr(rsPOSCatMenu("Terminal").ToString)
                    ExecuteSQLStmt(sCmd)
                Next
            End If

            ' Reached even when nothing was downloaded, so the completion log and the timestamp
            ' below are written in that case too.
            lstLog.Items.Add("Update POS Menu Completed..." & Now.ToLongTimeString)
            ' This UPDATE has no WHERE clause, so it stamps TerminalMenu on every
            ' SysItemUpdateDate row. It only runs if nothing above threw, so a failed download
            ' leaves the stamp unchanged.
            ExecuteSQLStmt("Update SysItemUpdateDate Set TerminalMenu=" & stSqlDateTime(dICenterTerminalMenu))

        Catch ex As Exception
            lstLog.Items.Add("Error POS Menu Download" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces AcPosMenu with the server's full menu list, then records dICenterPosMenu as the
    ''' local POSMenu stamp.
    ''' </summary>
    Sub UpdatePOSMenu()
        Dim datToday As Date = Date.Today
        Dim sCmd As String = ""
        Dim RowCount As Integer = 0
        Dim iRowTotal As Integer
        Dim rsPOSCatMenu As DataRow
        Dim arguments1(0) As String
        arguments1(0) = "TCAcPosMenu"

        Try

            lstLog.Items.Add("Download POS Menu from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcPosMenu.Clear()
            ' No filter is passed, so all menus are downloaded regardless of counter.
            remoteDataAdapter.Fill(POSTCC, arguments1)
            iRowTotal = POSTCC.Tables.Item("TCAcPosMenu").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRowTotal.ToString)


            lstLog.Items.Add("Updating POS Menu Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If iRowTotal > 0 Then
                ' Truncated only when rows arrived. An empty download keeps the old menus, though
                ' the stamp at the end is still written.
                ExecuteSQLStmt("Truncate Table AcPosMenu")
                For Each rsPOSCatMenu In POSTCC.Tables.Item("TCAcPosMenu").Rows
                    RowCount = RowCount + 1
                    ' Code and Description are quoted literals, and the insert runs one statement
                    ' per row. A failure leaves AcPosMenu partly filled and skips the stamp.
                    sCmd = " Insert Into AcPosMenu(Code, Description)" & _
                            " VALUES(" & stQuotedStr(rsPOSCatMenu("Code").ToString) & _
                            ", " & stQuotedStr(rsPOSCatMenu("Description").ToString) & ")"
                    ExecuteSQLStmt(sCmd)
                Next
            End If

            lstLog.Items.Add("Update POS Menu Completed..." & Now.ToLongTimeString)
            ' Writes to every SysItemUpdateDate row and runs only if no exception occurred above.
            ExecuteSQLStmt("Update SysItemUpdateDate Set POSMenu=" & stSqlDateTime(dICenterPosMenu))

        Catch ex As Exception
            lstLog.Items.Add("Error POS Menu Download" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces AcPosCatMenu with the server's category positions, then stamps POSCatPosition with
    ''' dICenterPosCatPosition.
    ''' </summary>
    Sub UpdateTerminalCategoryPosition()
        Dim datToday As Date = Date.Today
        Dim RangeFilter As WhereExpression
        Dim RowCount As Integer = 0
        Dim sCmd As String
        Dim iRowTotal As Integer
        Dim sUpdCmd As String = ""
        Dim rsPOSCatPos As DataRow
        Dim arguments1(0) As String
        arguments1(0) = "TCAcPosCatMenu"

        Try
            RangeFilter = New BinaryExpression(New FieldExpression("Counter"), New ConstantExpression(sDownCounter, DataType.String), BinaryOperator.Equal)
            lstLog.Items.Add("Download POS Category Menu from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcPosCatMenu.Clear()
            ' No filter is passed here, so rows of every counter are downloaded.
            remoteDataAdapter.Fill(POSTCC, arguments1)
            iRowTotal = POSTCC.Tables.Item("TCAcPosCatMenu").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRowTotal.ToString)


            lstLog.Items.Add("Updating POS Menu Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If iRowTotal > 0 Then
                ' Runs only for a non-empty download, so zero rows keep the current layout.
                ExecuteSQLStmt("Truncate Table AcPosCatMenu")
                For Each rsPOSCatPos In POSTCC.Tables.Item("TCAcPosCatMenu").Rows
                    RowCount = RowCount + 1
                    ' Menu and Category are quoted, while Page and Position are written as bare
                    ' numbers. The value order must match the column list Menu, Page, Position,
                    ' Category.
                    sCmd = " Insert into AcPosCatMenu (Menu, Page, Position, Category) values (" _
                            & stQuotedStr(rsPOSCatPos("Menu").ToString) & "," _
                            & rsPOSCatPos("Page").ToString & "," _
                            & rsPOSCatPos("Position").ToString & "," _
                            & stQuotedStr(rsPOSCatPos("Category").ToString) & ")"

                    ExecuteSQLStmt(sCmd)
                Next
            End If

            lstLog.Items.Add("Update POS Menu Completed..." & Now.ToLongTimeString)
            ' Stamped only after all inserts succeed, since any exception jumps to the Catch
            ' first.
            ExecuteSQLStmt("Update SysItemUpdateDate Set POSCatPosition=" & stSqlDateTime(dICenterPosCatPosition))

        Catch ex As Exception
            lstLog.Items.Add("Error POS Menu Download" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces AcPosItemMenu with the server's item positions, then stamps POSItemPosition with
    ''' dICenterPosItemPosition.
    ''' </summary>
    Sub UpdateTerminalItemPosition()
        Dim RowCount As Integer = 0
        Dim sCmd As String
        Dim iRowTotal As Integer
        Dim rsPOSItemPos As DataRow
        Dim arguments1(0) As String
        arguments1(0) = "TCAcPosItemMenu"

        Try
            lstLog.Items.Add("Download POS Item Position Menu from Server..." & Now.ToLongTimeString)
            Me.Refresh()
            POSTCC.TCAcPosItemMenu.Clear()
            ' Unfiltered, so every row of TCAcPosItemMenu is downloaded.
            remoteDataAdapter.Fill(POSTCC, arguments1)
            iRowTotal = POSTCC.Tables.Item("TCAcPosItemMenu").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & iRowTotal.ToString)

            lstLog.Items.Add("Updating POS Item Position Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If iRowTotal > 0 Then
                ' Truncation happens only when rows arrived, so an empty download keeps the
                ' existing positions.
                ExecuteSQLStmt("Truncate Table AcPosItemMenu")
                For Each rsPOSItemPos In POSTCC.Tables.Item("TCAcPosItemMenu").Rows
                    RowCount = RowCount + 1
                    ' Barcode, Menu and Category are quoted, and Page and Position are unquoted
                    ' numbers. The value order must follow the column list.
                    sCmd = " Insert into AcPosItemMenu (Barcode, Menu, Category, Page, Position) values (" _
                            & stQuotedStr(rsPOSItemPos("Barcode").ToString) & "," _
                            & stQuotedStr(rsPOSItemPos("Menu").ToString) & "," _
                            & stQuotedStr(rsPOSItemPos("Category").ToString) & "," _
                            & rsPOSItemPos("Page").ToString & "," _
                            & rsPOSItemPos("Position").ToString & ")"

                    ExecuteSQLStmt(sCmd)
                Next
            End If

            lstLog.Items.Add("Update POS Item Position Completed..." & Now.ToLongTimeString)
            ' Written even when zero rows were downloaded, but not after an exception in the
            ' download or inserts.
            ExecuteSQLStmt("Update SysItemUpdateDate Set POSItemPosition=" & stSqlDateTime(dICenterPosItemPosition))

        Catch ex As Exception
            lstLog.Items.Add("Error POS Item Position Download" & ex.Message)
        End Try

    End Sub

End Class
