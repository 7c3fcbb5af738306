' Defines typed ADO.NET tables for a POS menu dataset: one keyed by Code, one placing categories
' at a Menu/Page/Position slot, and one mapping a Barcode within a Menu to a category, page and
' position. Each table builds its columns and key constraint in InitClass, and InitVars rebinds
' the column fields by name whenever the columns come from somewhere else, such as deserialization
' or Clone. Rows are created through the NewRow/NewRowFromBuilder pair so they arrive as the typed
' row class, and row events are re-raised as typed events after the base handling.
' GetTypedTableSchema builds a per-table XML schema type and registers the dataset schema in the
' caller's schema set only once.
Option Strict Off
Option Explicit On

Partial Public Class POSMisc
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPosMenuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets TableName before InitClass runs, and wraps InitClass in BeginInit/EndInit so column
        ''' and constraint setup is completed as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPosMenu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, and requires that table to belong to
        ''' a DataSet, because table.DataSet is read unconditionally and a Nothing DataSet would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the owning DataSet are copied explicitly; matching
            ' values are left alone so this table keeps following whatever DataSet it is later
            ' attached to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
            ' without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' points the column fields at them; without that step the typed column properties would
        ''' return Nothing after deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked deleted but not yet
        ''' accepted. It is hidden from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count - 1
        ''' throws from the underlying Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPosMenuRow
            Get
                Return CType(Me.Rows(index),AcPosMenuRow)
            End Get
        End Property
        
        Public Event AcPosMenuRowChanging As AcPosMenuRowChangeEventHandler
        
        Public Event AcPosMenuRowChanged As AcPosMenuRowChangeEventHandler
        
        Public Event AcPosMenuRowDeleting As AcPosMenuRowChangeEventHandler
        
        Public Event AcPosMenuRowDeleted As AcPosMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAcPosMenuRow(ByVal row As AcPosMenuRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ItemArray assigns values by column position, so the array order Code, Description must
        ''' match the table's column order. The row is added immediately, so key or constraint
        ''' violations throw here and leave the row out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAcPosMenuRow(ByVal Code As String, ByVal Description As String) As AcPosMenuRow
            Dim rowAcPosMenuRow As AcPosMenuRow = CType(Me.NewRow,AcPosMenuRow)
            Dim columnValuesArray() As Object = New Object() {Code, Description}
            rowAcPosMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPosMenuRow)
            Return rowAcPosMenuRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the table's primary key with the single value Code, and returns
        ''' Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCode(ByVal Code As String) As AcPosMenuRow
            Return CType(Me.Rows.Find(New Object() {Code}),AcPosMenuRow)
        End Function
        
    End Class
    
    Partial Public Class AcPosCatMenuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a fresh instance from CreateInstance. InitVars then
        ''' binds the clone's column fields to the clone's own Columns collection, so its typed
        ''' accessors do not point at columns belonging to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPosCatMenuDataTable = CType(MyBase.Clone,AcPosCatMenuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a typed instance, so Clone and Copy return this table type rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPosCatMenuDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name, so the names here must match the ones InitClass uses;
        ''' a missing name leaves that field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMenu = MyBase.Columns("Menu")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnCategory = MyBase.Columns("Category")
        End Sub
        
        ''' <summary>
        ''' Builds the schema once for a new table: four columns are added in the order Menu, Page,
        ''' Position, Category, which is also their ItemArray order, and then the key and column
        ''' limits are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMenu = New Global.System.Data.DataColumn("Menu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenu)
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            ' The third argument makes this the primary key on Menu, Page and Position, so each
            ' slot holds at most one category row. For example, a second row with Menu "MAIN",
            ' Page 1, Position 3 is rejected with a constraint exception.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPosCatMenu", New Global.System.Data.DataColumn() {Me.columnMenu, Me.columnPage, Me.columnPosition}, true))
            ' Every column rejects DBNull. Menu is limited to 30 characters and Category to 50, so
            ' longer strings throw when they are assigned.
            Me.columnMenu.AllowDBNull = false
            Me.columnMenu.Caption = ""
            Me.columnMenu.MaxLength = 30
            Me.columnPage.AllowDBNull = false
            Me.columnPage.Caption = ""
            Me.columnPosition.AllowDBNull = false
            Me.columnPosition.Caption = ""
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.Caption = ""
            Me.columnCategory.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not part of Rows until it is
        ''' passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAcPosCatMenuRow() As AcPosCatMenuRow
            Return CType(Me.NewRow,AcPosCatMenuRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this override, which is why the casts to AcPosCatMenuRow elsewhere
        ''' in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPosCatMenuRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when creating row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPosCatMenuRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so the untyped RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Reads the event's backing field, so a typed event-args object is built only when at
            ' least one handler is attached.
            If (Not (Me.AcPosCatMenuRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPosCatMenuRowChanged(Me, New AcPosCatMenuRowChangeEvent(CType(e.Row,AcPosCatMenuRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing phase; a handler that throws here stops the pending
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPosCatMenuRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPosCatMenuRowChanging(Me, New AcPosCatMenuRowChangeEvent(CType(e.Row,AcPosCatMenuRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted; e.Row is still the typed row object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPosCatMenuRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPosCatMenuRowDeleted(Me, New AcPosCatMenuRowChangeEvent(CType(e.Row,AcPosCatMenuRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes effect, so handlers can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPosCatMenuRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPosCatMenuRowDeleting(Me, New AcPosCatMenuRowChangeEvent(CType(e.Row,AcPosCatMenuRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and removes it from the collection at once, so no
        ''' deleted-state copy is kept for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAcPosCatMenuRow(ByVal row As AcPosCatMenuRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized on its own. The type
        ''' is an open sequence: any number of elements from the XML Schema namespace, then one
        ''' element from the diffgram namespace. Fixed attributes record the dataset namespace and
        ''' this table's type name. As a side effect, the dataset's schema is added to xs unless a
        ''' matching one is already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As POSMisc = New POSMisc()
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
            ' unbounded, and Lax validates those elements only when a schema for them is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
            ' after the schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' A new POSMisc is created only to read its Namespace and schema, so the fixed
            ' namespace value always equals the dataset's default namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPosCatMenuDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Existing schemas are matched by target namespace first and then by serialized
            ' content, so an equivalent schema is never added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once, and each candidate schema is
                    ' written to s2 for comparison against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps earlier candidates from piling up in
                        ' the stream, which would otherwise make every later length check fail.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rejects a candidate without reading any bytes. With
                        ' equal lengths, for example 2048 bytes each, both streams are rewound and
                        ' read in step.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty; all the work is in the condition, where each
                            ' ReadByte call advances its stream.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the comparison has consumed all of s1, the schema is taken as
                            ' already present and the type is returned without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as on normal exit, so both memory streams
                    ' are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this target namespace exists or none matched; the
            ' dataset schema is then registered and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPosItemMenuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields are set by InitClass for a new table and by InitVars otherwise; the
        ''' typed properties and row accessors read them.
        ''' </summary>
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnMenu As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnPage As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass runs, and wraps InitClass in BeginInit/EndInit so column
        ''' and key setup happens as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPosItemMenu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Like the other copy constructor, it needs the source table to have a DataSet, and it
        ''' copies only the settings that differ from that DataSet.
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
        ''' After the base constructor restores the serialized columns, InitVars rebinds the five
        ''' column fields so the typed properties are not left as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPosItemMenuRow
            Get
                Return CType(Me.Rows(index),AcPosItemMenuRow)
            End Get
        End Property
        
        Public Event AcPosItemMenuRowChanging As AcPosItemMenuRowChangeEventHandler
        
        Public Event AcPosItemMenuRowChanged As AcPosItemMenuRowChangeEventHandler
        
        Public Event AcPosItemMenuRowDeleting As AcPosItemMenuRowChangeEventHandler
        
        Public Event AcPosItemMenuRowDeleted As AcPosItemMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAcPosItemMenuRow(ByVal row As AcPosItemMenuRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The value array follows the column order InitClass creates: Barcode, Menu, Category,
        ''' Page, Position. A duplicate Barcode and Menu pair, a Nothing value or a string over its
        ''' MaxLength makes the add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAcPosItemMenuRow(ByVal Barcode As String, ByVal Menu As String, ByVal Category As String, ByVal Page As Integer, ByVal Position As Integer) As AcPosItemMenuRow
            Dim rowAcPosItemMenuRow As AcPosItemMenuRow = CType(Me.NewRow,AcPosItemMenuRow)
            Dim columnValuesArray() As Object = New Object() {Barcode, Menu, Category, Page, Position}
            rowAcPosItemMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPosItemMenuRow)
            Return rowAcPosItemMenuRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key; the values must be given in key order, Barcode
        ''' then Menu. For example, ("123", "MAIN") matches only a row holding both values, and
        ''' Nothing is returned when there is no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBarcodeMenu(ByVal Barcode As String, ByVal Menu As String) As AcPosItemMenuRow
            Return CType(Me.Rows.Find(New Object() {Barcode, Menu}),AcPosItemMenuRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields row objects that callers
        ''' cast to AcPosItemMenuRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the clone's column fields to the clone's own columns, so its typed properties
        ''' and rows do not refer to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPosItemMenuDataTable = CType(MyBase.Clone,AcPosItemMenuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPosItemMenuDataTable()
        End Function
        
        ''' <summary>
        ''' Column names here must match InitClass exactly; it runs after deserialization and
        ''' cloning, when the columns already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnMenu = MyBase.Columns("Menu")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnPosition = MyBase.Columns("Position")
        End Sub
        
        ''' <summary>
        ''' Builds the schema for a new table and fixes column order and limits. The key allows one
        ''' row per Barcode within a Menu, so the same barcode can appear in several menus.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnMenu = New Global.System.Data.DataColumn("Menu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenu)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            ' The third argument makes this the primary key, on Barcode and Menu in that order,
            ' which is the order FindByBarcodeMenu depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPosItemMenu", New Global.System.Data.DataColumn() {Me.columnBarcode, Me.columnMenu}, true))
            Me.columnBarcode.AllowDBNull = false
            Me.columnBarcode.Caption = ""
            ' Barcode is limited to 20 characters, Menu to 30 and Category to 50, and no column
            ' accepts DBNull, so every row needs all five values.
            Me.columnBarcode.MaxLength = 20
            Me.columnMenu.AllowDBNull = false
            Me.columnMenu.Caption = ""
            Me.columnMenu.MaxLength = 30
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.Caption = ""
            Me.columnCategory.MaxLength = 50
            Me.columnPage.AllowDBNull = false
            Me.columnPage.Caption = ""
            Me.columnPosition.AllowDBNull = false
            Me.columnPosition.Caption = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAcPosItemMenuRow() As AcPosItemMenuRow
            Return CType(Me.NewRow,AcPosItemMenuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPosItemMenuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPosItemMenuRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs before the typed AcPosItemMenuRowChanged event, and typed event args
        ''' are built only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPosItemMenuRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPosItemMenuRowChanged(Me, New AcPosItemMenuRowChangeEvent(CType(e.Row,AcPosItemMenuRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the row before the change is committed; an exception from a handler stops
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPosItemMenuRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPosItemMenuRowChanging(Me, New AcPosItemMenuRowChangeEvent(CType(e.Row,AcPosItemMenuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPosItemMenuRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPosItemMenuRowDeleted(Me, New AcPosItemMenuRowChangeEvent(CType(e.Row,AcPosItemMenuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPosItemMenuRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPosItemMenuRowDeleting(Me, New AcPosItemMenuRowChangeEvent(CType(e.Row,AcPosItemMenuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAcPosItemMenuRow(ByVal row As AcPosItemMenuRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the category table's schema method; only the fixed
        ''' tableTypeName attribute value differs. The shared dataset schema is therefore added to
        ''' xs at most once across both tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As POSMisc = New POSMisc()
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
            attribute2.FixedValue = "AcPosItemMenuDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Lets a later call for either table find the schema already registered under the
            ' dataset's target namespace and skip adding it again.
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
                        ' Resetting s2 before each write keeps the length comparison limited to
                        ' the current candidate schema.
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
            ' Reached only when no registered schema under this target namespace passed the byte
            ' comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
