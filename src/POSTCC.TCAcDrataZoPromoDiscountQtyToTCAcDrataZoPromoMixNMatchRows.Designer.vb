Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCAcDrataZoPromoDiscountQtyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FixedQtyDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoDiscountQty.FixedQtyDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixedQtyDiscount' in table 'TCAcDrataZoPromoDiscountQty' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoDiscountQty.FixedQtyDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.StockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockIDNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.StockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOMNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOMNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuyFixedQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.BuyFixedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuyFixedQtyNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.BuyFixedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFixedQtyDiscountNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoDiscountQty.FixedQtyDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFixedQtyDiscountNull()
            Me(Me.tableTCAcDrataZoPromoDiscountQty.FixedQtyDiscountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoCardGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoCardGroup As TCAcDrataZoPromoCardGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoCardGroup = CType(Me.Table,TCAcDrataZoPromoCardGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.CardGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardGroup' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.CardGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountType' in table 'TCAcDrataZoPromoCardGroup' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountTypeDesc' in table 'TCAcDrataZoPromoCardGroup' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoCardGroup.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoPromoCardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoCardGroup.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCardGroupNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.CardGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCardGroupNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.CardGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountTypeNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountTypeDescNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoCardGroup.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoPromoCardGroup.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoBuyNFreeNRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoBuyNFreeN As TCAcDrataZoPromoBuyNFreeNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoBuyNFreeN = CType(Me.Table,TCAcDrataZoPromoBuyNFreeNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockID' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoPromoBuyNFreeN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.StockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockIDNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.StockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOMNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.UOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOMNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.UOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableTCAcDrataZoPromoBuyNFreeN.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCAcDrataZoPromoMixNMatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoMixNMatch As TCAcDrataZoPromoMixNMatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoMixNMatch = CType(Me.Table,TCAcDrataZoPromoMixNMatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockID' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MixID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.MixIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixID' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.MixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MIxQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.MIxQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIxQty' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.MIxQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoMixNMatch.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'TCAcDrataZoPromoMixNMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoMixNMatch.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.StockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockIDNull()
            Me(Me.tableTCAcDrataZoPromoMixNMatch.StockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOMNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoMixNMatch.UOMColumn)
        End Function
        
    End Class
    
End Class
