Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncomeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HandPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowExceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowExceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsMemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMember
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerDiscount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerDiscount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerDiscount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerDiscount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerDiscount3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerDiscount3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerDiscount4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerDiscount4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerTermIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerTermID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JoinDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJoinDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarriageDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarriageDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointBal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointBal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointBal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointBal2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCardRow
            Get
                Return CType(Me.Rows(index),AcCardRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAcCardRow(ByVal row As AcCardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAcCardRow( _
                    ByVal Code As String,  _
                    ByVal Name As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address3 As String,  _
                    ByVal Address4 As String,  _
                    ByVal Area As String,  _
                    ByVal Tel1 As String,  _
                    ByVal Tel2 As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Password As String,  _
                    ByVal Race As String,  _
                    ByVal DOB As Date,  _
                    ByVal Occupation As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal IncomeCode As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal SalesPerson As String,  _
                    ByVal Gender As String,  _
                    ByVal Name1 As String,  _
                    ByVal HandPhone As String,  _
                    ByVal Contact1 As String,  _
                    ByVal Contact2 As String,  _
                    ByVal AllowExceed As String,  _
                    ByVal IsNew As String,  _
                    ByVal IsMember As String,  _
                    ByVal ICNo As String,  _
                    ByVal MemberNo As String,  _
                    ByVal PointMethod As String,  _
                    ByVal PriceCode As Integer,  _
                    ByVal CustomerDiscount1 As Decimal,  _
                    ByVal CustomerDiscount2 As Decimal,  _
                    ByVal CustomerDiscount3 As Decimal,  _
                    ByVal CustomerDiscount4 As Decimal,  _
                    ByVal CardGroup As String,  _
                    ByVal CustomerTermID As String,  _
                    ByVal JoinDate As Date,  _
                    ByVal ExpireDate As Date,  _
                    ByVal MarriageDate As Date,  _
                    ByVal PointBal1 As Decimal,  _
                    ByVal PointBal2 As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal Active As String) As AcCardRow
            Dim rowAcCardRow As AcCardRow = CType(Me.NewRow,AcCardRow)
            Dim columnValuesArray() As Object = New Object() {Code, Name, Address1, Address2, Address3, Address4, Area, Tel1, Tel2, Fax, Email, Password, Race, DOB, Occupation, MaritalStatus, IncomeCode, CreateBy, CreateDate, EditBy, EditDate, SalesPerson, Gender, Name1, HandPhone, Contact1, Contact2, AllowExceed, IsNew, IsMember, ICNo, MemberNo, PointMethod, PriceCode, CustomerDiscount1, CustomerDiscount2, CustomerDiscount3, CustomerDiscount4, CardGroup, CustomerTermID, JoinDate, ExpireDate, MarriageDate, PointBal1, PointBal2, Notes, Active}
            rowAcCardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCardRow)
            Return rowAcCardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCode(ByVal Code As String) As AcCardRow
            Return CType(Me.Rows.Find(New Object() {Code}),AcCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCardDataTable = CType(MyBase.Clone,AcCardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnAddress4 = MyBase.Columns("Address4")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnIncomeCode = MyBase.Columns("IncomeCode")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnSalesPerson = MyBase.Columns("SalesPerson")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnName1 = MyBase.Columns("Name1")
            Me.columnHandPhone = MyBase.Columns("HandPhone")
            Me.columnContact1 = MyBase.Columns("Contact1")
            Me.columnContact2 = MyBase.Columns("Contact2")
            Me.columnAllowExceed = MyBase.Columns("AllowExceed")
            Me.columnIsNew = MyBase.Columns("IsNew")
            Me.columnIsMember = MyBase.Columns("IsMember")
            Me.columnICNo = MyBase.Columns("ICNo")
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnPointMethod = MyBase.Columns("PointMethod")
            Me.columnPriceCode = MyBase.Columns("PriceCode")
            Me.columnCustomerDiscount1 = MyBase.Columns("CustomerDiscount1")
            Me.columnCustomerDiscount2 = MyBase.Columns("CustomerDiscount2")
            Me.columnCustomerDiscount3 = MyBase.Columns("CustomerDiscount3")
            Me.columnCustomerDiscount4 = MyBase.Columns("CustomerDiscount4")
            Me.columnCardGroup = MyBase.Columns("CardGroup")
            Me.columnCustomerTermID = MyBase.Columns("CustomerTermID")
            Me.columnJoinDate = MyBase.Columns("JoinDate")
            Me.columnExpireDate = MyBase.Columns("ExpireDate")
            Me.columnMarriageDate = MyBase.Columns("MarriageDate")
            Me.columnPointBal1 = MyBase.Columns("PointBal1")
            Me.columnPointBal2 = MyBase.Columns("PointBal2")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.columnAddress4 = New Global.System.Data.DataColumn("Address4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress4)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnIncomeCode = New Global.System.Data.DataColumn("IncomeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeCode)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnSalesPerson = New Global.System.Data.DataColumn("SalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPerson)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnHandPhone = New Global.System.Data.DataColumn("HandPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandPhone)
            Me.columnContact1 = New Global.System.Data.DataColumn("Contact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact1)
            Me.columnContact2 = New Global.System.Data.DataColumn("Contact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact2)
            Me.columnAllowExceed = New Global.System.Data.DataColumn("AllowExceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowExceed)
            Me.columnIsNew = New Global.System.Data.DataColumn("IsNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNew)
            Me.columnIsMember = New Global.System.Data.DataColumn("IsMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMember)
            Me.columnICNo = New Global.System.Data.DataColumn("ICNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNo)
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnPointMethod = New Global.System.Data.DataColumn("PointMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointMethod)
            Me.columnPriceCode = New Global.System.Data.DataColumn("PriceCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCode)
            Me.columnCustomerDiscount1 = New Global.System.Data.DataColumn("CustomerDiscount1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDiscount1)
            Me.columnCustomerDiscount2 = New Global.System.Data.DataColumn("CustomerDiscount2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDiscount2)
            Me.columnCustomerDiscount3 = New Global.System.Data.DataColumn("CustomerDiscount3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDiscount3)
            Me.columnCustomerDiscount4 = New Global.System.Data.DataColumn("CustomerDiscount4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDiscount4)
            Me.columnCardGroup = New Global.System.Data.DataColumn("CardGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardGroup)
            Me.columnCustomerTermID = New Global.System.Data.DataColumn("CustomerTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerTermID)
            Me.columnJoinDate = New Global.System.Data.DataColumn("JoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJoinDate)
            Me.columnExpireDate = New Global.System.Data.DataColumn("ExpireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpireDate)
            Me.columnMarriageDate = New Global.System.Data.DataColumn("MarriageDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriageDate)
            Me.columnPointBal1 = New Global.System.Data.DataColumn("PointBal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointBal1)
            Me.columnPointBal2 = New Global.System.Data.DataColumn("PointBal2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointBal2)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
            Me.columnCode.MaxLength = 20
            Me.columnName.MaxLength = 100
            Me.columnAddress1.MaxLength = 50
            Me.columnAddress2.MaxLength = 50
            Me.columnAddress3.MaxLength = 50
            Me.columnAddress4.MaxLength = 50
            Me.columnArea.MaxLength = 10
            Me.columnTel1.MaxLength = 20
            Me.columnTel2.MaxLength = 20
            Me.columnFax.MaxLength = 20
            Me.columnEmail.MaxLength = 50
            Me.columnRace.MaxLength = 10
            Me.columnOccupation.MaxLength = 10
            Me.columnMaritalStatus.MaxLength = 1
            Me.columnIncomeCode.MaxLength = 10
            Me.columnCreateBy.MaxLength = 10
            Me.columnEditBy.MaxLength = 10
            Me.columnSalesPerson.MaxLength = 10
            Me.columnGender.MaxLength = 1
            Me.columnName1.MaxLength = 100
            Me.columnHandPhone.MaxLength = 20
            Me.columnContact1.MaxLength = 50
            Me.columnContact2.MaxLength = 50
            Me.columnAllowExceed.MaxLength = 1
            Me.columnIsNew.MaxLength = 1
            Me.columnIsMember.MaxLength = 1
            Me.columnICNo.MaxLength = 20
            Me.columnMemberNo.MaxLength = 20
            Me.columnPointMethod.MaxLength = 1
            Me.columnCardGroup.MaxLength = 10
            Me.columnCustomerTermID.MaxLength = 10
            Me.columnNotes.MaxLength = 2147483647
            Me.columnActive.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAcCardRow() As AcCardRow
            Return CType(Me.NewRow,AcCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCardRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCardRowChanged(Me, New AcCardRowChangeEvent(CType(e.Row,AcCardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCardRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCardRowChanging(Me, New AcCardRowChangeEvent(CType(e.Row,AcCardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCardRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCardRowDeleted(Me, New AcCardRowChangeEvent(CType(e.Row,AcCardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCardRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCardRowDeleting(Me, New AcCardRowChangeEvent(CType(e.Row,AcCardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAcCardRow(ByVal row As AcCardRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
