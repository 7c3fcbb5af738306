Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCAcModifierRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcModifier As TCAcModifierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifier.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'TCAcModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifier.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifier.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'TCAcModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifier.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierGroupNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifier.ModifierGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierGroupNull()
            Me(Me.tableTCAcModifier.ModifierGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifier.ModifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierNull()
            Me(Me.tableTCAcModifier.ModifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsStkNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifier.IsStkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsStkNull()
            Me(Me.tableTCAcModifier.IsStkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifier.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableTCAcModifier.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifier.BarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeNull()
            Me(Me.tableTCAcModifier.BarcodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcModifierGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcModifierGroup As TCAcModifierGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcModifierGroup = CType(Me.Table,TCAcModifierGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierGroup.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'TCAcModifierGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierGroup.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierGroup.PrinterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'TCAcModifierGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierGroup.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroupQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierGroup.ModifierGroupQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroupQty' in table 'TCAcModifierGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierGroup.ModifierGroupQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierGroup.NextModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextModifierGroup' in table 'TCAcModifierGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierGroup.NextModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierGroup.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableTCAcModifierGroup.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrinterNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierGroup.PrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrinterNull()
            Me(Me.tableTCAcModifierGroup.PrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierGroupQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierGroup.ModifierGroupQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierGroupQtyNull()
            Me(Me.tableTCAcModifierGroup.ModifierGroupQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextModifierGroupNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierGroup.NextModifierGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextModifierGroupNull()
            Me(Me.tableTCAcModifierGroup.NextModifierGroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcModifierItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcModifierItem As TCAcModifierItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcModifierItem = CType(Me.Table,TCAcModifierItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierItem.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'TCAcModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierItem.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierItem.ModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroup' in table 'TCAcModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierItem.ModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroupQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierItem.ModifierGroupQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroupQty' in table 'TCAcModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierItem.ModifierGroupQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifierItem.NextModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextModifierGroup' in table 'TCAcModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifierItem.NextModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierItem.BarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeNull()
            Me(Me.tableTCAcModifierItem.BarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierGroupNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierItem.ModifierGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierGroupNull()
            Me(Me.tableTCAcModifierItem.ModifierGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierGroupQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierItem.ModifierGroupQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierGroupQtyNull()
            Me(Me.tableTCAcModifierItem.ModifierGroupQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextModifierGroupNull() As Boolean
            Return Me.IsNull(Me.tableTCAcModifierItem.NextModifierGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextModifierGroupNull()
            Me(Me.tableTCAcModifierItem.NextModifierGroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSysSyncPOSSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCSysSyncPOSSetting As TCSysSyncPOSSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCSysSyncPOSSetting = CType(Me.Table,TCSysSyncPOSSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSSyncModuleAccess() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSysSyncPOSSetting.POSSyncModuleAccessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSSyncModuleAccess' in table 'TCSysSyncPOSSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysSyncPOSSetting.POSSyncModuleAccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUploadSM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSysSyncPOSSetting.POSUploadSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSUploadSM' in table 'TCSysSyncPOSSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysSyncPOSSetting.POSUploadSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSUploadUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSysSyncPOSSetting.POSUploadUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSUploadUser' in table 'TCSysSyncPOSSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysSyncPOSSetting.POSUploadUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSSyncModuleAccessNull() As Boolean
            Return Me.IsNull(Me.tableTCSysSyncPOSSetting.POSSyncModuleAccessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSSyncModuleAccessNull()
            Me(Me.tableTCSysSyncPOSSetting.POSSyncModuleAccessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSUploadSMNull() As Boolean
            Return Me.IsNull(Me.tableTCSysSyncPOSSetting.POSUploadSMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSUploadSMNull()
            Me(Me.tableTCSysSyncPOSSetting.POSUploadSMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSUploadUserNull() As Boolean
            Return Me.IsNull(Me.tableTCSysSyncPOSSetting.POSUploadUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSUploadUserNull()
            Me(Me.tableTCSysSyncPOSSetting.POSUploadUserColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoFreeDiffItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoFreeDiffItem As TCAcDrataZoPromoFreeDiffItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoFreeDiffItem = CType(Me.Table,TCAcDrataZoPromoFreeDiffItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNo' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainStockID' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainStockUom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockUomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainStockUom' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockUomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeStockID' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeStockUom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockUomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeStockUom' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockUomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchaseQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.PurchaseQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseQty' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.PurchaseQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreeQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeQty' in table 'TCAcDrataZoPromoFreeDiffItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.DocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainStockIDNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainStockUomNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockUomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainStockUomNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.MainStockUomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreeStockIDNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreeStockIDNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreeStockUomNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockUomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreeStockUomNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeStockUomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateStartNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.DateStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateStartNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchaseQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.PurchaseQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchaseQtyNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.PurchaseQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreeQtyNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreeQtyNull()
            Me(Me.tableTCAcDrataZoPromoFreeDiffItem.FreeQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCAcDrataZoPromoRangeDiscountRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcDrataZoPromoRangeDiscount As TCAcDrataZoPromoRangeDiscountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcDrataZoPromoRangeDiscount = CType(Me.Table,TCAcDrataZoPromoRangeDiscountDataTable)
        End Sub
        
    End Class
    
End Class
