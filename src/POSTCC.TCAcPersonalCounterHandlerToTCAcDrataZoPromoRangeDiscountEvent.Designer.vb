Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub TCAcPersonalCounterRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcPersonalCounterRowChangeEvent)
    
    Public Delegate Sub TCAcSmCounterRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcSmCounterRowChangeEvent)
    
    Public Delegate Sub TCSysSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSysSettingRowChangeEvent)
    
    Public Delegate Sub TCPosSysModuleUserRowChangeEventHandler(ByVal sender As Object, ByVal e As TCPosSysModuleUserRowChangeEvent)
    
    Public Delegate Sub TCAcStkBalRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcStkBalRowChangeEvent)
    
    Public Delegate Sub TCAcGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcGroupRowChangeEvent)
    
    Public Delegate Sub TCPOSCustomer1RowChangeEventHandler(ByVal sender As Object, ByVal e As TCPOSCustomer1RowChangeEvent)
    
    Public Delegate Sub TCAcCardCounterRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcCardCounterRowChangeEvent)
    
    Public Delegate Sub TCAcStkMultiBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcStkMultiBarcodeRowChangeEvent)
    
    Public Delegate Sub TCPOSCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As TCPOSCustomerRowChangeEvent)
    
    Public Delegate Sub TCSalesConfirmRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSalesConfirmRowChangeEvent)
    
    Public Delegate Sub TCSalesConfirmTerminalRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSalesConfirmTerminalRowChangeEvent)
    
    Public Delegate Sub TCSalesConfirmRequestRepostRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSalesConfirmRequestRepostRowChangeEvent)
    
    Public Delegate Sub TCAcPosCounterMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcPosCounterMenuRowChangeEvent)
    
    Public Delegate Sub TCAcPosCatMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcPosCatMenuRowChangeEvent)
    
    Public Delegate Sub TCAcPosItemMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcPosItemMenuRowChangeEvent)
    
    Public Delegate Sub TCSysItemUpdateDateRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSysItemUpdateDateRowChangeEvent)
    
    Public Delegate Sub TCAcPosMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcPosMenuRowChangeEvent)
    
    Public Delegate Sub TCAcVoucherMainRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcVoucherMainRowChangeEvent)
    
    Public Delegate Sub TCAcVoucherInActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcVoucherInActiveRowChangeEvent)
    
    Public Delegate Sub TCAcModifierRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcModifierRowChangeEvent)
    
    Public Delegate Sub TCAcModifierGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcModifierGroupRowChangeEvent)
    
    Public Delegate Sub TCAcModifierItemRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcModifierItemRowChangeEvent)
    
    Public Delegate Sub TCSysSyncPOSSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As TCSysSyncPOSSettingRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoFreeDiffItemRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoFreeDiffItemRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoRangeDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoRangeDiscountRowChangeEvent)
    
    Public Delegate Sub AcCardCounterRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCardCounterRowChangeEvent)
    
    Public Delegate Sub AcGroupLANTALIARowChangeEventHandler(ByVal sender As Object, ByVal e As AcGroupLANTALIARowChangeEvent)
    
    Public Delegate Sub AcSmCounterRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSmCounterRowChangeEvent)
    
    Public Delegate Sub AcStkBalRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStkBalRowChangeEvent)
    
    Public Delegate Sub AcStkCtRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStkCtRowChangeEvent)
    
    Public Delegate Sub AcDrataZoPromoDiscountQtyRowChangeEventHandler(ByVal sender As Object, ByVal e As AcDrataZoPromoDiscountQtyRowChangeEvent)
    
    Public Delegate Sub SysSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As SysSettingRowChangeEvent)
    
    Public Delegate Sub TAcStkMultiBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As TAcStkMultiBarcodeRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoBuyNFreeNRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoBuyNFreeNRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoCardGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoCardGroupRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoDiscountQtyRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoDiscountQtyRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoMixNMatchRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoMixNMatchRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoPromoPWPRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoPromoPWPRowChangeEvent)
    
    Public Delegate Sub TCAcDrataZoStockPromoRowChangeEventHandler(ByVal sender As Object, ByVal e As TCAcDrataZoStockPromoRowChangeEvent)
    
    Public Delegate Sub TPosSysmoduleUserRowChangeEventHandler(ByVal sender As Object, ByVal e As TPosSysmoduleUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPersonalCounterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcPersonalCounterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcPersonalCounterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcPersonalCounterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcSmCounterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcSmCounterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcSmCounterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcSmCounterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSysSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSysSettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSysSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSysSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCPosSysModuleUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCPosSysModuleUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCPosSysModuleUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCPosSysModuleUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcStkBalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcStkBalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcStkBalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcStkBalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCPOSCustomer1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCPOSCustomer1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCPOSCustomer1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCPOSCustomer1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcCardCounterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcCardCounterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcCardCounterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcCardCounterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcStkMultiBarcodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcStkMultiBarcodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcStkMultiBarcodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcStkMultiBarcodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCPOSCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCPOSCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCPOSCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCPOSCustomerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSalesConfirmRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSalesConfirmRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSalesConfirmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSalesConfirmRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSalesConfirmTerminalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSalesConfirmTerminalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSalesConfirmTerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSalesConfirmTerminalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSalesConfirmRequestRepostRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSalesConfirmRequestRepostRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSalesConfirmRequestRepostRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSalesConfirmRequestRepostRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosCounterMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcPosCounterMenuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcPosCounterMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcPosCounterMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosCatMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcPosCatMenuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcPosCatMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcPosCatMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosItemMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcPosItemMenuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcPosItemMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcPosItemMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSysItemUpdateDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSysItemUpdateDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSysItemUpdateDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSysItemUpdateDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcPosMenuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcPosMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcPosMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcVoucherMainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcVoucherMainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcVoucherMainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcVoucherMainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcVoucherInActiveRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcVoucherInActiveRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcVoucherInActiveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcVoucherInActiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcModifierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcModifierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcModifierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcModifierRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcModifierGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcModifierGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcModifierGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcModifierGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcModifierItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcModifierItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcModifierItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcModifierItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSysSyncPOSSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCSysSyncPOSSettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCSysSyncPOSSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCSysSyncPOSSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoFreeDiffItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcDrataZoPromoFreeDiffItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcDrataZoPromoFreeDiffItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcDrataZoPromoFreeDiffItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcDrataZoPromoRangeDiscountRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TCAcDrataZoPromoRangeDiscountRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TCAcDrataZoPromoRangeDiscountRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TCAcDrataZoPromoRangeDiscountRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
