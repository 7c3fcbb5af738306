Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPersonalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property isSupervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPersonal.isSupervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSupervisor' in table 'AcPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPersonal.isSupervisorColumn) = value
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
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableAcPersonal.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsNewNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsNewNull()
            Me(Me.tableAcPersonal.IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsisSupervisorNull() As Boolean
            Return Me.IsNull(Me.tableAcPersonal.isSupervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetisSupervisorNull()
            Me(Me.tableAcPersonal.isSupervisorColumn) = Global.System.Convert.DBNull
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
    Public Class AcSmRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSm As AcSmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSm = CType(Me.Table,AcSmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcSm.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcSm.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSm.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'AcSm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSm.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Commission() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcSm.CommissionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commission' in table 'AcSm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSm.CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcSm.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcSm.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcSm.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSm.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcSm.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcSm.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcSm.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSm.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNew() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSm.IsNewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNew' in table 'AcSm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSm.IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSm.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableAcSm.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommissionNull() As Boolean
            Return Me.IsNull(Me.tableAcSm.CommissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommissionNull()
            Me(Me.tableAcSm.CommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsNewNull() As Boolean
            Return Me.IsNull(Me.tableAcSm.IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsNewNull()
            Me(Me.tableAcSm.IsNewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SysModuleUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableSysModuleUser As SysModuleUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSysModuleUser = CType(Me.Table,SysModuleUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranID() As Integer
            Get
                Return CType(Me(Me.tableSysModuleUser.TranIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSysModuleUser.TranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Return CType(Me(Me.tableSysModuleUser.UserCodeColumn),String)
            End Get
            Set
                Me(Me.tableSysModuleUser.UserCodeColumn) = value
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
                Try 
                    Return CType(Me(Me.tableAcPosItemMenu.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'AcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosItemMenu.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Page() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPosItemMenu.PageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Page' in table 'AcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosItemMenu.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPosItemMenu.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'AcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosItemMenu.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableAcPosItemMenu.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableAcPosItemMenu.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPageNull() As Boolean
            Return Me.IsNull(Me.tableAcPosItemMenu.PageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPageNull()
            Me(Me.tableAcPosItemMenu.PageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableAcPosItemMenu.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableAcPosItemMenu.PositionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcModifierGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcModifierGroup As AcModifierGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcModifierGroup = CType(Me.Table,AcModifierGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcModifierGroup.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcModifierGroup.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property printer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcModifierGroup.printerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'printer' in table 'AcModifierGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcModifierGroup.printerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprinterNull() As Boolean
            Return Me.IsNull(Me.tableAcModifierGroup.printerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprinterNull()
            Me(Me.tableAcModifierGroup.printerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AcModifierRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcModifier As AcModifierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcModifier = CType(Me.Table,AcModifierDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroup() As String
            Get
                Return CType(Me(Me.tableAcModifier.ModifierGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcModifier.ModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modifier() As String
            Get
                Return CType(Me(Me.tableAcModifier.ModifierColumn),String)
            End Get
            Set
                Me(Me.tableAcModifier.ModifierColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PosStockAllRow
        Inherits Global.System.Data.DataRow
        
        Private tablePosStockAll As PosStockAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosStockAll = CType(Me.Table,PosStockAllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stockid() As String
            Get
                Return CType(Me(Me.tablePosStockAll.stockidColumn),String)
            End Get
            Set
                Me(Me.tablePosStockAll.stockidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property barcode() As String
            Get
                Return CType(Me(Me.tablePosStockAll.barcodeColumn),String)
            End Get
            Set
                Me(Me.tablePosStockAll.barcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uom() As String
            Get
                Return CType(Me(Me.tablePosStockAll.uomColumn),String)
            End Get
            Set
                Me(Me.tablePosStockAll.uomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.PosPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosPrice' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.PosPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price1' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Price1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price2' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Price2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Price3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price3' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Price3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Price4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price4' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Price4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.Price5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price5' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.Price5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.BalanceQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceQty' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.BalanceQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grp() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosStockAll.GrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grp' in table 'PosStockAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosStockAll.GrpColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
