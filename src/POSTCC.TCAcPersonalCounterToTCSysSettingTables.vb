' Defines typed DataTable classes nested in the POSTCC DataSet, each exposing its columns, rows
' and row events under strongly typed names. The parameterless constructors build the columns
' through InitClass inside BeginInit/EndInit, while the deserialization constructor and Clone
' rebind the column fields by name through InitVars. NewRow goes through NewRowFromBuilder, so new
' rows are the typed row class, and each overridden OnRow hook runs the base handler before
' raising the matching typed event. GetTypedTableSchema, named by XmlSchemaProviderAttribute,
' returns the table's XML type and adds the DataSet schema to the caller's set unless an equal
' serialized copy is already there.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Partial Public Class POSTCC
    Inherits DataSet
    
    Partial Public Class TCAcPersonalCounterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Reports TCAcPersonalCounterRow to the DataTable base as the row class this table works
        ''' with.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TCAcPersonalCounterRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event. The CType throws InvalidCastException if a row that is not a
            ' TCAcPersonalCounterRow reaches this table.
            MyBase.OnRowChanged(e)
            RaiseEvent TCAcPersonalCounterRowChanged(Me, New TCAcPersonalCounterRowChangeEvent(CType(e.Row,TCAcPersonalCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' This hook fires before the change is committed, so a typed handler that throws can
            ' stop the change, just as an untyped RowChanging handler can.
            MyBase.OnRowChanging(e)
            RaiseEvent TCAcPersonalCounterRowChanging(Me, New TCAcPersonalCounterRowChangeEvent(CType(e.Row,TCAcPersonalCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TCAcPersonalCounterRowDeleted(Me, New TCAcPersonalCounterRowChangeEvent(CType(e.Row,TCAcPersonalCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The row is still readable here, before deletion takes effect. In OnRowDeleted the
            ' same row is already in the Deleted state.
            MyBase.OnRowDeleting(e)
            RaiseEvent TCAcPersonalCounterRowDeleting(Me, New TCAcPersonalCounterRowChangeEvent(CType(e.Row,TCAcPersonalCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCAcPersonalCounterRow(ByVal row As TCAcPersonalCounterRow)
            ' Rows.Remove takes the row out of the collection rather than marking it Deleted, so
            ' no pending delete remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds a complex type whose content is any number of XML Schema elements followed by one
        ''' diffgram element, both validated laxly. The type carries fixed namespace and
        ''' tableTypeName attributes. As a side effect, it makes sure the POSTCC schema is present
        ''' in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A throwaway POSTCC is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As POSTCC = New POSTCC
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum occurrence.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the inline schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Together with the namespace attribute, this fixed value lets a schema consumer
            ' identify which typed table the element maps to.
            attribute2.FixedValue = "TCAcPersonalCounterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set may already hold a schema for this target namespace, for example when
            ' several typed tables of the same DataSet are described into one set. Adding another
            ' copy would duplicate it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate is then
                    ' written into s2, which SetLength(0) empties before every reuse.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop cheaply. For example, a
                        ' 1200-byte and a 1180-byte serialization never reach the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read one byte at a time in step. The loop stops
                            ' when s1 is exhausted or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the function returns
                            ' without adding a second schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace is absent from xs or no candidate compared
            ' equal, so the DataSet schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcSmCounterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Holds the column created in InitClass, or found by name in InitVars.
        ''' SalesPersonCodeColumn returns it, and it stays Nothing until one of those runs.
        ''' </summary>
        Private columnSalesPersonCode As DataColumn
        
        Private columnCounter As DataColumn
        
        Private columnActive As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit bracket column creation, so the table finishes its
            ' initialization only after all three columns and their limits exist.
            MyBase.New
            Me.TableName = "TCAcSmCounter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' reconnects the typed column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesPersonCodeColumn() As DataColumn
            Get
                Return Me.columnSalesPersonCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CounterColumn() As DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' count can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCAcSmCounterRow
            Get
                ' An index outside 0 to Count - 1 makes the Rows indexer throw.
                Return CType(Me.Rows(index),TCAcSmCounterRow)
            End Get
        End Property
        
        Public Event TCAcSmCounterRowChanging As TCAcSmCounterRowChangeEventHandler
        
        Public Event TCAcSmCounterRowChanged As TCAcSmCounterRowChangeEventHandler
        
        Public Event TCAcSmCounterRowDeleting As TCAcSmCounterRowChangeEventHandler
        
        Public Event TCAcSmCounterRowDeleted As TCAcSmCounterRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCAcSmCounterRow(ByVal row As TCAcSmCounterRow)
            ' Rows.Add throws if the row was created by another table or has already been added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCAcSmCounterRow(ByVal SalesPersonCode As String, ByVal Counter As String, ByVal Active As String) As TCAcSmCounterRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to TCAcSmCounterRow
            ' succeeds.
            Dim rowTCAcSmCounterRow As TCAcSmCounterRow = CType(Me.NewRow,TCAcSmCounterRow)
            ' The value order must match the column order from InitClass: SalesPersonCode,
            ' Counter, Active. Assigning ItemArray enforces MaxLength, so passing "YES" for
            ' Active, which is three characters against a limit of one, throws ArgumentException
            ' before the row is added.
            Dim columnValuesArray() As Object = New Object() {SalesPersonCode, Counter, Active}
            rowTCAcSmCounterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCAcSmCounterRow)
            Return rowTCAcSmCounterRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields rows typed as DataRow, so For Each callers must cast to
            ' TCAcSmCounterRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance. InitVars then points the
            ' clone's column fields at the clone's own columns, so its column properties never
            ' return this table's columns.
            Dim cln As TCAcSmCounterDataTable = CType(MyBase.Clone,TCAcSmCounterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TCAcSmCounterDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by column name. A name that is not in the collection leaves the field as
            ' Nothing.
            Me.columnSalesPersonCode = MyBase.Columns("SalesPersonCode")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is a string mapped as an XML element, so each value is written as a
            ' child element of the row.
            Me.columnSalesPersonCode = New DataColumn("SalesPersonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPersonCode)
            Me.columnCounter = New DataColumn("Counter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnActive = New DataColumn("Active", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            ' These limits are checked on assignment. A ten-character code such as "SP00000001"
            ' fits, but an eleventh character throws.
            Me.columnSalesPersonCode.MaxLength = 10
            Me.columnCounter.MaxLength = 10
            Me.columnActive.MaxLength = 1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTCAcSmCounterRow() As TCAcSmCounterRow
            Return CType(Me.NewRow,TCAcSmCounterRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this factory for every row it creates, so all rows made through
            ' NewRow are TCAcSmCounterRow instances.
            Return New TCAcSmCounterRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TCAcSmCounterRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' As in the other tables, the base event fires first and the typed event follows with
            ' the same row and action.
            RaiseEvent TCAcSmCounterRowChanged(Me, New TCAcSmCounterRowChangeEvent(CType(e.Row,TCAcSmCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TCAcSmCounterRowChanging(Me, New TCAcSmCounterRowChangeEvent(CType(e.Row,TCAcSmCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TCAcSmCounterRowDeleted(Me, New TCAcSmCounterRowChangeEvent(CType(e.Row,TCAcSmCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised while the row can still be read, before the deletion takes effect.
            RaiseEvent TCAcSmCounterRowDeleting(Me, New TCAcSmCounterRowChangeEvent(CType(e.Row,TCAcSmCounterRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCAcSmCounterRow(ByVal row As TCAcSmCounterRow)
            ' The row is removed outright rather than marked Deleted, so no pending delete remains
            ' to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSTCC = New POSTCC
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This fixed value must match the class name so that the table type can be identified
            ' from the schema.
            attribute2.FixedValue = "TCAcSmCounterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same namespace check applies: if an equal schema for the POSTCC target namespace
            ' is already in xs, the set is left unchanged.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The streams are compared byte by byte in step. The loop ends at the
                            ' end of s1 or at the first differing pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the comparison returned early, finished the
                    ' loop or threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The POSTCC schema is added only when no candidate in xs compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCSysSettingDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' This and the following eleven fields hold the table's twelve columns. The matching
        ''' Column properties return them, and InitVars rebinds them by name.
        ''' </summary>
        Private columnCard1 As DataColumn
        
        Private columnCard2 As DataColumn
        
        Private columnCard3 As DataColumn
        
        Private columnCard4 As DataColumn
        
        Private columnCard5 As DataColumn
        
        Private columnOther As DataColumn
        
        Private columnCard1Desc As DataColumn
        
        Private columnCard2Desc As DataColumn
        
        Private columnCard3Desc As DataColumn
        
        Private columnCard4Desc As DataColumn
        
        Private columnCard5Desc As DataColumn
        
        Private columnOtherDesc As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' As in the other tables, the table name is set before initialization, and column
            ' setup runs between BeginInit and EndInit.
            Me.TableName = "TCSysSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' After base deserialization restores the columns, InitVars reconnects all twelve
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card1Column() As DataColumn
            Get
                Return Me.columnCard1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card2Column() As DataColumn
            Get
                Return Me.columnCard2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card3Column() As DataColumn
            Get
                Return Me.columnCard3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card4Column() As DataColumn
            Get
                Return Me.columnCard4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card5Column() As DataColumn
            Get
                Return Me.columnCard5
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherColumn() As DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card1DescColumn() As DataColumn
            Get
                Return Me.columnCard1Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card2DescColumn() As DataColumn
            Get
                Return Me.columnCard2Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card3DescColumn() As DataColumn
            Get
                Return Me.columnCard3Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card4DescColumn() As DataColumn
            Get
                Return Me.columnCard4Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Card5DescColumn() As DataColumn
            Get
                Return Me.columnCard5Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDescColumn() As DataColumn
            Get
                Return Me.columnOtherDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCSysSettingRow
            Get
                ' The cast relies on every row in this table being a TCSysSettingRow.
                Return CType(Me.Rows(index),TCSysSettingRow)
            End Get
        End Property
        
        Public Event TCSysSettingRowChanging As TCSysSettingRowChangeEventHandler
        
        Public Event TCSysSettingRowChanged As TCSysSettingRowChangeEventHandler
        
        Public Event TCSysSettingRowDeleting As TCSysSettingRowChangeEventHandler
        
        Public Event TCSysSettingRowDeleted As TCSysSettingRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCSysSettingRow(ByVal row As TCSysSettingRow)
            ' Rows.Add throws if the row belongs to another table or is already in this one.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCSysSettingRow(ByVal Card1 As String, ByVal Card2 As String, ByVal Card3 As String, ByVal Card4 As String, ByVal Card5 As String, ByVal Other As String, ByVal Card1Desc As String, ByVal Card2Desc As String, ByVal Card3Desc As String, ByVal Card4Desc As String, ByVal Card5Desc As String, ByVal OtherDesc As String) As TCSysSettingRow
            ' NewRow returns a typed row created through the table's row factory, which the cast
            ' depends on.
            Dim rowTCSysSettingRow As TCSysSettingRow = CType(Me.NewRow,TCSysSettingRow)
            ' The twelve values are placed by position, not by name: Card1 to Card5, Other, then
            ' the six matching Desc values. Swapping two arguments stores each value in the wrong
            ' column without raising an error.
            Dim columnValuesArray() As Object = New Object() {Card1, Card2, Card3, Card4, Card5, Other, Card1Desc, Card2Desc, Card3Desc, Card4Desc, Card5Desc, OtherDesc}
            rowTCSysSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCSysSettingRow)
            Return rowTCSysSettingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields untyped DataRow objects, so callers must cast each item to TCSysSettingRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' After the base copy, InitVars makes the clone's column fields refer to the clone's
            ' own columns rather than to this table's.
            Dim cln As TCSysSettingDataTable = CType(MyBase.Clone,TCSysSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TCSysSettingDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each field is found by name. If a column is absent, its field is set to Nothing and
            ' its Column property returns Nothing.
            Me.columnCard1 = MyBase.Columns("Card1")
            Me.columnCard2 = MyBase.Columns("Card2")
            Me.columnCard3 = MyBase.Columns("Card3")
            Me.columnCard4 = MyBase.Columns("Card4")
            Me.columnCard5 = MyBase.Columns("Card5")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCard1Desc = MyBase.Columns("Card1Desc")
            Me.columnCard2Desc = MyBase.Columns("Card2Desc")
            Me.columnCard3Desc = MyBase.Columns("Card3Desc")
            Me.columnCard4Desc = MyBase.Columns("Card4Desc")
            Me.columnCard5Desc = MyBase.Columns("Card5Desc")
            Me.columnOtherDesc = MyBase.Columns("OtherDesc")
        End Sub
    End Class
    
End Class
