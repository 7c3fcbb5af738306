Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PosStockAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sizes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.SizesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sizes' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.SizesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pwp() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PwpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pwp' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PwpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PwpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PwpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PwpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PwpEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PwpEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpEndDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PwpEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.DiscQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQty' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.DiscQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chPriceExc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.chPriceExcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPriceExc' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.chPriceExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MinimumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPrice' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MinimumPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosPoints' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosRedeemPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosRedeemPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosRedeemPoints' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosRedeemPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosPwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosPwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosPwpAmount' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosPwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosPwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosPwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosPwpPrice' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosPwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosIsFreeOne() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosIsFreeOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosIsFreeOne' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosIsFreeOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoStaTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PromoStaTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoStaTime' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PromoStaTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PromoEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoEndTime' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PromoEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StkStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.StkStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkStaDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.StkStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.FreeStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeStaDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.FreeStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.FreeEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeEndDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.FreeEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixId() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MixIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixId' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MixIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MixStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixStaDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MixStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MixEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixEndDate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MixEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixNoItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MixNoItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoItem' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MixNoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Double
            Get
                Return CType(Me(Me.tablePosStockAll.TaxColumn),Double)
            End Get
            Set
                Me(Me.tablePosStockAll.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.NextModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextModifierGroup' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.NextModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.IsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsValue' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.IsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseUom() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.BaseUomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseUom' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.BaseUomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Operator() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.OperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operator' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.OperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conversion_Rate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Conversion_RateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conversion_Rate' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Conversion_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.UomPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPrice' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.UomPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sIsGstCom() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.sIsGstComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGstCom' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.sIsGstComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sIsGstItem() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.sIsGstItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGstItem' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.sIsGstItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcGstTaxCodeSupply() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.AcGstTaxCodeSupplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGstTaxCodeSupply' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.AcGstTaxCodeSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOpenNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.IsOpenNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOpenNotes' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.IsOpenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablePosStockAll.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosPriceNull() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.PosPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosPriceNull()
            Me(Me.tablePosStockAll.PosPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tablePosStockAll.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tablePosStockAll.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tablePosStockAll.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice1Null() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.Price1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice1Null()
            Me(Me.tablePosStockAll.Price1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice2Null() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.Price2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice2Null()
            Me(Me.tablePosStockAll.Price2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice3Null() As Boolean
            Return Me.IsNull(Me.tablePosStockAll.Price3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice3Null()
            Me(Me.tablePosStockAll.Price3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
