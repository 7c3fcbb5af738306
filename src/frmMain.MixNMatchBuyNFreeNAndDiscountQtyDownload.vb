' Pulls today's confirmed promotion records from the remote DataAbstract server into the POSTCC
' dataset and copies them onto the local AcStkAll stock table, with one routine each for
' mix-and-match, buy-N-free-N and quantity-discount promotions. Each routine builds a filter on
' Counter (sDownCounter), document type and the date window, then clears and refills its own
' POSTCC table through remoteDataAdapter. Only if rows arrive does it reset its promotion columns
' on every AcStkAll row and then write each downloaded row back, matched by Code and Uom. Progress
' and errors go to lstLog. SqlNumberLiteral formats the numeric values placed into those SQL
' statements.
Imports System.Data.DataRow
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Expressions
Imports RemObjects.DataAbstract.Schema

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the form's sDownCounter, POSTCC and remoteDataAdapter, so these must be ready before
    ''' the call. Any exception ends the routine and is only logged, so updates already executed
    ''' stay in place.
    ''' </summary>
    Private Sub UpdateMixNMatchDiscount()
        Dim tr As DataRow
        Dim sUpStmt As String
        Dim dtDate As Date
        Dim wCond As WhereExpression
        Dim i As Integer
        Dim intCtr As Integer
        Dim sErrMsg As String

        Try
            ' The filter below is an And chain: Counter equals sDownCounter, DocumentType is
            ' MIXNMATCH, Confirmation and Active are Y, and today lies between DateStart and
            ' DateEnd inclusive. Date.Today has no time part, so a record whose DateEnd is today
            ' at any hour still passes DateEnd >= today, while one that ended yesterday does not.
            dtDate = Date.Today

            sErrMsg = ""
            i = 0
            '*       Get Record for download
            wCond = New BinaryExpression(New BinaryExpression(New BinaryExpression( _
                                                  New BinaryExpression(New BinaryExpression( _
                                                          New BinaryExpression( _
                                                                        New FieldExpression("Counter"), _
                                                                        New ConstantExpression(sDownCounter, DataType.String), _
                                                                        BinaryOperator.Equal), _
                                                                  New BinaryExpression( _
                                                                        New FieldExpression("DocumentType"), _
                                                                        New ConstantExpression("MIXNMATCH", DataType.String), _
                                                                        BinaryOperator.Equal), _
                                                                  BinaryOperator.And), _
                                                            New BinaryExpression( _
                                                                  New FieldExpression("Confirmation"), _
                                                                  New ConstantExpression("Y", DataType.String), _
                                                                  BinaryOperator.Equal), _
                                                            BinaryOperator.And), _
                                                      New BinaryExpression( _
                                                            New FieldExpression("Active"), _
                                                            New ConstantExpression("Y", DataType.String), _
                                                            BinaryOperator.Equal), _
                                                BinaryOperator.And), _
                                                New BinaryExpression( _
                                                            New FieldExpression("DateStart"), _
                                                            New ConstantExpression(dtDate, DataType.DateTime), _
                                                            BinaryOperator.LessOrEqual), _
                                                BinaryOperator.And), _
                                            New BinaryExpression( _
                                                  New FieldExpression("DateEnd"), _
                                                  New ConstantExpression(dtDate, DataType.DateTime), _
                                                  BinaryOperator.GreaterOrEqual), _
                                            BinaryOperator.And)

            lstLog.Items.Add("Download Mix and Match Discount Record from Server..." & Now.ToLongTimeString)
            ' Repaints the form so the log line shows before the blocking download starts.
            Me.Refresh()

            ' Clearing first keeps rows from an earlier download out of the table, so the count
            ' and the loop below cover only this fetch.
            POSTCC.TCAcDrataZoPromoMixNMatch.Clear()
            ' Only the named table is requested, and the filter is applied by the server; the rows
            ' land in POSTCC under the same table name that is read below.
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoMixNMatch"}, New WhereExpression() {wCond})

            intCtr = POSTCC.Tables("TCAcDrataZoPromoMixNMatch").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & intCtr.ToString)
            lstLog.Items.Add("Updating Mix and Match Discount Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' With zero rows nothing is reset, so items keep the mix-and-match values left by the
            ' last run that did download records.
            If intCtr > 0 Then
                ' Every stock row is cleared first, so any item absent from today's download ends
                ' with MixId 'N'. If an exception hits mid-loop, items not yet reached stay
                ' cleared.
                sUpStmt = "Update AcStkAll Set MixId = 'N'"
                ExecuteSQLStmt(sUpStmt)
                ' Rows are matched by Code and Uom. If two downloaded rows share both, the later
                ' one in table order overwrites the earlier.
                For Each tr In POSTCC.Tables("TCAcDrataZoPromoMixNMatch").Rows

                    i = i + 1
                    ' CDate throws on a null DateStart or DateEnd, which leaves the loop and goes
                    ' to the catch below. Discount and MixQty pass through SqlNumberLiteral, so
                    ' their decimal separator is a dot whatever the machine culture.
                    sUpStmt = "Update AcStkAll Set MixId=" & stQuotedStr(tr("MixID").ToString) & ",MixStaDate=" & stSqlDateTime(CDate(tr("DateStart"))) & ",MixEndDate=" & stSqlDateTime(CDate(tr("DateEnd"))) & _
                                ",MixDiscount=" & SqlNumberLiteral(tr("Discount")) & " ,MixNoOfItem=" & SqlNumberLiteral(tr("MixQty")) & " WHERE Code=" & stQuotedStr(tr("StockID").ToString) & " AND Uom=" & stQuotedStr(tr("UOM").ToString)

                    ExecuteSQLStmt(sUpStmt)
                Next

                lstLog.Items.Add("Update Mix and Match Completed..." & Now.ToLongTimeString)

            End If
        Catch ex As Exception
            ' Only the message is logged; the caller gets no sign that the run stopped early.
            lstLog.Items.Add("Error Update Mix and Match Discount " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as UpdateMixNMatchDiscount, but it takes QTYDISC records whose QtyDiscType and
    ''' QtyFreeStockType are both 1 and turns them into a free-item flag with its own date range.
    ''' </summary>
    Private Sub UpdateBuyNFreeNDiscount()
        Dim tr As DataRow
        Dim sUpStmt As String
        Dim dtDate As Date
        Dim wCond As WhereExpression
        Dim i As Integer
        Dim intCtr As Integer
        Dim sErrMsg As String

        Try
            ' The filter adds QtyDiscType = 1 and QtyFreeStockType = 1 to the Counter,
            ' Confirmation, Active and inclusive date-window conditions used for mix-and-match.
            dtDate = Date.Today

            sErrMsg = ""
            i = 0
            '*       Get Record for download
            wCond = New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                 New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                              New BinaryExpression(New BinaryExpression(
                                                   New FieldExpression("Counter"),
                                                   New ConstantExpression(sDownCounter, DataType.String),
                                                   BinaryOperator.Equal),
                                             New BinaryExpression(
                                                   New FieldExpression("DocumentType"),
                                                   New ConstantExpression("QTYDISC", DataType.String),
                                                   BinaryOperator.Equal),
                                             BinaryOperator.And),
                                       New BinaryExpression(
                                             New FieldExpression("QtyDiscType"),
                                             New ConstantExpression(1, DataType.Integer),
                                             BinaryOperator.Equal),
                                       BinaryOperator.And),
                                 New BinaryExpression(
                                       New FieldExpression("QtyFreeStockType"),
                                       New ConstantExpression(1, DataType.Integer),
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

            lstLog.Items.Add("Download Buy One Free One Discount Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()

            ' Cleared before Fill so the count below reflects only this download.
            POSTCC.TCAcDrataZoPromoBuyNFreeN.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoBuyNFreeN"}, New WhereExpression() {wCond})

            intCtr = POSTCC.Tables("TCAcDrataZoPromoBuyNFreeN").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & intCtr.ToString)
            lstLog.Items.Add("Updating Buy One Free One Discount Record..." & Now.ToLongTimeString)
            Me.Refresh()

            ' As with mix-and-match, the reset below runs only when at least one record arrived.
            If intCtr > 0 Then
                ' Clears the free-item flag on every stock row, so items missing from today's
                ' records end up not flagged.
                sUpStmt = "Update AcStkAll Set POSIsFreeOne = 'N'"
                ExecuteSQLStmt(sUpStmt)
                For Each tr In POSTCC.Tables("TCAcDrataZoPromoBuyNFreeN").Rows

                    i = i + 1
                    ' Sets the flag to 'Y' together with the promotion dates. No quantity or
                    ' discount column is written here, and a null date makes CDate throw into the
                    ' catch.
                    sUpStmt = "Update AcStkAll Set POSIsFreeOne='Y',FreeStaDate=" & stSqlDateTime(CDate(tr("DateStart"))) & ",FreeEndDate=" & stSqlDateTime(CDate(tr("DateEnd"))) & _
                                  " WHERE Code=" & stQuotedStr(tr("StockID").ToString) & " AND Uom=" & stQuotedStr(tr("UOM").ToString)

                    ExecuteSQLStmt(sUpStmt)
                Next

                lstLog.Items.Add("Update Buy One Free One Completed..." & Now.ToLongTimeString)

            End If
        Catch ex As Exception
            ' The exception message is the only trace; rows updated before the failure keep their
            ' new values.
            lstLog.Items.Add("Error Update Buy One Free One Discount " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handles QTYDISC records with QtyDiscType 4. Unlike the other two filters, this one has no
    ''' Active condition, so only Counter, Confirmation and the date window select the records.
    ''' </summary>
    Private Sub UpdateDiscountQty()
        Dim tr As DataRow
        Dim sUpStmt As String
        Dim dtDate As Date
        Dim wCond As WhereExpression
        Dim i As Integer
        Dim intCtr As Integer
        Dim sErrMsg As String

        Try
            ' The date window is inclusive at both ends and measured against today's midnight, as
            ' in the other routines.
            dtDate = Date.Today

            sErrMsg = ""
            i = 0
            '*       Get Record for download
            wCond = New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                 New BinaryExpression(New BinaryExpression(New BinaryExpression(
                                                   New FieldExpression("Counter"),
                                                   New ConstantExpression(sDownCounter, DataType.String),
                                                   BinaryOperator.Equal),
                                             New BinaryExpression(
                                                   New FieldExpression("DocumentType"),
                                                   New ConstantExpression("QTYDISC", DataType.String),
                                                   BinaryOperator.Equal),
                                             BinaryOperator.And),
                                       New BinaryExpression(
                                             New FieldExpression("QtyDiscType"),
                                             New ConstantExpression(4, DataType.Integer),
                                             BinaryOperator.Equal),
                                       BinaryOperator.And),
                                 New BinaryExpression(
                                                   New FieldExpression("Confirmation"),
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


            lstLog.Items.Add("Download Discount Quantity Record from Server..." & Now.ToLongTimeString)
            Me.Refresh()

            POSTCC.TCAcDrataZoPromoDiscountQty.Clear()
            remoteDataAdapter.Fill(POSTCC, New String() {"TCAcDrataZoPromoDiscountQty"}, New WhereExpression() {wCond})

            intCtr = POSTCC.Tables("TCAcDrataZoPromoDiscountQty").Rows.Count
            lstLog.Items.Add("Total Item downloaded and to be update :" & intCtr.ToString)
            lstLog.Items.Add("Updating Discount Quantity  Record..." & Now.ToLongTimeString)
            Me.Refresh()

            If intCtr > 0 Then
                ' Resets both DiscQty and Discount to 0 across all stock rows, so an item dropped
                ' from today's promotions loses its quantity discount.
                sUpStmt = "Update AcStkAll Set DiscQty = 0, Discount=0"
                ExecuteSQLStmt(sUpStmt)
                For Each tr In POSTCC.Tables("TCAcDrataZoPromoDiscountQty").Rows

                    i = i + 1
                    ' BuyFixedQty becomes DiscQty and FixedQtyDiscount becomes Discount. For
                    ' example, a row with BuyFixedQty 3 and FixedQtyDiscount 1.5 yields
                    ' DiscQty=3,Discount=1.5 for that Code and Uom.
                    sUpStmt = "Update AcStkAll Set DiscQty=" & SqlNumberLiteral(tr("BuyFixedQty")) & ",Discount=" & SqlNumberLiteral(tr("FixedQtyDiscount")) & _
                                  " WHERE Code=" & stQuotedStr(tr("StockID").ToString) & " AND Uom=" & stQuotedStr(tr("UOM").ToString)

                    ExecuteSQLStmt(sUpStmt)
                Next

                lstLog.Items.Add("Update Discount Quantity Completed..." & Now.ToLongTimeString)

            End If

        Catch ex As Exception
            ' Logged only; any stock rows already reset or updated are not rolled back.
            lstLog.Items.Add("Error Update Discount Quantity " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a field value into text for an SQL statement: Nothing or DBNull gives an empty string,
    ''' and anything else is converted to Decimal and printed with the invariant culture. For
    ''' example, 12.5 prints as 12.5 even where the current culture would write 12,5, which would
    ''' split the SET list at the comma. Convert.ToDecimal throws on non-numeric input, which the
    ''' callers' catch blocks then log.
    ''' </summary>
    Private Function SqlNumberLiteral(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return Convert.ToDecimal(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
