Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "POSTCC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/POSTCC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTPosSysmoduleUser = New TPosSysmoduleUserDataTable
        MyBase.Tables.Add(Me.tableTPosSysmoduleUser)
        Me.tableSysSetting = New SysSettingDataTable
        MyBase.Tables.Add(Me.tableSysSetting)
        Me.tableAcGroupLANTALIA = New AcGroupLANTALIADataTable
        MyBase.Tables.Add(Me.tableAcGroupLANTALIA)
        Me.tableAcDrataZoPromoDiscountQty = New AcDrataZoPromoDiscountQtyDataTable
        MyBase.Tables.Add(Me.tableAcDrataZoPromoDiscountQty)
        Me.tableAcStkCt = New AcStkCtDataTable
        MyBase.Tables.Add(Me.tableAcStkCt)
        Me.tableAcStkBal = New AcStkBalDataTable
        MyBase.Tables.Add(Me.tableAcStkBal)
        Me.tableAcCardCounter = New AcCardCounterDataTable
        MyBase.Tables.Add(Me.tableAcCardCounter)
        Me.tableAcSmCounter = New AcSmCounterDataTable
        MyBase.Tables.Add(Me.tableAcSmCounter)
        Me.tableTAcStkMultiBarcode = New TAcStkMultiBarcodeDataTable
        MyBase.Tables.Add(Me.tableTAcStkMultiBarcode)
        Me.tableTCAcDrataZoPromoDiscountQty = New TCAcDrataZoPromoDiscountQtyDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoDiscountQty)
        Me.tableTCAcDrataZoPromoCardGroup = New TCAcDrataZoPromoCardGroupDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoCardGroup)
        Me.tableTCAcDrataZoPromoBuyNFreeN = New TCAcDrataZoPromoBuyNFreeNDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoBuyNFreeN)
        Me.tableTCAcDrataZoPromoMixNMatch = New TCAcDrataZoPromoMixNMatchDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoMixNMatch)
        Me.tableTCAcDrataZoPromoPWP = New TCAcDrataZoPromoPWPDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoPWP)
        Me.tableTCAcDrataZoStockPromo = New TCAcDrataZoStockPromoDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoStockPromo)
        Me.tableTCAcPersonalCounter = New TCAcPersonalCounterDataTable
        MyBase.Tables.Add(Me.tableTCAcPersonalCounter)
        Me.tableTCAcSmCounter = New TCAcSmCounterDataTable
        MyBase.Tables.Add(Me.tableTCAcSmCounter)
        Me.tableTCSysSetting = New TCSysSettingDataTable
        MyBase.Tables.Add(Me.tableTCSysSetting)
        Me.tableTCPosSysModuleUser = New TCPosSysModuleUserDataTable
        MyBase.Tables.Add(Me.tableTCPosSysModuleUser)
        Me.tableTCAcStkBal = New TCAcStkBalDataTable
        MyBase.Tables.Add(Me.tableTCAcStkBal)
        Me.tableTCAcGroup = New TCAcGroupDataTable
        MyBase.Tables.Add(Me.tableTCAcGroup)
        Me.tableTCPOSCustomer1 = New TCPOSCustomer1DataTable
        MyBase.Tables.Add(Me.tableTCPOSCustomer1)
        Me.tableTCAcCardCounter = New TCAcCardCounterDataTable
        MyBase.Tables.Add(Me.tableTCAcCardCounter)
        Me.tableTCAcStkMultiBarcode = New TCAcStkMultiBarcodeDataTable
        MyBase.Tables.Add(Me.tableTCAcStkMultiBarcode)
        Me.tableTCPOSCustomer = New TCPOSCustomerDataTable
        MyBase.Tables.Add(Me.tableTCPOSCustomer)
        Me.tableTCSalesConfirm = New TCSalesConfirmDataTable
        MyBase.Tables.Add(Me.tableTCSalesConfirm)
        Me.tableTCSalesConfirmTerminal = New TCSalesConfirmTerminalDataTable
        MyBase.Tables.Add(Me.tableTCSalesConfirmTerminal)
        Me.tableTCSalesConfirmRequestRepost = New TCSalesConfirmRequestRepostDataTable
        MyBase.Tables.Add(Me.tableTCSalesConfirmRequestRepost)
        Me.tableTCAcPosCounterMenu = New TCAcPosCounterMenuDataTable
        MyBase.Tables.Add(Me.tableTCAcPosCounterMenu)
        Me.tableTCAcPosCatMenu = New TCAcPosCatMenuDataTable
        MyBase.Tables.Add(Me.tableTCAcPosCatMenu)
        Me.tableTCAcPosItemMenu = New TCAcPosItemMenuDataTable
        MyBase.Tables.Add(Me.tableTCAcPosItemMenu)
        Me.tableTCSysItemUpdateDate = New TCSysItemUpdateDateDataTable
        MyBase.Tables.Add(Me.tableTCSysItemUpdateDate)
        Me.tableTCAcPosMenu = New TCAcPosMenuDataTable
        MyBase.Tables.Add(Me.tableTCAcPosMenu)
        Me.tableTCAcVoucherMain = New TCAcVoucherMainDataTable
        MyBase.Tables.Add(Me.tableTCAcVoucherMain)
        Me.tableTCAcVoucherInActive = New TCAcVoucherInActiveDataTable
        MyBase.Tables.Add(Me.tableTCAcVoucherInActive)
        Me.tableTCAcModifier = New TCAcModifierDataTable
        MyBase.Tables.Add(Me.tableTCAcModifier)
        Me.tableTCAcModifierGroup = New TCAcModifierGroupDataTable
        MyBase.Tables.Add(Me.tableTCAcModifierGroup)
        Me.tableTCAcModifierItem = New TCAcModifierItemDataTable
        MyBase.Tables.Add(Me.tableTCAcModifierItem)
        Me.tableTCSysSyncPOSSetting = New TCSysSyncPOSSettingDataTable
        MyBase.Tables.Add(Me.tableTCSysSyncPOSSetting)
        Me.tableTCAcDrataZoPromoFreeDiffItem = New TCAcDrataZoPromoFreeDiffItemDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoFreeDiffItem)
        Me.tableTCAcDrataZoPromoRangeDiscount = New TCAcDrataZoPromoRangeDiscountDataTable
        MyBase.Tables.Add(Me.tableTCAcDrataZoPromoRangeDiscount)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTPosSysmoduleUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSysSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcGroupLANTALIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcDrataZoPromoDiscountQty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcStkCt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcStkBal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcCardCounter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAcSmCounter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTAcStkMultiBarcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoDiscountQty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoCardGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoBuyNFreeN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoMixNMatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoPWP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoStockPromo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcPersonalCounter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcSmCounter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSysSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCPosSysModuleUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcStkBal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCPOSCustomer1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcCardCounter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcStkMultiBarcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCPOSCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSalesConfirm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSalesConfirmTerminal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSalesConfirmRequestRepost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcPosCounterMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcPosCatMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcPosItemMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSysItemUpdateDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcPosMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcVoucherMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcVoucherInActive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcModifier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcModifierGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcModifierItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCSysSyncPOSSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoFreeDiffItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCAcDrataZoPromoRangeDiscount() As Boolean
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
        Dim ds As POSTCC = New POSTCC
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        sequence.Items.Add(any1)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TPosSysmoduleUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTranID As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TPosSysmoduleUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TPosSysmoduleUserRow
            Get
                Return CType(Me.Rows(index),TPosSysmoduleUserRow)
            End Get
        End Property
        
        Public Event TPosSysmoduleUserRowChanging As TPosSysmoduleUserRowChangeEventHandler
        
        Public Event TPosSysmoduleUserRowChanged As TPosSysmoduleUserRowChangeEventHandler
        
        Public Event TPosSysmoduleUserRowDeleting As TPosSysmoduleUserRowChangeEventHandler
        
        Public Event TPosSysmoduleUserRowDeleted As TPosSysmoduleUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTPosSysmoduleUserRow(ByVal row As TPosSysmoduleUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTPosSysmoduleUserRow(ByVal TranID As Integer, ByVal UserCode As String) As TPosSysmoduleUserRow
            Dim rowTPosSysmoduleUserRow As TPosSysmoduleUserRow = CType(Me.NewRow,TPosSysmoduleUserRow)
            Dim columnValuesArray() As Object = New Object() {TranID, UserCode}
            rowTPosSysmoduleUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTPosSysmoduleUserRow)
            Return rowTPosSysmoduleUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TPosSysmoduleUserDataTable = CType(MyBase.Clone,TPosSysmoduleUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TPosSysmoduleUserDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTranID = MyBase.Columns("TranID")
            Me.columnUserCode = MyBase.Columns("UserCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranID)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnTranID.AllowDBNull = false
            Me.columnUserCode.AllowDBNull = false
            Me.columnUserCode.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTPosSysmoduleUserRow() As TPosSysmoduleUserRow
            Return CType(Me.NewRow,TPosSysmoduleUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TPosSysmoduleUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TPosSysmoduleUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TPosSysmoduleUserRowChangedEvent) Is Nothing) Then
                RaiseEvent TPosSysmoduleUserRowChanged(Me, New TPosSysmoduleUserRowChangeEvent(CType(e.Row,TPosSysmoduleUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TPosSysmoduleUserRowChangingEvent) Is Nothing) Then
                RaiseEvent TPosSysmoduleUserRowChanging(Me, New TPosSysmoduleUserRowChangeEvent(CType(e.Row,TPosSysmoduleUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TPosSysmoduleUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent TPosSysmoduleUserRowDeleted(Me, New TPosSysmoduleUserRowChangeEvent(CType(e.Row,TPosSysmoduleUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TPosSysmoduleUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent TPosSysmoduleUserRowDeleting(Me, New TPosSysmoduleUserRowChangeEvent(CType(e.Row,TPosSysmoduleUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTPosSysmoduleUserRow(ByVal row As TPosSysmoduleUserRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSTCC = New POSTCC
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TPosSysmoduleUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SysSettingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCard1 As Global.System.Data.DataColumn
        
        Private columnCard2 As Global.System.Data.DataColumn
        
        Private columnCard3 As Global.System.Data.DataColumn
        
        Private columnCard4 As Global.System.Data.DataColumn
        
        Private columnCard5 As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnCard1Desc As Global.System.Data.DataColumn
        
        Private columnCard2Desc As Global.System.Data.DataColumn
        
        Private columnCard3Desc As Global.System.Data.DataColumn
        
        Private columnCard4Desc As Global.System.Data.DataColumn
        
        Private columnCard5Desc As Global.System.Data.DataColumn
        
        Private columnOtherDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event SysSettingRowChanging As SysSettingRowChangeEventHandler
        
        Public Event SysSettingRowChanged As SysSettingRowChangeEventHandler
        
        Public Event SysSettingRowDeleting As SysSettingRowChangeEventHandler
        
        Public Event SysSettingRowDeleted As SysSettingRowChangeEventHandler
        
    End Class
    
End Class
