' Partial definition of the typed DataSet POSTCC, holding the rest of TCSysSettingDataTable plus
' the TCPosSysModuleUserDataTable and TCAcStkBalDataTable tables, each a DataTable subclass with
' fixed columns and a typed row class. A new table names itself, then builds its columns inside
' BeginInit/EndInit and keeps each column in a field. Clone and the deserialisation constructor
' instead rebind those fields by name through InitVars. Rows are made through NewRowFromBuilder,
' which is why the typed casts in the indexers, event overrides and NewXxxRow helpers hold.
' GetTypedTableSchema supplies the XML schema type for each table and adds the dataset schema to
' the caller's schema set only when no byte-equal copy is already present.
Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCSysSettingDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Builds the twelve string columns in a fixed order: the six code columns Card1 to Card5
        ''' and Other first, then their six description columns in the same order. That order sets
        ''' each column's ordinal, which is what position-based access such as ItemArray uses.
        ''' Passing Nothing as the expression makes each a plain stored column, and
        ''' MappingType.Element writes each value as a child XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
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
            Me.columnOtherDesc = New Global.System.Data.DataColumn("OtherDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDesc)
            ' The length limits are 10 characters for the codes and 100 for the descriptions;
            ' assigning a longer string, for example an 11-character Card1, throws
            ' ArgumentException and leaves the row unchanged.
            Me.columnCard1.MaxLength = 10
            Me.columnCard2.MaxLength = 10
            Me.columnCard3.MaxLength = 10
            Me.columnCard4.MaxLength = 10
            Me.columnCard5.MaxLength = 10
            Me.columnOther.MaxLength = 10
            Me.columnCard1Desc.MaxLength = 100
            Me.columnCard2Desc.MaxLength = 100
            Me.columnCard3Desc.MaxLength = 100
            Me.columnCard4Desc.MaxLength = 100
            Me.columnCard5Desc.MaxLength = 100
            Me.columnOtherDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' NewRow returns a detached row built by NewRowFromBuilder below, so the cast cannot fail;
        ''' the row joins the table only when it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTCSysSettingRow() As TCSysSettingRow
            Return CType(Me.NewRow,TCSysSettingRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, including rows created while
        ''' loading or merging data, so every row in this table is a TCSysSettingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TCSysSettingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it allocates arrays of rows for this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TCSysSettingRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' handlers of the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TCSysSettingRowChanged(Me, New TCSysSettingRowChangeEvent(CType(e.Row,TCSysSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Because this runs before the change is committed, an exception thrown by a typed handler
        ''' propagates out of the edit that raised it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TCSysSettingRowChanging(Me, New TCSysSettingRowChangeEvent(CType(e.Row,TCSysSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is in the Deleted state, so handlers can read its values
        ''' only through DataRowVersion.Original; reading current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TCSysSettingRowDeleted(Me, New TCSysSettingRowChangeEvent(CType(e.Row,TCSysSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, so handlers can still read the row's current
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TCSysSettingRowDeleting(Me, New TCSysSettingRowChangeEvent(CType(e.Row,TCSysSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so
        ''' the removal is not kept as a pending change for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCSysSettingRow(ByVal row As TCSysSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema type named by XmlSchemaProviderAttribute when the table is
        ''' XML-serialised. The type is a sequence of any number of XML Schema elements followed by
        ''' exactly one diffgram element, with two fixed attributes naming the dataset namespace and
        ''' this table type. As a side effect it makes sure xs holds the dataset's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serialisable schema;
            ' no data is loaded into it.
            Dim ds As POSTCC = New POSTCC()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue lets the inline schema part appear
            ' any number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a schema for them is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the serialised table to the dataset's namespace, so a reader
            ' can match it to the right dataset schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TCSysSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already has schemas for the same target namespace;
            ' otherwise the dataset schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written into s1 once, and each candidate is written
                    ' into s2, which is emptied with SetLength(0) before each reuse so earlier
                    ' bytes never remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out at once. When lengths match, both
                        ' streams are rewound and read byte by byte; the loop stops when s1
                        ' reaches its end or a pair of bytes differ. For two 500-byte schemas that
                        ' first differ at the byte at index 37, s1 stops at position 38, not 500,
                        ' so the next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the set already has this schema, so the
                            ' type is returned without adding a second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both memory
                    ' streams are closed on every exit path, including exceptions from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of those it holds matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub TCSysSettingDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.OtherDescColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TCPosSysModuleUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references behind the typed column properties; InitClass sets them for a
        ''' new table and InitVars for a cloned or deserialised one.
        ''' </summary>
        Private columnTranID As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column setup so the table finishes initialisation only
        ''' once all its columns exist. The TableName set here is the name the table has inside the
        ''' dataset and in its XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCPosSysModuleUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table. CaseSensitive, Locale and
        ''' Namespace are copied only where they differ from the table's DataSet, so settings the
        ''' table shares with its dataset stay inherited. The table must belong to a DataSet, or
        ''' reading table.DataSet throws NullReferenceException. This constructor neither builds
        ''' columns nor calls InitVars, so the column fields stay Nothing until a caller does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their ToString names rather than as objects.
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
        ''' The base constructor restores the columns from the serialised data, then InitVars binds
        ''' the fields to them by name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Hidden from designer property browsing by Browsable(false); it returns the same number
        ''' as Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based; an index outside 0 to Count - 1 throws IndexOutOfRangeException
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCPosSysModuleUserRow
            Get
                Return CType(Me.Rows(index),TCPosSysModuleUserRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the row event overrides below, each after the base class
        ''' has raised its matching untyped event.
        ''' </summary>
        Public Event TCPosSysModuleUserRowChanging As TCPosSysModuleUserRowChangeEventHandler
        
        Public Event TCPosSysModuleUserRowChanged As TCPosSysModuleUserRowChangeEventHandler
        
        Public Event TCPosSysModuleUserRowDeleting As TCPosSysModuleUserRowChangeEventHandler
        
        Public Event TCPosSysModuleUserRowDeleted As TCPosSysModuleUserRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewTCPosSysModuleUserRow and still be detached; adding a row
        ''' that already belongs to a table throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCPosSysModuleUserRow(ByVal row As TCPosSysModuleUserRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are applied by position through ItemArray, so the array order must match the
        ''' order the columns were added in InitClass. For example, (5, "ABC") yields TranID 5 and
        ''' UserCode "ABC"; a UserCode longer than 10 characters makes the assignment throw before
        ''' the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCPosSysModuleUserRow(ByVal TranID As Short, ByVal UserCode As String) As TCPosSysModuleUserRow
            Dim rowTCPosSysModuleUserRow As TCPosSysModuleUserRow = CType(Me.NewRow,TCPosSysModuleUserRow)
            Dim columnValuesArray() As Object = New Object() {TranID, UserCode}
            rowTCPosSysModuleUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCPosSysModuleUserRow)
            Return rowTCPosSysModuleUserRow
        End Function
        
        ''' <summary>
        ''' Enumerates the table's rows directly, so For Each over the table yields
        ''' TCPosSysModuleUserRow objects typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars rebinds the column fields by name to the columns the
        ''' clone holds, so its typed column properties refer to its own columns and not to this
        ''' table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCPosSysModuleUserDataTable = CType(MyBase.Clone,TCPosSysModuleUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new table of the same kind, such as during
        ''' Clone, so copies stay of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCPosSysModuleUserDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name; if a column is missing, the string indexer returns Nothing and
        ''' the field is left Nothing rather than raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTranID = MyBase.Columns("TranID")
            Me.columnUserCode = MyBase.Columns("UserCode")
        End Sub
        
        ''' <summary>
        ''' TranID holds a Short, so values must fit in -32768 to 32767; UserCode is a string
        ''' limited to 10 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranID)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnUserCode.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; the row is added only when passed to
        ''' AddTCPosSysModuleUserRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTCPosSysModuleUserRow() As TCPosSysModuleUserRow
            Return CType(Me.NewRow,TCPosSysModuleUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates passes through here, which is what lets the indexer and
            ' event overrides cast rows to TCPosSysModuleUserRow.
            Return New TCPosSysModuleUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TCPosSysModuleUserRow)
        End Function
        
        ''' <summary>
        ''' As in the other tables, base handlers run first, then the typed event carries the same
        ''' row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TCPosSysModuleUserRowChanged(Me, New TCPosSysModuleUserRowChangeEvent(CType(e.Row,TCPosSysModuleUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TCPosSysModuleUserRowChanging(Me, New TCPosSysModuleUserRowChangeEvent(CType(e.Row,TCPosSysModuleUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TCPosSysModuleUserRowDeleted(Me, New TCPosSysModuleUserRowChangeEvent(CType(e.Row,TCPosSysModuleUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TCPosSysModuleUserRowDeleting(Me, New TCPosSysModuleUserRowChangeEvent(CType(e.Row,TCPosSysModuleUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table outright rather than marking it Deleted, so the removal
        ''' is not tracked as a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCPosSysModuleUserRow(ByVal row As TCPosSysModuleUserRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the TCSysSettingDataTable version; only the fixed tableTypeName
        ''' value differs, and it also adds the dataset schema to xs unless an identical copy is
        ''' found.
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
            ' This fixed value must match the table class name so the serialised type can be tied
            ' back to it.
            attribute2.FixedValue = "TCPosSysModuleUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' With no schemas for the target namespace in xs, the comparison loop is skipped and
            ' the schema is added directly.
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
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without adding the schema again.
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
            ' The dataset schema is added when no stored schema with the same target namespace
            ' compared equal.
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
    Partial Public Class TCAcStkBalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references for the Code, Counter and Active columns; they stay Nothing on a table
        ''' built through the Friend constructor until InitVars runs.
        ''' </summary>
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnCounter As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table TCAcStkBal and builds its three columns between BeginInit and EndInit,
        ''' as the other tables do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCAcStkBal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copying rules as the other tables' Friend constructors: settings equal to the
        ''' owning DataSet's stay inherited, and the source table must belong to a DataSet.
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
        ''' Columns come back from the serialised data; InitVars then binds the cached fields to
        ''' them by name.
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
        Public ReadOnly Property CounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based access to rows as TCAcStkBalRow; an out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCAcStkBalRow
            Get
                Return CType(Me.Rows(index),TCAcStkBalRow)
            End Get
        End Property
        
        Public Event TCAcStkBalRowChanging As TCAcStkBalRowChangeEventHandler
        
        Public Event TCAcStkBalRowChanged As TCAcStkBalRowChangeEventHandler
        
        Public Event TCAcStkBalRowDeleting As TCAcStkBalRowChangeEventHandler
        
        Public Event TCAcStkBalRowDeleted As TCAcStkBalRowChangeEventHandler
        
        ''' <summary>
        ''' Only detached rows made by this table can be added; a row already in a table causes
        ''' ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCAcStkBalRow(ByVal row As TCAcStkBalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' All three values are strings applied by position in Code, Counter, Active order. For
        ''' example, ("A100", "1", "Y") is accepted, while an Active value of "AB" exceeds its
        ''' one-character limit and makes the ItemArray assignment throw before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCAcStkBalRow(ByVal Code As String, ByVal Counter As String, ByVal Active As String) As TCAcStkBalRow
            Dim rowTCAcStkBalRow As TCAcStkBalRow = CType(Me.NewRow,TCAcStkBalRow)
            Dim columnValuesArray() As Object = New Object() {Code, Counter, Active}
            rowTCAcStkBalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCAcStkBalRow)
            Return rowTCAcStkBalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone is followed by InitVars so the clone's typed column properties point at
        ''' its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCAcStkBalDataTable = CType(MyBase.Clone,TCAcStkBalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCAcStkBalDataTable()
        End Function
        
        ''' <summary>
        ''' A name lookup that finds no column leaves the matching field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        ''' <summary>
        ''' All three columns are strings, with limits of 20 characters for Code, 10 for Counter and
        ''' 1 for Active; longer values are rejected with ArgumentException when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnCode.MaxLength = 20
            Me.columnCounter.MaxLength = 10
            Me.columnActive.MaxLength = 1
        End Sub
        
    End Class
    
End Class
