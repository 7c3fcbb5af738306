Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TCAcDrataZoPromoRangeDiscountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnDiscountType As Global.System.Data.DataColumn
        
        Private columnIsUsePercentage As Global.System.Data.DataColumn
        
        Private columnStockID As Global.System.Data.DataColumn
        
        Private columnUom As Global.System.Data.DataColumn
        
        Private columnDateStart As Global.System.Data.DataColumn
        
        Private columnDateEnd As Global.System.Data.DataColumn
        
        Private columnTimeStart As Global.System.Data.DataColumn
        
        Private columnTimeEnd As Global.System.Data.DataColumn
        
        Private columnRange1From As Global.System.Data.DataColumn
        
        Private columnRange1To As Global.System.Data.DataColumn
        
        Private columnRange1Discount As Global.System.Data.DataColumn
        
        Private columnRange2From As Global.System.Data.DataColumn
        
        Private columnRange2To As Global.System.Data.DataColumn
        
        Private columnRange2Discount As Global.System.Data.DataColumn
        
        Private columnRange3From As Global.System.Data.DataColumn
        
        Private columnRange3To As Global.System.Data.DataColumn
        
        Private columnRange3Discount As Global.System.Data.DataColumn
        
        Private columnRange4From As Global.System.Data.DataColumn
        
        Private columnRange4To As Global.System.Data.DataColumn
        
        Private columnRange4Discount As Global.System.Data.DataColumn
        
        Private columnRange5From As Global.System.Data.DataColumn
        
        Private columnRange5To As Global.System.Data.DataColumn
        
        Private columnRange5Discount As Global.System.Data.DataColumn
        
        Private columnRange6From As Global.System.Data.DataColumn
        
        Private columnRange6To As Global.System.Data.DataColumn
        
        Private columnRange6Discount As Global.System.Data.DataColumn
        
        Private columnRange7From As Global.System.Data.DataColumn
        
        Private columnRange7To As Global.System.Data.DataColumn
        
        Private columnRange7Discount As Global.System.Data.DataColumn
        
        Private columnRange8From As Global.System.Data.DataColumn
        
        Private columnRange8To As Global.System.Data.DataColumn
        
        Private columnRange8Discount As Global.System.Data.DataColumn
        
        Private columnRange9From As Global.System.Data.DataColumn
        
        Private columnRange9To As Global.System.Data.DataColumn
        
        Private columnRange9Discount As Global.System.Data.DataColumn
        
        Private columnRange10From As Global.System.Data.DataColumn
        
        Private columnRange10To As Global.System.Data.DataColumn
        
        Private columnRange10Discount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TCAcDrataZoPromoRangeDiscount"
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
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsUsePercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUsePercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUom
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
        Public ReadOnly Property Range1FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange1From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range1ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange1To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range1DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange1Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range2FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange2From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range2ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange2To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range2DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange2Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range3FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange3From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range3ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange3To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range3DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange3Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range4FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange4From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range4ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange4To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range4DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange4Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range5FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange5From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range5ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange5To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range5DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange5Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range6FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange6From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range6ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange6To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range6DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange6Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range7FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange7From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range7ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange7To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range7DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange7Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range8FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange8From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range8ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange8To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range8DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange8Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range9FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange9From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range9ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange9To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range9DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange9Discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range10FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange10From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range10ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange10To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Range10DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange10Discount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCAcDrataZoPromoRangeDiscountRow
            Get
                Return CType(Me.Rows(index),TCAcDrataZoPromoRangeDiscountRow)
            End Get
        End Property
        
        Public Event TCAcDrataZoPromoRangeDiscountRowChanging As TCAcDrataZoPromoRangeDiscountRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoRangeDiscountRowChanged As TCAcDrataZoPromoRangeDiscountRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoRangeDiscountRowDeleting As TCAcDrataZoPromoRangeDiscountRowChangeEventHandler
        
        Public Event TCAcDrataZoPromoRangeDiscountRowDeleted As TCAcDrataZoPromoRangeDiscountRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTCAcDrataZoPromoRangeDiscountRow(ByVal row As TCAcDrataZoPromoRangeDiscountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTCAcDrataZoPromoRangeDiscountRow( _
                    ByVal DocumentNo As String,  _
                    ByVal DiscountType As String,  _
                    ByVal IsUsePercentage As String,  _
                    ByVal StockID As String,  _
                    ByVal Uom As String,  _
                    ByVal DateStart As Date,  _
                    ByVal DateEnd As Date,  _
                    ByVal TimeStart As Date,  _
                    ByVal TimeEnd As Date,  _
                    ByVal Range1From As Decimal,  _
                    ByVal Range1To As Decimal,  _
                    ByVal Range1Discount As Decimal,  _
                    ByVal Range2From As Decimal,  _
                    ByVal Range2To As Decimal,  _
                    ByVal Range2Discount As Decimal,  _
                    ByVal Range3From As Decimal,  _
                    ByVal Range3To As Decimal,  _
                    ByVal Range3Discount As Decimal,  _
                    ByVal Range4From As Decimal,  _
                    ByVal Range4To As Decimal,  _
                    ByVal Range4Discount As Decimal,  _
                    ByVal Range5From As Decimal,  _
                    ByVal Range5To As Decimal,  _
                    ByVal Range5Discount As Decimal,  _
                    ByVal Range6From As Decimal,  _
                    ByVal Range6To As Decimal,  _
                    ByVal Range6Discount As Decimal,  _
                    ByVal Range7From As Decimal,  _
                    ByVal Range7To As Decimal,  _
                    ByVal Range7Discount As Decimal,  _
                    ByVal Range8From As Decimal,  _
                    ByVal Range8To As Decimal,  _
                    ByVal Range8Discount As Decimal,  _
                    ByVal Range9From As Decimal,  _
                    ByVal Range9To As Decimal,  _
                    ByVal Range9Discount As Decimal,  _
                    ByVal Range10From As Decimal,  _
                    ByVal Range10To As Decimal,  _
                    ByVal Range10Discount As Decimal) As TCAcDrataZoPromoRangeDiscountRow
            Dim rowTCAcDrataZoPromoRangeDiscountRow As TCAcDrataZoPromoRangeDiscountRow = CType(Me.NewRow,TCAcDrataZoPromoRangeDiscountRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, DiscountType, IsUsePercentage, StockID, Uom, DateStart, DateEnd, TimeStart, TimeEnd, Range1From, Range1To, Range1Discount, Range2From, Range2To, Range2Discount, Range3From, Range3To, Range3Discount, Range4From, Range4To, Range4Discount, Range5From, Range5To, Range5Discount, Range6From, Range6To, Range6Discount, Range7From, Range7To, Range7Discount, Range8From, Range8To, Range8Discount, Range9From, Range9To, Range9Discount, Range10From, Range10To, Range10Discount}
            rowTCAcDrataZoPromoRangeDiscountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTCAcDrataZoPromoRangeDiscountRow)
            Return rowTCAcDrataZoPromoRangeDiscountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TCAcDrataZoPromoRangeDiscountDataTable = CType(MyBase.Clone,TCAcDrataZoPromoRangeDiscountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TCAcDrataZoPromoRangeDiscountDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnIsUsePercentage = MyBase.Columns("IsUsePercentage")
            Me.columnStockID = MyBase.Columns("StockID")
            Me.columnUom = MyBase.Columns("Uom")
            Me.columnDateStart = MyBase.Columns("DateStart")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnTimeStart = MyBase.Columns("TimeStart")
            Me.columnTimeEnd = MyBase.Columns("TimeEnd")
            Me.columnRange1From = MyBase.Columns("Range1From")
            Me.columnRange1To = MyBase.Columns("Range1To")
            Me.columnRange1Discount = MyBase.Columns("Range1Discount")
            Me.columnRange2From = MyBase.Columns("Range2From")
            Me.columnRange2To = MyBase.Columns("Range2To")
            Me.columnRange2Discount = MyBase.Columns("Range2Discount")
            Me.columnRange3From = MyBase.Columns("Range3From")
            Me.columnRange3To = MyBase.Columns("Range3To")
            Me.columnRange3Discount = MyBase.Columns("Range3Discount")
            Me.columnRange4From = MyBase.Columns("Range4From")
            Me.columnRange4To = MyBase.Columns("Range4To")
            Me.columnRange4Discount = MyBase.Columns("Range4Discount")
            Me.columnRange5From = MyBase.Columns("Range5From")
            Me.columnRange5To = MyBase.Columns("Range5To")
            Me.columnRange5Discount = MyBase.Columns("Range5Discount")
            Me.columnRange6From = MyBase.Columns("Range6From")
            Me.columnRange6To = MyBase.Columns("Range6To")
            Me.columnRange6Discount = MyBase.Columns("Range6Discount")
            Me.columnRange7From = MyBase.Columns("Range7From")
            Me.columnRange7To = MyBase.Columns("Range7To")
            Me.columnRange7Discount = MyBase.Columns("Range7Discount")
            Me.columnRange8From = MyBase.Columns("Range8From")
            Me.columnRange8To = MyBase.Columns("Range8To")
            Me.columnRange8Discount = MyBase.Columns("Range8Discount")
            Me.columnRange9From = MyBase.Columns("Range9From")
            Me.columnRange9To = MyBase.Columns("Range9To")
            Me.columnRange9Discount = MyBase.Columns("Range9Discount")
            Me.columnRange10From = MyBase.Columns("Range10From")
            Me.columnRange10To = MyBase.Columns("Range10To")
            Me.columnRange10Discount = MyBase.Columns("Range10Discount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnDiscountType = New Global.System.Data.DataColumn("DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountType)
            Me.columnIsUsePercentage = New Global.System.Data.DataColumn("IsUsePercentage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUsePercentage)
            Me.columnStockID = New Global.System.Data.DataColumn("StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockID)
            Me.columnUom = New Global.System.Data.DataColumn("Uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUom)
            Me.columnDateStart = New Global.System.Data.DataColumn("DateStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateStart)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnTimeStart = New Global.System.Data.DataColumn("TimeStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStart)
            Me.columnTimeEnd = New Global.System.Data.DataColumn("TimeEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEnd)
            Me.columnRange1From = New Global.System.Data.DataColumn("Range1From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange1From)
            Me.columnRange1To = New Global.System.Data.DataColumn("Range1To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange1To)
            Me.columnRange1Discount = New Global.System.Data.DataColumn("Range1Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange1Discount)
            Me.columnRange2From = New Global.System.Data.DataColumn("Range2From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange2From)
            Me.columnRange2To = New Global.System.Data.DataColumn("Range2To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange2To)
            Me.columnRange2Discount = New Global.System.Data.DataColumn("Range2Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange2Discount)
            Me.columnRange3From = New Global.System.Data.DataColumn("Range3From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange3From)
            Me.columnRange3To = New Global.System.Data.DataColumn("Range3To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange3To)
            Me.columnRange3Discount = New Global.System.Data.DataColumn("Range3Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange3Discount)
            Me.columnRange4From = New Global.System.Data.DataColumn("Range4From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange4From)
            Me.columnRange4To = New Global.System.Data.DataColumn("Range4To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange4To)
            Me.columnRange4Discount = New Global.System.Data.DataColumn("Range4Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange4Discount)
            Me.columnRange5From = New Global.System.Data.DataColumn("Range5From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange5From)
            Me.columnRange5To = New Global.System.Data.DataColumn("Range5To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange5To)
            Me.columnRange5Discount = New Global.System.Data.DataColumn("Range5Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange5Discount)
            Me.columnRange6From = New Global.System.Data.DataColumn("Range6From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange6From)
            Me.columnRange6To = New Global.System.Data.DataColumn("Range6To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange6To)
            Me.columnRange6Discount = New Global.System.Data.DataColumn("Range6Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange6Discount)
            Me.columnRange7From = New Global.System.Data.DataColumn("Range7From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange7From)
            Me.columnRange7To = New Global.System.Data.DataColumn("Range7To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange7To)
            Me.columnRange7Discount = New Global.System.Data.DataColumn("Range7Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange7Discount)
            Me.columnRange8From = New Global.System.Data.DataColumn("Range8From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange8From)
            Me.columnRange8To = New Global.System.Data.DataColumn("Range8To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange8To)
            Me.columnRange8Discount = New Global.System.Data.DataColumn("Range8Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange8Discount)
            Me.columnRange9From = New Global.System.Data.DataColumn("Range9From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange9From)
            Me.columnRange9To = New Global.System.Data.DataColumn("Range9To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange9To)
            Me.columnRange9Discount = New Global.System.Data.DataColumn("Range9Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange9Discount)
            Me.columnRange10From = New Global.System.Data.DataColumn("Range10From", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange10From)
            Me.columnRange10To = New Global.System.Data.DataColumn("Range10To", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange10To)
            Me.columnRange10Discount = New Global.System.Data.DataColumn("Range10Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange10Discount)
            Me.columnDocumentNo.MaxLength = 20
            Me.columnDiscountType.MaxLength = 50
            Me.columnIsUsePercentage.MaxLength = 1
            Me.columnStockID.MaxLength = 20
            Me.columnUom.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTCAcDrataZoPromoRangeDiscountRow() As TCAcDrataZoPromoRangeDiscountRow
            Return CType(Me.NewRow,TCAcDrataZoPromoRangeDiscountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TCAcDrataZoPromoRangeDiscountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TCAcDrataZoPromoRangeDiscountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TCAcDrataZoPromoRangeDiscountRowChangedEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoRangeDiscountRowChanged(Me, New TCAcDrataZoPromoRangeDiscountRowChangeEvent(CType(e.Row,TCAcDrataZoPromoRangeDiscountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TCAcDrataZoPromoRangeDiscountRowChangingEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoRangeDiscountRowChanging(Me, New TCAcDrataZoPromoRangeDiscountRowChangeEvent(CType(e.Row,TCAcDrataZoPromoRangeDiscountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TCAcDrataZoPromoRangeDiscountRowDeletedEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoRangeDiscountRowDeleted(Me, New TCAcDrataZoPromoRangeDiscountRowChangeEvent(CType(e.Row,TCAcDrataZoPromoRangeDiscountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TCAcDrataZoPromoRangeDiscountRowDeletingEvent) Is Nothing) Then
                RaiseEvent TCAcDrataZoPromoRangeDiscountRowDeleting(Me, New TCAcDrataZoPromoRangeDiscountRowChangeEvent(CType(e.Row,TCAcDrataZoPromoRangeDiscountRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTCAcDrataZoPromoRangeDiscountRow(ByVal row As TCAcDrataZoPromoRangeDiscountRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
