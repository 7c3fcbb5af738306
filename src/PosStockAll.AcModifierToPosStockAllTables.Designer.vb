Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcModifierDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcModifierRowChangedEvent) Is Nothing) Then
                RaiseEvent AcModifierRowChanged(Me, New AcModifierRowChangeEvent(CType(e.Row,AcModifierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcModifierRowChangingEvent) Is Nothing) Then
                RaiseEvent AcModifierRowChanging(Me, New AcModifierRowChangeEvent(CType(e.Row,AcModifierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcModifierRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcModifierRowDeleted(Me, New AcModifierRowChangeEvent(CType(e.Row,AcModifierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcModifierRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcModifierRowDeleting(Me, New AcModifierRowChangeEvent(CType(e.Row,AcModifierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAcModifierRow(ByVal row As AcModifierRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PosStockAll = New PosStockAll()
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
            attribute2.FixedValue = "AcModifierDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PosStockAllDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnstockid As Global.System.Data.DataColumn
        
        Private columnbarcode As Global.System.Data.DataColumn
        
        Private columnuom As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnPosPrice As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnPrice1 As Global.System.Data.DataColumn
        
        Private columnPrice2 As Global.System.Data.DataColumn
        
        Private columnPrice3 As Global.System.Data.DataColumn
        
        Private columnPrice4 As Global.System.Data.DataColumn
        
        Private columnPrice5 As Global.System.Data.DataColumn
        
        Private columnBalanceQty As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnGrp As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnSizes As Global.System.Data.DataColumn
        
        Private columnISBN As Global.System.Data.DataColumn
        
        Private columnPwp As Global.System.Data.DataColumn
        
        Private columnPwpDate As Global.System.Data.DataColumn
        
        Private columnPwpEndDate As Global.System.Data.DataColumn
        
        Private columnDiscQty As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnchPriceExc As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnMinimumPrice As Global.System.Data.DataColumn
        
        Private columnPosPoints As Global.System.Data.DataColumn
        
        Private columnPosRedeemPoints As Global.System.Data.DataColumn
        
        Private columnPosPwpAmount As Global.System.Data.DataColumn
        
        Private columnPosPwpPrice As Global.System.Data.DataColumn
        
        Private columnPosIsFreeOne As Global.System.Data.DataColumn
        
        Private columnPromoPrice As Global.System.Data.DataColumn
        
        Private columnPromoStaTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnStkStaDate As Global.System.Data.DataColumn
        
        Private columnFreeStaDate As Global.System.Data.DataColumn
        
        Private columnCounter As Global.System.Data.DataColumn
        
        Private columnFreeEndDate As Global.System.Data.DataColumn
        
        Private columnMixId As Global.System.Data.DataColumn
        
        Private columnMixStaDate As Global.System.Data.DataColumn
        
        Private columnMixEndDate As Global.System.Data.DataColumn
        
        Private columnMixNoItem As Global.System.Data.DataColumn
        
        Private columnMixDiscount As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnNextModifierGroup As Global.System.Data.DataColumn
        
        Private columnIsValue As Global.System.Data.DataColumn
        
        Private columnBaseUom As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnConversion_Rate As Global.System.Data.DataColumn
        
        Private columnUomPrice As Global.System.Data.DataColumn
        
        Private columnsIsGstCom As Global.System.Data.DataColumn
        
        Private columnsIsGstItem As Global.System.Data.DataColumn
        
        Private columnAcGstTaxCodeSupply As Global.System.Data.DataColumn
        
        Private columnIsOpenNotes As Global.System.Data.DataColumn
        
        Private Shared columnPwpDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPwpEndDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnEditDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPromoStaTime_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnPromoEndTime_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnStkStaDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnFreeStaDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnFreeEndDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnMixStaDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        Private Shared columnMixEndDate_defaultValue As Date = Global.System.DateTime.Parse("01/01/1899 00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PosStockAll"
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
        Public ReadOnly Property stockidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property barcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Description1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSizes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PwpEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chPriceExcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPriceExc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosRedeemPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosRedeemPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosPwpAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosPwpAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosPwpPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosPwpPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosIsFreeOneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosIsFreeOne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoStaTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoStaTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StkStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStkStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreeStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreeStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreeEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreeEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixStaDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixStaDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixNoItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixNoItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MixDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMixDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextModifierGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextModifierGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseUomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseUom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conversion_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversion_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUomPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sIsGstComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGstCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sIsGstItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsGstItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcGstTaxCodeSupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGstTaxCodeSupply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOpenNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOpenNotes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PosStockAllRow
            Get
                Return CType(Me.Rows(index),PosStockAllRow)
            End Get
        End Property
        
        Public Event PosStockAllRowChanging As PosStockAllRowChangeEventHandler
        
        Public Event PosStockAllRowChanged As PosStockAllRowChangeEventHandler
        
        Public Event PosStockAllRowDeleting As PosStockAllRowChangeEventHandler
        
        Public Event PosStockAllRowDeleted As PosStockAllRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPosStockAllRow(ByVal row As PosStockAllRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPosStockAllRow( _
                    ByVal stockid As String,  _
                    ByVal barcode As String,  _
                    ByVal uom As String,  _
                    ByVal Description As String,  _
                    ByVal PosPrice As Decimal,  _
                    ByVal Description1 As String,  _
                    ByVal Category As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Price1 As Decimal,  _
                    ByVal Price2 As Decimal,  _
                    ByVal Price3 As Decimal,  _
                    ByVal Price4 As Decimal,  _
                    ByVal Price5 As Decimal,  _
                    ByVal BalanceQty As Double,  _
                    ByVal Notes As String,  _
                    ByVal Grp As String,  _
                    ByVal Brand As String,  _
                    ByVal Colour As String,  _
                    ByVal Sizes As String,  _
                    ByVal ISBN As String,  _
                    ByVal Pwp As String,  _
                    ByVal PwpDate As Date,  _
                    ByVal PwpEndDate As Date,  _
                    ByVal DiscQty As Double,  _
                    ByVal Discount As Decimal,  _
                    ByVal chPriceExc As String,  _
                    ByVal EditDate As Date,  _
                    ByVal MinimumPrice As Decimal,  _
                    ByVal PosPoints As Double,  _
                    ByVal PosRedeemPoints As Double,  _
                    ByVal PosPwpAmount As Decimal,  _
                    ByVal PosPwpPrice As Decimal,  _
                    ByVal PosIsFreeOne As String,  _
                    ByVal PromoPrice As Decimal,  _
                    ByVal PromoStaTime As Date,  _
                    ByVal PromoEndTime As Date,  _
                    ByVal StkStaDate As Date,  _
                    ByVal FreeStaDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal FreeEndDate As Date,  _
                    ByVal MixId As String,  _
                    ByVal MixStaDate As Date,  _
                    ByVal MixEndDate As Date,  _
                    ByVal MixNoItem As Integer,  _
                    ByVal MixDiscount As Decimal,  _
                    ByVal Tax As Double,  _
                    ByVal Active As String,  _
                    ByVal NextModifierGroup As String,  _
                    ByVal IsValue As String,  _
                    ByVal BaseUom As String,  _
                    ByVal _Operator As String,  _
                    ByVal Conversion_Rate As String,  _
                    ByVal UomPrice As String,  _
                    ByVal sIsGstCom As String,  _
                    ByVal sIsGstItem As String,  _
                    ByVal AcGstTaxCodeSupply As String,  _
                    ByVal IsOpenNotes As String) As PosStockAllRow
            Dim rowPosStockAllRow As PosStockAllRow = CType(Me.NewRow,PosStockAllRow)
            Dim columnValuesArray() As Object = New Object() {stockid, barcode, uom, Description, PosPrice, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, BalanceQty, Notes, Grp, Brand, Colour, Sizes, ISBN, Pwp, PwpDate, PwpEndDate, DiscQty, Discount, chPriceExc, EditDate, MinimumPrice, PosPoints, PosRedeemPoints, PosPwpAmount, PosPwpPrice, PosIsFreeOne, PromoPrice, PromoStaTime, PromoEndTime, StkStaDate, FreeStaDate, Counter, FreeEndDate, MixId, MixStaDate, MixEndDate, MixNoItem, MixDiscount, Tax, Active, NextModifierGroup, IsValue, BaseUom, _Operator, Conversion_Rate, UomPrice, sIsGstCom, sIsGstItem, AcGstTaxCodeSupply, IsOpenNotes}
            rowPosStockAllRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPosStockAllRow)
            Return rowPosStockAllRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PosStockAllDataTable = CType(MyBase.Clone,PosStockAllDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosStockAllDataTable
        End Function
        
    End Class
    
End Class
