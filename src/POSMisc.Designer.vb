'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("POSMisc"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class POSMisc
    Inherits Global.System.Data.DataSet
    
    Private tableAcArea As AcAreaDataTable
    
    Private tableAcCardGroup As AcCardGroupDataTable
    
    Private tableAcCardGroupDisc As AcCardGroupDiscDataTable
    
    Private tableAcCat As AcCatDataTable
    
    Private tableAcErrorCshUpload As AcErrorCshUploadDataTable
    
    Private tableAcGHLCardType As AcGHLCardTypeDataTable
    
    Private tableAcGroup As AcGroupDataTable
    
    Private tableAcIncome As AcIncomeDataTable
    
    Private tableAcOccupation As AcOccupationDataTable
    
    Private tableAcPersonal As AcPersonalDataTable
    
    Private tableAcPosCatMenu As AcPosCatMenuDataTable
    
    Private tableAcPosItemMenu As AcPosItemMenuDataTable
    
    Private tableAcPosMenu As AcPosMenuDataTable
    
    Private tableAcPosModifier As AcPosModifierDataTable
    
    Private tableAcPosModifierGroup As AcPosModifierGroupDataTable
    
    Private tableAcPosSysModuleUser As AcPosSysModuleUserDataTable
    
    Private tableAcRace As AcRaceDataTable
    
    Private tableAcSm As AcSmDataTable
    
    Private tableAcTempMember As AcTempMemberDataTable
    
    Private tableAcTempStk As AcTempStkDataTable
    
    Private tablePOSGetServerDate As POSGetServerDateDataTable
    
    Private tableAcBrand As AcBrandDataTable
    
    Private tableAcGstTax As AcGstTaxDataTable
    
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
            If (Not (ds.Tables("AcArea")) Is Nothing) Then
                MyBase.Tables.Add(New AcAreaDataTable(ds.Tables("AcArea")))
            End If
            If (Not (ds.Tables("AcCardGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardGroupDataTable(ds.Tables("AcCardGroup")))
            End If
            If (Not (ds.Tables("AcCardGroupDisc")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardGroupDiscDataTable(ds.Tables("AcCardGroupDisc")))
            End If
            If (Not (ds.Tables("AcCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcCatDataTable(ds.Tables("AcCat")))
            End If
            If (Not (ds.Tables("AcErrorCshUpload")) Is Nothing) Then
                MyBase.Tables.Add(New AcErrorCshUploadDataTable(ds.Tables("AcErrorCshUpload")))
            End If
            If (Not (ds.Tables("AcGHLCardType")) Is Nothing) Then
                MyBase.Tables.Add(New AcGHLCardTypeDataTable(ds.Tables("AcGHLCardType")))
            End If
            If (Not (ds.Tables("AcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupDataTable(ds.Tables("AcGroup")))
            End If
            If (Not (ds.Tables("AcIncome")) Is Nothing) Then
                MyBase.Tables.Add(New AcIncomeDataTable(ds.Tables("AcIncome")))
            End If
            If (Not (ds.Tables("AcOccupation")) Is Nothing) Then
                MyBase.Tables.Add(New AcOccupationDataTable(ds.Tables("AcOccupation")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosCatMenuDataTable(ds.Tables("AcPosCatMenu")))
            End If
            If (Not (ds.Tables("AcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosItemMenuDataTable(ds.Tables("AcPosItemMenu")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("AcPosModifier")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosModifierDataTable(ds.Tables("AcPosModifier")))
            End If
            If (Not (ds.Tables("AcPosModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosModifierGroupDataTable(ds.Tables("AcPosModifierGroup")))
            End If
            If (Not (ds.Tables("AcPosSysModuleUser")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosSysModuleUserDataTable(ds.Tables("AcPosSysModuleUser")))
            End If
            If (Not (ds.Tables("AcRace")) Is Nothing) Then
                MyBase.Tables.Add(New AcRaceDataTable(ds.Tables("AcRace")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("AcTempMember")) Is Nothing) Then
                MyBase.Tables.Add(New AcTempMemberDataTable(ds.Tables("AcTempMember")))
            End If
            If (Not (ds.Tables("AcTempStk")) Is Nothing) Then
                MyBase.Tables.Add(New AcTempStkDataTable(ds.Tables("AcTempStk")))
            End If
            If (Not (ds.Tables("POSGetServerDate")) Is Nothing) Then
                MyBase.Tables.Add(New POSGetServerDateDataTable(ds.Tables("POSGetServerDate")))
            End If
            If (Not (ds.Tables("AcBrand")) Is Nothing) Then
                MyBase.Tables.Add(New AcBrandDataTable(ds.Tables("AcBrand")))
            End If
            If (Not (ds.Tables("AcGstTax")) Is Nothing) Then
                MyBase.Tables.Add(New AcGstTaxDataTable(ds.Tables("AcGstTax")))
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
    Public ReadOnly Property AcArea() As AcAreaDataTable
        Get
            Return Me.tableAcArea
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCardGroup() As AcCardGroupDataTable
        Get
            Return Me.tableAcCardGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCardGroupDisc() As AcCardGroupDiscDataTable
        Get
            Return Me.tableAcCardGroupDisc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCat() As AcCatDataTable
        Get
            Return Me.tableAcCat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcErrorCshUpload() As AcErrorCshUploadDataTable
        Get
            Return Me.tableAcErrorCshUpload
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGHLCardType() As AcGHLCardTypeDataTable
        Get
            Return Me.tableAcGHLCardType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGroup() As AcGroupDataTable
        Get
            Return Me.tableAcGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcIncome() As AcIncomeDataTable
        Get
            Return Me.tableAcIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcOccupation() As AcOccupationDataTable
        Get
            Return Me.tableAcOccupation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPersonal() As AcPersonalDataTable
        Get
            Return Me.tableAcPersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosCatMenu() As AcPosCatMenuDataTable
        Get
            Return Me.tableAcPosCatMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosItemMenu() As AcPosItemMenuDataTable
        Get
            Return Me.tableAcPosItemMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosMenu() As AcPosMenuDataTable
        Get
            Return Me.tableAcPosMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosModifier() As AcPosModifierDataTable
        Get
            Return Me.tableAcPosModifier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosModifierGroup() As AcPosModifierGroupDataTable
        Get
            Return Me.tableAcPosModifierGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosSysModuleUser() As AcPosSysModuleUserDataTable
        Get
            Return Me.tableAcPosSysModuleUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcRace() As AcRaceDataTable
        Get
            Return Me.tableAcRace
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSm() As AcSmDataTable
        Get
            Return Me.tableAcSm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcTempMember() As AcTempMemberDataTable
        Get
            Return Me.tableAcTempMember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcTempStk() As AcTempStkDataTable
        Get
            Return Me.tableAcTempStk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POSGetServerDate() As POSGetServerDateDataTable
        Get
            Return Me.tablePOSGetServerDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBrand() As AcBrandDataTable
        Get
            Return Me.tableAcBrand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGstTax() As AcGstTaxDataTable
        Get
            Return Me.tableAcGstTax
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
        Dim cln As POSMisc = CType(MyBase.Clone,POSMisc)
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
            If (Not (ds.Tables("AcArea")) Is Nothing) Then
                MyBase.Tables.Add(New AcAreaDataTable(ds.Tables("AcArea")))
            End If
            If (Not (ds.Tables("AcCardGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardGroupDataTable(ds.Tables("AcCardGroup")))
            End If
            If (Not (ds.Tables("AcCardGroupDisc")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardGroupDiscDataTable(ds.Tables("AcCardGroupDisc")))
            End If
            If (Not (ds.Tables("AcCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcCatDataTable(ds.Tables("AcCat")))
            End If
            If (Not (ds.Tables("AcErrorCshUpload")) Is Nothing) Then
                MyBase.Tables.Add(New AcErrorCshUploadDataTable(ds.Tables("AcErrorCshUpload")))
            End If
            If (Not (ds.Tables("AcGHLCardType")) Is Nothing) Then
                MyBase.Tables.Add(New AcGHLCardTypeDataTable(ds.Tables("AcGHLCardType")))
            End If
            If (Not (ds.Tables("AcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupDataTable(ds.Tables("AcGroup")))
            End If
            If (Not (ds.Tables("AcIncome")) Is Nothing) Then
                MyBase.Tables.Add(New AcIncomeDataTable(ds.Tables("AcIncome")))
            End If
            If (Not (ds.Tables("AcOccupation")) Is Nothing) Then
                MyBase.Tables.Add(New AcOccupationDataTable(ds.Tables("AcOccupation")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosCatMenuDataTable(ds.Tables("AcPosCatMenu")))
            End If
            If (Not (ds.Tables("AcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosItemMenuDataTable(ds.Tables("AcPosItemMenu")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("AcPosModifier")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosModifierDataTable(ds.Tables("AcPosModifier")))
            End If
            If (Not (ds.Tables("AcPosModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosModifierGroupDataTable(ds.Tables("AcPosModifierGroup")))
            End If
            If (Not (ds.Tables("AcPosSysModuleUser")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosSysModuleUserDataTable(ds.Tables("AcPosSysModuleUser")))
            End If
            If (Not (ds.Tables("AcRace")) Is Nothing) Then
                MyBase.Tables.Add(New AcRaceDataTable(ds.Tables("AcRace")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("AcTempMember")) Is Nothing) Then
                MyBase.Tables.Add(New AcTempMemberDataTable(ds.Tables("AcTempMember")))
            End If
            If (Not (ds.Tables("AcTempStk")) Is Nothing) Then
                MyBase.Tables.Add(New AcTempStkDataTable(ds.Tables("AcTempStk")))
            End If
            If (Not (ds.Tables("POSGetServerDate")) Is Nothing) Then
                MyBase.Tables.Add(New POSGetServerDateDataTable(ds.Tables("POSGetServerDate")))
            End If
            If (Not (ds.Tables("AcBrand")) Is Nothing) Then
                MyBase.Tables.Add(New AcBrandDataTable(ds.Tables("AcBrand")))
            End If
            If (Not (ds.Tables("AcGstTax")) Is Nothing) Then
                MyBase.Tables.Add(New AcGstTaxDataTable(ds.Tables("AcGstTax")))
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
        Me.tableAcArea = CType(MyBase.Tables("AcArea"),AcAreaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcArea) Is Nothing) Then
                Me.tableAcArea.InitVars
            End If
        End If
        Me.tableAcCardGroup = CType(MyBase.Tables("AcCardGroup"),AcCardGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCardGroup) Is Nothing) Then
                Me.tableAcCardGroup.InitVars
            End If
        End If
        Me.tableAcCardGroupDisc = CType(MyBase.Tables("AcCardGroupDisc"),AcCardGroupDiscDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCardGroupDisc) Is Nothing) Then
                Me.tableAcCardGroupDisc.InitVars
            End If
        End If
        Me.tableAcCat = CType(MyBase.Tables("AcCat"),AcCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCat) Is Nothing) Then
                Me.tableAcCat.InitVars
            End If
        End If
        Me.tableAcErrorCshUpload = CType(MyBase.Tables("AcErrorCshUpload"),AcErrorCshUploadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcErrorCshUpload) Is Nothing) Then
                Me.tableAcErrorCshUpload.InitVars
            End If
        End If
        Me.tableAcGHLCardType = CType(MyBase.Tables("AcGHLCardType"),AcGHLCardTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGHLCardType) Is Nothing) Then
                Me.tableAcGHLCardType.InitVars
            End If
        End If
        Me.tableAcGroup = CType(MyBase.Tables("AcGroup"),AcGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGroup) Is Nothing) Then
                Me.tableAcGroup.InitVars
            End If
        End If
        Me.tableAcIncome = CType(MyBase.Tables("AcIncome"),AcIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcIncome) Is Nothing) Then
                Me.tableAcIncome.InitVars
            End If
        End If
        Me.tableAcOccupation = CType(MyBase.Tables("AcOccupation"),AcOccupationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcOccupation) Is Nothing) Then
                Me.tableAcOccupation.InitVars
            End If
        End If
        Me.tableAcPersonal = CType(MyBase.Tables("AcPersonal"),AcPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPersonal) Is Nothing) Then
                Me.tableAcPersonal.InitVars
            End If
        End If
        Me.tableAcPosCatMenu = CType(MyBase.Tables("AcPosCatMenu"),AcPosCatMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosCatMenu) Is Nothing) Then
                Me.tableAcPosCatMenu.InitVars
            End If
        End If
        Me.tableAcPosItemMenu = CType(MyBase.Tables("AcPosItemMenu"),AcPosItemMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosItemMenu) Is Nothing) Then
                Me.tableAcPosItemMenu.InitVars
            End If
        End If
        Me.tableAcPosMenu = CType(MyBase.Tables("AcPosMenu"),AcPosMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosMenu) Is Nothing) Then
                Me.tableAcPosMenu.InitVars
            End If
        End If
        Me.tableAcPosModifier = CType(MyBase.Tables("AcPosModifier"),AcPosModifierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosModifier) Is Nothing) Then
                Me.tableAcPosModifier.InitVars
            End If
        End If
        Me.tableAcPosModifierGroup = CType(MyBase.Tables("AcPosModifierGroup"),AcPosModifierGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosModifierGroup) Is Nothing) Then
                Me.tableAcPosModifierGroup.InitVars
            End If
        End If
        Me.tableAcPosSysModuleUser = CType(MyBase.Tables("AcPosSysModuleUser"),AcPosSysModuleUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosSysModuleUser) Is Nothing) Then
                Me.tableAcPosSysModuleUser.InitVars
            End If
        End If
        Me.tableAcRace = CType(MyBase.Tables("AcRace"),AcRaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcRace) Is Nothing) Then
                Me.tableAcRace.InitVars
            End If
        End If
        Me.tableAcSm = CType(MyBase.Tables("AcSm"),AcSmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSm) Is Nothing) Then
                Me.tableAcSm.InitVars
            End If
        End If
        Me.tableAcTempMember = CType(MyBase.Tables("AcTempMember"),AcTempMemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcTempMember) Is Nothing) Then
                Me.tableAcTempMember.InitVars
            End If
        End If
        Me.tableAcTempStk = CType(MyBase.Tables("AcTempStk"),AcTempStkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcTempStk) Is Nothing) Then
                Me.tableAcTempStk.InitVars
            End If
        End If
        Me.tablePOSGetServerDate = CType(MyBase.Tables("POSGetServerDate"),POSGetServerDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOSGetServerDate) Is Nothing) Then
                Me.tablePOSGetServerDate.InitVars
            End If
        End If
        Me.tableAcBrand = CType(MyBase.Tables("AcBrand"),AcBrandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcBrand) Is Nothing) Then
                Me.tableAcBrand.InitVars
            End If
        End If
        Me.tableAcGstTax = CType(MyBase.Tables("AcGstTax"),AcGstTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGstTax) Is Nothing) Then
                Me.tableAcGstTax.InitVars
            End If
        End If
    End Sub
    
End Class
