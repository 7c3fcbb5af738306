Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoEndTime' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsSerial() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsSerialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSerial' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsSerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsWeightItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsWeightItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsWeightItem' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsWeightItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StkStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.StkStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.StkStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PwpEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.FreeStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.FreeStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.FreeEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.FreeEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChPriceExc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ChPriceExcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChPriceExc' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ChPriceExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixNoOfItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixNoOfItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoOfItem' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixNoOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PicturePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PicturePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicturePath' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PicturePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticleNo' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscQtyIsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscQtyIsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQtyIsValue' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscQtyIsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conversion_Rate1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Conversion_Rate1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conversion_Rate1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Conversion_Rate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Margin1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Margin1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margin1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Margin1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumQty1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MinimumQty1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumQty1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MinimumQty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReOrderQty1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ReOrderQty1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReOrderQty1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ReOrderQty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceQty1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.BalanceQty1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceQty1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.BalanceQty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPoints1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPoints1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPoints1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPoints1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomRedeemPoints1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomRedeemPoints1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomRedeemPoints1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomRedeemPoints1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSPoints1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPoints1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPoints1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPoints1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSRedeemPoints1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSRedeemPoints1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSRedeemPoints1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSRedeemPoints1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscQty1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscQty1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQty1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscQty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadBal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DownloadBal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadBal1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DownloadBal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalcBal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CalcBal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcBal1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CalcBal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcGstTaxCodeSupply() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.AcGstTaxCodeSupplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGstTaxCodeSupply' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.AcGstTaxCodeSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOpenNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsOpenNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOpenNotes' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsOpenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sIsGSTCom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.sIsGSTComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGSTCom' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.sIsGSTComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sIsGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.sIsGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGST' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.sIsGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsBaseUomNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.IsBaseUomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsBaseUomNull()
            Me(Me.tableAcStkAll.IsBaseUomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseUomNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.BaseUomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseUomNull()
            Me(Me.tableAcStkAll.BaseUomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OperatorNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.OperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OperatorNull()
            Me(Me.tableAcStkAll.OperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConversion_RateNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Conversion_RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConversion_RateNull()
            Me(Me.tableAcStkAll.Conversion_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.UomPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomPriceNull()
            Me(Me.tableAcStkAll.UomPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.BarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarCodeNull()
            Me(Me.tableAcStkAll.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.POSPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSPriceNull()
            Me(Me.tableAcStkAll.POSPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcStkAll.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tableAcStkAll.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableAcStkAll.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableAcStkAll.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice1Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Price1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice1Null()
            Me(Me.tableAcStkAll.Price1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice2Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Price2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice2Null()
            Me(Me.tableAcStkAll.Price2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice3Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Price3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice3Null()
            Me(Me.tableAcStkAll.Price3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice4Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Price4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice4Null()
            Me(Me.tableAcStkAll.Price4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice5Null() As Boolean
            Return Me.IsNull(Me.tableAcStkAll.Price5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice5Null()
            Me(Me.tableAcStkAll.Price5Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
