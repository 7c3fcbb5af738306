Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AcDefacc"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AcDefacc
    Inherits Global.System.Data.DataSet
    
    Private tableAcDefacc As AcDefaccDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcDefacc")) Is Nothing) Then
                MyBase.Tables.Add(New AcDefaccDataTable(ds.Tables("AcDefacc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property _AcDefacc() As AcDefaccDataTable
        Get
            Return Me.tableAcDefacc
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AcDefacc = CType(MyBase.Clone, AcDefacc)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcDefacc")) Is Nothing) Then
                MyBase.Tables.Add(New AcDefaccDataTable(ds.Tables("AcDefacc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcDefacc = CType(MyBase.Tables("AcDefacc"), AcDefaccDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcDefacc) Is Nothing) Then
                Me.tableAcDefacc.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "AcDefacc"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcDefacc = New AcDefaccDataTable
        MyBase.Tables.Add(Me.tableAcDefacc)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_AcDefacc() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AcDefacc = New AcDefacc()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub AcDefaccRowChangeEventHandler(ByVal sender As Object, ByVal e As AcDefaccRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class AcDefaccDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCard1 As Global.System.Data.DataColumn

        Private columnCard2 As Global.System.Data.DataColumn

        Private columnCard3 As Global.System.Data.DataColumn

        Private columnCard4 As Global.System.Data.DataColumn

        Private columnCard5 As Global.System.Data.DataColumn

        Private columnAllowPoint As Global.System.Data.DataColumn

        Private columnPoints As Global.System.Data.DataColumn

        Private columnPointAmount As Global.System.Data.DataColumn

        Private columnPwpGrp1 As Global.System.Data.DataColumn

        Private columnPwpGrp2 As Global.System.Data.DataColumn

        Private columnPwpGrp3 As Global.System.Data.DataColumn

        Private columnCard1Desc As Global.System.Data.DataColumn

        Private columnCard2Desc As Global.System.Data.DataColumn

        Private columnCard3Desc As Global.System.Data.DataColumn

        Private columnCard4Desc As Global.System.Data.DataColumn

        Private columnCard5Desc As Global.System.Data.DataColumn

        Private columnCurrency As Global.System.Data.DataColumn

        Private columnGstSalesTaxCode As Global.System.Data.DataColumn

        Private columnGstNonTaxCode As Global.System.Data.DataColumn

        Private columnGSTEffectiveDate As Global.System.Data.DataColumn

        Private columnsIsGST As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcDefacc"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AllowPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowPoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoints
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PointAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PwpGrp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PwpGrp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PwpGrp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard1Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard2Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard3Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card4DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard4Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card5DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard5Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GstSalesTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstSalesTaxCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GstNonTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstNonTaxCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GSTEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTEffectiveDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sIsGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcDefaccRow
            Get
                Return CType(Me.Rows(index), AcDefaccRow)
            End Get
        End Property

        Public Event AcDefaccRowChanging As AcDefaccRowChangeEventHandler

        Public Event AcDefaccRowChanged As AcDefaccRowChangeEventHandler

        Public Event AcDefaccRowDeleting As AcDefaccRowChangeEventHandler

        Public Event AcDefaccRowDeleted As AcDefaccRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddAcDefaccRow(ByVal row As AcDefaccRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddAcDefaccRow( _
                    ByVal Card1 As String, _
                    ByVal Card2 As String, _
                    ByVal Card3 As String, _
                    ByVal Card4 As String, _
                    ByVal Card5 As String, _
                    ByVal AllowPoint As String, _
                    ByVal Points As Double, _
                    ByVal PointAmount As Decimal, _
                    ByVal PwpGrp1 As String, _
                    ByVal PwpGrp2 As String, _
                    ByVal PwpGrp3 As String, _
                    ByVal Card1Desc As String, _
                    ByVal Card2Desc As String, _
                    ByVal Card3Desc As String, _
                    ByVal Card4Desc As String, _
                    ByVal Card5Desc As String, _
                    ByVal Currency As String, _
                    ByVal GstSalesTaxCode As String, _
                    ByVal GstNonTaxCode As String, _
                    ByVal GSTEffectiveDate As Date, _
                    ByVal sIsGST As String) As AcDefaccRow
            Dim rowAcDefaccRow As AcDefaccRow = CType(Me.NewRow, AcDefaccRow)
            Dim columnValuesArray() As Object = New Object() {Card1, Card2, Card3, Card4, Card5, AllowPoint, Points, PointAmount, PwpGrp1, PwpGrp2, PwpGrp3, Card1Desc, Card2Desc, Card3Desc, Card4Desc, Card5Desc, Currency, GstSalesTaxCode, GstNonTaxCode, GSTEffectiveDate, sIsGST}
            rowAcDefaccRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcDefaccRow)
            Return rowAcDefaccRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcDefaccDataTable = CType(MyBase.Clone, AcDefaccDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcDefaccDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCard1 = MyBase.Columns("Card1")
            Me.columnCard2 = MyBase.Columns("Card2")
            Me.columnCard3 = MyBase.Columns("Card3")
            Me.columnCard4 = MyBase.Columns("Card4")
            Me.columnCard5 = MyBase.Columns("Card5")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnPwpGrp1 = MyBase.Columns("PwpGrp1")
            Me.columnPwpGrp2 = MyBase.Columns("PwpGrp2")
            Me.columnPwpGrp3 = MyBase.Columns("PwpGrp3")
            Me.columnCard1Desc = MyBase.Columns("Card1Desc")
            Me.columnCard2Desc = MyBase.Columns("Card2Desc")
            Me.columnCard3Desc = MyBase.Columns("Card3Desc")
            Me.columnCard4Desc = MyBase.Columns("Card4Desc")
            Me.columnCard5Desc = MyBase.Columns("Card5Desc")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnGstSalesTaxCode = MyBase.Columns("GstSalesTaxCode")
            Me.columnGstNonTaxCode = MyBase.Columns("GstNonTaxCode")
            Me.columnGSTEffectiveDate = MyBase.Columns("GSTEffectiveDate")
            Me.columnsIsGST = MyBase.Columns("sIsGST")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCard1 = New Global.System.Data.DataColumn("Card1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1)
            Me.columnCard2 = New Global.System.Data.DataColumn("Card2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2)
            Me.columnCard3 = New Global.System.Data.DataColumn("Card3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3)
            Me.columnCard4 = New Global.System.Data.DataColumn("Card4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4)
            Me.columnCard5 = New Global.System.Data.DataColumn("Card5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5)
            Me.columnAllowPoint = New Global.System.Data.DataColumn("AllowPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPoint)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnPointAmount = New Global.System.Data.DataColumn("PointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointAmount)
            Me.columnPwpGrp1 = New Global.System.Data.DataColumn("PwpGrp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp1)
            Me.columnPwpGrp2 = New Global.System.Data.DataColumn("PwpGrp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp2)
            Me.columnPwpGrp3 = New Global.System.Data.DataColumn("PwpGrp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp3)
            Me.columnCard1Desc = New Global.System.Data.DataColumn("Card1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1Desc)
            Me.columnCard2Desc = New Global.System.Data.DataColumn("Card2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2Desc)
            Me.columnCard3Desc = New Global.System.Data.DataColumn("Card3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3Desc)
            Me.columnCard4Desc = New Global.System.Data.DataColumn("Card4Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4Desc)
            Me.columnCard5Desc = New Global.System.Data.DataColumn("Card5Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5Desc)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnGstSalesTaxCode = New Global.System.Data.DataColumn("GstSalesTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstSalesTaxCode)
            Me.columnGstNonTaxCode = New Global.System.Data.DataColumn("GstNonTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstNonTaxCode)
            Me.columnGSTEffectiveDate = New Global.System.Data.DataColumn("GSTEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTEffectiveDate)
            Me.columnsIsGST = New Global.System.Data.DataColumn("sIsGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGST)
            Me.columnCard1.AutoIncrementStep = -1
            Me.columnCard1.Caption = ""
            Me.columnCard1.MaxLength = 10
            Me.columnCard2.AutoIncrementStep = -1
            Me.columnCard2.Caption = ""
            Me.columnCard2.MaxLength = 10
            Me.columnCard3.AutoIncrementStep = -1
            Me.columnCard3.Caption = ""
            Me.columnCard3.MaxLength = 10
            Me.columnCard4.AutoIncrementStep = -1
            Me.columnCard4.Caption = ""
            Me.columnCard4.MaxLength = 10
            Me.columnCard5.AutoIncrementStep = -1
            Me.columnCard5.Caption = ""
            Me.columnCard5.MaxLength = 10
            Me.columnAllowPoint.AutoIncrementStep = -1
            Me.columnAllowPoint.Caption = ""
            Me.columnAllowPoint.MaxLength = 1
            Me.columnPoints.AutoIncrementStep = -1
            Me.columnPoints.Caption = ""
            Me.columnPointAmount.AutoIncrementStep = -1
            Me.columnPointAmount.Caption = ""
            Me.columnPwpGrp1.AutoIncrementStep = -1
            Me.columnPwpGrp1.Caption = ""
            Me.columnPwpGrp1.MaxLength = 10
            Me.columnPwpGrp2.AutoIncrementStep = -1
            Me.columnPwpGrp2.Caption = ""
            Me.columnPwpGrp2.MaxLength = 10
            Me.columnPwpGrp3.AutoIncrementStep = -1
            Me.columnPwpGrp3.Caption = ""
            Me.columnPwpGrp3.MaxLength = 10
            Me.columnCard1Desc.AutoIncrementStep = -1
            Me.columnCard1Desc.Caption = ""
            Me.columnCard1Desc.MaxLength = 100
            Me.columnCard2Desc.AutoIncrementStep = -1
            Me.columnCard2Desc.Caption = ""
            Me.columnCard2Desc.MaxLength = 100
            Me.columnCard3Desc.AutoIncrementStep = -1
            Me.columnCard3Desc.Caption = ""
            Me.columnCard3Desc.MaxLength = 100
            Me.columnCard4Desc.AutoIncrementStep = -1
            Me.columnCard4Desc.Caption = ""
            Me.columnCard4Desc.MaxLength = 100
            Me.columnCard5Desc.AutoIncrementStep = -1
            Me.columnCard5Desc.Caption = ""
            Me.columnCard5Desc.MaxLength = 100
            Me.columnCurrency.AutoIncrementStep = -1
            Me.columnCurrency.Caption = ""
            Me.columnCurrency.MaxLength = 10
            Me.columnGstSalesTaxCode.AutoIncrementStep = -1
            Me.columnGstSalesTaxCode.Caption = ""
            Me.columnGstSalesTaxCode.MaxLength = 10
            Me.columnGstNonTaxCode.AutoIncrementStep = -1
            Me.columnGstNonTaxCode.Caption = ""
            Me.columnGstNonTaxCode.MaxLength = 10
            Me.ExtendedProperties.Add("Generator_TablePropName", "_AcDefacc")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AcDefacc")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewAcDefaccRow() As AcDefaccRow
            Return CType(Me.NewRow, AcDefaccRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcDefaccRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcDefaccRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcDefaccRowChangedEvent) Is Nothing) Then
                RaiseEvent AcDefaccRowChanged(Me, New AcDefaccRowChangeEvent(CType(e.Row, AcDefaccRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcDefaccRowChangingEvent) Is Nothing) Then
                RaiseEvent AcDefaccRowChanging(Me, New AcDefaccRowChangeEvent(CType(e.Row, AcDefaccRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcDefaccRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcDefaccRowDeleted(Me, New AcDefaccRowChangeEvent(CType(e.Row, AcDefaccRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcDefaccRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcDefaccRowDeleting(Me, New AcDefaccRowChangeEvent(CType(e.Row, AcDefaccRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveAcDefaccRow(ByVal row As AcDefaccRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AcDefacc = New AcDefacc()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcDefaccDataTable"
            type.Attributes.Add(attribute2)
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub AcDefaccDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If e.Column.ColumnName = Me.Card5DescColumn.ColumnName Then
            End If
        End Sub


    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AcDefaccRow
        Inherits Global.System.Data.DataRow

        Private tableAcDefacc As AcDefaccDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcDefacc = CType(Me.Table, AcDefaccDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card1' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card2' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card3' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card4' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card5() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card5' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AllowPoint() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.AllowPointColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowPoint' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.AllowPointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Points() As Double
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.PointsColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAcDefacc.PointsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PointAmount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.PointAmountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointAmount' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcDefacc.PointAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PwpGrp1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.PwpGrp1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp1' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.PwpGrp1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PwpGrp2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.PwpGrp2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp2' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.PwpGrp2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PwpGrp3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.PwpGrp3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp3' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.PwpGrp3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card1Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card1DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card1Desc' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card1DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card2Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card2DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card2Desc' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card2DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card3Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card3DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card3Desc' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card3DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card4Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card4DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card4Desc' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card4DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card5Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.Card5DescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card5Desc' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.Card5DescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Currency() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.CurrencyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.CurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GstSalesTaxCode() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.GstSalesTaxCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GstSalesTaxCode' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.GstSalesTaxCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GstNonTaxCode() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.GstNonTaxCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GstNonTaxCode' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.GstNonTaxCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GSTEffectiveDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.GSTEffectiveDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTEffectiveDate' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcDefacc.GSTEffectiveDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sIsGST() As String
            Get
                Try
                    Return CType(Me(Me.tableAcDefacc.sIsGSTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGST' in table 'AcDefacc' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcDefacc.sIsGSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard1Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard1Null()
            Me(Me.tableAcDefacc.Card1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard2Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard2Null()
            Me(Me.tableAcDefacc.Card2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard3Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard3Null()
            Me(Me.tableAcDefacc.Card3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard4Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard4Null()
            Me(Me.tableAcDefacc.Card4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard5Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard5Null()
            Me(Me.tableAcDefacc.Card5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAllowPointNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.AllowPointColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAllowPointNull()
            Me(Me.tableAcDefacc.AllowPointColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.PointsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPointsNull()
            Me(Me.tableAcDefacc.PointsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPointAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.PointAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPointAmountNull()
            Me(Me.tableAcDefacc.PointAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPwpGrp1Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.PwpGrp1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPwpGrp1Null()
            Me(Me.tableAcDefacc.PwpGrp1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPwpGrp2Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.PwpGrp2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPwpGrp2Null()
            Me(Me.tableAcDefacc.PwpGrp2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPwpGrp3Null() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.PwpGrp3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPwpGrp3Null()
            Me(Me.tableAcDefacc.PwpGrp3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard1DescNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card1DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard1DescNull()
            Me(Me.tableAcDefacc.Card1DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard2DescNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card2DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard2DescNull()
            Me(Me.tableAcDefacc.Card2DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard3DescNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card3DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard3DescNull()
            Me(Me.tableAcDefacc.Card3DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard4DescNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card4DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard4DescNull()
            Me(Me.tableAcDefacc.Card4DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard5DescNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.Card5DescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard5DescNull()
            Me(Me.tableAcDefacc.Card5DescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.CurrencyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCurrencyNull()
            Me(Me.tableAcDefacc.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGstSalesTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.GstSalesTaxCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGstSalesTaxCodeNull()
            Me(Me.tableAcDefacc.GstSalesTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGstNonTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.GstNonTaxCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGstNonTaxCodeNull()
            Me(Me.tableAcDefacc.GstNonTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGSTEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.GSTEffectiveDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGSTEffectiveDateNull()
            Me(Me.tableAcDefacc.GSTEffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssIsGSTNull() As Boolean
            Return Me.IsNull(Me.tableAcDefacc.sIsGSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsIsGSTNull()
            Me(Me.tableAcDefacc.sIsGSTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AcDefaccRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcDefaccRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AcDefaccRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AcDefaccRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
