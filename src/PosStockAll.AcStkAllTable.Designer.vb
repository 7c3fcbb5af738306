Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStkAll"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsBaseUomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBaseUom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseUomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseUom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conversion_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversion_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Description1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReOrderQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReOrderQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomRedeemPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomRedeemPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSRedeemPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSRedeemPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPwpAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPwpAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPwpPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPwpPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSPwpAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPwpAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSPwpPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPwpPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomIsFreeOneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomIsFreeOne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSIsFreeOneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSIsFreeOne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoStaTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoStaTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsWeightItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsWeightItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StkStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStkStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreeStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreeStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreeEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreeEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChPriceExcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChPriceExc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixNoOfItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixNoOfItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PicturePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicturePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticleNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscQtyIsValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscQtyIsValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conversion_Rate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversion_Rate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Margin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumQty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumQty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReOrderQty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReOrderQty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceQty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceQty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPoints1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPoints1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomRedeemPoints1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomRedeemPoints1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSPoints1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPoints1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSRedeemPoints1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSRedeemPoints1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscQty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscQty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadBal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadBal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcBal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcBal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcGstTaxCodeSupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGstTaxCodeSupply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOpenNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOpenNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sIsGSTComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGSTCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sIsGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStkAllRow
            Get
                Return CType(Me.Rows(index),AcStkAllRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAcStkAllRow(ByVal row As AcStkAllRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAcStkAllRow(ByVal Code As String, ByVal Uom As String, ByVal IsBaseUom As String, ByVal BaseUom As String, ByVal _Operator As String, ByVal Conversion_Rate As Double, ByVal UomPrice As Decimal, ByVal BarCode As String, ByVal POSPrice As Decimal, ByVal Description As String, ByVal Description1 As String, ByVal Category As String, ByVal Cost As Decimal, ByVal Price1 As Decimal, ByVal Price2 As Decimal, ByVal Price3 As Decimal, ByVal Price4 As Decimal, ByVal Price5 As Decimal, ByVal Margin As Double, ByVal MinimumQty As Double, ByVal ReOrderQty As Double, ByVal BalanceQty As Double, ByVal Notes As String, ByVal Grp As String, ByVal Brand As String, ByVal SalesAccount As String, ByVal SalesReturn As String, ByVal Colour As String, ByVal Sizes As String, ByVal MinimumPrice As Decimal, ByVal UomPoints As Double, ByVal UomRedeemPoints As Double, ByVal POSPoints As Double, ByVal POSRedeemPoints As Double, ByVal ISBN As String, ByVal Pwp As String, ByVal PwpDate As Date, ByVal UomPwpAmount As Decimal, ByVal UomPwpPrice As Decimal, ByVal POSPwpAmount As Decimal, ByVal POSPwpPrice As Decimal, ByVal MixID As String, ByVal DiscQty As Double, ByVal Discount As Decimal, ByVal DownloadBal As Double, ByVal CalcBal As Double, ByVal UomIsFreeOne As String, ByVal POSIsFreeOne As String, ByVal PromoPrice As Decimal, ByVal PromoStaTime As Date, ByVal PromoEndTime As Date, ByVal IsSerial As String, ByVal IsWeightItem As String, ByVal StkStaDate As Date, ByVal PwpEndDate As Date, ByVal FreeStaDate As Date, ByVal FreeEndDate As Date, ByVal ChPriceExc As String, ByVal Counter As String, ByVal EditDate As Date, ByVal MixStaDate As Date, ByVal MixEndDate As Date, ByVal MixNoOfItem As Integer, ByVal MixDiscount As Decimal, ByVal PicturePath As String, ByVal Tax As Decimal, ByVal ArticleNo As String, ByVal DiscQtyIsValue As String, ByVal Active As String, ByVal Conversion_Rate1 As Decimal, ByVal Margin1 As Decimal, ByVal MinimumQty1 As Decimal, ByVal ReOrderQty1 As Decimal, ByVal BalanceQty1 As Decimal, ByVal UomPoints1 As Decimal, ByVal UomRedeemPoints1 As Decimal, ByVal POSPoints1 As Decimal, ByVal POSRedeemPoints1 As Decimal, ByVal DiscQty1 As Decimal, ByVal DownloadBal1 As Decimal, ByVal CalcBal1 As Decimal, ByVal AcGstTaxCodeSupply As String, ByVal IsOpenNotes As String, ByVal sIsGSTCom As String, ByVal sIsGST As String) As AcStkAllRow
            Dim rowAcStkAllRow As AcStkAllRow = CType(Me.NewRow,AcStkAllRow)
            Dim columnValuesArray() As Object = New Object() {Code, Uom, IsBaseUom, BaseUom, _Operator, Conversion_Rate, UomPrice, BarCode, POSPrice, Description, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, Margin, MinimumQty, ReOrderQty, BalanceQty, Notes, Grp, Brand, SalesAccount, SalesReturn, Colour, Sizes, MinimumPrice, UomPoints, UomRedeemPoints, POSPoints, POSRedeemPoints, ISBN, Pwp, PwpDate, UomPwpAmount, UomPwpPrice, POSPwpAmount, POSPwpPrice, MixID, DiscQty, Discount, DownloadBal, CalcBal, UomIsFreeOne, POSIsFreeOne, PromoPrice, PromoStaTime, PromoEndTime, IsSerial, IsWeightItem, StkStaDate, PwpEndDate, FreeStaDate, FreeEndDate, ChPriceExc, Counter, EditDate, MixStaDate, MixEndDate, MixNoOfItem, MixDiscount, PicturePath, Tax, ArticleNo, DiscQtyIsValue, Active, Conversion_Rate1, Margin1, MinimumQty1, ReOrderQty1, BalanceQty1, UomPoints1, UomRedeemPoints1, POSPoints1, POSRedeemPoints1, DiscQty1, DownloadBal1, CalcBal1, AcGstTaxCodeSupply, IsOpenNotes, sIsGSTCom, sIsGST}
            rowAcStkAllRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStkAllRow)
            Return rowAcStkAllRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodeUom(ByVal Code As String, ByVal Uom As String) As AcStkAllRow
            Return CType(Me.Rows.Find(New Object() {Code, Uom}),AcStkAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStkAllDataTable = CType(MyBase.Clone,AcStkAllDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStkAllDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnUom = MyBase.Columns("Uom")
            Me.columnIsBaseUom = MyBase.Columns("IsBaseUom")
            Me.columnBaseUom = MyBase.Columns("BaseUom")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnConversion_Rate = MyBase.Columns("Conversion_Rate")
            Me.columnUomPrice = MyBase.Columns("UomPrice")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice1 = MyBase.Columns("Price1")
            Me.columnPrice2 = MyBase.Columns("Price2")
            Me.columnPrice3 = MyBase.Columns("Price3")
            Me.columnPrice4 = MyBase.Columns("Price4")
            Me.columnPrice5 = MyBase.Columns("Price5")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnMinimumQty = MyBase.Columns("MinimumQty")
            Me.columnReOrderQty = MyBase.Columns("ReOrderQty")
            Me.columnBalanceQty = MyBase.Columns("BalanceQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGrp = MyBase.Columns("Grp")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnSalesAccount = MyBase.Columns("SalesAccount")
            Me.columnSalesReturn = MyBase.Columns("SalesReturn")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSizes = MyBase.Columns("Sizes")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnUomPoints = MyBase.Columns("UomPoints")
            Me.columnUomRedeemPoints = MyBase.Columns("UomRedeemPoints")
            Me.columnPOSPoints = MyBase.Columns("POSPoints")
            Me.columnPOSRedeemPoints = MyBase.Columns("POSRedeemPoints")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnPwp = MyBase.Columns("Pwp")
            Me.columnPwpDate = MyBase.Columns("PwpDate")
            Me.columnUomPwpAmount = MyBase.Columns("UomPwpAmount")
            Me.columnUomPwpPrice = MyBase.Columns("UomPwpPrice")
            Me.columnPOSPwpAmount = MyBase.Columns("POSPwpAmount")
            Me.columnPOSPwpPrice = MyBase.Columns("POSPwpPrice")
            Me.columnMixID = MyBase.Columns("MixID")
            Me.columnDiscQty = MyBase.Columns("DiscQty")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDownloadBal = MyBase.Columns("DownloadBal")
            Me.columnCalcBal = MyBase.Columns("CalcBal")
            Me.columnUomIsFreeOne = MyBase.Columns("UomIsFreeOne")
            Me.columnPOSIsFreeOne = MyBase.Columns("POSIsFreeOne")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnPromoStaTime = MyBase.Columns("PromoStaTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnIsSerial = MyBase.Columns("IsSerial")
            Me.columnIsWeightItem = MyBase.Columns("IsWeightItem")
            Me.columnStkStaDate = MyBase.Columns("StkStaDate")
            Me.columnPwpEndDate = MyBase.Columns("PwpEndDate")
            Me.columnFreeStaDate = MyBase.Columns("FreeStaDate")
            Me.columnFreeEndDate = MyBase.Columns("FreeEndDate")
            Me.columnChPriceExc = MyBase.Columns("ChPriceExc")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnMixStaDate = MyBase.Columns("MixStaDate")
            Me.columnMixEndDate = MyBase.Columns("MixEndDate")
            Me.columnMixNoOfItem = MyBase.Columns("MixNoOfItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnPicturePath = MyBase.Columns("PicturePath")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnArticleNo = MyBase.Columns("ArticleNo")
            Me.columnDiscQtyIsValue = MyBase.Columns("DiscQtyIsValue")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnConversion_Rate1 = MyBase.Columns("Conversion_Rate1")
            Me.columnMargin1 = MyBase.Columns("Margin1")
            Me.columnMinimumQty1 = MyBase.Columns("MinimumQty1")
            Me.columnReOrderQty1 = MyBase.Columns("ReOrderQty1")
            Me.columnBalanceQty1 = MyBase.Columns("BalanceQty1")
            Me.columnUomPoints1 = MyBase.Columns("UomPoints1")
            Me.columnUomRedeemPoints1 = MyBase.Columns("UomRedeemPoints1")
            Me.columnPOSPoints1 = MyBase.Columns("POSPoints1")
            Me.columnPOSRedeemPoints1 = MyBase.Columns("POSRedeemPoints1")
            Me.columnDiscQty1 = MyBase.Columns("DiscQty1")
            Me.columnDownloadBal1 = MyBase.Columns("DownloadBal1")
            Me.columnCalcBal1 = MyBase.Columns("CalcBal1")
            Me.columnAcGstTaxCodeSupply = MyBase.Columns("AcGstTaxCodeSupply")
            Me.columnIsOpenNotes = MyBase.Columns("IsOpenNotes")
            Me.columnsIsGSTCom = MyBase.Columns("sIsGSTCom")
            Me.columnsIsGST = MyBase.Columns("sIsGST")
        End Sub
        
    End Class
    
End Class
