' Copies cash sale headers whose Status is C and whose isSync is N from AcCSM, together with their
' AcCSD lines, to remote upload tables, one document at a time. For each header, any deposit is
' sent first through UploadDepositCompleteSale. Its lines are then read and sent through
' RemoteCommand1 as Insert_AcCSDPosUpload calls, and the header follows last as
' Insert_AcCSMPosUpload. The local header is flagged IsSync = 'Y' only after both remote inserts
' return, so a document that fails stays unsynced and is picked up by the next run. On any
' exception inside a document, the error goes to lstLog, that document's rows are deleted from
' AcCSMPosUpload and AcCSDPosUpload, and the loop moves on; which lines are sent depends on the
' shared sIsUploadModifier setting.
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract
Imports SLR
Imports System.XML

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Upload Cash Sales"
    ''' <summary>
    ''' Each document is handled in its own Try block, so one bad document is logged and cleaned up
    ''' without stopping the rest. The order of work per document is deposit, lines, header, then
    ''' the local flag. Example: a document with Deposit 20 and three lines, two with barcodes and
    ''' one without, under sIsUploadModifier N, sends the deposit, then two line rows, then the
    ''' header, and sets IsSync to Y; the line without a barcode is never sent. Failed documents are
    ''' retried only by running this again.
    ''' </summary>
    Private Sub UploadCashSales()

        ' One adapter variable is reused. The header adapter is disposed after its Fill, and a
        ' fresh adapter for the line query is assigned to the same variable for every document.
        Dim adapt As SqlDataAdapter
        ' dt holds the whole header snapshot for the run. dtDetl is a single table reused for
        ' every document's lines and is emptied before each Fill.
        Dim dt, dtDetl As DataTable
        Dim row, rowDetl As DataRow
        Dim sSql, sSqlDet, sSqlDeposit, sSqlUpdate As String

        ' The filter keeps only headers with Status C that are still marked N for isSync, and
        ' sorting by DocumentDate sends older documents first. Example: two unsynced documents
        ' dated the 3rd and the 1st are uploaded in the order 1st, then 3rd. Headers already
        ' flagged Y by an earlier run are not selected again.
        sSql = SelectAcCSM & " Where Status = " & stQuotedStr("C") & " and isSync = " & stQuotedStr("N") & " Order By DocumentDate"

        adapt = New SqlDataAdapter(sSql, sConnStr)

        ' Both tables are created once per run. dtDetl takes its columns from the first line Fill
        ' and keeps them for every later document.
        dt = New DataTable
        dtDetl = New DataTable

        ' All matching headers are loaded before the loop starts. The IsSync updates made inside
        ' the loop do not change the set being walked. Fill opens and closes the connection
        ' itself. The header and line columns the queries read are added first to an older database.
        CreateAcCSMcolumn()
        'Add Extra Column To AcCSD
        CreateAcCSDColumn()
        ' Fill loads every matching header at once. When none match, dt stays empty and the loop
        ' below does nothing.
        adapt.Fill(dt)
        adapt.Dispose()

        ' Each row is a header from the snapshot. Its values, including isSync, stay as read at
        ' Fill time even after the update further down changes the database.
        For Each row In dt.Rows

            ' The Try covers the deposit upload, the line query, every remote insert and the local
            ' flag update. An exception at any of these steps sends the document to the cleanup in
            ' the Catch.
            Try
                sSqlDet = ""
                sSqlDeposit = ""
                sSqlUpdate = ""
                ' Only a positive deposit triggers the deposit upload; zero or negative values
                ' skip it. VB's And evaluates both sides, and CDbl on a null Deposit throws, which
                ' lands the document in the Catch before anything is sent. Example: Deposit 50
                ' with isSync N calls UploadDepositCompleteSale, while Deposit 0 goes straight to
                ' the lines.
                If CDbl(row("Deposit")) > 0 And row("isSync").ToString = "N" Then
                    ' The deposit is sent ahead of the lines and header. The Catch below deletes
                    ' only rows in the two PosUpload tables, so anything this call writes is not
                    ' removed there when a later step fails.
                    UploadDepositCompleteSale(row)
                End If

                ' Lines are matched to the header by DocumentNO alone, so every AcCSD row carrying
                ' that number is sent with this header.
                sSql = SelectAcCSD & " Where DocumentNO = " & stQuotedStr(row("DocumentNO").ToString)
                adapt = New SqlDataAdapter(sSql, sConnStr)
                ' Clear drops the previous document's lines but keeps the columns, so Fill adds
                ' only this document's rows. Without it, the lines of every earlier document would
                ' be sent again on each later pass.
                dtDetl.Clear()
                ' A document with no lines leaves dtDetl empty. In that case nothing goes to
                ' Insert_AcCSDPosUpload and only the header is sent.
                adapt.Fill(dtDetl)

                ' Each line goes to the remote Insert_AcCSDPosUpload command as a name array and a
                ' value array matched by position. The two arrays must keep the same order and
                ' length whenever a column is added or removed.
                For Each rowDetl In dtDetl.Rows
                    ' There are three cases by barcode. With sIsUploadModifier Y and an empty
                    ' barcode, a reduced line is sent: StockID, barcode and UOM are blank;
                    ' quantity, cost, price, discounts, points and totals are zero; flags are
                    ' fixed with IsSent Y; RecNo takes ItemNo. Document, audit, notes, UomQty,
                    ' StkPointMethod and GST columns are copied, the GST amounts through CDbl, so
                    ' a null there throws. With a barcode, every column is copied as stored, and
                    ' GSTRateD takes fGstRate. With no barcode and the setting not Y, the line is
                    ' not sent. A null Barcode reads as an empty string.
                    If sIsUploadModifier = "Y" And String.IsNullOrEmpty(rowDetl("Barcode").ToString) = True Then
                        'Insert AcCSDPosUpload
                        RemoteCommand1.Execute("Insert_AcCSDPosUpload", _
                                           New String() {"DocumentNo", "ItemNo", "StockID", "Qty" _
                                              , "Cost", "Price", "Discount", "Notes", "CreateBy" _
                                              , "CreateDate", "EditBy", "EditDate", "BarCode", "UOM" _
                                              , "UomQty", "StkPoint1", "StkPoint2", "StkPoint3" _
                                              , "StkPointMethod", "IsWeight", "IsPwp", "MixID" _
                                              , "IsSent", "IsStkQty", "IsFreeOne", "FOC", "MinPriceLogin" _
                                              , "RecNo", "ItemAmount", "ItemTotal" _
                                              , "NegativeQtyLogin", "DiscPercent", "DiscountLogin" _
                                              , "StkPoint4", "StkPoints", "StkPointAmt", "IsWeightItem" _
                                              , "MinimumPrice", "PromoPrice", "StkDiscQty" _
                                              , "StkDiscount", "PwpPrice", "PwpAmount" _
                                              , "DiscountPromo", "DiscountQtyDisc", "DiscountMixMatch" _
                                              , "DiscountPWP", "MixNoOfItem", "MixDiscount" _
                                              , "DiscountUser", "FreeOneQty", "StkGroupPoints" _
                                              , "StkGroupPointAmount", "TaxPerc", "SMCode" _
                                              , "fGSTAmt", "GSTRateD", "sIsGSTCom" _
                                              , "GSTComAmt", "GSTPrice", "sIsGST", "PriceWGST" _
                                              , "PriceWOGST", "DiscWGST", "DiscWOGST", "ItemTotalWGST" _
                                              , "GSTAccD", "GSTDeptD", "IsGSTTaxExc", "AcGSTTaxCode" _
                                              , "PriceInput", "IsTradeIn" _
                                                }, New Object() {rowDetl("DocumentNo").ToString _
                                                                , rowDetl("ItemNo") _
                                                                , "" _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , rowDetl("Notes").ToString _
                                                                , rowDetl("CreateBy").ToString _
                                                                , rowDetl("CreateDate") _
                                                                , rowDetl("EditBy").ToString _
                                                                , rowDetl("EditDate") _
                                                                , "" _
                                                                , "" _
                                                                , rowDetl("UomQty") _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , rowDetl("StkPointMethod").ToString _
                                                                , "N" _
                                                                , "N" _
                                                                , "" _
                                                                , "Y" _
                                                                , "N" _
                                                                , "N" _
                                                                , "N" _
                                                                , "" _
                                                                , rowDetl("ItemNo") _
                                                                , 0 _
                                                                , 0 _
                                                                , "" _
                                                                , 0 _
                                                                , "" _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , "N" _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , 0 _
                                                                , "N" _
                                                                , 0 _
                                                                , 0 _
                                                                , rowDetl("sIsGstCom").ToString _
                                                                , CDbl(rowDetl("GSTCOMAmt")) _
                                                                , CDbl(rowDetl("GstPrice")) _
                                                                , rowDetl("sIsGst").ToString _
                                                                , CDbl(rowDetl("PriceWGST")) _
                                                                , CDbl(rowDetl("PriceWOGST")) _
                                                                , CDbl(rowDetl("DiscWGST")) _
                                                                , CDbl(rowDetl("DiscWOGST")) _
                                                                , CDbl(rowDetl("ItemTotalWGST")) _
                                                                , rowDetl("GSTAccD").ToString _
                                                                , rowDetl("GSTDeptD").ToString _
                                                                , rowDetl("IsGstTaxExc").ToString _
                                                                , rowDetl("AcGstTaxCode").ToString _
                                                                , CDbl(rowDetl("PriceInput")) _
                                                                , rowDetl("IsTradeIn").ToString _
                                                                            })
                    ElseIf String.IsNullOrEmpty(rowDetl("Barcode").ToString) = False Then
                        'Insert AcCSDPosUpload
                        RemoteCommand1.Execute("Insert_AcCSDPosUpload", _
                                           New String() {"DocumentNo", "ItemNo", "StockID", "Qty" _
                                              , "Cost", "Price", "Discount", "Notes", "CreateBy" _
                                              , "CreateDate", "EditBy", "EditDate", "BarCode", "UOM" _
                                              , "UomQty", "StkPoint1", "StkPoint2", "StkPoint3" _
                                              , "StkPointMethod", "IsWeight", "IsPwp", "MixID" _
                                              , "IsSent", "IsStkQty", "IsFreeOne", "FOC", "MinPriceLogin" _
                                              , "RecNo", "ItemAmount", "ItemTotal" _
                                              , "NegativeQtyLogin", "DiscPercent", "DiscountLogin" _
                                              , "StkPoint4", "StkPoints", "StkPointAmt", "IsWeightItem" _
                                              , "MinimumPrice", "PromoPrice", "StkDiscQty" _
                                              , "StkDiscount", "PwpPrice", "PwpAmount" _
                                              , "DiscountPromo", "DiscountQtyDisc", "DiscountMixMatch" _
                                              , "DiscountPWP", "MixNoOfItem", "MixDiscount" _
                                              , "DiscountUser", "FreeOneQty", "StkGroupPoints" _
                                              , "StkGroupPointAmount", "TaxPerc", "SMCode" _
                                              , "fGSTAmt", "GSTRateD", "sIsGSTCom" _
                                              , "GSTComAmt", "GSTPrice", "sIsGST", "PriceWGST" _
                                              , "PriceWOGST", "DiscWGST", "DiscWOGST", "ItemTotalWGST" _
                                              , "GSTAccD", "GSTDeptD", "IsGSTTaxExc", "AcGSTTaxCode" _
                                              , "PriceInput", "IsTradeIn" _
                                                }, New Object() {rowDetl("DocumentNo").ToString _
                                                                , rowDetl("ItemNo") _
                                                                , rowDetl("StockID").ToString _
                                                                , rowDetl("Qty") _
                                                                , rowDetl("Cost") _
                                                                , rowDetl("Price") _
                                                                , rowDetl("Discount") _
                                                                , rowDetl("Notes").ToString _
                                                                , rowDetl("CreateBy").ToString _
                                                                , rowDetl("CreateDate") _
                                                                , rowDetl("EditBy").ToString _
                                                                , rowDetl("EditDate") _
                                                                , rowDetl("Barcode") _
                                                                , rowDetl("Uom") _
                                                                , rowDetl("UomQty") _
                                                                , rowDetl("StkPoint1") _
                                                                , rowDetl("StkPoint2") _
                                                                , rowDetl("StkPoint3") _
                                                                , rowDetl("StkPointMethod").ToString _
                                                                , rowDetl("IsWeight").ToString _
                                                                , rowDetl("IsPwp").ToString _
                                                                , rowDetl("MixID").ToString _
                                                                , rowDetl("IsSent").ToString _
                                                                , rowDetl("IsStkQty").ToString _
                                                                , rowDetl("IsFreeOne").ToString _
                                                                , rowDetl("FOC").ToString _
                                                                , rowDetl("MinPriceLogin").ToString _
                                                                , rowDetl("RecNo") _
                                                                , rowDetl("ItemAmount") _
                                                                , rowDetl("ItemTotal") _
                                                                , rowDetl("NegativeQtyLogin").ToString _
                                                                , rowDetl("DiscPercent") _
                                                                , rowDetl("DiscountLogin").ToString _
                                                                , rowDetl("StkPoint4") _
                                                                , rowDetl("StkPoints") _
                                                                    , rowDetl("StkPointAmt") _
                                                                    , rowDetl("IsWeightItem").ToString _
                                                                    , rowDetl("MinimumPrice") _
                                                                    , rowDetl("PromoPrice") _
                                                                    , rowDetl("StkDiscQty") _
                                                                    , rowDetl("StkDiscount") _
                                                                    , rowDetl("PwpPrice") _
                                                                    , rowDetl("PwpAmount") _
                                                                    , rowDetl("DiscountPromo") _
                                                                    , rowDetl("DiscountQtyDisc") _
                                                                    , rowDetl("DiscountMixMatch") _
                                                                    , rowDetl("DiscountPWP") _
                                                                    , rowDetl("MixNoOfItem") _
                                                                    , rowDetl("MixDiscount") _
                                                                    , rowDetl("DiscountUser") _
                                                                , rowDetl("FreeOneQty") _
                                                                    , rowDetl("StkGroupPoints") _
                                                                    , rowDetl("StkGroupPointAmount") _
                                                                    , rowDetl("TaxPerc") _
                                                                    , rowDetl("SmCode").ToString _
                                                                    , rowDetl("fGSTAmt") _
                                                                    , rowDetl("fGstRate") _
                                                                    , rowDetl("sIsGSTCom").ToString _
                                                                    , rowDetl("GSTCOMAmt") _
                                                                    , rowDetl("GstPrice") _
                                                                    , rowDetl("sIsGst").ToString _
                                                                    , rowDetl("PriceWGST") _
                                                                    , rowDetl("PriceWOGST") _
                                                                    , rowDetl("DiscWGST") _
                                                                    , rowDetl("DiscWOGST") _
                                                                    , rowDetl("ItemTotalWGST") _
                                                                    , rowDetl("GSTAccD").ToString _
                                                                    , rowDetl("GSTDeptD") _
                                                                    , rowDetl("IsGstTaxExc").ToString _
                                                                    , rowDetl("AcGstTaxCode").ToString _
                                                                    , rowDetl("PriceInput") _
                                                                    , rowDetl("IsTradeIn").ToString _
                                                                            })

                    End If
                Next


                ' The header is sent after all its lines. IsSync is always passed as N rather than
                ' the local value, and the other columns are copied from the snapshot row, text
                ' through ToString and amounts and dates as raw values. If this call throws, the
                ' lines already inserted for this document are removed by the Catch.
                RemoteCommand1.Execute("Insert_AcCSMPosUpload", _
                                       New String() {"DocumentNo", "CardID", "DocumentDate", "SalesPerson" _
                                          , "Area", "ShipVia", "ShipAttention", "ShipAddress1" _
                                          , "ShipAddress2", "ShipAddress3", "ShipAddress4" _
                                          , "ShipTel1", "ShipTel2", "Amount", "Discount", "Tax" _
                                          , "Remark", "CreateBy", "CreateDate", "EditBy" _
                                          , "EditDate", "Counter", "IsSync" _
                                          , "Terminal", "Cash", "Cashier", "TotalQty" _
                                          , "Change", "DocumentTime", "Card", "Other", "CardNo" _
                                          , "BankCharges", "ApprovalCode", "CardType" _
                                          , "CardAccount", "TableNo", "Tax1", "BankChargesType" _
                                          , "Point1", "Point2", "Point3", "PointMethod" _
                                          , "Points", "PointAmount", "AllowPoint" _
                                          , "UploadDate", "PointExcludeDiscount", "SupervisorLogin" _
                                          , "Void", "IsVoidSync", "TermID", "JobNo", "DeleteLogin" _
                                          , "Point4", "VoidLogin", "DiscountLogin" _
                                          , "ItemDiscount", "NetAmount", "PointCollect", "Status" _
                                          , "Pax", "Type", "ReceiptNo", "CentBalance", "RefundReceiptNo" _
                                          , "Deposit", "DepositNo", "ReSync", "fGSTAmt", "fGSTRate" _
                                          , "IsCheque", "GSTAcc", "NonGSTAcc", "GSTDept", "IsGSTReg" _
                                          , "fGSTAmtExc", "Tax1fGSTAmt", "Tax1WGST", "IsTax1CompoundTax" _
                                          , "fGSTAmtDep", "Tax1AcGSTTaxCode", "Tax1WOGST", "IsInv" _
                                          , "IsGSTFullTaxInv" _
                                            }, New Object() {row("DocumentNo").ToString _
                                                            , row("CardID").ToString _
                                                            , row("DocumentDate") _
                                                            , row("SalesPerson").ToString _
                                                            , row("Area").ToString _
                                                            , row("ShipVia").ToString _
                                                            , row("ShipAttention").ToString _
                                                            , row("ShipAddress1").ToString _
                                                            , row("ShipAddress2").ToString _
                                                            , row("ShipAddress3").ToString _
                                                            , row("ShipAddress4").ToString _
                                                            , row("ShipTel1").ToString _
                                                            , row("ShipTel2").ToString _
                                                            , row("Amount") _
                                                            , row("Discount") _
                                                            , row("Tax") _
                                                            , row("Remark").ToString _
                                                            , row("CreateBy").ToString _
                                                            , row("CreateDate") _
                                                            , row("EditBy").ToString _
                                                            , row("EditDate") _
                                                            , row("Counter").ToString _
                                                            , "N" _
                                                            , row("Terminal").ToString _
                                                            , row("Cash") _
                                                            , row("Cashier").ToString _
                                                            , row("TotalQty") _
                                                            , row("Change") _
                                                            , row("DocumentTime") _
                                                            , row("Card") _
                                                            , row("Other") _
                                                            , row("CardNo").ToString _
                                                            , row("BankCharges") _
                                                            , row("ApprovalCode").ToString _
                                                            , row("CardType").ToString _
                                                            , row("CardAccount").ToString _
                                                            , row("TableNo").ToString _
                                                            , row("Tax1") _
                                                            , row("BankChargesType").ToString _
                                                            , row("Point1") _
                                                            , row("Point2") _
                                                            , row("Point3") _
                                                            , row("PointMethod").ToString _
                                                            , row("Points") _
                                                            , row("PointAmount") _
                                                            , row("AllowPoint").ToString _
                                                            , row("UploadDate") _
                                                            , row("PointExcludeDiscount").ToString _
                                                            , row("SupervisorLogin").ToString _
                                                            , row("Void").ToString _
                                                            , row("IsVoidSync").ToString _
                                                            , row("TermID").ToString _
                                                            , row("JobNo").ToString _
                                                            , row("DeleteLogin").ToString _
                                                            , row("Point4") _
                                                            , row("VoidLogin").ToString _
                                                            , row("DiscountLogin").ToString _
                                                            , row("ItemDiscount") _
                                                            , row("NetAmount") _
                                                            , row("PointCollect") _
                                                            , row("Status").ToString _
                                                            , row("Pax") _
                                                            , row("Type").ToString _
                                                            , row("ReceiptNo").ToString _
                                                            , row("CentBalance") _
                                                            , row("RefundReceiptNo").ToString _
                                                            , row("Deposit") _
                                                            , row("DepositNo").ToString _
                                                            , row("ReSync").ToString _
                                                            , row("fGSTAmt") _
                                                            , row("fGSTRate") _
                                                            , row("IsCheque") _
                                                            , row("GSTAcc").ToString _
                                                            , row("NonGSTAcc").ToString _
                                                            , row("GSTDept").ToString _
                                                            , row("IsGSTReg").ToString _
                                                            , row("fGSTAmtExc").ToString _
                                                            , row("Tax1fGSTAmt") _
                                                            , row("Tax1WGST") _
                                                            , row("IsTax1CompoundTax").ToString _
                                                            , row("fGSTAmtDep") _
                                                            , row("Tax1AcGSTTaxCode").ToString _
                                                            , row("Tax1WOGST") _
                                                            , row("IsInv").ToString _
                                                            , row("IsGSTFullTaxInv").ToString _
                                                            })

                ' The local flag is set only after the header insert returns, so a failure at any
                ' earlier step leaves the document at N and the next run selects it again. If this
                ' update itself throws, the Catch deletes the remote rows already written, and the
                ' next run sends the document again in full.
                ExecuteSQLStmt("Update AcCSM set IsSync = 'Y' Where Documentno = " & stQuotedStr(row("DocumentNo").ToString))

            Catch ex As Exception
                ' ex.ToString puts the exception type, message and stack trace into the log line,
                ' tagged with the quoted document number so the failed sale can be found.
                lstLog.Items.Add("Upload Error on CashSales No = " & stQuotedStr(row("DocumentNo").ToString) & " : " & ex.ToString)

                'Clear Existing Data From Upload Table
                Dim strClrExistAcCSM, strClrExistAcCSD As String
                strClrExistAcCSM = ""
                strClrExistAcCSD = ""
                ' Both deletes are keyed on the document number only. They remove the header and
                ' lines this pass inserted, so a partial upload does not stay behind, and any
                ' other row with that number in either table is removed as well.
                strClrExistAcCSM = "Delete AcCSMPosUpload WHERE documentno  = " & stQuotedStr(row("DocumentNo").ToString)
                strClrExistAcCSD = "Delete AcCSDPosUpload WHERE documentno  =" & stQuotedStr(row("DocumentNo").ToString)
                ' The header row is deleted first. These calls sit outside any inner Try, so an
                ' exception here leaves the For Each and ends the run for all remaining documents.
                ExecServerSQLCommand(strClrExistAcCSM)
                ' The lines are deleted after the header. Once both deletes finish, the loop
                ' continues with the next header, and this document keeps IsSync N for a later
                ' run.
                ExecServerSQLCommand(strClrExistAcCSD)
            End Try
        Next

    End Sub
#End Region

End Class
