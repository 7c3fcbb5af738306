'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
  Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PosStockAll"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Private tableAcStkAll As AcStkAllDataTable
    
    Private tableAcCat As AcCatDataTable
    
    Private tableAcGroup As AcGroupDataTable
    
    Private tableAcCard As AcCardDataTable
    
    Private tableAcPersonal As AcPersonalDataTable
    
    Private tableAcSm As AcSmDataTable
    
    Private tableSysModuleUser As SysModuleUserDataTable
    
    Private tableAcPosMenu As AcPosMenuDataTable
    
    Private tableAcPosCatMenu As AcPosCatMenuDataTable
    
    Private tableAcPosItemMenu As AcPosItemMenuDataTable
    
    Private tableAcModifierGroup As AcModifierGroupDataTable
    
    Private tableAcModifier As AcModifierDataTable
    
    Private tablePosStockAll As PosStockAllDataTable
    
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
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("AcCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcCatDataTable(ds.Tables("AcCat")))
            End If
            If (Not (ds.Tables("AcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupDataTable(ds.Tables("AcGroup")))
            End If
            If (Not (ds.Tables("AcCard")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardDataTable(ds.Tables("AcCard")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("SysModuleUser")) Is Nothing) Then
                MyBase.Tables.Add(New SysModuleUserDataTable(ds.Tables("SysModuleUser")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("AcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosCatMenuDataTable(ds.Tables("AcPosCatMenu")))
            End If
            If (Not (ds.Tables("AcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosItemMenuDataTable(ds.Tables("AcPosItemMenu")))
            End If
            If (Not (ds.Tables("AcModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierGroupDataTable(ds.Tables("AcModifierGroup")))
            End If
            If (Not (ds.Tables("AcModifier")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierDataTable(ds.Tables("AcModifier")))
            End If
            If (Not (ds.Tables("PosStockAll")) Is Nothing) Then
                MyBase.Tables.Add(New PosStockAllDataTable(ds.Tables("PosStockAll")))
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
    Public ReadOnly Property AcStkAll() As AcStkAllDataTable
        Get
            Return Me.tableAcStkAll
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
    Public ReadOnly Property AcGroup() As AcGroupDataTable
        Get
            Return Me.tableAcGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCard() As AcCardDataTable
        Get
            Return Me.tableAcCard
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
    Public ReadOnly Property AcSm() As AcSmDataTable
        Get
            Return Me.tableAcSm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysModuleUser() As SysModuleUserDataTable
        Get
            Return Me.tableSysModuleUser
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
    Public ReadOnly Property AcModifierGroup() As AcModifierGroupDataTable
        Get
            Return Me.tableAcModifierGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcModifier() As AcModifierDataTable
        Get
            Return Me.tableAcModifier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _PosStockAll() As PosStockAllDataTable
        Get
            Return Me.tablePosStockAll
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
        Dim cln As PosStockAll = CType(MyBase.Clone,PosStockAll)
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
            If (Not (ds.Tables("AcStkAll")) Is Nothing) Then
                MyBase.Tables.Add(New AcStkAllDataTable(ds.Tables("AcStkAll")))
            End If
            If (Not (ds.Tables("AcCat")) Is Nothing) Then
                MyBase.Tables.Add(New AcCatDataTable(ds.Tables("AcCat")))
            End If
            If (Not (ds.Tables("AcGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGroupDataTable(ds.Tables("AcGroup")))
            End If
            If (Not (ds.Tables("AcCard")) Is Nothing) Then
                MyBase.Tables.Add(New AcCardDataTable(ds.Tables("AcCard")))
            End If
            If (Not (ds.Tables("AcPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New AcPersonalDataTable(ds.Tables("AcPersonal")))
            End If
            If (Not (ds.Tables("AcSm")) Is Nothing) Then
                MyBase.Tables.Add(New AcSmDataTable(ds.Tables("AcSm")))
            End If
            If (Not (ds.Tables("SysModuleUser")) Is Nothing) Then
                MyBase.Tables.Add(New SysModuleUserDataTable(ds.Tables("SysModuleUser")))
            End If
            If (Not (ds.Tables("AcPosMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosMenuDataTable(ds.Tables("AcPosMenu")))
            End If
            If (Not (ds.Tables("AcPosCatMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosCatMenuDataTable(ds.Tables("AcPosCatMenu")))
            End If
            If (Not (ds.Tables("AcPosItemMenu")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosItemMenuDataTable(ds.Tables("AcPosItemMenu")))
            End If
            If (Not (ds.Tables("AcModifierGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierGroupDataTable(ds.Tables("AcModifierGroup")))
            End If
            If (Not (ds.Tables("AcModifier")) Is Nothing) Then
                MyBase.Tables.Add(New AcModifierDataTable(ds.Tables("AcModifier")))
            End If
            If (Not (ds.Tables("PosStockAll")) Is Nothing) Then
                MyBase.Tables.Add(New PosStockAllDataTable(ds.Tables("PosStockAll")))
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
        Me.tableAcStkAll = CType(MyBase.Tables("AcStkAll"),AcStkAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStkAll) Is Nothing) Then
                Me.tableAcStkAll.InitVars
            End If
        End If
        Me.tableAcCat = CType(MyBase.Tables("AcCat"),AcCatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCat) Is Nothing) Then
                Me.tableAcCat.InitVars
            End If
        End If
        Me.tableAcGroup = CType(MyBase.Tables("AcGroup"),AcGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGroup) Is Nothing) Then
                Me.tableAcGroup.InitVars
            End If
        End If
        Me.tableAcCard = CType(MyBase.Tables("AcCard"),AcCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCard) Is Nothing) Then
                Me.tableAcCard.InitVars
            End If
        End If
        Me.tableAcPersonal = CType(MyBase.Tables("AcPersonal"),AcPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPersonal) Is Nothing) Then
                Me.tableAcPersonal.InitVars
            End If
        End If
        Me.tableAcSm = CType(MyBase.Tables("AcSm"),AcSmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSm) Is Nothing) Then
                Me.tableAcSm.InitVars
            End If
        End If
        Me.tableSysModuleUser = CType(MyBase.Tables("SysModuleUser"),SysModuleUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysModuleUser) Is Nothing) Then
                Me.tableSysModuleUser.InitVars
            End If
        End If
        Me.tableAcPosMenu = CType(MyBase.Tables("AcPosMenu"),AcPosMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosMenu) Is Nothing) Then
                Me.tableAcPosMenu.InitVars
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
        Me.tableAcModifierGroup = CType(MyBase.Tables("AcModifierGroup"),AcModifierGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcModifierGroup) Is Nothing) Then
                Me.tableAcModifierGroup.InitVars
            End If
        End If
        Me.tableAcModifier = CType(MyBase.Tables("AcModifier"),AcModifierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcModifier) Is Nothing) Then
                Me.tableAcModifier.InitVars
            End If
        End If
        Me.tablePosStockAll = CType(MyBase.Tables("PosStockAll"),PosStockAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosStockAll) Is Nothing) Then
                Me.tablePosStockAll.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PosStockAll"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcStkAll = New AcStkAllDataTable()
        MyBase.Tables.Add(Me.tableAcStkAll)
        Me.tableAcCat = New AcCatDataTable()
        MyBase.Tables.Add(Me.tableAcCat)
        Me.tableAcGroup = New AcGroupDataTable()
        MyBase.Tables.Add(Me.tableAcGroup)
        Me.tableAcCard = New AcCardDataTable()
        MyBase.Tables.Add(Me.tableAcCard)
        Me.tableAcPersonal = New AcPersonalDataTable()
        MyBase.Tables.Add(Me.tableAcPersonal)
        Me.tableAcSm = New AcSmDataTable()
        MyBase.Tables.Add(Me.tableAcSm)
        Me.tableSysModuleUser = New SysModuleUserDataTable()
        MyBase.Tables.Add(Me.tableSysModuleUser)
        Me.tableAcPosMenu = New AcPosMenuDataTable()
        MyBase.Tables.Add(Me.tableAcPosMenu)
        Me.tableAcPosCatMenu = New AcPosCatMenuDataTable()
        MyBase.Tables.Add(Me.tableAcPosCatMenu)
        Me.tableAcPosItemMenu = New AcPosItemMenuDataTable()
        MyBase.Tables.Add(Me.tableAcPosItemMenu)
        Me.tableAcModifierGroup = New AcModifierGroupDataTable()
        MyBase.Tables.Add(Me.tableAcModifierGroup)
        Me.tableAcModifier = New AcModifierDataTable()
        MyBase.Tables.Add(Me.tableAcModifier)
        Me.tablePosStockAll = New PosStockAllDataTable()
        MyBase.Tables.Add(Me.tablePosStockAll)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcStkAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcCat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcPersonal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcSm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSysModuleUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcPosMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcPosCatMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcPosItemMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcModifierGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcModifier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_PosStockAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PosStockAll = New PosStockAll()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AcStkAllDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnUom As Global.System.Data.DataColumn
        
        Private columnIsBaseUom As Global.System.Data.DataColumn
        
        Private columnBaseUom As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnConversion_Rate As Global.System.Data.DataColumn
        
        Private columnUomPrice As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnPOSPrice As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice1 As Global.System.Data.DataColumn
        
        Private columnPrice2 As Global.System.Data.DataColumn
        
        Private columnPrice3 As Global.System.Data.DataColumn
        
        Private columnPrice4 As Global.System.Data.DataColumn
        
        Private columnPrice5 As Global.System.Data.DataColumn
        
        Private columnMargin As Global.System.Data.DataColumn
        
        Private columnMinimumQty As Global.System.Data.DataColumn
        
        Private columnReOrderQty As Global.System.Data.DataColumn
        
        Private columnBalanceQty As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnGrp As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnSalesAccount As Global.System.Data.DataColumn
        
        Private columnSalesReturn As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSizes As Global.System.Data.DataColumn
        
        Private columnMinimumPrice As Global.System.Data.DataColumn
        
        Private columnUomPoints As Global.System.Data.DataColumn
        
        Private columnUomRedeemPoints As Global.System.Data.DataColumn
        
        Private columnPOSPoints As Global.System.Data.DataColumn
        
        Private columnPOSRedeemPoints As Global.System.Data.DataColumn
        
        Private columnISBN As Global.System.Data.DataColumn
        
        Private columnPwp As Global.System.Data.DataColumn
        
        Private columnPwpDate As Global.System.Data.DataColumn
        
        Private columnUomPwpAmount As Global.System.Data.DataColumn
        
        Private columnUomPwpPrice As Global.System.Data.DataColumn
        
        Private columnPOSPwpAmount As Global.System.Data.DataColumn
        
        Private columnPOSPwpPrice As Global.System.Data.DataColumn
        
        Private columnMixID As Global.System.Data.DataColumn
        
        Private columnDiscQty As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnDownloadBal As Global.System.Data.DataColumn
        
        Private columnCalcBal As Global.System.Data.DataColumn
        
        Private columnUomIsFreeOne As Global.System.Data.DataColumn
        
        Private columnPOSIsFreeOne As Global.System.Data.DataColumn
        
        Private columnPromoPrice As Global.System.Data.DataColumn
        
        Private columnPromoStaTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnIsSerial As Global.System.Data.DataColumn
        
        Private columnIsWeightItem As Global.System.Data.DataColumn
        
        Private columnStkStaDate As Global.System.Data.DataColumn
        
        Private columnPwpEndDate As Global.System.Data.DataColumn
        
        Private columnFreeStaDate As Global.System.Data.DataColumn
        
        Private columnFreeEndDate As Global.System.Data.DataColumn
        
        Private columnChPriceExc As Global.System.Data.DataColumn
        
        Private columnCounter As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnMixStaDate As Global.System.Data.DataColumn
        
        Private columnMixEndDate As Global.System.Data.DataColumn
        
        Private columnMixNoOfItem As Global.System.Data.DataColumn
        
        Private columnMixDiscount As Global.System.Data.DataColumn
        
        Private columnPicturePath As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnArticleNo As Global.System.Data.DataColumn
        
        Private columnDiscQtyIsValue As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnConversion_Rate1 As Global.System.Data.DataColumn
        
        Private columnMargin1 As Global.System.Data.DataColumn
        
        Private columnMinimumQty1 As Global.System.Data.DataColumn
        
        Private columnReOrderQty1 As Global.System.Data.DataColumn
        
        Private columnBalanceQty1 As Global.System.Data.DataColumn
        
        Private columnUomPoints1 As Global.System.Data.DataColumn
        
        Private columnUomRedeemPoints1 As Global.System.Data.DataColumn
        
        Private columnPOSPoints1 As Global.System.Data.DataColumn
        
        Private columnPOSRedeemPoints1 As Global.System.Data.DataColumn
        
        Private columnDiscQty1 As Global.System.Data.DataColumn
        
        Private columnDownloadBal1 As Global.System.Data.DataColumn
        
        Private columnCalcBal1 As Global.System.Data.DataColumn
        
        Private columnAcGstTaxCodeSupply As Global.System.Data.DataColumn
        
        Private columnIsOpenNotes As Global.System.Data.DataColumn
        
        Private columnsIsGSTCom As Global.System.Data.DataColumn
        
        Private columnsIsGST As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AcStkAllRowChanging As AcStkAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AcStkAllRowChanged As AcStkAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AcStkAllRowDeleting As AcStkAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AcStkAllRowDeleted As AcStkAllRowChangeEventHandler
        
        Private Shared columnPwpDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPromoStaTime_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPromoEndTime_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnStkStaDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPwpEndDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnFreeStaDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnFreeEndDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnMixStaDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
        Private Shared columnMixEndDate_defaultValue As Date = Date.Parse("01/01/1899 00:00:00")
        
    End Class
    
End Class
