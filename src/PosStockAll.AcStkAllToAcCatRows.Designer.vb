Option Strict Off
Option Explicit On

Imports System


Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarginNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarginNull()
            Me(Me.tableAcStkAll.MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MinimumQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumQtyNull()
            Me(Me.tableAcStkAll.MinimumQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReOrderQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ReOrderQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReOrderQtyNull()
            Me(Me.tableAcStkAll.ReOrderQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.BalanceQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceQtyNull()
            Me(Me.tableAcStkAll.BalanceQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableAcStkAll.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrpNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.GrpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrpNull()
            Me(Me.tableAcStkAll.GrpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tableAcStkAll.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesAccountNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.SalesAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesAccountNull()
            Me(Me.tableAcStkAll.SalesAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesReturnNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.SalesReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesReturnNull()
            Me(Me.tableAcStkAll.SalesReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableAcStkAll.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizesNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.SizesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizesNull()
            Me(Me.tableAcStkAll.SizesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MinimumPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumPriceNull()
            Me(Me.tableAcStkAll.MinimumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomPointsNull()
            Me(Me.tableAcStkAll.UomPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomRedeemPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomRedeemPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomRedeemPointsNull()
            Me(Me.tableAcStkAll.UomRedeemPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSPointsNull()
            Me(Me.tableAcStkAll.POSPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSRedeemPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSRedeemPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSRedeemPointsNull()
            Me(Me.tableAcStkAll.POSRedeemPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISBNNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISBNNull()
            Me(Me.tableAcStkAll.ISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPwpNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PwpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPwpNull()
            Me(Me.tableAcStkAll.PwpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPwpDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PwpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPwpDateNull()
            Me(Me.tableAcStkAll.PwpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomPwpAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomPwpAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomPwpAmountNull()
            Me(Me.tableAcStkAll.UomPwpAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomPwpPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomPwpPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomPwpPriceNull()
            Me(Me.tableAcStkAll.UomPwpPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSPwpAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSPwpAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSPwpAmountNull()
            Me(Me.tableAcStkAll.POSPwpAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSPwpPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSPwpPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSPwpPriceNull()
            Me(Me.tableAcStkAll.POSPwpPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MixIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixIDNull()
            Me(Me.tableAcStkAll.MixIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DiscQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscQtyNull()
            Me(Me.tableAcStkAll.DiscQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableAcStkAll.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadBalNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DownloadBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadBalNull()
            Me(Me.tableAcStkAll.DownloadBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalcBalNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.CalcBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalcBalNull()
            Me(Me.tableAcStkAll.CalcBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomIsFreeOneNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomIsFreeOneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomIsFreeOneNull()
            Me(Me.tableAcStkAll.UomIsFreeOneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSIsFreeOneNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSIsFreeOneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSIsFreeOneNull()
            Me(Me.tableAcStkAll.POSIsFreeOneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromoPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PromoPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromoPriceNull()
            Me(Me.tableAcStkAll.PromoPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromoStaTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PromoStaTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromoStaTimeNull()
            Me(Me.tableAcStkAll.PromoStaTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromoEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PromoEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromoEndTimeNull()
            Me(Me.tableAcStkAll.PromoEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsSerialNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.IsSerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsSerialNull()
            Me(Me.tableAcStkAll.IsSerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsWeightItemNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.IsWeightItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsWeightItemNull()
            Me(Me.tableAcStkAll.IsWeightItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStkStaDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.StkStaDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStkStaDateNull()
            Me(Me.tableAcStkAll.StkStaDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPwpEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PwpEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPwpEndDateNull()
            Me(Me.tableAcStkAll.PwpEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreeStaDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.FreeStaDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreeStaDateNull()
            Me(Me.tableAcStkAll.FreeStaDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreeEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.FreeEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreeEndDateNull()
            Me(Me.tableAcStkAll.FreeEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChPriceExcNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ChPriceExcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChPriceExcNull()
            Me(Me.tableAcStkAll.ChPriceExcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCounterNull()
            Me(Me.tableAcStkAll.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcStkAll.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixStaDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MixStaDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixStaDateNull()
            Me(Me.tableAcStkAll.MixStaDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MixEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixEndDateNull()
            Me(Me.tableAcStkAll.MixEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixNoOfItemNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MixNoOfItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixNoOfItemNull()
            Me(Me.tableAcStkAll.MixNoOfItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixDiscountNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MixDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixDiscountNull()
            Me(Me.tableAcStkAll.MixDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPicturePathNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.PicturePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPicturePathNull()
            Me(Me.tableAcStkAll.PicturePathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableAcStkAll.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticleNoNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ArticleNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticleNoNull()
            Me(Me.tableAcStkAll.ArticleNoColumn) = Global.System.Convert.DBNull
        End Sub
        

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsDiscQtyIsValueNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DiscQtyIsValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetDiscQtyIsValueNull()
            Me(Me.tableAcStkAll.DiscQtyIsValueColumn) = Global.System.Convert.DBNull
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableAcStkAll.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConversion_Rate1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Conversion_Rate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConversion_Rate1Null()
            Me(Me.tableAcStkAll.Conversion_Rate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMargin1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Margin1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMargin1Null()
            Me(Me.tableAcStkAll.Margin1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumQty1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.MinimumQty1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumQty1Null()
            Me(Me.tableAcStkAll.MinimumQty1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReOrderQty1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.ReOrderQty1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReOrderQty1Null()
            Me(Me.tableAcStkAll.ReOrderQty1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceQty1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.BalanceQty1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceQty1Null()
            Me(Me.tableAcStkAll.BalanceQty1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomPoints1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomPoints1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomPoints1Null()
            Me(Me.tableAcStkAll.UomPoints1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomRedeemPoints1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomRedeemPoints1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomRedeemPoints1Null()
            Me(Me.tableAcStkAll.UomRedeemPoints1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSPoints1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSPoints1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSPoints1Null()
            Me(Me.tableAcStkAll.POSPoints1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSRedeemPoints1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSRedeemPoints1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSRedeemPoints1Null()
            Me(Me.tableAcStkAll.POSRedeemPoints1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscQty1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DiscQty1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscQty1Null()
            Me(Me.tableAcStkAll.DiscQty1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadBal1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DownloadBal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadBal1Null()
            Me(Me.tableAcStkAll.DownloadBal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalcBal1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.CalcBal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalcBal1Null()
            Me(Me.tableAcStkAll.CalcBal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcGstTaxCodeSupplyNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.AcGstTaxCodeSupplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcGstTaxCodeSupplyNull()
            Me(Me.tableAcStkAll.AcGstTaxCodeSupplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsOpenNotesNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.IsOpenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsOpenNotesNull()
            Me(Me.tableAcStkAll.IsOpenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssIsGSTComNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.sIsGSTComColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsIsGSTComNull()
            Me(Me.tableAcStkAll.sIsGSTComColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssIsGSTNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.sIsGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsIsGSTNull()
            Me(Me.tableAcStkAll.sIsGSTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AcCatRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCat As AcCatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCat = CType(Me.Table,AcCatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code As String
            Get
                Return CType(Me(Me.tableAcCat.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcCat.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCat.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcCat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCat.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy As String
            Get
                Return CType(Me(Me.tableAcCat.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcCat.CreateByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
