<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("POSTCC")>  _
Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Private tableTPosSysmoduleUser As TPosSysmoduleUserDataTable
    
    Private tableSysSetting As SysSettingDataTable
    
    Private tableAcGroupLANTALIA As AcGroupLANTALIADataTable
    
    Private tableAcDrataZoPromoDiscountQty As AcDrataZoPromoDiscountQtyDataTable
    
    Private tableAcStkCt As AcStkCtDataTable
    
    Private tableAcStkBal As AcStkBalDataTable
    
    Private tableAcCardCounter As AcCardCounterDataTable
    
    Private tableAcSmCounter As AcSmCounterDataTable
    
    Private tableTAcStkMultiBarcode As TAcStkMultiBarcodeDataTable
    
    Private tableTCAcDrataZoPromoDiscountQty As TCAcDrataZoPromoDiscountQtyDataTable
    
    Private tableTCAcDrataZoPromoCardGroup As TCAcDrataZoPromoCardGroupDataTable
    
    Private tableTCAcDrataZoPromoBuyNFreeN As TCAcDrataZoPromoBuyNFreeNDataTable
    
    Private tableTCAcDrataZoPromoMixNMatch As TCAcDrataZoPromoMixNMatchDataTable
    
    Private tableTCAcDrataZoPromoPWP As TCAcDrataZoPromoPWPDataTable
    
    Private tableTCAcDrataZoStockPromo As TCAcDrataZoStockPromoDataTable
    
    Private tableTCAcPersonalCounter As TCAcPersonalCounterDataTable
    
    Private tableTCAcSmCounter As TCAcSmCounterDataTable
    
    Private tableTCSysSetting As TCSysSettingDataTable
    
    Private tableTCPosSysModuleUser As TCPosSysModuleUserDataTable
    
    Private tableTCAcStkBal As TCAcStkBalDataTable
    
    Private tableTCAcGroup As TCAcGroupDataTable
    
    Private tableTCPOSCustomer1 As TCPOSCustomer1DataTable
    
    Private tableTCAcCardCounter As TCAcCardCounterDataTable
    
    Private tableTCAcStkMultiBarcode As TCAcStkMultiBarcodeDataTable
    
    Private tableTCPOSCustomer As TCPOSCustomerDataTable
    
    Private tableTCSalesConfirm As TCSalesConfirmDataTable
    
    Private tableTCSalesConfirmTerminal As TCSalesConfirmTerminalDataTable
    
    Private tableTCSalesConfirmRequestRepost As TCSalesConfirmRequestRepostDataTable
    
    Private tableTCAcPosCounterMenu As TCAcPosCounterMenuDataTable
    
    Private tableTCAcPosCatMenu As TCAcPosCatMenuDataTable
    
    Private tableTCAcPosItemMenu As TCAcPosItemMenuDataTable
    
    Private tableTCSysItemUpdateDate As TCSysItemUpdateDateDataTable
    
    Private tableTCAcPosMenu As TCAcPosMenuDataTable
    
    Private tableTCAcVoucherMain As TCAcVoucherMainDataTable
    
    Private tableTCAcVoucherInActive As TCAcVoucherInActiveDataTable
    
    Private tableTCAcModifier As TCAcModifierDataTable
    
    Private tableTCAcModifierGroup As TCAcModifierGroupDataTable
    
    Private tableTCAcModifierItem As TCAcModifierItemDataTable
    
    Private tableTCSysSyncPOSSetting As TCSysSyncPOSSettingDataTable
    
    Private tableTCAcDrataZoPromoFreeDiffItem As TCAcDrataZoPromoFreeDiffItemDataTable
    
    Private tableTCAcDrataZoPromoRangeDiscount As TCAcDrataZoPromoRangeDiscountDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TPosSysmoduleUser")) Is Nothing) Then
                MyBase.Tables.Add(New TPosSysmoduleUserDataTable(ds.Tables("TPosSysmoduleUser")))
            End If
            If (Not (ds.Tables("SysSetting")) Is Nothing) Then
                MyBase.Tables.Add(New SysSettingDataTable(ds.Tables("SysSetting")))
            End If
            If (Not (ds.Tables("AcGroupLANTALIA")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupLANTALIADataTable(ds.Tables("AcGroupLANTALIA")))
            End If
            If (Not (ds.Tables("AcDrataZoPromoDiscountQty")) Is Nothing) Then
                MyBase.Tables.Add(New AcDrataZoPromoDiscountQtyDataTable(ds.Tables("AcDrataZoPromoDiscountQty")))
            End If
            If (Not (ds.Tables("AcStkCt")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkCtDataTable(ds.Tables("AcStkCt")))
            End If
            If (Not (ds.Tables("AcStkBal")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkBalDataTable(ds.Tables("AcStkBal")))
            End If
            If (Not (ds.Tables("AcCardCounter")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardCounterDataTable(ds.Tables("AcCardCounter")))
            End If
            If (Not (ds.Tables("AcSmCounter")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmCounterDataTable(ds.Tables("AcSmCounter")))
            End If
            If (Not (ds.Tables("TAcStkMultiBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New TAcStkMultiBarcodeDataTable(ds.Tables("TAcStkMultiBarcode")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoDiscountQty")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoDiscountQtyDataTable(ds.Tables("TCAcDrataZoPromoDiscountQty")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoCardGroup")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoCardGroupDataTable(ds.Tables("TCAcDrataZoPromoCardGroup")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoBuyNFreeN")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoBuyNFreeNDataTable(ds.Tables("TCAcDrataZoPromoBuyNFreeN")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoMixNMatch")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoMixNMatchDataTable(ds.Tables("TCAcDrataZoPromoMixNMatch")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoPWP")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoPWPDataTable(ds.Tables("TCAcDrataZoPromoPWP")))
            End If
            If (Not (ds.Tables("TCAcDrataZoStockPromo")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoStockPromoDataTable(ds.Tables("TCAcDrataZoStockPromo")))
            End If
            If (Not (ds.Tables("TCAcPersonalCounter")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcPersonalCounterDataTable(ds.Tables("TCAcPersonalCounter")))
            End If
            If (Not (ds.Tables("TCAcSmCounter")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcSmCounterDataTable(ds.Tables("TCAcSmCounter")))
            End If
            If (Not (ds.Tables("TCSysSetting")) Is Nothing) Then
                MyBase.Tables.Add(New TCSysSettingDataTable(ds.Tables("TCSysSetting")))
            End If
            If (Not (ds.Tables("TCPosSysModuleUser")) Is Nothing) Then
                MyBase.Tables.Add(New TCPosSysModuleUserDataTable(ds.Tables("TCPosSysModuleUser")))
            End If
            If (Not (ds.Tables("TCAcStkBal")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcStkBalDataTable(ds.Tables("TCAcStkBal")))
            End If
            If (Not (ds.Tables("TCAcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcGroupDataTable(ds.Tables("TCAcGroup")))
            End If
            If (Not (ds.Tables("TCPOSCustomer1")) Is Nothing) Then
                MyBase.Tables.Add(New TCPOSCustomer1DataTable(ds.Tables("TCPOSCustomer1")))
            End If
            If (Not (ds.Tables("TCAcCardCounter")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcCardCounterDataTable(ds.Tables("TCAcCardCounter")))
            End If
            If (Not (ds.Tables("TCAcStkMultiBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcStkMultiBarcodeDataTable(ds.Tables("TCAcStkMultiBarcode")))
            End If
            If (Not (ds.Tables("TCPOSCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New TCPOSCustomerDataTable(ds.Tables("TCPOSCustomer")))
            End If
            If (Not (ds.Tables("TCSalesConfirm")) Is Nothing) Then
                MyBase.Tables.Add(New TCSalesConfirmDataTable(ds.Tables("TCSalesConfirm")))
            End If
            If (Not (ds.Tables("TCSalesConfirmTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New TCSalesConfirmTerminalDataTable(ds.Tables("TCSalesConfirmTerminal")))
            End If
            If (Not (ds.Tables("TCSalesConfirmRequestRepost")) Is Nothing) Then
                MyBase.Tables.Add(New TCSalesConfirmRequestRepostDataTable(ds.Tables("TCSalesConfirmRequestRepost")))
            End If
            If (Not (ds.Tables("TCAcPosCounterMenu")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcPosCounterMenuDataTable(ds.Tables("TCAcPosCounterMenu")))
            End If
            If (Not (ds.Tables("TCAcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcPosCatMenuDataTable(ds.Tables("TCAcPosCatMenu")))
            End If
            If (Not (ds.Tables("TCAcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcPosItemMenuDataTable(ds.Tables("TCAcPosItemMenu")))
            End If
            If (Not (ds.Tables("TCSysItemUpdateDate")) Is Nothing) Then
                MyBase.Tables.Add(New TCSysItemUpdateDateDataTable(ds.Tables("TCSysItemUpdateDate")))
            End If
            If (Not (ds.Tables("TCAcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcPosMenuDataTable(ds.Tables("TCAcPosMenu")))
            End If
            If (Not (ds.Tables("TCAcVoucherMain")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcVoucherMainDataTable(ds.Tables("TCAcVoucherMain")))
            End If
            If (Not (ds.Tables("TCAcVoucherInActive")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcVoucherInActiveDataTable(ds.Tables("TCAcVoucherInActive")))
            End If
            If (Not (ds.Tables("TCAcModifier")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcModifierDataTable(ds.Tables("TCAcModifier")))
            End If
            If (Not (ds.Tables("TCAcModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcModifierGroupDataTable(ds.Tables("TCAcModifierGroup")))
            End If
            If (Not (ds.Tables("TCAcModifierItem")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcModifierItemDataTable(ds.Tables("TCAcModifierItem")))
            End If
            If (Not (ds.Tables("TCSysSyncPOSSetting")) Is Nothing) Then
                MyBase.Tables.Add(New TCSysSyncPOSSettingDataTable(ds.Tables("TCSysSyncPOSSetting")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoFreeDiffItem")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoFreeDiffItemDataTable(ds.Tables("TCAcDrataZoPromoFreeDiffItem")))
            End If
            If (Not (ds.Tables("TCAcDrataZoPromoRangeDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New TCAcDrataZoPromoRangeDiscountDataTable(ds.Tables("TCAcDrataZoPromoRangeDiscount")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPosSysmoduleUser() As TPosSysmoduleUserDataTable
        Get
            Return Me.tableTPosSysmoduleUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysSetting() As SysSettingDataTable
        Get
            Return Me.tableSysSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGroupLANTALIA() As AcGroupLANTALIADataTable
        Get
            Return Me.tableAcGroupLANTALIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcDrataZoPromoDiscountQty() As AcDrataZoPromoDiscountQtyDataTable
        Get
            Return Me.tableAcDrataZoPromoDiscountQty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStkCt() As AcStkCtDataTable
        Get
            Return Me.tableAcStkCt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStkBal() As AcStkBalDataTable
        Get
            Return Me.tableAcStkBal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCardCounter() As AcCardCounterDataTable
        Get
            Return Me.tableAcCardCounter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSmCounter() As AcSmCounterDataTable
        Get
            Return Me.tableAcSmCounter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAcStkMultiBarcode() As TAcStkMultiBarcodeDataTable
        Get
            Return Me.tableTAcStkMultiBarcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoDiscountQty() As TCAcDrataZoPromoDiscountQtyDataTable
        Get
            Return Me.tableTCAcDrataZoPromoDiscountQty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoCardGroup() As TCAcDrataZoPromoCardGroupDataTable
        Get
            Return Me.tableTCAcDrataZoPromoCardGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoBuyNFreeN() As TCAcDrataZoPromoBuyNFreeNDataTable
        Get
            Return Me.tableTCAcDrataZoPromoBuyNFreeN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoMixNMatch() As TCAcDrataZoPromoMixNMatchDataTable
        Get
            Return Me.tableTCAcDrataZoPromoMixNMatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoPWP() As TCAcDrataZoPromoPWPDataTable
        Get
            Return Me.tableTCAcDrataZoPromoPWP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoStockPromo() As TCAcDrataZoStockPromoDataTable
        Get
            Return Me.tableTCAcDrataZoStockPromo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcPersonalCounter() As TCAcPersonalCounterDataTable
        Get
            Return Me.tableTCAcPersonalCounter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcSmCounter() As TCAcSmCounterDataTable
        Get
            Return Me.tableTCAcSmCounter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSysSetting() As TCSysSettingDataTable
        Get
            Return Me.tableTCSysSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCPosSysModuleUser() As TCPosSysModuleUserDataTable
        Get
            Return Me.tableTCPosSysModuleUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcStkBal() As TCAcStkBalDataTable
        Get
            Return Me.tableTCAcStkBal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcGroup() As TCAcGroupDataTable
        Get
            Return Me.tableTCAcGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCPOSCustomer1() As TCPOSCustomer1DataTable
        Get
            Return Me.tableTCPOSCustomer1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcCardCounter() As TCAcCardCounterDataTable
        Get
            Return Me.tableTCAcCardCounter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcStkMultiBarcode() As TCAcStkMultiBarcodeDataTable
        Get
            Return Me.tableTCAcStkMultiBarcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCPOSCustomer() As TCPOSCustomerDataTable
        Get
            Return Me.tableTCPOSCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSalesConfirm() As TCSalesConfirmDataTable
        Get
            Return Me.tableTCSalesConfirm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSalesConfirmTerminal() As TCSalesConfirmTerminalDataTable
        Get
            Return Me.tableTCSalesConfirmTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSalesConfirmRequestRepost() As TCSalesConfirmRequestRepostDataTable
        Get
            Return Me.tableTCSalesConfirmRequestRepost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcPosCounterMenu() As TCAcPosCounterMenuDataTable
        Get
            Return Me.tableTCAcPosCounterMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcPosCatMenu() As TCAcPosCatMenuDataTable
        Get
            Return Me.tableTCAcPosCatMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcPosItemMenu() As TCAcPosItemMenuDataTable
        Get
            Return Me.tableTCAcPosItemMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSysItemUpdateDate() As TCSysItemUpdateDateDataTable
        Get
            Return Me.tableTCSysItemUpdateDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcPosMenu() As TCAcPosMenuDataTable
        Get
            Return Me.tableTCAcPosMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcVoucherMain() As TCAcVoucherMainDataTable
        Get
            Return Me.tableTCAcVoucherMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcVoucherInActive() As TCAcVoucherInActiveDataTable
        Get
            Return Me.tableTCAcVoucherInActive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcModifier() As TCAcModifierDataTable
        Get
            Return Me.tableTCAcModifier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcModifierGroup() As TCAcModifierGroupDataTable
        Get
            Return Me.tableTCAcModifierGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcModifierItem() As TCAcModifierItemDataTable
        Get
            Return Me.tableTCAcModifierItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCSysSyncPOSSetting() As TCSysSyncPOSSettingDataTable
        Get
            Return Me.tableTCSysSyncPOSSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCAcDrataZoPromoFreeDiffItem() As TCAcDrataZoPromoFreeDiffItemDataTable
        Get
            Return Me.tableTCAcDrataZoPromoFreeDiffItem
        End Get
    End Property
    
End Class
