Imports System
Imports System.Data


Partial Public Class POSTCC
    Inherits DataSet
    
    Partial Public Class TCAcGroupRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableTCAcGroup.EditDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditDateNull()
            Me(Me.tableTCAcGroup.EditDateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCPOSCustomer1Row
        Inherits DataRow
        
        Private tableTCPOSCustomer1 As TCPOSCustomer1DataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCPOSCustomer1 = CType(Me.Table,TCPOSCustomer1DataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.CodeColumn),String)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.NameColumn),String)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Address1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Address1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Address2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Address2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Address3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address3' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Address3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Address4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address4' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Address4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.AreaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Area' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.AreaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Tel1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tel1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Tel1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Tel2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tel2' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Tel2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.FaxColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Fax' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.FaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.EmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Email' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.EmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.passwordColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'password' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.passwordColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Race() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.RaceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Race' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.RaceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.DOBColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DOB' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.DOBColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Occupation() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.OccupationColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Occupation' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.OccupationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.MaritalStatusColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaritalStatus' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.MaritalStatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncomeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.IncomeCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IncomeCode' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.IncomeCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CreateByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CreateDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.EditByColumn),String)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.EditByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableTCPOSCustomer1.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.EditDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.SalesPersonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SalesPerson' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.SalesPersonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.GenderColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Gender' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.GenderColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Name1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Name1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Name1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HandPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.HandPhoneColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'HandPhone' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.HandPhoneColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Contact1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Contact1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Contact1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.Contact2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Contact2' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.Contact2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowExceed() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.AllowExceedColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AllowExceed' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.AllowExceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsMember() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.IsMemberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsMember' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.IsMemberColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.ICNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ICNo' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.ICNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.MemberNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MemberNo' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.MemberNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointMethod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.PointMethodColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointMethod' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.PointMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.PriceCodeColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PriceCode' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.PriceCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CustomerDiscount1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerDiscount1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CustomerDiscount1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CustomerDiscount2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerDiscount2' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CustomerDiscount2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CustomerDiscount3Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerDiscount3' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CustomerDiscount3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CustomerDiscount4Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerDiscount4' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CustomerDiscount4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CardGroupColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CardGroup' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CardGroupColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerTermID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.CustomerTermIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerTermID' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.CustomerTermIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.JoinDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JoinDate' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.JoinDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.ExpireDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExpireDate' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.ExpireDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarriageDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.MarriageDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarriageDate' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.MarriageDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.ActiveColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Active' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.ActiveColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointBal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.PointBal1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointBal1' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.PointBal1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointBal2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.PointBal2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PointBal2' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.PointBal2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer1.NotesColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Notes' in table 'TCPOSCustomer1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer1.NotesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
