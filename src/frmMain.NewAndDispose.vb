' Sets up the main form and holds the SQL text used to read rows from the AcCSD and AcCSM tables.
' The constructor only builds the designer controls. Dispose releases the designer's component
' container, then the notification icon, before the base form cleans up. The remoting fields are
' declared WithEvents so event handlers elsewhere in the partial class can attach to them.
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports RemObjects.SDK
Imports RemObjects.DataAbstract
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private conn As SqlConnection = Nothing
    ''' <summary>
    ''' The query has no WHERE clause and ends with a space after the table hint, so a filter can be
    ''' appended directly. IsNull turns nullable cost, GST and flag columns into 0 or 'N', so
    ''' readers of those columns get a value rather than DBNull. With(NoLock) reads without shared
    ''' locks and may return uncommitted rows.
    ''' </summary>
    Private SelectAcCSD As String = "SELECT  DocumentNo, ItemNo, StockID, Qty, IsNull(Cost,0) as Cost, Price, Discount, Notes, " & _
"CreateBy, CreateDate, EditBy, EditDate, BarCode, UOM, UomQty, StkPoint1, StkPoint2, " & _
"StkPoint3, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, " & _
"MinPriceLogin, RecNo, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, " & _
"StkPoint4, StkPoints, StkPointAmt, IsWeightItem, MinimumPrice, PromoPrice, StkDiscQty, StkDiscount, " & _
"PwpPrice, PwpAmount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, " & _
"MixDiscount, DiscountUser, FreeOneQty, StkGroupPoints, StkGroupPointAmount,TaxPerc,SmCode,IsNull(fGSTAmt,0)as fGSTAmt, " & _
"IsNull(fGSTRate,0)as fGSTRate,  IsNull(sIsGSTCom,'N') AS sIsGSTCom,GSTPrice,IsNull(sIsGST,'N') as sIsGST," & _
"ISNULL(PriceWGST,0) AS PriceWGST,ISNULL(PriceWOGST,0) as PriceWOGST,ISNULL(DiscWGST,0)AS DiscWGST, IsNull(DiscWOGST,0) AS DiscWOGST," & _
"IsNUll(ItemTotalWGST,0) AS ItemTotalWGST,GSTComAmt,GSTAccD,GSTDeptD,IsGstTaxExc,AcGstTaxCode" & _
",ISNULL(PriceInput,0) AS PriceInput,IsNull(IsTradeIn,'N') AS IsTradeIn " & _
"FROM AcCSD With(NoLock) "

    ''' <summary>
    ''' Built the same way as the AcCSD query: it has no filter, nulls in point, deposit, GST and
    ''' flag columns become 0, '' or 'N', and it reads without locks.
    ''' </summary>
    Private SelectAcCSM As String = "select" & _
" DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, " & _
"ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, Terminal, " & _
"Cash, Cashier, TotalQty, Change, DocumentTime, Card, Other, CardNo, IsNull(BankCharges, 0) as BankCharges, ApprovalCode, " & _
"CardType, CardAccount, TableNo, Tax1, BankChargesType, Point1, Point2, Point3, IsNull(PointMethod, 0) as PointMethod," & _
" IsNull(Points, 0) as Points, IsNull(PointAmount, 0) as PointAmount, PointExcludeDiscount, AllowPoint, " & _
"IsNull(UploadDate, 0) as UploadDate, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4," & _
" VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Status, Pax, Type, ReceiptNo, CentBalance, RefundReceiptNo, Deposit," & _
" IsNull(DepositNo,'') As DepositNo, IsNull(ReSync,'N') As ReSync, IsNull(fGSTAmt,0)as fGSTAmt,IsNull(fGSTRate,0)as fGstRate," & _
"IsNull(IsCheque,'N')as IsCheque,GSTAcc,NonGSTAcc,GSTDept,IsGSTReg,IsSync,IsNull(RefHoldSales,'') as RefHoldSales," & _
" IsNull(fGSTAmtExc,0)as fGSTAmtExc, IsNull(Tax1fGSTAmt,0)as Tax1fGSTAmt, IsNull(Tax1WGST,0)as Tax1WGST," & _
" IsNull(IsTax1CompoundTax,'N')as IsTax1CompoundTax, fGSTAmtDep, Tax1AcGSTTaxCode, IsNull(Tax1WOGST,0)as Tax1WOGST,IsNull(IsInv,'N') As IsInv,IsNull(IsGSTFullTaxInv,'N') As IsGSTFullTaxInv" & _
" From AcCSM With (NoLock)  "

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so managed objects are left
        ' alone. The icon is disposed only when the components container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
            ' Mono's NotifyIcon does not join the container it is given; left to its finalizer, it
            ' talks to an X display already closed and the ended program crashes or hangs.
            nfiAutoAgent.Dispose()
        End If
        ' Runs whether or not disposing is True, so the form's own handle is always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance moves any Handles-bound
    ''' handlers to that instance, and assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents clientChannel As IpHttpClientChannel
    Private WithEvents remoteService As RemoteService
    Private WithEvents remoteDataAdapter As RemoteDataAdapter
    Private WithEvents binDataStreamer As Bin2DataStreamer
End Class
