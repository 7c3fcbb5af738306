' Pushes closed cash counts and unsynced deposits from the local database to a server through
' RemoteCommand1, and also holds a stateful string tokenizer and a table-to-file export. Each
' upload method first loads its pending rows with a SqlDataAdapter over sConnStr. It then sends
' one remote call per row, and for deposits one call per item line as well, then writes IsSync 'Y'
' back locally. Failures are logged to lstLog, and the row is left with IsSync 'N' for the next
' run. UploadVoidDeposit only picks void records whose deposit is already flagged synced, so it
' relies on UploadDeposit having sent that deposit in an earlier call. GetToken keeps its leftover
' text in the GetTokenString field between calls, and ExportTable writes its files into the folder
' named in txtExportDir.
Imports RemObjects.SDK
Imports RemObjects.SDK.Client
Imports RemObjects.DataAbstract.Clients
Imports RemObjects.DataAbstract
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text still waiting to be split by GetToken; it persists between calls, so tokenizing two
    ''' strings in interleaved calls makes each overwrite the other's remainder.
    ''' </summary>
    Private GetTokenString As String
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Sends every closed, unsynced cash count to the server one row at a time in DocumentDate
    ''' order. Each row stands alone: a failure is logged and the loop moves on. Because IsSync only
    ''' becomes 'Y' after the remote insert returns, a failed row is selected again on the next run.
    ''' </summary>
    Private Sub UploadCashCountToICenter()
        Dim sqlStr As String
        Dim myDa As SqlDataAdapter
        Dim myDt As DataTable
        Dim myRow As DataRow

        ' Only counts with IsClosed 'Y' and IsSync 'N' qualify, so an open count is never uploaded
        ' and a flagged one is not picked again by this query.
        sqlStr = "Select a.*" & _
                    "From AcCshCnt a " & _
                    "Where IsClosed = 'Y' and a.IsSync = " & stQuotedStr("N") & _
                    " Order By DocumentDate"

        ' Fill opens and closes the adapter's own connection, and the whole result is loaded
        ' before any remote call starts, so the local updates made inside the loop don't change
        ' the rows being iterated.
        myDa = New SqlDataAdapter(sqlStr, sConnStr)

        myDt = New DataTable
        myDa.Fill(myDt)
        myDa.Dispose()

        For Each myRow In myDt.Rows
            Try
                ' Parameter names and values are paired by position, so both arrays must keep the
                ' same length and order; a new column has to go in at the same index in each. Most
                ' values are sent as text through ToString, which turns a DBNull into empty text.
                ' The four date and time columns pass through as their original objects, and
                ' IsSync is always sent as 'N'.
                Me.RemoteCommand1.Execute("Insert_TCAcCshCnt", _
                                          New String() {"DocumentNo", _
                                                        "DocumentTime", _
                                                        "CashierID", _
                                                        "Terminal", _
                                                        "DocumentDate", _
                                                        "Qty100", _
                                                        "Qty50", _
                                                        "Qty10", _
                                                        "Qty5", _
                                                        "Qty2", _
                                                        "Qty1", _
                                                        "Qty05", _
                                                        "Qty02", _
                                                        "Qty01", _
                                                        "Qty005", _
                                                        "Qty001", _
                                                        "Amt100", _
                                                        "Amt50", _
                                                        "Amt10", _
                                                        "Amt5", _
                                                        "Amt2", _
                                                        "Amt1", _
                                                        "Amt05", _
                                                        "Amt02", _
                                                        "Amt01", _
                                                        "Amt005", _
                                                        "Amt001", _
                                                        "CountTotal", _
                                                        "OpeningAmt", _
                                                        "CashIn", _
                                                        "CashOut", _
                                                        "TotalSales", _
                                                        "Balance", _
                                                        "Amt20", _
                                                        "Qty20", _
                                                        "CashDeposit", _
                                                        "CardDeposit", _
                                                        "CardReceived", _
                                                        "OtherDeposit", _
                                                        "OtherReceived", _
                                                        "SumCash", _
                                                        "SumOther", _
                                                        "CashReceived", _
                                                        "StartDateTime", _
                                                        "EndDateTime", _
                                                        "BankChargesCash", _
                                                        "BankChargesCard", _
                                                        "Counter", _
                                                        "IsSync", _
                                                        "AmtVoucher", _
                                                        "AmtCoupon", _
                                                        "AmtCardMaster", _
                                                        "AmtCardVisa", _
                                                        "AmtCardOther", _
                                                        "TotalVoucher", _
                                                        "TotalCoupon", _
                                                        "TotalCardVisa", _
                                                        "TotalCardMaster", _
                                                        "TotalCardOther", _
                                                        "NetTotal", _
                                                        "TotalCashCollect", _
                                                        "Type", _
                                                        "IsVoid", _
                                                        "DefaultType", _
                                                        "IsClosed", _
                                                        "CentBalance", _
                                                        "TotalCardCollect", _
                                                        "TotalOtherCollect", _
                                                        "DepositCash", _
                                                        "DepositCard", _
                                                        "DepositOther"}, _
                                            New Object() {myRow("DocumentNo").ToString, _
                                                          myRow("DocumentTime"), _
                                                          myRow("CashierID").ToString, _
                                                        myRow("Terminal").ToString, _
                                                        myRow("DocumentDate"), _
                                                        myRow("Qty100").ToString, _
                                                        myRow("Qty50").ToString, _
                                                        myRow("Qty10").ToString, _
                                                        myRow("Qty5").ToString, _
                                                        myRow("Qty2").ToString, _
                                                        myRow("Qty1").ToString, _
                                                        myRow("Qty05").ToString, _
                                                        myRow("Qty02").ToString, _
                                                        myRow("Qty01").ToString, _
                                                        myRow("Qty005").ToString, _
                                                        myRow("Qty001").ToString, _
                                                        myRow("Amt100").ToString, _
                                                        myRow("Amt50").ToString, _
                                                        myRow("Amt10").ToString, _
                                                        myRow("Amt5").ToString, _
                                                        myRow("Amt2").ToString, _
                                                        myRow("Amt1").ToString, _
                                                        myRow("Amt05").ToString, _
                                                        myRow("Amt02").ToString, _
                                                        myRow("Amt01").ToString, _
                                                        myRow("Amt005").ToString, _
                                                        myRow("Amt001").ToString, _
                                                        myRow("CountTotal").ToString, _
                                                        myRow("OpeningAmt").ToString, _
                                                        myRow("CashIn").ToString, _
                                                        myRow("CashOut").ToString, _
                                                        myRow("TotalSales").ToString, _
                                                        myRow("Balance").ToString, _
                                                        myRow("Amt20").ToString, _
                                                        myRow("Qty20").ToString, _
                                                        myRow("CashDeposit").ToString, _
                                                        myRow("CardDeposit").ToString, _
                                                        myRow("CardReceived").ToString, _
                                                        myRow("OtherDeposit").ToString, _
                                                        myRow("OtherReceived").ToString, _
                                                        myRow("SumCash").ToString, _
                                                        myRow("SumOther").ToString, _
                                                        myRow("CashReceived").ToString, _
                                                        myRow("StartDateTime"), _
                                                        myRow("EndDateTime"), _
                                                        myRow("BankChargesCash").ToString, _
                                                        myRow("BankChargesCard").ToString, _
                                                        myRow("Counter").ToString, _
                                                        "N", _
                                                        myRow("AmtVoucher").ToString, _
                                                        myRow("AmtCoupon").ToString, _
                                                        myRow("AmtCardMaster").ToString, _
                                                        myRow("AmtCardVisa").ToString, _
                                                        myRow("AmtCardOther").ToString, _
                                                        myRow("TotalVoucher").ToString, _
                                                        myRow("TotalCoupon").ToString, _
                                                        myRow("TotalCardVisa").ToString, _
                                                        myRow("TotalCardMaster").ToString, _
                                                        myRow("TotalCardOther").ToString, _
                                                        myRow("NetTotal").ToString, _
                                                        myRow("TotalCashCollect").ToString, _
                                                        myRow("Type").ToString, _
                                                        myRow("IsVoid").ToString, _
                                                        myRow("DefaultType").ToString, _
                                                        myRow("IsClosed").ToString, _
                                                        myRow("CentBalance").ToString, _
                                                        myRow("TotalCardCollect").ToString, _
                                                        myRow("TotalOtherCollect").ToString, _
                                                        myRow("DepositCash").ToString, _
                                                        myRow("DepositCard").ToString, _
                                                        myRow("DepositOther").ToString})
                ' Runs only when the remote insert returned without an exception, so a count is
                ' flagged only after it was sent.
                ExecuteSQLStmt("Update AcCshCnt set IsSync = 'Y' Where Documentno = " & stQuotedStr(myRow("DocumentNo").ToString))

            Catch ex As Exception
                ' Logs the full exception text, and the loop continues with the next count.
                lstLog.Items.Add("Upload Error on Cash Count No = " & stQuotedStr(myRow("DocumentNo").ToString) & " : " & ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Uploads each unsynced deposit as item-line records followed by one header record, then flags
    ''' the local deposit as synced. The header and lines come from the matched cash-sales document,
    ''' or from the void-deposit tables when the deposit itself is voided. On any failure the server
    ''' rows already sent under that document number are deleted, so the deposit can be retried from
    ''' scratch.
    ''' </summary>
    Private Sub UploadDeposit()
        Dim sSQLStmt As String
        Dim myDt As DataTable
        Dim cDa As SqlDataAdapter
        Dim myDt2 As DataTable
        Dim myRow As DataRow
        Dim myRow2 As DataRow
        Dim sTempTableStmt As String
        Dim sTempTableStmt1 As String

        ' A deposit qualifies while IsSync is 'N' and at least one of Cash, Card or Other is not
        ' '0': Cash '50', Card '0', Other '0' is sent, while all three '0' is skipped. The master
        ' is matched on either its DocumentNo or its ReceiptNo. Each CASE takes the void-deposit
        ' value when the deposit's IsVoid is 'Y' and the master value otherwise; the MasterDocNo
        ' chosen this way keys the line lookup and the header upload. IsNull on CollectDate and
        ' fGSTAmtDep keeps those values from reaching CDate and CDbl as DBNull.
        sSQLStmt = "Select a.DocumentNo,a.DocumentDate,a.Counter,a.MatchDocument,a.DocumentTime," & _
                   "a.Terminal,a.cashier,a.cardID,a.Remark,a.DepositType,a.Amount,a.CardNo, " & _
                   "a.cardApprovalCode,a.CardType,a.IsSync,a.IsVoid,a.TableNo,a.salesPerson," & _
                   "a.TrxDate,a.CardAccount,a.cash,a.card,a.Other," & _
                   "IsNull(a.CollectDate,'')As CollectDate,M.ReceiptNo,IsNull(M.fGSTAmtDep, '0.00') as fGSTAmtDep,M.Tax1AcGstTaxCode," & _
                   "Case when a.Isvoid='Y' then vd.DocumentNo else m.DocumentNo End as MasterDocNo, " & _
                   "Case when a.Isvoid='Y' then Vd.SalesPerson else M.SalesPerson End As SalesPerson," & _
                   "Case when a.Isvoid='Y' then Vd.Discount else M.Discount End as Discount," & _
                   "Case when a.Isvoid='Y' then vd.Tax else M.Tax end As Tax," & _
                   "Case when a.Isvoid='Y' then vd.Remark else M.Remark end As Remart, " & _
                   "Case when a.Isvoid='Y' then VD.JobNo else M.JobNo end As JobNo," & _
                   "Case when a.Isvoid='Y' then Vd.Terminal else M.Terminal End As Terminal, " & _
                   "Case when a.Isvoid='Y' then Vd.ApprovalCode Else M.ApprovalCode end As ApprovalCode," & _
                   "Case when a.Isvoid='Y' then Vd.CardType else M.CardType End As CardType," & _
                   "Ac.Card1Account,Ac.CashAccount,Ac.OtherAccount," & _
                   "Case when a.Isvoid='Y' then Vd.TableNo else m.TableNo end as TableNo, " & _
                   "Case when a.Isvoid='Y' then Vd.Counter else m.Counter end As Counter," & _
                   "Case when a.Isvoid='Y' then vd.Tax1 else M.Tax1 end As Tax1, " & _
                   "Case when a.Isvoid='Y' then Vd.fGSTAmt else M.fGSTAmt end as fGSTAmt," & _
                   "Case when a.Isvoid='Y' then vd.fGSTRate else m.fGSTRate end As fGSTRate, " & _
                   "Case when a.Isvoid='Y' then vd.IsGSTReg else m.IsGSTReg end as IsGSTReg," & _
                   "Case when a.Isvoid='Y' then vd.Amount else m.Amount end as MasterAmount " & _
                   "From AcDeposit a Left Outer Join ACCSM M on A.MatchDocument = M.DocumentNO Or A.MatchDocument=m.ReceiptNo" & _
                   " Left Outer join AcDefAcc Ac On a.CardID=Ac.DefaultCardID" & _
                   " Left Outer Join AccsmVoidDeposit VD on A.MatchDocument=VD.DocumentNo" & _
                   " Where a.IsSync ='N' and (a.Cash <> '0' or a.Card <> '0' or a.Other <> '0') "
        ' Item lines of a document that is not voided. The stock join needs both code and unit to
        ' match. When none matches, IsNull supplies Conversion_Rate 1, Operator 'M', empty unit
        ' strings and zero amounts, so the CDbl calls in the upload loop get numbers. The document
        ' number goes in as the @DocumentNo parameter.
        sTempTableStmt = "Select D.DocumentNo,ItemNo,D.CreateDate as DocumentDate,StockID,Qty,D.Cost,Price, " & _
                         "D.Discount,D.Notes,StockID AS StockCode,IsNull(Sa.UOM,'') as Uom,d.UomQty,IsNull(Sa.Conversion_Rate,1) as Conversion_Rate, " & _
                         "IsNull(D.Smcode,'') as SmCode,D.fGSTAmt,IsNUll(D.sIsGSTCom,'N') as sIsGSTCom, IsNull(Sa.BaseUom,'') as BaseUom," & _
                         "IsNull(Sa.Operator,'M')as Operator,IsNull(D.ItemAmount,0) as ItemAmount, " & _
                         "IsNull(D.ItemTotal,0) as ItemTotal, IsNull(D.PriceWGST,0) as PriceWGST, " & _
                         "IsNull(D.PriceWOGST,0) as PriceWOGST, IsNull(D.DiscWGST,0) as DiscWGST, " & _
                         "IsNull(D.DiscWOGST,0) as DiscWOGST, IsNull(D.ItemTotalWGST,0) as ItemTotalWGST," & _
                         "D.AcGSTTaxCode, " & _
                         "IsNull(D.PriceInput,0) as PriceInput From AccsD D Left Outer Join AcStkAll SA " & _
                         "On D.StockID=Sa.Code AND D.UOM=Sa.UOM Where(DocumentNO) = @DocumentNo"

        ' Item lines of a voided document, read from the void-deposit detail table. It returns the
        ' same column names as sTempTableStmt, so one loop and the shared myDt2 can handle either
        ' result. Here DocumentDate comes from the line's own DocumentDate rather than CreateDate.
        sTempTableStmt1 = " Select D.DocumentNo,ItemNo,D.DocumentDate,StockID,Qty,D.Cost,Price, " & _
                          "D.Discount,D.Notes,StockID AS StockCode,Sa.UOM,d.UomQty, " & _
                          " Sa.Conversion_Rate, D.Smcode,D.fGSTAmt,D.sIsGSTCom, Sa.BaseUom,Sa.Operator,D.ItemAmount,D.ItemTotal,D.PriceWGST,D.PriceWOGST," & _
                          " D.DiscWGST,D.DiscWOGST,D.ItemTotalWGST, D.AcGstTaxCode, D.PriceInput " & _
                          "From AccsDVOidDeposit D " & _
                          "Left Outer Join AcStkAll SA " & _
                          "On D.StockID=Sa.Code AND D.Uom=Sa.Uom " & _
                          " Where(DocumentNO) = @DocumentNo"


        cDa = New SqlDataAdapter(sSQLStmt, sConnStr)

        myDt = New DataTable
        myDt2 = New DataTable
        cDa.Fill(myDt)
        cDa.Dispose()
        ' A new adapter is built for each deposit from whichever statement fits, and it is
        ' disposed straight after its Fill.
        Dim sDaTemp As SqlDataAdapter

        ' Each deposit is handled inside its own Try, so one failing deposit does not stop the
        ' others.
        For Each myRow In myDt.Rows


            Try



                ' The deposit's IsVoid flag picks the detail table, matching the choice the CASE
                ' columns made for MasterDocNo.
                If myRow("IsVoid").ToString = "Y" Then
                    sDaTemp = New SqlDataAdapter(sTempTableStmt1, sConnStr)

                Else
                    sDaTemp = New SqlDataAdapter(sTempTableStmt, sConnStr)

                End If
                ' If neither master table matched, MasterDocNo is DBNull, which ToString turns
                ' into empty text, and the lines query runs with that value.
                sDaTemp.SelectCommand.Parameters.AddWithValue("@DocumentNo", myRow("MasterDocNo").ToString)


                ' myDt2 is shared across iterations. Clear drops the previous deposit's lines but
                ' keeps the columns built by the first Fill, so lines never carry over from one
                ' deposit to the next.
                myDt2.Clear()
                sDaTemp.Fill(myDt2)
                sDaTemp.Dispose()


                ' One remote insert per item line, again with names and values paired by position.
                ' The login and promotion fields go out as empty text, and OnHoldDate reuses the
                ' line's DocumentDate. Any CDbl or CDate given a DBNull throws, which sends this
                ' deposit into the Catch cleanup.
                For Each myRow2 In myDt2.Rows
                    Me.RemoteCommand1.Execute("Insert_AccstempDUpload", _
                                          New String() {"DocumentNo", _
                                                        "ItemNo", _
                                                        "DocumentDate", _
                                                        "StockID", _
                                                        "Qty", _
                                                        "Cost", _
                                                        "Price", _
                                                        "Discount", _
                                                        "Notes", _
                                                        "StockCode", _
                                                        "Uom", _
                                                        "UomQty", _
                                                        "Conversion_Rate", _
                                                        "BaseUom", _
                                                        "Operator", _
                                                        "ItemAmount", _
                                                        "ItemTotal", _
                                                        "NegativeQtyLogin", _
                                                        "Promotype", _
                                                        "SmCode", _
                                                        "fGSTAmt", _
                                                        "sIsGSTCom", _
                                                        "ChgPriceLogin", _
                                                        "DiscountLogin", _
                                                        "OnHoldDate", _
                                                        "PriceWGST", _
                                                        "PriceWOGST", _
                                                        "DiscWGST", _
                                                        "DiscWOGST", _
                                                        "ItemTotalWGST", _
                                                        "AcGstTaxCode", _
                                                        "PriceInput"}, _
                                      New Object() {myRow2("DocumentNo").ToString, _
                                                    myRow2("ItemNo").ToString, _
                                                    CDate(myRow2("DocumentDate")), _
                                                    myRow2("StockID").ToString, _
                                                    CDbl(myRow2("Qty")), _
                                                    CDbl(myRow2("cost")), _
                                                    CDbl(myRow2("Price")), _
                                                    CDbl(myRow2("Discount")), _
                                                    myRow2("Notes").ToString, _
                                                    myRow2("StockCode").ToString, _
                                                    myRow2("Uom").ToString, _
                                                    CDbl(myRow2("UomQty")), _
                                                    CDbl(myRow2("Conversion_Rate")), _
                                                    myRow2("BaseUom").ToString, _
                                                    myRow2("Operator").ToString, _
                                                    CDbl(myRow2("ItemAmount")), _
                                                    CDbl(myRow2("ItemTotal")), _
                                                    "", _
                                                    "", _
                                                    myRow2("SmCode").ToString, _
                                                    CDbl(myRow2("fGSTAmt")), _
                                                    myRow2("sIsGStCom").ToString, _
                                                    "", _
                                                    "", _
                                                    CDate(myRow2("DocumentDate")), _
                                                    CDbl(myRow2("PriceWGST")), _
                                                    CDbl(myRow2("PriceWOGST")), _
                                                    CDbl(myRow2("DiscWGST")), _
                                                    CDbl(myRow2("DiscWOGST")), _
                                                    CDbl(myRow2("ItemTotalWGST")), _
                                                    myRow2("AcGstTaxCode").ToString, _
                                                    CDbl(myRow2("PriceInput"))})
                Next

                ' The header goes out only after all its lines. Its DocumentNo carries the master
                ' document number, and MatchDocument carries the deposit's own number. IsVoid is
                ' always sent as 'N' and IsDeposit as 'Y'; UploadVoidDeposit later sets IsVoid on
                ' the server. IsGSTReg fills both IsGSTReg and sAllowGST.
                Me.RemoteCommand1.Execute("Insert_AcCsTempMUpload", _
                                          New String() {"DocumentNo", _
                                                        "MatchDocument", _
                                                        "DocumentDate", _
                                                        "CardID", _
                                                        "SalesPerson", _
                                                        "Amount", _
                                                        "Discount", _
                                                        "Tax", _
                                                        "Remark", _
                                                        "Terminal", _
                                                        "Cash", _
                                                        "Card", _
                                                        "Other", _
                                                        "Cashier", _
                                                        "CardNo", _
                                                        "ApprovalCode", _
                                                        "CardType", _
                                                        "CardAccount", _
                                                        "CashAccount", _
                                                        "OtherAccount", _
                                                        "TrxDate", _
                                                        "IsVoid", _
                                                        "TableNo", _
                                                        "Counter", _
                                                        "Tax1", _
                                                        "CollectionDate", _
                                                        "DocumentTime", _
                                                        "isSync", _
                                                        "IsUpdate", _
                                                        "IsRehold", _
                                                        "IsPaid", _
                                                        "fGSTAmt", _
                                                        "fGSTRate", _
                                                        "VoidLogin", _
                                                        "IsDeposit", _
                                                        "DeleteLogin", _
                                                        "JobNo", _
                                                        "IsGSTReg", _
                                                        "sAllowGST", _
                                                        "RefHoldSales", _
                                                        "fGSTAmtDep", _
                                                        "Tax1AcGstTaxCode"}, _
                                      New Object() {myRow("MasterDocNo").ToString, _
                                                    myRow("DocumentNo"), _
                                                    CDate(myRow("DocumentDate")), _
                                                    myRow("CardID").ToString, _
                                                    myRow("SalesPerson").ToString, _
                                                    CDbl(myRow("MasterAmount")), _
                                                    CDbl(myRow("Discount")), _
                                                    CDbl(myRow("Tax")), _
                                                    myRow("Remark").ToString, _
                                                    myRow("Terminal").ToString, _
                                                    CDbl(myRow("Cash")), _
                                                    CDbl(myRow("Card")), _
                                                    CDbl(myRow("Other")), _
                                                    myRow("Cashier").ToString, _
                                                    myRow("CardNo").ToString, _
                                                    myRow("ApprovalCode").ToString, _
                                                    myRow("CardType").ToString, _
                                                    myRow("CardAccount").ToString, _
                                                    myRow("CashAccount").ToString, _
                                                    myRow("OtherAccount").ToString, _
                                                    CDate(myRow("TrxDate")), _
                                                    "N", _
                                                    myRow("TableNo").ToString, _
                                                    myRow("Counter").ToString, _
                                                    CDbl(myRow("Tax1")), _
                                                    CDate(myRow("CollectDate")), _
                                                    CDate(myRow("DocumentTime")), _
                                                    "N", _
                                                    "N", _
                                                    "N", _
                                                    "N", _
                                                    CDbl(myRow("fGSTAmt")), _
                                                    CDbl(myRow("fGSTRate")), _
                                                    "", _
                                                    "Y", _
                                                    "", _
                                                    myRow("JobNo").ToString, _
                                                    myRow("IsGSTReg").ToString, _
                                                    myRow("IsGSTReg").ToString, _
                                                    "", _
                                                    CDbl(myRow("fGSTAmtDep")), _
                                                    myRow("Tax1AcGSTTaxCode").ToString})
                ' Reached only when every line and the header were sent without an exception.
                ExecuteSQLStmt("Update ACDeposit set IsSync = 'Y' Where Documentno = " & stQuotedStr(myRow("DocumentNo").ToString))
            Catch ex As Exception
                ' The deposit keeps IsSync 'N'. Rows stored under its MasterDocNo are deleted from
                ' both server upload tables through ExecServerSQLCommand, so a retry does not add
                ' lines on top of those a partial attempt already inserted.
                lstLog.Items.Add("Upload Error on Deposit No = " & stQuotedStr(myRow("DocumentNo").ToString) & " : " & ex.ToString)
                Dim sCMDtmp1, sCMDtmp2 As String
                sCMDtmp1 = ""
                sCMDtmp2 = ""
                sCMDtmp1 = "Delete AcCSTempMUpload WHERE documentno  = " & stQuotedStr(myRow("MasterDocNo").ToString)
                sCMDtmp2 = "Delete AcCSTempDUpload WHERE documentno  =" & stQuotedStr(myRow("MasterDocNo").ToString)
                ExecServerSQLCommand(sCMDtmp1)
                ExecServerSQLCommand(sCMDtmp2)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Marks uploaded deposit headers on the server as voided. It picks void records that are
    ''' unsynced locally but whose deposit is already synced and voided. A void whose deposit is
    ''' still pending is therefore skipped until a later run, after UploadDeposit has sent that
    ''' deposit.
    ''' </summary>
    Private Sub UploadVoidDeposit()
        Dim sSQLStmt As String
        Dim myDt As DataTable
        Dim myRow As DataRow
        Dim cDa As SqlDataAdapter
        sSQLStmt = "Select VD.* From AcCsMVoidDeposit VD Inner Join AcDeposit CD On VD.MatchDocument=CD.DocumentNo Where VD.IsSync ='N' And CD.IsSync='Y' And CD.IsVoid='Y' "
        cDa = New SqlDataAdapter(sSQLStmt, sConnStr)
        myDt = New DataTable
        Dim myDt2 As DataTable
        myDt2 = New DataTable
        cDa.Fill(myDt)
        cDa.Dispose()

        Dim sTempTableStmt As String
        Dim sCMDtmp, sCMDtmp2 As String

        For Each myRow In myDt.Rows

            Try


                sCMDtmp = ""
                sCMDtmp2 = ""
                sTempTableStmt = ""


                ' Updates the server header whose DocumentNo equals this void record's DocumentNo
                ' and whose IsVoid is still 'N', the value UploadDeposit always sends, setting
                ' IsVoid and IsUpdate to 'Y'. Single quotes in text values are doubled before
                ' going inside the literals, and TrxDate is written month first. The local record
                ' is flagged only when the returned count shows at least one server row changed;
                ' with zero matches it stays IsSync 'N' and is tried again next run.
                If Me.ExecServerSQLCommand("Update AccsTempMUpload Set IsVoid='Y',IsUpdate='Y', DocumentNo='" & myRow("DocumentNo").ToString.Replace("'", "''") & _
                                           "', MatchDocument='" & myRow("MatchDocument").ToString.Replace("'", "''") & "' ,TrxDate='" & Format(myRow("TrxDate"), "MM/dd/yyy HH:mm:ss") & "',remark='" & _
                                           myRow("Remark").ToString.Replace("'", "''") & "' Where DocumentNo='" & myRow("DocumentNo").ToString.Replace("'", "''") & _
                                           "' And IsVoid='N'") > 0 Then

                    ' Keyed by the void record's DocumentNo, so this void is not picked up again
                    ' by the select above.
                    ExecuteSQLStmt("Update AcCSMVoidDeposit set IsSync = 'Y' Where Documentno = " & stQuotedStr(myRow("DocumentNo").ToString))

                End If

            Catch ex As Exception
                ' Logs the full exception text, and the loop moves on to the next void record.
                lstLog.Items.Add("Upload Error on CashSales No = " & stQuotedStr(myRow("DocumentNo").ToString) & " : " & ex.ToString)
            End Try
        Next
    End Sub


    ''' <summary>
    ''' Returns one token per call and keeps the rest in GetTokenString. A non-empty new_txt starts
    ''' over with that text, while an empty new_txt continues with the stored remainder. With
    ''' delimiter ",", GetToken("a,b,c", ",") returns "a" and stores "b,c"; each later GetToken("",
    ''' ",") returns "b", then "c", then "" once nothing is left. Consecutive delimiters give an
    ''' empty token: "a,,b" yields "a", "", "b".
    ''' </summary>
    Public Function GetToken(ByVal new_txt As String, ByVal delimiter As String) As String
        Dim x As Integer
        Dim retval As String

        If new_txt <> "" Then GetTokenString = new_txt

        ' With an empty delimiter InStr returns 1, so every call returns an empty token and the
        ' stored text never shrinks.
        x = InStr(GetTokenString, delimiter)
        ' if no more delimiters, what's left is the token

        If x < 1 Then x = Len(GetTokenString) + 1
        ' extract the token from the text

        retval = Microsoft.VisualBasic.Left(GetTokenString, x - 1)
        ' trim the token and the delimiter from the text
        x = Len(GetTokenString) - x + 1 - Len(delimiter)
        ' x now holds the length left after the token and delimiter. For "a,b,c" with the comma at
        ' position 2 it is 5 - 2 + 1 - 1 = 3, so Right keeps "b,c". When no delimiter was found, x
        ' was set to Len + 1, which makes this value negative and empties the stored text.
        If x < 1 Then
            GetTokenString = ""
        Else
            GetTokenString = Microsoft.VisualBasic.Right(GetTokenString, x)
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Writes a query result into the txtExportDir folder as two files named after sTableName. The
    ''' .xml file holds the rows written by DataTable.WriteXml, and the Col.xml file holds the
    ''' column names joined by '|'. An empty result writes nothing and leaves earlier files of those
    ''' names as they were; otherwise StreamWriter replaces them.
    ''' </summary>
    Private Sub ExportTable(ByVal sqlStr As String, ByVal sTableName As String)
        Dim myDa As New SqlDataAdapter(sqlStr, sConnStr)
        Dim myDt As New DataTable
        Dim i As Integer
        ' WriteXml throws for a table without a name, so the name is set before filling; it also
        ' becomes the element name of each row in the file.
        myDt.TableName = sTableName
        myDa.Fill(myDt)
        myDa.Dispose()

        If myDt.Rows.Count > 0 Then
            ' Column 0 seeds the string so no leading separator appears; for columns Code, Name
            ' and Qty the loop builds "Code|Name|Qty".
            Dim sCol As String = myDt.Columns(0).ToString

            For i = 1 To myDt.Columns.Count - 1

                sCol = sCol & "|" & myDt.Columns(i).ToString
            Next
            Dim sw As StreamWriter = Nothing
            Dim swCol As StreamWriter = Nothing
            Try

                sw = New System.IO.StreamWriter(txtExportDir.Text & "\" & sTableName & ".xml")
                swCol = New System.IO.StreamWriter(txtExportDir.Text & "\" & sTableName & "Col.xml")

            Catch ex As Exception
                ' If either file can't be opened, the message is shown and this table's export is
                ' abandoned. sw is closed here because it may have opened before swCol failed.
                MsgBox(ex.Message)
                If sw IsNot Nothing Then sw.Close()
                Exit Sub
            End Try
            Try
                swCol.Write(sCol)
                myDt.WriteXml(sw)
            Finally
                ' Both writers are closed even if writing throws; closing flushes the buffered
                ' text to disk.
                sw.Close()
                swCol.Close()
            End Try
        End If

    End Sub
  
End Class
