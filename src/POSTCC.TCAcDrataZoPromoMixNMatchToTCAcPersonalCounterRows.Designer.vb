Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCAcDrataZoPromoMixNMatchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOMNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMixIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.MixIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMixIDNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.MixIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMIxQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.MIxQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMIxQtyNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.MIxQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoPWPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoPWP As TCAcDrataZoPromoPWPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoPWP = CType(Me.Table,TCAcDrataZoPromoPWPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockID' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PWPPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.PWPPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWPPrice' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.PWPPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PWPAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoPWP.PWPAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWPAmount' in table 'TCAcDrataZoPromoPWP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoPWP.PWPAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.StockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockIDNull()
            Me(Me.tableTCAcDrataZoPromoPWP.StockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOMNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOMNull()
            Me(Me.tableTCAcDrataZoPromoPWP.UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoPWP.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoPWP.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoPromoPWP.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoPromoPWP.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWPPriceNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.PWPPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWPPriceNull()
            Me(Me.tableTCAcDrataZoPromoPWP.PWPPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWPAmountNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoPWP.PWPAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWPAmountNull()
            Me(Me.tableTCAcDrataZoPromoPWP.PWPAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoStockPromoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoStockPromo As TCAcDrataZoStockPromoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoStockPromo = CType(Me.Table,TCAcDrataZoStockPromoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.DocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentType' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockID' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.UomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uom' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.UomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BuyFixedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.BuyFixedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyFixedQty' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.BuyFixedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyDiscValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.QtyDiscValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyDiscValue' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.QtyDiscValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsQtyDiscValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoStockPromo.IsQtyDiscValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsQtyDiscValue' in table 'TCAcDrataZoStockPromo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoStockPromo.IsQtyDiscValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoStockPromo.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoStockPromo.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoStockPromo.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoStockPromo.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentTypeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.DocumentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentTypeNull()
            Me(Me.tableTCAcDrataZoStockPromo.DocumentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.StockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockIDNull()
            Me(Me.tableTCAcDrataZoStockPromo.StockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUomNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.UomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUomNull()
            Me(Me.tableTCAcDrataZoStockPromo.UomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromoPriceNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.PromoPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromoPriceNull()
            Me(Me.tableTCAcDrataZoStockPromo.PromoPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuyFixedQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.BuyFixedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuyFixedQtyNull()
            Me(Me.tableTCAcDrataZoStockPromo.BuyFixedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyDiscValueNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.QtyDiscValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyDiscValueNull()
            Me(Me.tableTCAcDrataZoStockPromo.QtyDiscValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsQtyDiscValueNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoStockPromo.IsQtyDiscValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsQtyDiscValueNull()
            Me(Me.tableTCAcDrataZoStockPromo.IsQtyDiscValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class TCAcPersonalCounterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcPersonalCounter As TCAcPersonalCounterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcPersonalCounter = CType(Me.Table, TCAcPersonalCounterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPersonalCounter.UserCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserCode' in table 'TCAcPersonalCounter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPersonalCounter.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPersonalCounter.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'TCAcPersonalCounter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPersonalCounter.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPersonalCounter.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'TCAcPersonalCounter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPersonalCounter.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPersonalCounter.UserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUserCodeNull()
            Me(Me.tableTCAcPersonalCounter.UserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPersonalCounter.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCounterNull()
            Me(Me.tableTCAcPersonalCounter.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPersonalCounter.ActiveColumn)
        End Function
        
    End Class
    
End Class
