' Defines strongly typed DataTables nested in the POSTCC DataSet, each exposing its columns, rows
' and row events under typed names. A discount-quantity table builds its eight columns in
' InitClass when created with New; after Clone or deserialization, InitVars rebinds the column
' fields by name. Every row comes through NewRowFromBuilder as a typed row, and the base row
' events are re-raised as typed events. The shared GetTypedTableSchema describes a table for XML
' serialization and adds the POSTCC schema to the caller's schema set unless a byte-identical copy
' with the same target namespace is already there. The card-group table follows the same
' construction, Add, Clone and CreateInstance pattern.
Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAcStkMultiBarcodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns a complex type whose sequence admits any number of XML Schema elements followed
        ''' by one diffgram element, with fixed attributes naming the POSTCC namespace and this
        ''' table class. As a side effect it puts the POSTCC schema into xs, once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The fresh POSTCC instance is used only to read its Namespace and its serializable
            ' schema; none of its data is used.
            Dim ds As POSTCC = New POSTCC()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated any number of times; Lax processing validates those elements only where a
            ' declaration is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set means exactly one diffgram element is expected
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAcStkMultiBarcodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only when xs already holds schemas under this target
            ' namespace; otherwise control falls through to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The POSTCC schema is written to s1 once, and each candidate in xs is then
                    ' written to s2, so each candidate costs only a single serialization.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write drops the previous candidate's bytes, so
                        ' its Length reflects only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. For two 500-byte schemas whose 120th byte differs,
                            ' the loop stops with s1.Position at 120, short of 500, so that
                            ' candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already in xs and the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had nothing under this namespace or no candidate was byte-identical.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TCAcDrataZoPromoDiscountQtyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set by InitClass on normal construction and by InitVars after Clone
        ''' or deserialization; the typed column properties and row accessors read these fields
        ''' rather than looking columns up by name.
        ''' </summary>
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        Private columnDateStart As Global.System.Data.DataColumn
        
        Private columnDateEnd As Global.System.Data.DataColumn
        
        Private columnTimeStart As Global.System.Data.DataColumn
        
        Private columnTimeEnd As Global.System.Data.DataColumn
        
        Private columnBuyFixedQty As Global.System.Data.DataColumn
        
        Private columnFixedQtyDiscount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass runs, and BeginInit/EndInit bracket the column
        ''' setup so initialization completes in one step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCAcDrataZoPromoDiscountQty"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating any columns. The table
        ''' must belong to a DataSet, because table.DataSet is dereferenced. CaseSensitive, Locale
        ''' and Namespace are copied only where the table overrides its DataSet's value, while
        ''' Prefix and MinimumCapacity are always copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two distinct CultureInfo
            ' objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data; InitVars then
        ''' points the column fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing until InitClass or InitVars has run, which is the case on an instance
        ''' built with the Friend copy constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuyFixedQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyFixedQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FixedQtyDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedQtyDiscount
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, including rows in Deleted state. Browsable(false) keeps it out of
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count-1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCAcDrataZoPromoDiscountQtyRow
            Get
                Return CType(Me.Rows(index),TCAcDrataZoPromoDiscountQtyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only by the OnRow overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        Public Event TCAcDrataZoPromoDiscountQtyRowChanging As TCAcDrataZoPromoDiscountQtyRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoDiscountQtyRowChanged As TCAcDrataZoPromoDiscountQtyRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoDiscountQtyRowDeleting As TCAcDrataZoPromoDiscountQtyRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoDiscountQtyRowDeleted As TCAcDrataZoPromoDiscountQtyRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already be in a collection;
        ''' Rows.Add rejects it otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCAcDrataZoPromoDiscountQtyRow(ByVal row As TCAcDrataZoPromoDiscountQtyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned positionally through ItemArray, so their order must match the column
        ''' order created in InitClass. For example, a StockID of 21 characters fails against the
        ''' 20-character MaxLength before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCAcDrataZoPromoDiscountQtyRow(ByVal StockID As String, ByVal UOM As String, ByVal DateStart As Date, ByVal DateEnd As Date, ByVal TimeStart As Date, ByVal TimeEnd As Date, ByVal BuyFixedQty As Decimal, ByVal FixedQtyDiscount As Decimal) As TCAcDrataZoPromoDiscountQtyRow
            Dim rowTCAcDrataZoPromoDiscountQtyRow As TCAcDrataZoPromoDiscountQtyRow = CType(Me.NewRow,TCAcDrataZoPromoDiscountQtyRow)
            Dim columnValuesArray() As Object = New Object() {StockID, UOM, DateStart, DateEnd, TimeStart, TimeEnd, BuyFixedQty, FixedQtyDiscount}
            rowTCAcDrataZoPromoDiscountQtyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCAcDrataZoPromoDiscountQtyRow)
            Return rowTCAcDrataZoPromoDiscountQtyRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so each item is a DataRow object that can be cast to
        ''' TCAcDrataZoPromoDiscountQtyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars then rebinds the copy's
        ''' fields to the copy's own columns, so its typed properties never refer to the source
        ''' table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCAcDrataZoPromoDiscountQtyDataTable = CType(MyBase.Clone,TCAcDrataZoPromoDiscountQtyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create instances of this typed table during Clone and Copy, instead
        ''' of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCAcDrataZoPromoDiscountQtyDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its exact name; a name the table lacks leaves the field Nothing
        ''' rather than throwing, so a later use of that field fails instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnDateStart = MyBase.Columns("DateStart")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnTimeStart = MyBase.Columns("TimeStart")
            Me.columnTimeEnd = MyBase.Columns("TimeEnd")
            Me.columnBuyFixedQty = MyBase.Columns("BuyFixedQty")
            Me.columnFixedQtyDiscount = MyBase.Columns("FixedQtyDiscount")
        End Sub
        
        ''' <summary>
        ''' Runs only from the public constructor, between BeginInit and EndInit; every column maps
        ''' to an XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order that ItemArray in AddTCAcDrataZoPromoDiscountQtyRow
            ' relies on. Reordering them moves values into the wrong columns.
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnDateStart = New Global.System.Data.DataColumn("DateStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateStart)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnTimeStart = New Global.System.Data.DataColumn("TimeStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStart)
            Me.columnTimeEnd = New Global.System.Data.DataColumn("TimeEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEnd)
            Me.columnBuyFixedQty = New Global.System.Data.DataColumn("BuyFixedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyFixedQty)
            Me.columnFixedQtyDiscount = New Global.System.Data.DataColumn("FixedQtyDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedQtyDiscount)
            ' Only StockID and UOM have length limits; longer strings are rejected when assigned.
            ' The date and decimal columns have no such limit.
            Me.columnStockID.MaxLength = 20
            Me.columnUOM.MaxLength = 5
        End Sub
        
        ''' <summary>
        ''' The new row is detached: it gets default values but does not appear in Rows until it is
        ''' passed to AddTCAcDrataZoPromoDiscountQtyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTCAcDrataZoPromoDiscountQtyRow() As TCAcDrataZoPromoDiscountQtyRow
            Return CType(Me.NewRow,TCAcDrataZoPromoDiscountQtyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a TCAcDrataZoPromoDiscountQtyRow. The casts in
            ' Item, the Add methods and the event overrides rely on this.
            Return New TCAcDrataZoPromoDiscountQtyRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so typed rows match the type
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TCAcDrataZoPromoDiscountQtyRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so listeners on the untyped RowChanged event are notified
        ''' before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event field holds the delegate behind the typed event; checking it for Nothing
            ' avoids building event arguments when no handler is attached.
            If (Not (Me.TCAcDrataZoPromoDiscountQtyRowChangedEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoDiscountQtyRowChanged(Me, New TCAcDrataZoPromoDiscountQtyRowChangeEvent(CType(e.Row,TCAcDrataZoPromoDiscountQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing is raised before the change is applied, so a handler that throws stops the
            ' change from being made.
            MyBase.OnRowChanging(e)
            If (Not (Me.TCAcDrataZoPromoDiscountQtyRowChangingEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoDiscountQtyRowChanging(Me, New TCAcDrataZoPromoDiscountQtyRowChangeEvent(CType(e.Row,TCAcDrataZoPromoDiscountQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted is raised, the row is in Deleted state, and handlers reading its
            ' current values get an error.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TCAcDrataZoPromoDiscountQtyRowDeletedEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoDiscountQtyRowDeleted(Me, New TCAcDrataZoPromoDiscountQtyRowChangeEvent(CType(e.Row,TCAcDrataZoPromoDiscountQtyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TCAcDrataZoPromoDiscountQtyRowDeletingEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoDiscountQtyRowDeleting(Me, New TCAcDrataZoPromoDiscountQtyRowChangeEvent(CType(e.Row,TCAcDrataZoPromoDiscountQtyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely, unlike DataRow.Delete, which keeps
        ''' it in Deleted state for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCAcDrataZoPromoDiscountQtyRow(ByVal row As TCAcDrataZoPromoDiscountQtyRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same construction as the other GetTypedTableSchema; only the fixed tableTypeName value
        ''' differs, so both add the same POSTCC schema, once, to a shared set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As POSTCC = New POSTCC()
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
            ' This fixed value names this table class, so the produced type can be told apart from
            ' other tables' types in the same namespace.
            attribute2.FixedValue = "TCAcDrataZoPromoDiscountQtyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' With no schema under this namespace, the comparison is skipped and the schema is
            ' added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears bytes left from the previous candidate before the next schema is
                        ' written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first mismatch or at the end of s1; only a run that
                            ' reaches the end counts as identical.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already present, so the set is left
                            ' unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early Return and normal completion, so neither stream is
                    ' left open.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adding only when no identical schema was found keeps repeated calls from registering
            ' the same POSTCC schema twice.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TCAcDrataZoPromoCardGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the name first, then builds the columns inside BeginInit/EndInit, as the
        ''' discount-quantity table does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCAcDrataZoPromoCardGroup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, with the same rules as the discount-quantity table:
        ''' overridden CaseSensitive, Locale and Namespace, plus Prefix and MinimumCapacity. The
        ''' source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores columns and rows through the base class, then rebinds the column fields by name
        ''' through InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the CardGroup column reference the table holds in its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEnd
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all rows in the Rows collection, deleted ones included; it is hidden from
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' A failed cast here would mean a row of another type got into Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCAcDrataZoPromoCardGroupRow
            Get
                Return CType(Me.Rows(index),TCAcDrataZoPromoCardGroupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, for handlers that want
        ''' TCAcDrataZoPromoCardGroupRow without casting.
        ''' </summary>
        Public Event TCAcDrataZoPromoCardGroupRowChanging As TCAcDrataZoPromoCardGroupRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoCardGroupRowChanged As TCAcDrataZoPromoCardGroupRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoCardGroupRowDeleting As TCAcDrataZoPromoCardGroupRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoCardGroupRowDeleted As TCAcDrataZoPromoCardGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Accepts only a detached row created by this table; a row already in a table is rejected
        ''' by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCAcDrataZoPromoCardGroupRow(ByVal row As TCAcDrataZoPromoCardGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ItemArray is filled in parameter order: CardGroup, DiscountType, DiscountTypeDesc,
        ''' Discount, then the four date/time values. Here Discount comes before the dates, unlike
        ''' the discount-quantity table, so each table's Add arguments must follow its own column
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCAcDrataZoPromoCardGroupRow(ByVal CardGroup As String, ByVal DiscountType As String, ByVal DiscountTypeDesc As String, ByVal Discount As Decimal, ByVal DateStart As Date, ByVal DateEnd As Date, ByVal TimeStart As Date, ByVal TimeEnd As Date) As TCAcDrataZoPromoCardGroupRow
            Dim rowTCAcDrataZoPromoCardGroupRow As TCAcDrataZoPromoCardGroupRow = CType(Me.NewRow,TCAcDrataZoPromoCardGroupRow)
            Dim columnValuesArray() As Object = New Object() {CardGroup, DiscountType, DiscountTypeDesc, Discount, DateStart, DateEnd, TimeStart, TimeEnd}
            rowTCAcDrataZoPromoCardGroupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCAcDrataZoPromoCardGroupRow)
            Return rowTCAcDrataZoPromoCardGroupRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so callers cast each item to TCAcDrataZoPromoCardGroupRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars makes the copy's column fields refer to its own columns
        ''' rather than the source's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCAcDrataZoPromoCardGroupDataTable = CType(MyBase.Clone,TCAcDrataZoPromoCardGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce this typed table rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCAcDrataZoPromoCardGroupDataTable()
        End Function
        
    End Class
    
End Class
