Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TCAcDrataZoPromoRangeDiscount() As TCAcDrataZoPromoRangeDiscountDataTable
        Get
            Return Me.tableTCAcDrataZoPromoRangeDiscount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As POSTCC = CType(MyBase.Clone,POSTCC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTPosSysmoduleUser = CType(MyBase.Tables("TPosSysmoduleUser"),TPosSysmoduleUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTPosSysmoduleUser) Is Nothing) Then
                Me.tableTPosSysmoduleUser.InitVars
            End If
        End If
        Me.tableSysSetting = CType(MyBase.Tables("SysSetting"),SysSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysSetting) Is Nothing) Then
                Me.tableSysSetting.InitVars
            End If
        End If
        Me.tableAcGroupLANTALIA = CType(MyBase.Tables("AcGroupLANTALIA"),AcGroupLANTALIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGroupLANTALIA) Is Nothing) Then
                Me.tableAcGroupLANTALIA.InitVars
            End If
        End If
        Me.tableAcDrataZoPromoDiscountQty = CType(MyBase.Tables("AcDrataZoPromoDiscountQty"),AcDrataZoPromoDiscountQtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcDrataZoPromoDiscountQty) Is Nothing) Then
                Me.tableAcDrataZoPromoDiscountQty.InitVars
            End If
        End If
        Me.tableAcStkCt = CType(MyBase.Tables("AcStkCt"),AcStkCtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkCt) Is Nothing) Then
                Me.tableAcStkCt.InitVars
            End If
        End If
        Me.tableAcStkBal = CType(MyBase.Tables("AcStkBal"),AcStkBalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkBal) Is Nothing) Then
                Me.tableAcStkBal.InitVars
            End If
        End If
        Me.tableAcCardCounter = CType(MyBase.Tables("AcCardCounter"),AcCardCounterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCardCounter) Is Nothing) Then
                Me.tableAcCardCounter.InitVars
            End If
        End If
        Me.tableAcSmCounter = CType(MyBase.Tables("AcSmCounter"),AcSmCounterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSmCounter) Is Nothing) Then
                Me.tableAcSmCounter.InitVars
            End If
        End If
        Me.tableTAcStkMultiBarcode = CType(MyBase.Tables("TAcStkMultiBarcode"),TAcStkMultiBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAcStkMultiBarcode) Is Nothing) Then
                Me.tableTAcStkMultiBarcode.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoDiscountQty = CType(MyBase.Tables("TCAcDrataZoPromoDiscountQty"),TCAcDrataZoPromoDiscountQtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoDiscountQty) Is Nothing) Then
                Me.tableTCAcDrataZoPromoDiscountQty.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoCardGroup = CType(MyBase.Tables("TCAcDrataZoPromoCardGroup"),TCAcDrataZoPromoCardGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoCardGroup) Is Nothing) Then
                Me.tableTCAcDrataZoPromoCardGroup.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoBuyNFreeN = CType(MyBase.Tables("TCAcDrataZoPromoBuyNFreeN"),TCAcDrataZoPromoBuyNFreeNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoBuyNFreeN) Is Nothing) Then
                Me.tableTCAcDrataZoPromoBuyNFreeN.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoMixNMatch = CType(MyBase.Tables("TCAcDrataZoPromoMixNMatch"),TCAcDrataZoPromoMixNMatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoMixNMatch) Is Nothing) Then
                Me.tableTCAcDrataZoPromoMixNMatch.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoPWP = CType(MyBase.Tables("TCAcDrataZoPromoPWP"),TCAcDrataZoPromoPWPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoPWP) Is Nothing) Then
                Me.tableTCAcDrataZoPromoPWP.InitVars
            End If
        End If
        Me.tableTCAcDrataZoStockPromo = CType(MyBase.Tables("TCAcDrataZoStockPromo"),TCAcDrataZoStockPromoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoStockPromo) Is Nothing) Then
                Me.tableTCAcDrataZoStockPromo.InitVars
            End If
        End If
        Me.tableTCAcPersonalCounter = CType(MyBase.Tables("TCAcPersonalCounter"),TCAcPersonalCounterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcPersonalCounter) Is Nothing) Then
                Me.tableTCAcPersonalCounter.InitVars
            End If
        End If
        Me.tableTCAcSmCounter = CType(MyBase.Tables("TCAcSmCounter"),TCAcSmCounterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcSmCounter) Is Nothing) Then
                Me.tableTCAcSmCounter.InitVars
            End If
        End If
        Me.tableTCSysSetting = CType(MyBase.Tables("TCSysSetting"),TCSysSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSysSetting) Is Nothing) Then
                Me.tableTCSysSetting.InitVars
            End If
        End If
        Me.tableTCPosSysModuleUser = CType(MyBase.Tables("TCPosSysModuleUser"),TCPosSysModuleUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCPosSysModuleUser) Is Nothing) Then
                Me.tableTCPosSysModuleUser.InitVars
            End If
        End If
        Me.tableTCAcStkBal = CType(MyBase.Tables("TCAcStkBal"),TCAcStkBalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcStkBal) Is Nothing) Then
                Me.tableTCAcStkBal.InitVars
            End If
        End If
        Me.tableTCAcGroup = CType(MyBase.Tables("TCAcGroup"),TCAcGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcGroup) Is Nothing) Then
                Me.tableTCAcGroup.InitVars
            End If
        End If
        Me.tableTCPOSCustomer1 = CType(MyBase.Tables("TCPOSCustomer1"),TCPOSCustomer1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCPOSCustomer1) Is Nothing) Then
                Me.tableTCPOSCustomer1.InitVars
            End If
        End If
        Me.tableTCAcCardCounter = CType(MyBase.Tables("TCAcCardCounter"),TCAcCardCounterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcCardCounter) Is Nothing) Then
                Me.tableTCAcCardCounter.InitVars
            End If
        End If
        Me.tableTCAcStkMultiBarcode = CType(MyBase.Tables("TCAcStkMultiBarcode"),TCAcStkMultiBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcStkMultiBarcode) Is Nothing) Then
                Me.tableTCAcStkMultiBarcode.InitVars
            End If
        End If
        Me.tableTCPOSCustomer = CType(MyBase.Tables("TCPOSCustomer"),TCPOSCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCPOSCustomer) Is Nothing) Then
                Me.tableTCPOSCustomer.InitVars
            End If
        End If
        Me.tableTCSalesConfirm = CType(MyBase.Tables("TCSalesConfirm"),TCSalesConfirmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSalesConfirm) Is Nothing) Then
                Me.tableTCSalesConfirm.InitVars
            End If
        End If
        Me.tableTCSalesConfirmTerminal = CType(MyBase.Tables("TCSalesConfirmTerminal"),TCSalesConfirmTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSalesConfirmTerminal) Is Nothing) Then
                Me.tableTCSalesConfirmTerminal.InitVars
            End If
        End If
        Me.tableTCSalesConfirmRequestRepost = CType(MyBase.Tables("TCSalesConfirmRequestRepost"),TCSalesConfirmRequestRepostDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSalesConfirmRequestRepost) Is Nothing) Then
                Me.tableTCSalesConfirmRequestRepost.InitVars
            End If
        End If
        Me.tableTCAcPosCounterMenu = CType(MyBase.Tables("TCAcPosCounterMenu"),TCAcPosCounterMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcPosCounterMenu) Is Nothing) Then
                Me.tableTCAcPosCounterMenu.InitVars
            End If
        End If
        Me.tableTCAcPosCatMenu = CType(MyBase.Tables("TCAcPosCatMenu"),TCAcPosCatMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcPosCatMenu) Is Nothing) Then
                Me.tableTCAcPosCatMenu.InitVars
            End If
        End If
        Me.tableTCAcPosItemMenu = CType(MyBase.Tables("TCAcPosItemMenu"),TCAcPosItemMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcPosItemMenu) Is Nothing) Then
                Me.tableTCAcPosItemMenu.InitVars
            End If
        End If
        Me.tableTCSysItemUpdateDate = CType(MyBase.Tables("TCSysItemUpdateDate"),TCSysItemUpdateDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSysItemUpdateDate) Is Nothing) Then
                Me.tableTCSysItemUpdateDate.InitVars
            End If
        End If
        Me.tableTCAcPosMenu = CType(MyBase.Tables("TCAcPosMenu"),TCAcPosMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcPosMenu) Is Nothing) Then
                Me.tableTCAcPosMenu.InitVars
            End If
        End If
        Me.tableTCAcVoucherMain = CType(MyBase.Tables("TCAcVoucherMain"),TCAcVoucherMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcVoucherMain) Is Nothing) Then
                Me.tableTCAcVoucherMain.InitVars
            End If
        End If
        Me.tableTCAcVoucherInActive = CType(MyBase.Tables("TCAcVoucherInActive"),TCAcVoucherInActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcVoucherInActive) Is Nothing) Then
                Me.tableTCAcVoucherInActive.InitVars
            End If
        End If
        Me.tableTCAcModifier = CType(MyBase.Tables("TCAcModifier"),TCAcModifierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcModifier) Is Nothing) Then
                Me.tableTCAcModifier.InitVars
            End If
        End If
        Me.tableTCAcModifierGroup = CType(MyBase.Tables("TCAcModifierGroup"),TCAcModifierGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcModifierGroup) Is Nothing) Then
                Me.tableTCAcModifierGroup.InitVars
            End If
        End If
        Me.tableTCAcModifierItem = CType(MyBase.Tables("TCAcModifierItem"),TCAcModifierItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcModifierItem) Is Nothing) Then
                Me.tableTCAcModifierItem.InitVars
            End If
        End If
        Me.tableTCSysSyncPOSSetting = CType(MyBase.Tables("TCSysSyncPOSSetting"),TCSysSyncPOSSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCSysSyncPOSSetting) Is Nothing) Then
                Me.tableTCSysSyncPOSSetting.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoFreeDiffItem = CType(MyBase.Tables("TCAcDrataZoPromoFreeDiffItem"),TCAcDrataZoPromoFreeDiffItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoFreeDiffItem) Is Nothing) Then
                Me.tableTCAcDrataZoPromoFreeDiffItem.InitVars
            End If
        End If
        Me.tableTCAcDrataZoPromoRangeDiscount = CType(MyBase.Tables("TCAcDrataZoPromoRangeDiscount"),TCAcDrataZoPromoRangeDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCAcDrataZoPromoRangeDiscount) Is Nothing) Then
                Me.tableTCAcDrataZoPromoRangeDiscount.InitVars
            End If
        End If
    End Sub
    
End Class
