Partial Public Class POSMisc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcErrorCshUploadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcErrorCshUpload.DocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNo' in table 'AcErrorCshUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcErrorCshUpload.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableAcErrorCshUpload.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCounterNull()
            Me(Me.tableAcErrorCshUpload.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcErrorCshUpload.DocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableAcErrorCshUpload.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcGHLCardTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGHLCardType As AcGHLCardTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGHLCardType = CType(Me.Table,AcGHLCardTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GHLCardTypeID() As String
            Get
                Return CType(Me(Me.tableAcGHLCardType.GHLCardTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGHLCardType.GHLCardTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GHLCardTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcGHLCardType.GHLCardTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGHLCardType.GHLCardTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGHLCardType.CardAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardAccount' in table 'AcGHLCardType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGHLCardType.CardAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCardAccountNull() As Boolean
            Return Me.IsNull(Me.tableAcGHLCardType.CardAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCardAccountNull()
            Me(Me.tableAcGHLCardType.CardAccountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGroup As AcGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGroup = CType(Me.Table,AcGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcGroup.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGroup.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGroup.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGroup.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcGroup.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcGroup.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcGroup.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGroup.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcGroup.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcGroup.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcGroup.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGroup.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Points() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGroup.PointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'AcGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGroup.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGroup.PointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointAmount' in table 'AcGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGroup.PointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcGroup.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcGroup.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsNull() As Boolean
            Return Me.IsNull(Me.tableAcGroup.PointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsNull()
            Me(Me.tableAcGroup.PointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcGroup.PointAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointAmountNull()
            Me(Me.tableAcGroup.PointAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcIncomeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcIncome As AcIncomeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcIncome = CType(Me.Table,AcIncomeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcIncome.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcIncome.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcIncome.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcIncome' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIncome.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcIncome.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcIncome.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcIncome.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcIncome.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcIncome.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcIncome.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcIncome.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcIncome.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcIncome.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcIncome.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcOccupationRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcOccupation As AcOccupationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcOccupation = CType(Me.Table,AcOccupationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcOccupation.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcOccupation.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcOccupation.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcOccupation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcOccupation.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcOccupation.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcOccupation.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcOccupation.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcOccupation.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcOccupation.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcOccupation.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcOccupation.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcOccupation.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcOccupation.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcOccupation.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcPersonalRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPersonal As AcPersonalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPersonal = CType(Me.Table,AcPersonalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcPersonal.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPersonal.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableAcPersonal.NameColumn),String)
            End Get
            Set
                Me(Me.tableAcPersonal.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FNBPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPersonal.FNBPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNBPassword' in table 'AcPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPersonal.FNBPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcPersonal.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcPersonal.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcPersonal.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPersonal.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcPersonal.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcPersonal.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcPersonal.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPersonal.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPersonal.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'AcPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPersonal.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsSupervisor() As String
            Get
                Return CType(Me(Me.tableAcPersonal.IsSupervisorColumn),String)
            End Get
            Set
                Me(Me.tableAcPersonal.IsSupervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxDiscPercD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPersonal.MaxDiscPercDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDiscPercD' in table 'AcPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPersonal.MaxDiscPercDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNBPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.FNBPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNBPasswordNull()
            Me(Me.tableAcPersonal.FNBPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableAcPersonal.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxDiscPercDNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.MaxDiscPercDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxDiscPercDNull()
            Me(Me.tableAcPersonal.MaxDiscPercDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcPosCatMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPosCatMenu As AcPosCatMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPosCatMenu = CType(Me.Table,AcPosCatMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menu() As String
            Get
                Return CType(Me(Me.tableAcPosCatMenu.MenuColumn),String)
            End Get
            Set
                Me(Me.tableAcPosCatMenu.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Page() As Integer
            Get
                Return CType(Me(Me.tableAcPosCatMenu.PageColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPosCatMenu.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Return CType(Me(Me.tableAcPosCatMenu.PositionColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPosCatMenu.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableAcPosCatMenu.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableAcPosCatMenu.CategoryColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcPosItemMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPosItemMenu As AcPosItemMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPosItemMenu = CType(Me.Table,AcPosItemMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barcode() As String
            Get
                Return CType(Me(Me.tableAcPosItemMenu.BarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPosItemMenu.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menu() As String
            Get
                Return CType(Me(Me.tableAcPosItemMenu.MenuColumn),String)
            End Get
            Set
                Me(Me.tableAcPosItemMenu.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableAcPosItemMenu.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableAcPosItemMenu.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Page() As Integer
            Get
                Return CType(Me(Me.tableAcPosItemMenu.PageColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPosItemMenu.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Return CType(Me(Me.tableAcPosItemMenu.PositionColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPosItemMenu.PositionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcPosMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPosMenu As AcPosMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPosMenu = CType(Me.Table,AcPosMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcPosMenu.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPosMenu.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosMenu.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosMenu.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcPosMenu.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcPosMenu.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AcPosModifierRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPosModifier As AcPosModifierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPosModifier = CType(Me.Table,AcPosModifierDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroup() As String
            Get
                Return CType(Me(Me.tableAcPosModifier.ModifierGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcPosModifier.ModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modifier() As String
            Get
                Return CType(Me(Me.tableAcPosModifier.ModifierColumn),String)
            End Get
            Set
                Me(Me.tableAcPosModifier.ModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsStk() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosModifier.IsStkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStk' in table 'AcPosModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosModifier.IsStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosModifier.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'AcPosModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosModifier.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPosModifier.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'AcPosModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosModifier.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsStkNull() As Boolean
            Return Me.IsNull(Me.tableAcPosModifier.IsStkColumn)
        End Function
        
    End Class
    
End Class
