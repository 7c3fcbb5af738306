Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conversion_Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Conversion_RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conversion_Rate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Conversion_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.BarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarCode' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price1' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Price1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price2' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Price2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Price3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price3' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Price3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Price4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price4' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Price4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.Price5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price5' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.Price5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Margin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MarginColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margin' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MinimumQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumQty' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MinimumQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReOrderQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ReOrderQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReOrderQty' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ReOrderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.BalanceQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceQty' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.BalanceQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.GrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grp' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.GrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.SalesAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesAccount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.SalesAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.SalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesReturn' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.SalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sizes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.SizesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sizes' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.SizesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MinimumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MinimumPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomRedeemPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomRedeemPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomRedeemPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomRedeemPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSRedeemPoints() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSRedeemPointsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSRedeemPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSRedeemPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pwp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pwp' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PwpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPwpAmount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomPwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPwpPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSPwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPwpAmount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSPwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPwpPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixID' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQty' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadBal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DownloadBalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadBal' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DownloadBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalcBal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CalcBalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcBal' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CalcBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UomIsFreeOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomIsFreeOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomIsFreeOne' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomIsFreeOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSIsFreeOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSIsFreeOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSIsFreeOne' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSIsFreeOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoStaTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoStaTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoStaTime' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoStaTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
