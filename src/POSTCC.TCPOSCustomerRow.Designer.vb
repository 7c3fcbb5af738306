Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCPOSCustomerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Address4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address4' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Address4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel1' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel2' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Race() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.RaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Race' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Occupation() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.OccupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Occupation' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.OccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.MaritalStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaritalStatus' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncomeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.IncomeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeCode' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.IncomeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.SalesPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesPerson' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.SalesPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name1' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HandPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.HandPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HandPhone' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.HandPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Contact1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact1' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Contact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.Contact2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact2' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.Contact2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowExceed() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.AllowExceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowExceed' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.AllowExceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsMember() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.IsMemberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMember' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.IsMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.ICNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICNo' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.ICNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.MemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberNo' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointMethod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.PointMethodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointMethod' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.PointMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.PriceCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCode' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.PriceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CustomerDiscount1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerDiscount1' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CustomerDiscount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CustomerDiscount2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerDiscount2' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CustomerDiscount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CustomerDiscount3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerDiscount3' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CustomerDiscount3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerDiscount4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CustomerDiscount4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerDiscount4' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CustomerDiscount4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CardGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardGroup' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CardGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerTermID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.CustomerTermIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerTermID' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.CustomerTermIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.JoinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JoinDate' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.JoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.ExpireDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpireDate' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.ExpireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarriageDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.MarriageDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarriageDate' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.MarriageDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointBal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.PointBal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointBal1' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.PointBal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointBal2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.PointBal2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointBal2' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.PointBal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCPOSCustomer.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'TCPOSCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCPOSCustomer.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableTCPOSCustomer.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableTCPOSCustomer.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableTCPOSCustomer.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableTCPOSCustomer.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress3Null() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.Address3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress3Null()
            Me(Me.tableTCPOSCustomer.Address3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress4Null() As Boolean
            Return Me.IsNull(Me.tableTCPOSCustomer.Address4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress4Null()
            Me(Me.tableTCPOSCustomer.Address4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
